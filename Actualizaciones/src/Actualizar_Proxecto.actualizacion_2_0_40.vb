' Upgrades a project's Jet database (P_000001.mdb in the _ruta_proxecto folder) to version 2.0.40.
' It also holds two CREATE TABLE builders, one for DB_SI_Sectores and one for
' DB_SI_Portas_de_evacuacion. actualizacion_2_0_40 runs its steps in a fixed order: three table
' builders, new columns for Datos_Localizacion, a text update, and the Valencia urban-planning
' rows. It then stamps the project with 2.0.40. Each step shown here builds its own
' OleDbConnection from the same connection string rather than sharing one. Across the file a
' helper's string result is read as error text, so an empty string means success.
Option Strict Off
Option Explicit On
Imports OleDb

Partial Public Class Actualizar_Proxecto

    '*************************************************************************
    'Pais: España
    'Data: xullo 2008
    'Descripción: Crea a taboa DB_SI_Sectores na base de datos Projecto.mdb
    '*************************************************************************
    Private Function Func_2_0_31_Crear_taboa_DB_SI_sectores(ByVal acceso As Acceso_datos.Acceso_datos) As String
        Dim Consulta As String

        ' The whole statement is built as one string. Each BIT flag bSit_01 to bSit_05 has a
        ' TEXT(255) twin sSit_01 to sSit_05, and each INTEGER eResistencia_01 to eResistencia_05
        ' has an sResistencia twin. iPosicion_sector is the primary key, so two sectors with the
        ' same position cannot both be stored.
        Consulta = "CREATE TABLE DB_SI_Sectores (" _
                    & "iPosicion_sector INTEGER, " _
                    & "Nome TEXT(255), " _
                    & "Superficie DOUBLE, " _
                    & "bSit_01_Sotano_h_maior_ca_28 BIT, " _
                    & "bSit_02_Sotano_h_menor_que_28 BIT, " _
                    & "bSit_03_Sobre_rasante_h_menor_ou_igual_15 BIT, " _
                    & "bSit_04_Sobre_rasante_h_entre_15_e_28 BIT, " _
                    & "bSit_05_Sobre_rasante_h_maior_ca_28 BIT, " _
                    & "sSit_01_Sotano_h_maior_ca_28 TEXT(255), " _
                    & "sSit_02_Sotano_h_menor_que_28 TEXT(255), " _
                    & "sSit_03_Sobre_rasante_h_menor_ou_igual_15 TEXT(255), " _
                    & "sSit_04_Sobre_rasante_h_entre_15_e_28 TEXT(255), " _
                    & "sSit_05_Sobre_rasante_h_maior_ca_28 TEXT(255), " _
                    & "eTipo_elemento INTEGER, " _
                    & "eResistencia_01 INTEGER, " _
                    & "eResistencia_02 INTEGER, " _
                    & "eResistencia_03 INTEGER, " _
                    & "eResistencia_04 INTEGER, " _
                    & "eResistencia_05 INTEGER, " _
                    & "sTipo_elemento TEXT(255), " _
                    & "sResistencia_01 TEXT(255)," _
                    & "sResistencia_02 TEXT(255)," _
                    & "sResistencia_03 TEXT(255)," _
                    & "sResistencia_04 TEXT(255)," _
                    & "sResistencia_05 TEXT(255)," _
                    & "Total_numero_persoas INTEGER, " _
                    & "Coeficiente_de_conversion_Kb DOUBLE, " _
                    & "Superficie_minima DOUBLE, " _
                    & "eResistencia_ao_lume_dos_elementos_estructurais_01 INTEGER, " _
                    & "eResistencia_ao_lume_dos_elementos_estructurais_02 INTEGER, " _
                    & "eResistencia_ao_lume_dos_elementos_estructurais_03 INTEGER, " _
                    & "eResistencia_ao_lume_dos_elementos_estructurais_04 INTEGER, " _
                    & "eResistencia_ao_lume_dos_elementos_estructurais_05 INTEGER, " _
                    & "Superficie_das_aberturas_en_fachada_Av DOUBLE, " _
                    & "Superficie_das_aberturas_en_teito_Ah DOUBLE, " _
                    & "Superficie_construida_do_solo_do_sector_Af DOUBLE, " _
                    & "Altura_H_do_sector_H DOUBLE, " _
                    & "Superficie_total_da_envolvinte_At DOUBLE, " _
                    & "Altura_promedio_dos_ocos_verticais_h DOUBLE, " _
                    & "Material_da_seccion_transversal INTEGER, " _
                    & "Valor_material_da_seccion_transversal_Kc DOUBLE, " _
                    & "Coeficientes_de_aberturas_m1_2 DOUBLE, " _
                    & "Material_incendiado INTEGER, " _
                    & "Valor_densidade_de_carga_do_lume_Qfk  DOUBLE, " _
                    & "Medidas_activas_voluntarias_Deteccion_automatica BIT, " _
                    & "Medidas_activas_voluntarias_Alarma_automatica BIT, " _
                    & "Medidas_activas_voluntarias_Extincion_automatica BIT, " _
                    & "Valor_Medidas_activas_voluntarias_Deteccion_automatica_Qn1 DOUBLE, " _
                    & "Valor_Medidas_activas_voluntarias_Alarma_automatica_Qn2 DOUBLE, " _
                    & "Valor_Medidas_activas_voluntarias_Extincion_automatica_Qn3 DOUBLE, " _
                    & "Valor_material_incendiado_m DOUBLE, " _
                    & "Valor_superficie_Q1q DOUBLE, " _
                    & "Valor_actividade_Q2q DOUBLE, " _
                    & "Valor_medidas_activas_voluntarias_Qn DOUBLE, " _
                    & "Valor_Altura_de_evacuacion_Qc DOUBLE, " _
                    & "Altura_de_evacuacion_Qc INTEGER, " _
                    & "sAltura_de_evacuacion_Qc TEXT(255), " _
                    & "sMaterial_da_seccion_transversal TEXT(255), " _
                    & "sMaterial_incendiado TEXT(255), " _
                    & "sResistencia_ao_lume_dos_elementos_estructurais_01 TEXT(255), " _
                    & "sResistencia_ao_lume_dos_elementos_estructurais_02 TEXT(255), " _
                    & "sResistencia_ao_lume_dos_elementos_estructurais_03 TEXT(255), " _
                    & "sResistencia_ao_lume_dos_elementos_estructurais_04 TEXT(255), " _
                    & "sResistencia_ao_lume_dos_elementos_estructurais_05 TEXT(255), " _
                    & "Actividade_Q2q INTEGER, " _
                    & "Tempo_equivalente_de_exposicion_ao_lume INTEGER, " _
                    & "bCumpre_as_condicions BIT, " _
                    & "bVivenda_unifamiliar BIT, " _
                    & "eTipo_aparcamento INTEGER, " _
                    & "sTipo_aparcamento text(255), " _
                    & "PRIMARY KEY (iPosicion_sector))"

        ' This method sets no connection itself, so the Acceso_datos the caller passes in must
        ' already point at the target database. The result string is returned unchanged, and the
        ' other steps in this file treat an empty result as success.
        Return acceso.ejecuta_actualizacion(Consulta)
    End Function
    '*************************************************************************
    'Pais: España
    'Data: xullo 2008
    'Descripción: Crea a taboa DB_SI_Portas_de_evacuacion na base de datos Projecto.mdb
    '*************************************************************************
    Private Function Func_2_0_31_Crear_taboa_DB_SI_Portas_de_evacuacion(ByVal acceso As Acceso_datos.Acceso_datos) As String
        Dim Consulta As String

        ' Posicion is the primary key, so each door row needs a distinct position. As in
        ' DB_SI_Sectores, the e-prefixed INTEGER columns come with s-prefixed TEXT(255) twins.
        Consulta = "CREATE TABLE DB_SI_Portas_de_evacuacion (" _
                    & "Posicion INTEGER, " _
                    & "Nome_porta_de_evacuacion TEXT(255), " _
                    & "eNum_persoas_porta_de_evacuacion INTEGER, " _
                    & "eTipo_porta_de_evacuacion INTEGER, " _
                    & "eTipo_de_manobra_porta_de_evacuacion INTEGER, " _
                    & "bAbre_no_sentido_da_evacuacion BIT, " _
                    & "bCumpre_requisitos BIT, " _
                    & "sNum_persoas_porta_de_evacuacion TEXT(255), " _
                    & "sTipo_porta_de_evacuacion TEXT(255), " _
                    & "sTipo_de_manobra_porta_de_evacuacion TEXT(255), " _
                    & "iID_recinto INTEGER, " _
                    & "iID_saida INTEGER, " _
                    & "iOcupacion INTEGER, " _
                    & "PRIMARY KEY (Posicion))"

        ' Same contract as the sectors builder: the string from ejecuta_actualizacion goes
        ' straight back to the caller.
        Return acceso.ejecuta_actualizacion(Consulta)
    End Function

