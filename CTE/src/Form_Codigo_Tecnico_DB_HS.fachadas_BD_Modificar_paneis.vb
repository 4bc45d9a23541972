' Saves the form's facade list to the DB_HS_fachadas table, reads it back, and rebuilds which
' question panels appear in the form's paneles sequence from the current walls, soils, facades and
' roof answer. Saving replaces everything: the table is created when the probing query fails, then
' emptied, then refilled with one INSERT per named facade, and every failure is gathered into one
' message. Loading turns each row back into an Item_fachada through FixNull, Obten_boolean and
' obten_entero. Each panel method finds an anchor by checking, from the highest panel number down,
' which panels paneles already holds. It then chains its own panels after that anchor with
' Poner_Panel, or drops them with Quitar_Panel, and the change handlers mark the form as modified
' and rerun the matching panel method.
Imports funciones.funciones
Imports funciones
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Panel_DB_HS_04 is the fixed anchor that the wall chain hangs from. Panel_DB_HS_04_01,
    ''' declared next, is the first panel of that chain and the anchor for 04_02, 04_04 and 04_05.
    ''' </summary>
    Friend WithEvents Panel_DB_HS_04 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS_04_01 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Replaces the stored contents with fs.Fachadas instead of merging with them. The DELETE runs
    ''' even when fs.Fachadas is Nothing, so an empty list leaves an empty table.
    ''' </summary>
    Private Sub Gardar_fachadas_na_BD(ByVal fs As Tipos_de_datos.Estructuras.Item_fachadas)
        Dim objDatos As New Acceso_datos.Acceso_datos
        Dim Tabla_consulta As Data.DataSet
        Dim strSQL As String
        Dim Existe_tabla(0) As String
        strSQL = "SELECT * FROM DB_HS_fachadas"
        Dim estado As String = ""
        objDatos.conexion = _conexionP

        strSQL = "SELECT * FROM DB_HS_fachadas"
        ' This SELECT only probes whether the table exists. A non-empty estado is taken to mean
        ' the table is missing, and the returned rows are not used.
        Tabla_consulta = objDatos.ejecuta_consulta(strSQL, estado)
        If estado <> "" Then
            Dim SQL_creacion As String
            ' The columns match the Item_fachada fields one to one. Nome_fachada is the primary
            ' key, so of two facades with the same name only the first INSERT succeeds, and the
            ' second is reported through Erros_insercion.
            SQL_creacion = "CREATE TABLE DB_HS_fachadas " & _
                "(Nome_fachada TEXT(255), bComposicion_da_folla_C1 BIT, " & _
                "bComposicion_da_folla_C2 BIT, bHigroscopicidade_do_material_H1 BIT, " & _
                "bResistencia_filtracion_barrera_B1 BIT, bResistencia_filtracion_barrera_B2 BIT, " & _
                "bResistencia_filtracion_barrera_B3 BIT, bResistencia_filtracion_exterior_R1 BIT, " & _
                "bResistencia_filtracion_exterior_R2 BIT, bResistencia_filtracion_exterior_R3 BIT, " & _
                "bResistencia_filtracion_juntas_J1 BIT, bResistencia_filtracion_juntas_J2 BIT, " & _
                "bResistencia_filtracion_revestimento_N1 BIT, bResistencia_filtracion_revestimento_N2 BIT, " & _
                "eAltura_do_edificio INTEGER, eClase_de_terreo INTEGER, eE_dunha_folla INTEGER, " & _
                "eExiste_revestimento_exterior INTEGER, eGrao_de_impermeabilidade INTEGER, " & _
                "eZona_eolica INTEGER, eZona_pluviometrica INTEGER, PRIMARY KEY (Nome_fachada))"

            ' The result of CREATE is not checked on its own, because estado is reassigned by the
            ' DELETE just below.
            estado = objDatos.ejecuta_actualizacion(SQL_creacion)
        End If
        strSQL = "DELETE * FROM DB_HS_fachadas"
        ' The inserts run only when this DELETE returns an empty estado, so old rows are never
        ' kept next to new ones.
        estado = objDatos.ejecuta_actualizacion(strSQL)
        ' VB's And evaluates both operands here; the loop needs a list and a successful DELETE.
        If Not fs.Fachadas Is Nothing And estado = "" Then
            Dim Erros_insercion As String = ""
            For Each f As Tipos_de_datos.Estructuras.Item_fachada In fs.Fachadas
                ' Facades with an empty name are skipped silently and never reach the table.
                If f.Nome_fachada <> "" Then

                    Dim Sql_insercion As String
                    ' Single quotes in the name are doubled so it stays one SQL string literal: a
                    ' name a'b is written as 'a''b'. The b fields are concatenated as VB's Boolean
                    ' text and the e fields unquoted, in the same column order as the list above.
                    Sql_insercion = "INSERT INTO DB_HS_fachadas " & _
                        "(Nome_fachada, bComposicion_da_folla_C1, " & _
                        "bComposicion_da_folla_C2, bHigroscopicidade_do_material_H1, " & _
                        "bResistencia_filtracion_barrera_B1, bResistencia_filtracion_barrera_B2, " & _
                        "bResistencia_filtracion_barrera_B3, bResistencia_filtracion_exterior_R1, " & _
                        "bResistencia_filtracion_exterior_R2, bResistencia_filtracion_exterior_R3, " & _
                        "bResistencia_filtracion_juntas_J1, bResistencia_filtracion_juntas_J2, " & _
                        "bResistencia_filtracion_revestimento_N1, bResistencia_filtracion_revestimento_N2, " & _
                        "eAltura_do_edificio, eClase_de_terreo, eE_dunha_folla, " & _
                        "eExiste_revestimento_exterior, eGrao_de_impermeabilidade, eZona_eolica, " & _
                        "eZona_pluviometrica) VALUES ('" & Replace(f.Nome_fachada, "'", "''") & "', " & _
                        f.bComposicion_da_folla_C1 & ", " & f.bComposicion_da_folla_C2 & ", " & _
                        f.bHigroscopicidade_do_material_H1 & ", " & _
                        f.bResistencia_filtracion_barrera_B1 & ", " & f.bResistencia_filtracion_barrera_B2 & ", " & _
                        f.bResistencia_filtracion_barrera_B3 & ", " & f.bResistencia_filtracion_exterior_R1 & ", " & _
                        f.bResistencia_filtracion_exterior_R2 & ", " & f.bResistencia_filtracion_exterior_R3 & ", " & _
                        f.bResistencia_filtracion_juntas_J1 & ", " & f.bResistencia_filtracion_juntas_J2 & ", " & _
                        f.bResistencia_filtracion_revestimento_N1 & ", " & f.bResistencia_filtracion_revestimento_N2 & ", " & _
                        f.eAltura_do_edificio & ", " & f.eClase_de_terreo & ", " & f.eE_dunha_folla & ", " & _
                        f.eExiste_revestimento_exterior & ", " & f.eGrao_de_impermeabilidade & ", " & f.eZona_eolica & ", " & _
                        f.eZona_pluviometrica & ")"
                    ' Each insert is tried on its own. A failing facade, whether it returns an
                    ' error status or throws, adds one line and the loop moves on to the rest.
                    Try
                        estado = objDatos.ejecuta_actualizacion(Sql_insercion)
                        If estado <> "" Then Erros_insercion &= f.Nome_fachada & ": " & estado & vbCrLf
                    Catch ex As Exception
                        Erros_insercion &= f.Nome_fachada & ": " & ex.Message & vbCrLf
                    End Try
                End If
            Next
            ' Every collected failure is shown together in one critical message box after the
            ' loop, and the caller gets no indication of it.
            If Erros_insercion <> "" Then MsgBox(Erros_insercion, MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Returns Fachadas = Nothing with Posicion_fachada_seleccionada = -1 when the query fails or
    ''' the table is empty. Otherwise it returns one array entry per stored row, and the selected
    ''' position stays -1 even then.
    ''' </summary>
    Private Function Cargar_as_fachadas_da_BD() As Tipos_de_datos.Estructuras.Item_fachadas
        Dim objDatos As New Acceso_datos.Acceso_datos
        Dim Tabla_consulta As Data.DataSet
        objDatos.conexion = _conexionP
        Dim estado As String
        Dim resultado As Tipos_de_datos.Estructuras.Item_fachadas

        resultado.Fachadas = Nothing
        resultado.Posicion_fachada_seleccionada = -1
        Dim strSQL As String
        strSQL = "SELECT * FROM DB_HS_fachadas"
        ' A failing query, such as one run before Gardar_fachadas_na_BD has ever created the
        ' table, leaves the empty result untouched.
        Tabla_consulta = objDatos.ejecuta_consulta(strSQL, estado)
        If estado = "" Then
            If Tabla_consulta.Tables(0).Rows.Count > 0 Then

                Dim fin As Integer
                fin = Tabla_consulta.Tables(0).Rows.Count
                ' The array is sized to the row count: 3 rows give ReDim Fachadas(2), filled at
                ' indexes 0 to 2. There is no ORDER BY, so entries follow whatever order the query
                ' returns.
                ReDim resultado.Fachadas(fin - 1)
                Dim i As Integer
                For i = 0 To fin - 1

                    ' Each column is read by the same name the save method writes. Renaming a
                    ' field therefore means changing the CREATE TABLE, the INSERT and these reads
                    ' together.
                    resultado.Fachadas(i).Nome_fachada = FixNull(Tabla_consulta.Tables(0).Rows(i).Item("Nome_fachada"))
                    resultado.Fachadas(i).bComposicion_da_folla_C1 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bComposicion_da_folla_C1"))
                    resultado.Fachadas(i).bComposicion_da_folla_C2 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bComposicion_da_folla_C2"))
                    resultado.Fachadas(i).bHigroscopicidade_do_material_H1 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bHigroscopicidade_do_material_H1"))
                    resultado.Fachadas(i).bResistencia_filtracion_barrera_B1 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_barrera_B1"))
                    resultado.Fachadas(i).bResistencia_filtracion_barrera_B2 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_barrera_B2"))
                    resultado.Fachadas(i).bResistencia_filtracion_barrera_B3 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_barrera_B3"))
                    resultado.Fachadas(i).bResistencia_filtracion_exterior_R1 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_exterior_R1"))
                    resultado.Fachadas(i).bResistencia_filtracion_exterior_R2 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_exterior_R2"))
                    resultado.Fachadas(i).bResistencia_filtracion_exterior_R3 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_exterior_R3"))
                    resultado.Fachadas(i).bResistencia_filtracion_juntas_J1 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_juntas_J1"))
                    resultado.Fachadas(i).bResistencia_filtracion_juntas_J2 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_juntas_J2"))
                    resultado.Fachadas(i).bResistencia_filtracion_revestimento_N1 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_revestimento_N1"))
                    resultado.Fachadas(i).bResistencia_filtracion_revestimento_N2 = funciones.funciones.Obten_boolean(Tabla_consulta.Tables(0).Rows(i).Item("bResistencia_filtracion_revestimento_N2"))
                    resultado.Fachadas(i).eAltura_do_edificio = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eAltura_do_edificio"))
                    resultado.Fachadas(i).eClase_de_terreo = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eClase_de_terreo"))
                    resultado.Fachadas(i).eE_dunha_folla = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eE_dunha_folla"))
                    resultado.Fachadas(i).eExiste_revestimento_exterior = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eExiste_revestimento_exterior"))
                    resultado.Fachadas(i).eGrao_de_impermeabilidade = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eGrao_de_impermeabilidade"))
                    resultado.Fachadas(i).eZona_eolica = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eZona_eolica"))
                    resultado.Fachadas(i).eZona_pluviometrica = funciones.funciones.obten_entero(Tabla_consulta.Tables(0).Rows(i).Item("eZona_pluviometrica"))
                Next
            End If
        End If
        Return resultado
    End Function

    ''' <summary>
    ''' Rebuilds the wall-related panels: the 04_xx chain after Panel_DB_HS_04 and panels 59 to 66
    ''' after Panel_DB_HS_57. Which of 04_02, 04_03 and 04_04 appear depends on the waterproofing
    ''' types found in the walls.
    ''' </summary>
    Private Sub Modificar_paneis_en_funcion_dos_muros()
        Dim Hai_impermeabilizacion_sup As Boolean = False
        Dim Hai_impermeabilizacion_inf As Boolean = False

        ' With no wall list, every wall-dependent panel goes, including 63, 65 and 67, which this
        ' method otherwise never places itself.
        If Not Me.Control_muros.Muros.Muros Is Nothing Then
            Dim fin As Integer
            With Me.Control_muros.Muros
                fin = .Muros.Length
            End With
            Dim i As Integer
            For i = 0 To fin - 1
                With Me.Control_muros.Muros
                    ' Only Exterior and Interior_Armarios are tested, and any other type sets
                    ' neither flag. The flags only ever turn on, so a single matching wall is
                    ' enough.
                    If .Muros(i).eTipo_impermeabilizacion_muro = Tipos_de_datos.Enumerados.Tipo_de_dato_Impermeabilizacion.Exterior Then
                        Hai_impermeabilizacion_sup = True
                    Else
                        If .Muros(i).eTipo_impermeabilizacion_muro = Tipos_de_datos.Enumerados.Tipo_de_dato_Impermeabilizacion.Interior_Armarios Then
                            Hai_impermeabilizacion_inf = True
                        End If
                    End If
                End With
            Next

            ' 04_01 and 04_05 to 04_08 are always chained in this order once walls exist. 04_02 to
            ' 04_04 are placed after 04_01 further down, according to the flags.
            Poner_Panel(Panel_DB_HS_04_01, Panel_DB_HS_04)
            Poner_Panel(Panel_DB_HS_04_05, Panel_DB_HS_04_01)
            Poner_Panel(Panel_DB_HS_04_06, Panel_DB_HS_04_05)
            Poner_Panel(Panel_DB_HS_04_07, Panel_DB_HS_04_06)
            Poner_Panel(Panel_DB_HS_04_08, Panel_DB_HS_04_07)

            ' 59 to 62 hang from Panel_DB_HS_57, which this method never removes.
            Poner_Panel(Panel_DB_HS_59, Panel_DB_HS_57)
            Poner_Panel(Panel_DB_HS_60, Panel_DB_HS_59)
            Poner_Panel(Panel_DB_HS_61, Panel_DB_HS_60)
            Poner_Panel(Panel_DB_HS_62, Panel_DB_HS_61)
            ' Runs after 62 is placed and before paneles is tested for 63, so whatever it changes
            ' in paneles is seen by that test. Sub_Radio_P64_01_Si has the same role for the test
            ' on 65.
            Sub_Radio_P62_01_Si()

            ' IndexOf > 0 treats a panel as present only when it is found past index 0. Here 64
            ' goes after 63 when 63 is present, otherwise after 62.
            If Array.IndexOf(paneles, Panel_DB_HS_63) > 0 Then
                Poner_Panel(Panel_DB_HS_64, Panel_DB_HS_63)
            Else
                Poner_Panel(Panel_DB_HS_64, Panel_DB_HS_62)
            End If
            Sub_Radio_P64_01_Si()

            ' 66 follows 65 when 65 is present, otherwise 64, which was placed just above.
            If Array.IndexOf(paneles, Panel_DB_HS_65) > 0 Then
                Poner_Panel(Panel_DB_HS_66, Panel_DB_HS_65)
            Else
                Poner_Panel(Panel_DB_HS_66, Panel_DB_HS_64)
            End If

            ' Example: one Exterior wall and one Interior_Armarios wall set both flags, which
            ' shows the group box and chains 04_02, 04_04, 04_03 after 04_01.
            If Hai_impermeabilizacion_sup And Hai_impermeabilizacion_inf Then
                Gbx_P04_01_03.Visible = True
                Poner_Panel(Panel_DB_HS_04_02, Panel_DB_HS_04_01)
                Poner_Panel(Panel_DB_HS_04_04, Panel_DB_HS_04_02)
                Poner_Panel(Panel_DB_HS_04_03, Panel_DB_HS_04_04)
            Else
                ' Exterior only: 04_04 is removed and 04_02 then 04_03 follow 04_01.
                If Hai_impermeabilizacion_sup Then
                    Quitar_Panel(Panel_DB_HS_04_04)
                    Gbx_P04_01_03.Visible = True

                    Poner_Panel(Panel_DB_HS_04_02, Panel_DB_HS_04_01)
                    Poner_Panel(Panel_DB_HS_04_03, Panel_DB_HS_04_02)
                Else
                    ' Interior_Armarios only: the group box is hidden, 04_02 and 04_03 are
                    ' removed, and 04_04 moves directly after 04_01.
                    If Hai_impermeabilizacion_inf Then
                        Gbx_P04_01_03.Visible = False
                        Quitar_Panel(Panel_DB_HS_04_02)
                        Quitar_Panel(Panel_DB_HS_04_03)
                        Poner_Panel(Panel_DB_HS_04_04, Panel_DB_HS_04_01)
                    Else
                        ' Neither type found: all three optional panels and the group box go,
                        ' leaving 04_01 and 04_05 to 04_08.
                        Gbx_P04_01_03.Visible = False
                        Quitar_Panel(Panel_DB_HS_04_02)
                        Quitar_Panel(Panel_DB_HS_04_03)
                        Quitar_Panel(Panel_DB_HS_04_04)
                    End If
                End If
            End If
        Else
            Quitar_Panel(Panel_DB_HS_04_01)
            Quitar_Panel(Panel_DB_HS_04_02)
            Quitar_Panel(Panel_DB_HS_04_03)
            Quitar_Panel(Panel_DB_HS_04_04)
            Quitar_Panel(Panel_DB_HS_04_05)
            Quitar_Panel(Panel_DB_HS_04_06)
            Quitar_Panel(Panel_DB_HS_04_07)
            Quitar_Panel(Panel_DB_HS_04_08)

            Quitar_Panel(Panel_DB_HS_59)
            Quitar_Panel(Panel_DB_HS_60)
            Quitar_Panel(Panel_DB_HS_61)
            Quitar_Panel(Panel_DB_HS_62)
            Quitar_Panel(Panel_DB_HS_63)
            Quitar_Panel(Panel_DB_HS_64)
            Quitar_Panel(Panel_DB_HS_65)
            Quitar_Panel(Panel_DB_HS_66)
            Quitar_Panel(Panel_DB_HS_67)
        End If
    End Sub

    ''' <summary>
    ''' Places soil panels 67 and 68 after the highest-numbered panel present among 66, 65, 64, 63,
    ''' 62 and 57, or removes both when there is no soil list.
    ''' </summary>
    Private Sub Modificar_paneis_en_funcion_dos_solos()
        If Not Me.Control_solos.solos.Solos Is Nothing Then
            ' The checks run from 66 downward, so the first panel found is the last one of the
            ' wall chain still in paneles.
            If Array.IndexOf(paneles, Panel_DB_HS_66) > 0 Then
                Poner_Panel(Panel_DB_HS_67, Panel_DB_HS_66)
                Poner_Panel(Panel_DB_HS_68, Panel_DB_HS_67)
            Else
                If Array.IndexOf(paneles, Panel_DB_HS_65) > 0 Then
                    Poner_Panel(Panel_DB_HS_67, Panel_DB_HS_65)
                    Poner_Panel(Panel_DB_HS_68, Panel_DB_HS_67)
                Else
                    If Array.IndexOf(paneles, Panel_DB_HS_64) > 0 Then
                        Poner_Panel(Panel_DB_HS_67, Panel_DB_HS_64)
                        Poner_Panel(Panel_DB_HS_68, Panel_DB_HS_67)
                    Else
                        If Array.IndexOf(paneles, Panel_DB_HS_63) > 0 Then
                            Poner_Panel(Panel_DB_HS_67, Panel_DB_HS_63)
                            Poner_Panel(Panel_DB_HS_68, Panel_DB_HS_67)
                        Else
                            If Array.IndexOf(paneles, Panel_DB_HS_62) > 0 Then
                                Poner_Panel(Panel_DB_HS_67, Panel_DB_HS_62)
                                Poner_Panel(Panel_DB_HS_68, Panel_DB_HS_67)
                            Else
                                ' When none of these panels is present, 67 and 68 are neither
                                ' placed nor removed, and paneles keeps whatever it held for them.
                                If Array.IndexOf(paneles, Panel_DB_HS_57) > 0 Then
                                    Poner_Panel(Panel_DB_HS_67, Panel_DB_HS_57)
                                    Poner_Panel(Panel_DB_HS_68, Panel_DB_HS_67)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Else
            Quitar_Panel(Panel_DB_HS_67)
            Quitar_Panel(Panel_DB_HS_68)
        End If
    End Sub

    ''' <summary>
    ''' Places facade panels 69 to 71 after the last present panel from 68 down to 62, then 57, or
    ''' removes them when the facade list is Nothing.
    ''' </summary>
    Private Sub Modificar_paneis_en_funcion_das_fachadas()
        If Not control_fachadas.Fachadas.Fachadas Is Nothing Then
            Dim Pa As Panel
            ' Pa starts as 68 so that it is never Nothing. If no candidate is found in paneles, 69
            ' is still placed after 68.
            Pa = Panel_DB_HS_68
            If Array.IndexOf(paneles, Panel_DB_HS_68) > 0 Then
                Pa = Panel_DB_HS_68
            Else
                If Array.IndexOf(paneles, Panel_DB_HS_67) > 0 Then
                    Pa = Panel_DB_HS_67
                Else
                    If Array.IndexOf(paneles, Panel_DB_HS_66) > 0 Then
                        Pa = Panel_DB_HS_66
                    Else
                        If Array.IndexOf(paneles, Panel_DB_HS_65) > 0 Then
                            Pa = Panel_DB_HS_65
                        Else
                            If Array.IndexOf(paneles, Panel_DB_HS_64) > 0 Then
                                Pa = Panel_DB_HS_64
                            Else
                                If Array.IndexOf(paneles, Panel_DB_HS_63) > 0 Then
                                    Pa = Panel_DB_HS_63
                                Else
                                    If Array.IndexOf(paneles, Panel_DB_HS_62) > 0 Then
                                        Pa = Panel_DB_HS_62
                                    Else
                                        If Array.IndexOf(paneles, Panel_DB_HS_57) > 0 Then
                                            Pa = Panel_DB_HS_57
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' 69 goes after the anchor and 70 and 71 follow in sequence, so the three always keep
            ' this relative order.
            Poner_Panel(Panel_DB_HS_69, Pa)
            Poner_Panel(Panel_DB_HS_70, Panel_DB_HS_69)
            Poner_Panel(Panel_DB_HS_71, Panel_DB_HS_70)
        Else
            Quitar_Panel(Panel_DB_HS_69)
            Quitar_Panel(Panel_DB_HS_70)
            Quitar_Panel(Panel_DB_HS_71)
        End If
    End Sub
    ''' <summary>
    ''' Driven only by the Radio_P07_01_Si radio, not by a list. Panels 72 and 73 go under the last
    ''' present panel among 71 down to 62, then 57.
    ''' </summary>
    Private Sub Modificar_paneis_en_funcion_das_cubertas()
        ' Pa defaults to 71 and keeps that value when no candidate is found in paneles.
        If Radio_P07_01_Si.Checked Then
            Dim Pa As Panel
            Pa = Panel_DB_HS_71
            If Array.IndexOf(paneles, Panel_DB_HS_71) > 0 Then
                Pa = Panel_DB_HS_71
            Else
                If Array.IndexOf(paneles, Panel_DB_HS_70) > 0 Then
                    Pa = Panel_DB_HS_70
                Else
                    If Array.IndexOf(paneles, Panel_DB_HS_69) > 0 Then
                        Pa = Panel_DB_HS_69
                    Else
                        If Array.IndexOf(paneles, Panel_DB_HS_68) > 0 Then
                            Pa = Panel_DB_HS_68
                        Else
                            If Array.IndexOf(paneles, Panel_DB_HS_67) > 0 Then
                                Pa = Panel_DB_HS_67
                            Else
                                If Array.IndexOf(paneles, Panel_DB_HS_66) > 0 Then
                                    Pa = Panel_DB_HS_66
                                Else
                                    If Array.IndexOf(paneles, Panel_DB_HS_65) > 0 Then
                                        Pa = Panel_DB_HS_65
                                    Else
                                        If Array.IndexOf(paneles, Panel_DB_HS_64) > 0 Then
                                            Pa = Panel_DB_HS_64
                                        Else
                                            If Array.IndexOf(paneles, Panel_DB_HS_63) > 0 Then
                                                Pa = Panel_DB_HS_63
                                            Else
                                                If Array.IndexOf(paneles, Panel_DB_HS_62) > 0 Then
                                                    Pa = Panel_DB_HS_62
                                                Else
                                                    If Array.IndexOf(paneles, Panel_DB_HS_57) > 0 Then
                                                        Pa = Panel_DB_HS_57
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' 73 is always chained directly after 72.
            Poner_Panel(Panel_DB_HS_72, Pa)
            Poner_Panel(Panel_DB_HS_73, Panel_DB_HS_72)
        Else
            Quitar_Panel(Panel_DB_HS_72)
            Quitar_Panel(Panel_DB_HS_73)
        End If
    End Sub
    ''' <summary>
    ''' No Handles clause is attached here, unlike the two handlers below. The panels are rebuilt
    ''' before the wall list is passed to Control_info_muros.
    ''' </summary>
    Private Sub Control_muros_Evento_modificouse(ByVal c As Control_muros)
        modificado = True
        Modificar_paneis_en_funcion_dos_muros()
        ' Control_info_muros gets the same Muros structure that the panels were just rebuilt from.
        Me.Control_info_muros.Muros = Me.Control_muros.Muros
    End Sub
    ''' <summary>
    ''' Both the delete and the modify events of control_fachadas arrive here, so removing a facade
    ''' rebuilds the panels as well.
    ''' </summary>
    Private Sub Control_fachadas_Evento_modificouse(ByVal c As Control_fachadas) Handles control_fachadas.Evento_eliminouse_elemento, control_fachadas.Evento_modificouse
        modificado = True
        Modificar_paneis_en_funcion_das_fachadas()
        ' Actualizar_as_fachadas runs after the panel update, so any panel it relies on is already
        ' placed or removed.
        Actualizar_as_fachadas()
    End Sub

    ''' <summary>
    ''' Both soil events arrive here. The soil panels are rebuilt before Control_info_solos receives
    ''' the current list.
    ''' </summary>
    Private Sub Control_solos_Evento_modificouse(ByVal c As Control_solos) Handles Control_solos.Evento_eliminouse_elemento, Control_solos.Evento_modificouse
        modificado = True
        Modificar_paneis_en_funcion_dos_solos()
        Me.Control_info_solos.Solos = Me.Control_solos.solos
    End Sub

End Class
