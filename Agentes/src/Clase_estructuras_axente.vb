Imports OleDb

Public Class Clase_estructuras_axente
    ''' <summary>
    ''' The loaders in this class only fill axente; checkeado and valido keep their default
    ''' False.
    ''' </summary>
    Public Structure Estructura_axente
        Public axente As Agente
        Public checkeado As Boolean
        Public valido As Boolean
    End Structure

    Public Shared Sub Cargar_datos_axentes(ByVal taboa As String, ByRef ctrl As Control_lista_axentes, ByVal conexion As OleDb.OleDbConnection)
        ' FUNCIÓN: Carga os axentes de OS na táboa Axentes_LOE na variable
        '          COLECCION_AXENTES
        ' ENTRADAS: TABOA=Nome da táboa onde está a información
        ' SAIDAS: CTRL=Control onde se cargan os axentes
        ' CHAMADA A OUTRAS: CARGAR_OS_ELEMENTOS_NA_LISTA(Do control lista_axentes)
        ' FUNCIÓN LLAMADA POR: PRINCIPAL

        Dim Ds As DataSet, acces As New Acceso_datos.Acceso_datos
        Dim strerror As String, sql As String, axs() As Estructura_axente
        Dim indice As Integer
        Dim ex As Exception

        If Not (conexion Is Nothing) And taboa <> "" Then
            acces.conexion = conexion

            sql = "SELECT * FROM " & taboa
            Ds = acces.ejecuta_consulta(sql, strerror)
            If strerror = "" Then
                Dim n As Integer
                n = Ds.Tables(0).Rows.Count
                ' With no rows this makes an empty array (0 To -1), and the list is then left
                ' untouched by the check below.
                ReDim axs(0 To n - 1)
                For indice = 0 To n - 1
                    axs(indice).axente = New Agente
                    axs(indice).axente.cargar_dataset(Ds, 0, indice)
                Next

                ' An empty table never clears the control, so whatever it already shows stays
                ' there.
                If n > 0 Then ctrl.Cargar_os_elementos_na_lista(axs)
            End If
            ' Closing is tried even when the query failed, and any exception from it is
            ' ignored.
            Try
                acces.cerrar_conexion()
            Catch ex

            End Try
        End If
    End Sub

    Public Shared Sub Gardar_datos_axentes(ByVal taboa As String, ByVal axs() As Estructura_axente, ByVal conexion As OleDb.OleDbConnection)
        ' FUNCIÓN: Gardar na táboa Axentes_LOE os axentes de la variable
        '          COLECCIÓN_AXENES
        ' ENTRADAS: TABOA=Nome da táboa onde se vai a gardar
        '           AXS=Structura cos axentes 
        ' CHAMADA A OUTRAS: GARDAR_EN_BD (Do axente)
        ' FUNCIÓN LLAMADA POR: PRINCIPAL
        Dim Ds As DataSet, acces As New Acceso_datos.Acceso_datos
        Dim strerror As String, i As Integer, sql As String
        Dim ex As Exception

        If Not (conexion Is Nothing) And taboa <> "" Then
            acces.conexion = conexion
            sql = "SELECT * FROM " & taboa
            Ds = acces.ejecuta_consulta(sql, strerror)
            ' A failing SELECT is taken to mean the table does not exist, so it is built from
            ' the layout of Agentes_LOE.
            If strerror <> "" Then
                ' Hai que crear a táboa
                funciones.funciones.FTabla_copiar_tabla("Agentes_LOE", taboa, conexion)
                sql = "DELETE * FROM " & taboa
                strerror = acces.ejecuta_actualizacion(sql)
            End If

            ' Every row goes before the inserts, so the table ends up holding only the agents
            ' in axs; with axs Nothing it is left empty.
            sql = "DELETE * FROM " & taboa
            strerror = acces.ejecuta_actualizacion(sql)
            If strerror = "" Then

                If Not (axs Is Nothing) Then
                    For i = 0 To axs.Length - 1
                        ' The result of each insert is not checked, so a failed row does not
                        ' stop the rest.
                        axs(i).axente.gardar_en_bd(conexion, Agente.tipo_sentencia_sql.Insert, taboa)
                    Next
                End If
            End If
            Try
                acces.cerrar_conexion()
            Catch ex

            End Try
        End If
    End Sub

    Public Shared Sub Cargar_datos_lista_axentes(ByVal taboa As String, ByRef ctrl As Control_lista_axentes, ByVal formulario As String, ByVal conexion As OleDb.OleDbConnection)
        ' FUNCIÓN: Carga unha lista de axentes en un control lista axentes

        ' ENTRADAS: TABOA=Taboa onde están os datos
        '           FORMULARIO=Nome do formulario para que carga a lista
        ' SAIDAS: CTRL=Control lista axentes (TIPO=3)
        ' DE ENTRADA/SAIDA: CONEXION=Conexión á BD
        ' CHAMADA A OUTRAS: CARGAR_OS_ELEMENTOS_NA_LISTA(Do Control_lista_axentes)
        ' FUNCIÓN LLAMADA POR: PRINCIPAL
        Dim Ds As DataSet, ds2 As DataSet, acces As New Acceso_datos.Acceso_datos
        Dim strerror As String, sql As String
        Dim id_axente As Integer, axs() As Estructura_axente, elementos As Integer
        Dim indice As Integer, ex As Exception

        If Not (conexion Is Nothing) And taboa <> "" Then
            acces.conexion = conexion
            ' Quotes in the form and control names are doubled so the names stay inside the
            ' SQL string literals.
            sql = "SELECT * FROM " & taboa & " WHERE nom_documento = '" & Replace(formulario, "'", "''") & "' AND nom_control = '" & Replace(ctrl.Name, "'", "''") & "'"
            Ds = acces.ejecuta_consulta(sql, strerror)
            If strerror = "" Then
                elementos = Ds.Tables(0).Rows.Count

                ' Empty when no links match this form and control, and the control is then
                ' left as it was.
                ReDim axs(0 To elementos - 1)

                For indice = 0 To elementos - 1
                    id_axente = funciones.funciones.obten_entero(Ds.Tables(0).Rows(indice).Item("id_agente"))
                    ds2 = acces.ejecuta_consulta("SELECT * FROM Agentes_LOE WHERE id = " & id_axente, strerror)
                    If strerror = "" Then
                        ' An agent id with no row in Agentes_LOE (removed from the work's agents)
                        ' keeps axente as Nothing and is left out below.
                        If ds2.Tables(0).Rows.Count > 0 Then
                            axs(indice).axente = New Agente
                            axs(indice).axente.cargar_dataset(ds2, 0, 0)
                        End If
                    End If
                Next

                axs = Array.FindAll(axs, Function(a) Not (a.axente Is Nothing))
                If axs.Length > 0 Then ctrl.Cargar_os_elementos_na_lista(axs)
            End If
            Try
                acces.cerrar_conexion()
            Catch ex

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each call replaces the stored list of one control on one form and leaves all other rows
    ''' alone.
    ''' </summary>
    Public Shared Sub Gardar_datos_lista_axentes(ByVal taboa As String, ByVal control As String, _
        ByVal formulario As String, ByVal axs() As Estructura_axente, ByVal conexion As OleDb.OleDbConnection)

        ' FUNCIÓN: Garda a lista de axentes 
        ' CHAMADA A OUTRAS: GARDAR_EN_BD(Dos axentes)
        ' FUNCIÓN LLAMADA POR: PRINCIPAL

        ' ENTRADAS: TABOA=Taboa onde ehan os datos
        '           FORMULARIO=Nome do formulario do que era a lista
        '           CONTROL=Nome do control
        ' SAIDAS: AXS=Coleción de axentes que se van a gardar
        ' DE ENTRADA/SAIDA: CONEXION=Conexión á BD
        Dim Ds As DataSet, acces As New Acceso_datos.Acceso_datos
        Dim strerror As String, i As Integer, sql As String, ex As Exception

        If Not (conexion Is Nothing) And taboa <> "" Then
            acces.conexion = conexion
            sql = "SELECT * FROM " & taboa
            Ds = acces.ejecuta_consulta(sql, strerror)
            If strerror <> "" Then
                ' Hai que crear a táboa
                funciones.funciones.FTabla_copiar_tabla("Agentes_documentos", taboa, conexion)
                ' The new table is keyed by form and control name instead of id_documento,
                ' matching the WHERE and INSERT below.
                funciones.funciones.FTabla_elimina_campo_tabla(taboa, "id_documento", conexion)
                funciones.funciones.FTabla_inserta_campo_tabla(taboa, "nom_control", "TEXT(255)", conexion)
            End If

            ' Only the links of this form and control are removed, so other controls sharing
            ' the table keep theirs.
            sql = "DELETE * FROM " & taboa & " WHERE nom_documento = '" & Replace(formulario, "'", "''") & "' AND nom_control = '" & Replace(control, "'", "''") & "'"
            strerror = acces.ejecuta_actualizacion(sql)
            If strerror = "" Then
                If Not (axs Is Nothing) Then
                    For i = 0 To axs.Length - 1
                        ' Only the agent id is stored; the agent data stays in Agentes_LOE and
                        ' is read back from there on load.
                        sql = "INSERT INTO " & taboa & " (id_agente, nom_control, nom_documento) VALUES (" & axs(i).axente.id & _
                            ", '" & Replace(control, "'", "''") & "', '" & Replace(formulario, "'", "''") & "')"
                        strerror = acces.ejecuta_actualizacion(sql)
                        If strerror <> "" Then Exit For
                    Next
                End If
            End If
            Try
                acces.cerrar_conexion()
            Catch ex

            End Try
            If strerror <> "" Then Idiomas.IdiomasUtilidades.mostrar_mensaxe(strerror, MsgBoxStyle.Exclamation, False)
        End If
    End Sub
End Class