#Region "Actualizacion versión 2.0.40"

    ''' <summary>
    ''' The six step calls are made as statements and their results are not kept. A failed step
    ''' therefore neither stops the later ones nor prevents the version stamp. The message returned
    ''' depends only on actualizar_version_do_proxecto.
    ''' </summary>
    Private Function actualizacion_2_0_40() As mensaxe_actualizar_proxecto

        ''''''''''''''''''''''''''''''''''''''''''''''''''
        'AVANCES PARA A VERSIÓN 2.0.40'''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        'Crear a taboa de Agentes_LOE
        Func_2_0_40_Crear_taboa_Agentes_LOE()
        'Crear a taboa de Planos libro de edificación
        Func_2_0_40_Crear_taboa_Planos_libro_edificio()
        'Crear a taboa de Agentes_Documentos_LOE
        Func_2_0_40_Crear_taboa_Agentes_Documentos_LOE()

        'Inserción valor zona climática CTE e Zona eólica CTE
        Func_2_0_40_Actualizar_Datos_localizacion()
        'actualizar textos de textControlBox
        Func_2_0_40_Actualizar_textos_TextControl()
        'Insertar taboa normativa urbanistica valencia
        Func_2_0_40_Insertar_tabla_normativa_urbanistica_valencia()
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        'Fin de avances para a versión 2.0.40
        '''''''''''''''''''''''''''''''''''''''''''''''''''

        If actualizar_version_do_proxecto("2.0.40") = mensaxe_actualizar_proxecto.fallo_na_actualizacion Then
            Return mensaxe_actualizar_proxecto.fallo_na_actualizacion
        End If

        Return mensaxe_actualizar_proxecto.actualizacion_exitosa
    End Function

    ''' <summary>
    ''' Builds Agentes_Documentos_LOE from a copy of Agentes_Documentos. It then records, for each
    ''' link, which agent list control shows it, chosen by the agent's id_tipo in Datos_agentes.
    ''' The step reports failure when the agent query or any update fails.
    ''' </summary>
    Private Function Func_2_0_40_Crear_taboa_Agentes_Documentos_LOE() As mensaxe_actualizar_proxecto

        Dim oConexion As OleDbConnection
        Dim acceso As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim modificado As String
        Dim DataSet1 As DataSet
        Dim noRegistros As Integer
        Dim intValor As Integer
        Dim intIDAgente As Integer
        Dim i As Integer
        Dim ex As System.Exception

        Dim valor_retorno As mensaxe_actualizar_proxecto = mensaxe_actualizar_proxecto.actualizacion_exitosa

        ' A fresh Jet 4.0 connection to P_000001.mdb in the project folder is built on every call,
        ' so _ruta_proxecto must be set before the upgrade runs.
        oConexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & IO.Path.DirectorySeparatorChar & "P_000001.mdb")
        ' The copy, the removal of id_documento and the addition of nom_control must all finish
        ' before the UPDATEs below, because every one of those UPDATEs writes nom_control.
        acceso = New Acceso_datos.Acceso_datos
        ' copiar taboa a taboa Agentes_Documentos_LOE       
        funciones.funciones.FTabla_copiar_tabla("Agentes_Documentos", "Agentes_Documentos_LOE", oConexion)

        'eliminar campo_id_documento da taboa Agentes_Documentos_LOE
        funciones.funciones.FTabla_elimina_campo_tabla("Agentes_Documentos_LOE", "id_documento", oConexion)

        'inserta campo_nom_control nome do control_lista que visualizará os das ligazóns.
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_Documentos_LOE ", " nom_control ", " TEXT(255) ", oConexion)

        ' oConexion was created with New just above, so this branch is taken and the connection is
        ' handed to acceso for all queries that follow.
        If Not oConexion Is Nothing Then
            acceso.conexion = oConexion

            ' After the call, modificado is read as the query's error text. VB compares Nothing
            ' equal to "", so an unset value also counts as success here.
            DataSet1 = acceso.ejecuta_consulta("SELECT * FROM Datos_agentes", modificado)
            If modificado = "" Then
                ' With zero rows the loop is skipped and the step can still report success,
                ' provided the two renames further down succeed.
                noRegistros = DataSet1.Tables(0).Rows.Count

                intValor = -1
                intIDAgente = 0
                If (noRegistros > 0) Then
                    For i = 0 To noRegistros - 1
                        ' obten_entero turns the id_tipo and id cells into integers. The id is
                        ' then concatenated straight into the WHERE clause of the UPDATE.
                        intValor = funciones.funciones.obten_entero(DataSet1.Tables(0).Rows(i).Item("id_tipo"))
                        intIDAgente = funciones.funciones.obten_entero(DataSet1.Tables(0).Rows(i).Item("id"))
                        ' Example: for a row with id = 15 and id_tipo = 3, the query becomes
                        ' UPDATE Agentes_Documentos_LOE SET nom_control =
                        ' 'Control_lista_axentes_sociedad' WHERE id_agente = 15. Every document
                        ' link of agent 15 gets that control. An id_tipo outside 1 to 6 runs no
                        ' UPDATE and leaves those links' nom_control unset by this loop.
                        Select Case intValor

                            Case 1  'El elemento en la coleccion es un Arquitecto
                                ' Actualizar os rexistros de axentes cuxo id_tipo = 1
                                modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_control = 'Control_lista_axentes_arquitecto' WHERE id_agente = " & intIDAgente)
                            Case 2  'El elemento en la coleccion es un Arquitecto_Tecnico
                                ' Actualizar os rexistros de axentes cuxo id_tipo = 2
                                modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_control = 'Control_lista_axentes_arquitecto_tecnico' WHERE id_agente = " & intIDAgente)
                            Case 3  'El elemento en la colección es una sociedad
                                ' Actualizar os rexistros de axentes cuxo id_tipo = 3
                                modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_control = 'Control_lista_axentes_sociedad' WHERE id_agente = " & intIDAgente)
                            Case 4  'El elemento en la coleccion es un Cliente
                                ' Actualizar os rexistros de axentes cuxo id_tipo = 4
                                modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_control = 'Control_lista_axentes_cliente' WHERE id_agente = " & intIDAgente)
                            Case 5  'El elemento en la coleccion es un Representante
                                ' Actualizar os rexistros de axentes cuxo id_tipo = 5
                                modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_control = 'Control_lista_axentes_representante' WHERE id_agente = " & intIDAgente)
                            Case 6  'El elemento en la coleccion es un Constructor 
                                'Actualizar os rexistros de axentes cuxo id_tipo = 6
                                modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_control = 'Control_lista_axentes_constructor' WHERE id_agente = " & intIDAgente)
                        End Select
                        ' The check runs after every row, including rows that matched no Case.
                        ' Those rows keep the previous row's modificado, so the check just repeats
                        ' that earlier result. A failure is recorded, but the loop carries on with
                        ' the remaining agents.
                        If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                    Next
                End If
            Else
                ' When Datos_agentes cannot be read, no agent-based update runs. The two document
                ' renames below sit outside this If, so they still run.
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If

            ' arreglar nome='final_obra_menor_autor' e 'final_obra_mayor_autor' para que  visualice no control_lista de axentes --> 'frm_final_direcc_obra'
            modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_documento = 'frm_final_direcc_obra_mayor', nom_control = 'Control_lista_axentes_arquitecto_autor' WHERE nom_documento = 'final_obra_mayor_autor'")
            If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            ' Both renames come after the per-agent loop. For these two documents the
            ' Control_lista_axentes_arquitecto_autor value therefore overwrites whatever control
            ' the agent's id_tipo had set. Each rename's failure is recorded on its own.
            modificado = acceso.ejecuta_actualizacion("UPDATE Agentes_Documentos_LOE SET nom_documento = 'frm_final_direcc_obra', nom_control = 'Control_lista_axentes_arquitecto_autor' WHERE nom_documento = 'final_obra_menor_autor'")
            If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion

            Try
                ' Errors raised while closing are swallowed, so they never change valor_retorno.
                acceso.cerrar_conexion()
            Catch ex
                'Do Nothing
            End Try

        End If

        ' Failure here reflects only the agent query and the UPDATEs. The copy, drop-column and
        ' insert-column helpers are called as statements, so nothing they might report reaches
        ' valor_retorno.
        Return valor_retorno


    End Function


    ''' <summary>
    ''' Makes Agentes_LOE as a copy of Datos_Agentes without id_Tipo, sexo, delegacion and
    ''' representante. It adds titulacion and nine bit columns, AgenteLOE_1 to AgenteLOE_9, then
    ''' sets AgenteLOE_9 true on every copied row. Only that final UPDATE can make the step report
    ''' failure, since the table helpers are called as statements.
    ''' </summary>
    Private Function Func_2_0_40_Crear_taboa_Agentes_LOE() As mensaxe_actualizar_proxecto

        Dim oConexion As OleDbConnection

        Dim acceso As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim modificado As String
        Dim DataSet1 As DataSet
        Dim valor_retorno As mensaxe_actualizar_proxecto = mensaxe_actualizar_proxecto.actualizacion_exitosa
        Dim ex As System.Exception

        ' Same connection string as the other steps. Each helper below receives this unopened
        ' connection object; the method itself opens nothing before handing it to acceso.
        oConexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        'Copiar taboa Datos_Agentes a Agentes_LOE
        funciones.funciones.FTabla_copiar_tabla("Datos_Agentes", "Agentes_LOE", oConexion)

        'eliminar campos_tipo_axente(id_tipo), sexo, delegacion e representante
        funciones.funciones.FTabla_elimina_campo_tabla("Agentes_LOE", "id_Tipo", oConexion)
        funciones.funciones.FTabla_elimina_campo_tabla("Agentes_LOE", "sexo", oConexion)
        funciones.funciones.FTabla_elimina_campo_tabla("Agentes_LOE", "delegacion", oConexion)
        funciones.funciones.FTabla_elimina_campo_tabla("Agentes_LOE", "representante", oConexion)

        ' inserta campo_titulacion na taboa Agentes_LOE
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " titulacion ", " TEXT(255) ", oConexion)

        '        Agentes_LOE
        ' Inserta campos_agenteLOE_1_... agenteLOE_N; N-->dependera do numero de axentes electos no proxecto.
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_1 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_2 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_3 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_4 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_5 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_6 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_7 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_8 ", " bit ", oConexion)
        funciones.funciones.FTabla_inserta_campo_tabla(" Agentes_LOE ", " AgenteLOE_9 ", " bit ", oConexion)

        ' The four removals and ten column insertions above must happen before the UPDATE below,
        ' which needs AgenteLOE_9 to exist.
        acceso = New Acceso_datos.Acceso_datos
        If Not oConexion Is Nothing Then
            ' Actualizar o campo AgenteLOE_9 a True 
            acceso.conexion = oConexion
            ' There is no WHERE clause, so every row copied from Datos_Agentes gets AgenteLOE_9 =
            ' True. AgenteLOE_1 to AgenteLOE_8 are not set anywhere in this method.
            consulta = "UPDATE Agentes_LOE SET AgenteLOE_9 = true"
            modificado = acceso.ejecuta_actualizacion(consulta)

            If modificado <> "" Then
                ' The log line is written only on failure and does not end the method early. The
                ' connection is still closed below and the failure value returned.
                Log.gardar_log("2.0.41 -> Non se puido modificar o campo AgenteLOE_9 na taboa Agentes_LOE na base de datos do proxecto")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            Try
                ' Close errors are ignored, as in the other steps.
                acceso.cerrar_conexion()
            Catch ex
                ' Do Nothing
            End Try
        End If

        Return valor_retorno

    End Function

    ''' <summary>
    ''' Planos_libro_edificio takes its columns from Planos_ejecucion, then is emptied and refilled
    ''' with six default plan descriptions. A failed DELETE or any failed INSERT makes the step
    ''' report failure.
    ''' </summary>
    Private Function Func_2_0_40_Crear_taboa_Planos_libro_edificio() As mensaxe_actualizar_proxecto

        Dim oConexion As OleDbConnection

        Dim acceso As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim modificado As String
        Dim DataSet1 As DataSet
        Dim valor_retorno As mensaxe_actualizar_proxecto = mensaxe_actualizar_proxecto.actualizacion_exitosa
        Dim ex As System.Exception

        ' FTabla_copiar_tabla supplies the column layout of Planos_ejecucion. Whatever rows the
        ' copy brings are removed by the DELETE below.
        oConexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        'Copiar taboa Planos_ejecucion a Planos_libro_edificio
        funciones.funciones.FTabla_copiar_tabla("Planos_ejecucion", "Planos_libro_edificio", oConexion)

        acceso = New Acceso_datos.Acceso_datos
        If Not oConexion Is Nothing Then
            acceso.conexion = oConexion
            ' DELETE * FROM is the Jet form of the statement and clears every row. The table
            ' therefore ends up holding only the six defaults, and running this step again resets
            ' it to the same six.
            consulta = "DELETE * FROM Planos_libro_edificio"
            modificado = acceso.ejecuta_actualizacion(consulta)

            ' The inserts run only if the DELETE succeeded. Each one fills just descripcion, so
            ' the other copied columns are left to whatever the table defines for them. A failed
            ' INSERT marks the step as failed, but the remaining inserts still run.
            If modificado = "" Then
                consulta = "INSERT INTO planos_libro_edificio (descripcion) VALUES ('Red eléctrica')"
                modificado = acceso.ejecuta_actualizacion(consulta)
                If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                consulta = "INSERT INTO planos_libro_edificio (descripcion) VALUES ('Red de auga')"
                modificado = acceso.ejecuta_actualizacion(consulta)
                If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                consulta = "INSERT INTO planos_libro_edificio (descripcion) VALUES ('Red de calefacción')"
                modificado = acceso.ejecuta_actualizacion(consulta)
                If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                consulta = "INSERT INTO planos_libro_edificio (descripcion) VALUES ('Red de climatización')"
                modificado = acceso.ejecuta_actualizacion(consulta)
                If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                consulta = "INSERT INTO planos_libro_edificio (descripcion) VALUES ('Red de telecomunicaciones')"
                modificado = acceso.ejecuta_actualizacion(consulta)
                If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
                consulta = "INSERT INTO planos_libro_edificio (descripcion) VALUES ('Sistema de seguridad')"
                modificado = acceso.ejecuta_actualizacion(consulta)
                If modificado <> "" Then valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            Else
                ' A failed DELETE skips all six inserts, so the new table keeps whatever the copy
                ' put in it.
                Log.gardar_log("2.0.41 -> Non se puido eliminar os campos da taboa Planos_libro_edificio na base de datos do proxecto")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            Try
                acceso.cerrar_conexion()
            Catch ex
                ' Do Nothing
            End Try
        End If

        Return valor_retorno

    End Function

    ''' <summary>
    ''' Makes sure Datos_Norm_Urb_valencia exists, then appends fifteen parameter rows, numbered 1
    ''' to 15 inside their text, with empty normativa and proxecto.
    ''' </summary>
    Private Function Func_2_0_40_Insertar_tabla_normativa_urbanistica_valencia() As mensaxe_actualizar_proxecto
        Dim oConexion As OleDbConnection
        Dim acceso As Acceso_datos.Acceso_datos
        Dim consulta As String
        Dim modificado As String
        Dim DataSet1 As DataSet
        Dim valor_retorno As mensaxe_actualizar_proxecto = mensaxe_actualizar_proxecto.actualizacion_exitosa
        Dim ex As System.Exception

        oConexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & IO.Path.DirectorySeparatorChar & "P_000001.mdb")
        acceso = New Acceso_datos.Acceso_datos
        ' compruebaExisteTabla receives the column list proxecto, normativa and parametro, all
        ' TEXT(255). The INSERTs below name their columns explicitly, so their different column
        ' order does not matter.
        funciones.funciones.compruebaExisteTabla("Datos_Norm_Urb_valencia", oConexion, " (proxecto TEXT(255), normativa TEXT(255), parametro TEXT(255))")

        ' oConexion was just created with New, so the fifteen inserts always run through acceso on
        ' this connection.
        If Not oConexion Is Nothing Then
            acceso.conexion = oConexion
            ' No check for existing rows is made, so running this step twice appends a second set
            ' of fifteen. Each failed insert is logged and marks the step as failed, but the
            ' remaining inserts still run.
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Parcelación do suelo. 1. Superficie parcela mínima', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Parcelación do suelo.  2. Ancho fachada mínimo', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Alturas da edificación. 3. Altura máxima de cornisa', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES  ('Alturas da edificación. 4. Áticos retranqueados (sí/no)', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Alturas da edificación. 5. Altura p. semisótano s/rasante', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Volumen da edificación. 6. Numero máximo de plantas', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            ' Parameter texts are stored exactly as typed, double spaces included. Any code that
            ' looks rows up by parametro must match them character for character.
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Volumen da edificación.  7. Coeficiente de edificabilidad', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Volumen da edificación.  8. Voladizo máximo', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Volumen da edificación. 9. Porcentaje cuerpos volados', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            ' The texts carry section prefixes; rows 10 to 15 all share the prefix used here, and
            ' rows 1 to 9 are spread over parcel, height and volume sections.
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Situación da edificación. 10. Profundidad edificable', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Situación da edificación. 11. Separación a linde fachada', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Situación da edificación. 12. Separación a lindes laterales', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Situación da edificación. 13. Retranqueo de fachada', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Situación da edificación. 14. Separación mínima entre edificaciones', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            consulta = "INSERT INTO Datos_Norm_Urb_valencia (parametro, normativa, proxecto) VALUES ('Situación da edificación. 15. Máxima ocupación en planta', '','')"
            modificado = acceso.ejecuta_actualizacion(consulta)
            If modificado <> "" Then
                Log.gardar_log("2.0.41 -> Non se puido insertar unha fila na taboa Datos_Norm_Urb_valencia da base de datos P_000011 ")
                valor_retorno = mensaxe_actualizar_proxecto.fallo_na_actualizacion
            End If
            Try
                ' Closing errors are swallowed and do not affect the result.
                acceso.cerrar_conexion()
            Catch ex
                ' Do Nothing
            End Try
        End If

        ' Returns failure if any of the fifteen inserts reported an error, and success otherwise.
        Return valor_retorno

    End Function

    ''' <summary>
    ''' Being a Sub with no result, this step cannot signal failure to actualizacion_2_0_40. The
    ''' connection is only passed on to modifica_campo_tabla; this method never opens or closes it.
    ''' </summary>
    Sub Func_2_0_40_Actualizar_Datos_localizacion()
        '        Datos_Localizacion
        'Inserta campo valor_zona_climatica_CTE tipo numérico na taboa Datos_Localizacion
        'Inserta campo sZonaEolicaCTE tipo carácter na taboa Datos_Localizacion
        'Inserta campo iValorZonaPluviometricaCTE tipo numérico na taboa Datos_Localizacion
        'Inserta campo dValorAltura tipo numérico na taboa Datos_Localizacion

        Dim OConexion As OleDbConnection

        OConexion = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _ruta_proxecto & IO.Path.DirectorySeparatorChar & "P_000001.mdb")

        ' Each call passes the table name, the column name and a Jet type, all padded with spaces
        ' like the other helper calls in this file, plus an empty final argument. DOUBLE,
        ' TEXT(255) and INTEGER match the numeric, character and numeric kinds named in the
        ' comments above.
        funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " valor_zona_climatica_CTE ", " DOUBLE ", OConexion, "")
        funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " sZonaEolicaCTE ", " TEXT(255) ", OConexion, "")
        funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " iValorZonaPluviometricaCTE ", " INTEGER ", OConexion, "")
        funciones.funciones.modifica_campo_tabla(" Datos_Localizacion ", " dValorAltura ", " DOUBLE ", OConexion, "")

    End Sub

#End Region

End Class
