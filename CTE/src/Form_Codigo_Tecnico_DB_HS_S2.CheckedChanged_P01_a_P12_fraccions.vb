' Handles the answers, help texts and stored data for one section of the DB-HS form. Yes/no radio
' pairs and check boxes show or hide their dependent panels and add or remove whole pages.
' Language-specific RTF help is loaded from embedded resources into information controls. The
' waste fractions of each immediate storage space are kept in the project database table
' DB_HS_Fraccions_E_A_I through _conexionP: saving rewrites the whole table, and loading reads
' back one space's rows. Defaults fill empty lists, and the generated RTF documents of the DB-HS
' forms are merged at the end.
Imports Acceso_datos.Acceso_datos
Imports CTE.modulo_idiomas
Imports controles.Form_Informacion_Rtf
Imports controles.TextControl_03
Imports formularios_comunes.modulo_comun
Imports formularios_comunes.utilidades_formularios
Imports funciones.funciones

Imports Tipos_de_datos.Estructuras
Imports OleDb

Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

#Region "rtf incrustados"

#End Region 'rtf incrustados

    'Identificadores de los formularios padre


    ' The answer that the section applies, which the main window reads to mark the DB-HS summary.
    Private Sub Radio_P01_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P01_01_Si.CheckedChanged
        ' The flag is stored before the event is raised, so handlers that read Es_de_aplicacion
        ' see the new answer. CheckedChanged fires on both checking and unchecking, so the event
        ' is raised in both cases.
        Es_de_aplicacion = Radio_P01_01_Si.Checked
        RaiseEvent Evento_HS_e_de_aplicacion()
    End Sub

    '#Seccion P_8_1
    Private Sub Radio_P08_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si.CheckedChanged
        ' Yes and No both route here, because switching the pair fires CheckedChanged on the
        ' button being checked and on the one being cleared. The helper reads the current state,
        ' so running it twice gives the same result.
        Sub_Radio_P08_01_Si()
    End Sub

    Private Sub Radio_P08_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P08_01_No.CheckedChanged
        Sub_Radio_P08_01_Si()
    End Sub

    Private Sub Sub_Radio_P08_01_Si()
        ' If neither button is checked, as can happen before an answer is given, nothing is shown,
        ' hidden, added or removed.
        If Radio_P08_01_Si.Checked Then
            TPanel_P08_01_01.mostrar_des()
            TPanel_P08_01_01.Visible = True
            TPanel_P08_01_02.mostrar_des()
            TPanel_P08_01_02.Visible = True
            ' Panel_DB_HS2_09 is added with Panel_DB_HS2_08 as the second argument. The No branch
            ' removes it again, so the two branches must stay paired.
            Poner_Panel(Me.Panel_DB_HS2_09, Panel_DB_HS2_08)
        ElseIf Radio_P08_01_No.Checked Then
            TPanel_P08_01_01.ocultar_des()
            TPanel_P08_01_01.Visible = False
            TPanel_P08_01_02.ocultar_des()
            TPanel_P08_01_02.Visible = False
            Quitar_Panel(Me.Panel_DB_HS2_09)
        End If
    End Sub

    'P_10_2
    Private Sub Radio_P10_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_02_Si.CheckedChanged
        Sub_Radio_P10_02_Si()
    End Sub

    Private Sub Radio_P10_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_02_No.CheckedChanged
        Sub_Radio_P10_02_Si()
    End Sub

    ''' <summary>
    ''' Same pattern as the P08_01 pair, but with three dependent panels, including TPanel_P10_03,
    ''' and page Panel_DB_HS2_13 placed with Panel_DB_HS2_12.
    ''' </summary>
    Private Sub Sub_Radio_P10_02_Si()
        If Radio_P10_02_Si.Checked Then
            TPanel_P10_02_01.mostrar_des()
            TPanel_P10_02_01.Visible = True
            TPanel_P10_02_02.mostrar_des()
            TPanel_P10_02_02.Visible = True
            TPanel_P10_03.mostrar_des()
            TPanel_P10_03.Visible = True
            Poner_Panel(Me.Panel_DB_HS2_13, Panel_DB_HS2_12)
        ElseIf Radio_P10_02_No.Checked Then
            TPanel_P10_02_01.ocultar_des()
            TPanel_P10_02_01.Visible = False
            TPanel_P10_02_02.ocultar_des()
            TPanel_P10_02_02.Visible = False
            TPanel_P10_03.ocultar_des()
            TPanel_P10_03.Visible = False

            ' Removing the page on No keeps the form in step with the hidden panels above.
            Quitar_Panel(Me.Panel_DB_HS2_13)
        End If
    End Sub

    ''' <summary>
    ''' Builds the resource name from the base constant plus the RTF extension for the chosen
    ''' language, then loads the stream into the information controls.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_11(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rtf_stream As System.IO.Stream

        rtf_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P05_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P11_01.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        ' The same stream object is given to the second control; no new stream is read for it.
        Control_informacion_P11_02.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    '#Seccion P_12_01
    Private Sub Ckb_P12_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P12_01.CheckedChanged
        ' The check box alone decides whether the panel is shown. The visibility call and the
        ' Visible property are set together, in the same order as in the radio helpers.
        If Ckb_P12_01.Checked Then
            TPanel_P12_01_01.mostrar_des()
            TPanel_P12_01_01.Visible = True
        Else
            TPanel_P12_01_01.ocultar_des()
            TPanel_P12_01_01.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the P12_01 handler for the second check box and its own panel.
    ''' </summary>
    Private Sub Ckb_P12_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P12_02.CheckedChanged
        If Ckb_P12_02.Checked Then
            TPanel_P12_01_02.mostrar_des()
            TPanel_P12_01_02.Visible = True
        Else
            TPanel_P12_01_02.ocultar_des()
            TPanel_P12_01_02.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads one language-specific RTF resource into the single P13 information control.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_13(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rtf_stream As System.IO.Stream

        rtf_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P13_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P13_01.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    Private Sub Cargar_idioma_Panel_DB_HS_14(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rtf_stream As System.IO.Stream

        rtf_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P14_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P14_01.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        ' rtf_stream is reassigned here, so controls 02, 03 and 04 all receive the P14_02 stream
        ' rather than the P14_01 one.
        rtf_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P14_02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P14_02.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Control_informacion_P14_03.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Control_informacion_P14_04.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub
    ''' <summary>
    ''' Loads one language-specific RTF resource into the P19 information control.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS2_19(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim rtf_stream As System.IO.Stream

        rtf_stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P19_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))


        Control_informacion_P19_01.Cargar_RTF(rtf_stream, Nothing, "", Nothing, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    Private Sub Ctrl_Espazos_de_reservaEvento_modificouse(ByVal c As CTE.Control_Espazos_de_reserva) Handles Ctrl_Espazos_de_reserva.Evento_modificouse
        ' The fractions are rechecked before the form is marked as modified, so the modified state
        ' is only set after the reserve-space change has been processed.
        Comprobar_fraccions()
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves every fraction of every immediate storage space in ss. It first makes sure the table
    ''' exists, then empties it and writes one row per fraction, so after a successful run the table
    ''' mirrors ss exactly.
    ''' </summary>
    Private Sub Gardar_Fraccions_e_a_i_na_BD(ByVal ss As Item_Espacios_de_almacenamiento_inmediato)
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim sql As String
        Dim err As String

        sql = "SELECT * FROM DB_HS_Fraccions_E_A_I"
        err = ""

        acceso.conexion = _conexionP

        sql = "SELECT * FROM DB_HS_Fraccions_E_A_I"
        ' The SELECT works as a probe: a non-empty err means the table could not be read, and it
        ' is then created.
        ds = acceso.ejecuta_consulta(sql, err)

        If err <> "" Then
            ' The key pairs a fraction's own position with the position of its storage space. For
            ' example, the five default fractions of space 0 get the keys (0,0) through (4,0).
            sql = "CREATE TABLE DB_HS_Fraccions_E_A_I" _
                & " (bCheckeado BIT," _
                & " dC_HS DOUBLE," _
                & " dC_P DOUBLE," _
                & " dCA DOUBLE," _
                & " dPv DOUBLE," _
                & " eSituacion INTEGER," _
                & " eSuperficie INTEGER," _
                & " iPosicion INTEGER," _
                & " iPosicion_e_a_i INTEGER," _
                & " sNome_fraccion TEXT," _
                & " sSituacion TEXT (255)," _
                & " sSuperficie TEXT(255)," _
                & " PRIMARY KEY (iPosicion,iPosicion_e_a_i))"
            err = acceso.ejecuta_actualizacion(sql)
        End If

        ' Every row is deleted, including those of spaces no longer in ss, so no stale fractions
        ' are left behind.
        sql = "DELETE * FROM DB_HS_Fraccions_E_A_I"
        err = acceso.ejecuta_actualizacion(sql)

        ' Rows are inserted only when the delete reported no error. A space whose fraction list is
        ' Nothing simply adds no rows.
        If (ss.Espacios_de_almacenamiento_inmediato IsNot Nothing) And (err = "") Then
            For Each acum As Item_Espacio_de_almacenamiento_inmediato In ss.Espacios_de_almacenamiento_inmediato
                If acum.vFraccions.Fraccions IsNot Nothing Then
                    For Each item As Item_fraccion_e_a_i In acum.vFraccions.Fraccions
                        ' The double values are written as quoted text. Single quotes in the text
                        ' fields are doubled so that a name like O'Neil stays inside its SQL
                        ' literal.
                        sql = "INSERT INTO DB_HS_Fraccions_E_A_I" _
                            & " (bCheckeado," _
                            & " dC_HS," _
                            & " dC_P," _
                            & " dCA," _
                            & " dPv," _
                            & " eSituacion," _
                            & " eSuperficie," _
                            & " iPosicion," _
                            & " iPosicion_e_a_i," _
                            & " sNome_fraccion," _
                            & " sSituacion," _
                            & " sSuperficie)" _
                            & " VALUES (" & CStr(item.bCheckeado) & ", " _
                            & "'" & CStr(item.dC_HS) & "', " _
                            & "'" & CStr(item.dC_P) & "', " _
                            & "'" & CStr(item.dCA) & "', " _
                            & "'" & CStr(item.dPv) & "', " _
                            & CStr(item.eSituacion) & ", " _
                            & CStr(item.eSuperficie) & ", " _
                            & CStr(item.iPosicion) & ", " _
                            & CStr(item.iPosicion_e_a_i) & ", " _
                            & "'" & Replace(item.sNome_fraccion, "'", "''") & "', " _
                            & "'" & Replace(item.sSituacion, "'", "''") & "', " _
                            & "'" & Replace(item.sSuperficie, "'", "''") & "')"

                        ' Each insert has its own Try. A failing row, such as one repeating a key
                        ' pair, is reported in a message box and the loop goes on with the next
                        ' fraction.
                        Try
                            err = acceso.ejecuta_actualizacion(sql)
                        Catch ex As Exception
                            err = ex.Message
                        End Try
                        If err <> "" Then
                            MsgBox(err, MsgBoxStyle.Critical)
                        End If
                    Next
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads back the fractions of one storage space, linked by the space's iPosicion, and returns
    ''' them in fraction-position order.
    ''' </summary>
    Private Function Cargar_as_fraccions_dos_espazos_de_a_i_da_BD(ByVal a As Item_Espacio_de_almacenamiento_inmediato) As Item_fraccions_e_a_i
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim sql As String
        Dim err As String
        Dim salida As Item_fraccions_e_a_i

        ' Default result: no fractions and a selected position of -1. It is returned unchanged
        ' when the query fails or finds no rows.
        salida.Fraccions = Nothing
        salida.Posicion_fraccion_seleccionada = -1

        ' Rows are matched on iPosicion_e_a_i, the owning space's position that the save wrote.
        ' For a space with iPosicion 0, the five default fractions come back ordered 0 to 4.
        sql = "SELECT * FROM DB_HS_Fraccions_E_A_I" _
            & " WHERE iPosicion_e_a_i = " & a.iPosicion _
            & " ORDER BY iPosicion"

        acceso.conexion = _conexionP

        ds = acceso.ejecuta_consulta(sql, err)

        If err = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim num = ds.Tables(0).Rows.Count
                Dim i As Int32

                ' The array is sized to the row count, so index i matches the i-th row in
                ' iPosicion order, not the stored iPosicion value itself.
                ReDim salida.Fraccions(num - 1)

                For i = 0 To num - 1
                    ' Each column goes through a conversion helper instead of a direct cast. Field
                    ' names match the columns written by Gardar_Fraccions_e_a_i_na_BD.
                    salida.Fraccions(i).sNome_fraccion = FixNull(ds.Tables(0).Rows(i)("sNome_fraccion"))
                    salida.Fraccions(i).bCheckeado = Obten_boolean(ds.Tables(0).Rows(i)("bCheckeado"))
                    salida.Fraccions(i).dC_HS = obten_doble(ds.Tables(0).Rows(i)("dC_HS"))
                    salida.Fraccions(i).dC_P = obten_doble(ds.Tables(0).Rows(i)("dC_P"))
                    salida.Fraccions(i).dCA = obten_doble(ds.Tables(0).Rows(i)("dCA"))
                    salida.Fraccions(i).dPv = obten_doble(ds.Tables(0).Rows(i)("dPv"))
                    salida.Fraccions(i).eSituacion = obten_entero(ds.Tables(0).Rows(i)("eSituacion"))
                    salida.Fraccions(i).eSuperficie = obten_entero(ds.Tables(0).Rows(i)("eSuperficie"))
                    salida.Fraccions(i).iPosicion = obten_entero(ds.Tables(0).Rows(i)("iPosicion"))
                    salida.Fraccions(i).iPosicion_e_a_i = obten_entero(ds.Tables(0).Rows(i)("iPosicion_e_a_i"))
                    salida.Fraccions(i).sSituacion = FixNull(ds.Tables(0).Rows(i)("sSituacion"))
                    salida.Fraccions(i).sSuperficie = FixNull(ds.Tables(0).Rows(i)("sSuperficie"))

                Next
            End If
        End If

        ' Posicion_fraccion_seleccionada stays -1 even when fractions were loaded; the caller must
        ' set a selection if it needs one.
        Return salida
    End Function

    ''' <summary>
    ''' Makes sure at least one storage room and one reserve space exist, adding a single empty
    ''' named element to each list that is Nothing. A list that already holds elements is left
    ''' alone.
    ''' </summary>
    Private Sub Engadir_almacen_obrigatorio()
        If Ctrl_almacens.Almacens.Almacens Is Nothing Then
            Ctrl_almacens.Engadir_elemento(Ctrl_almacens.Get_elemento_valeiro("Almacén único"))
        End If

        Dim x As Item_Espacios_de_reserva
        x = Ctrl_Espazos_de_reserva.Espacios_de_reserva
        If x.Espacios_de_reserva Is Nothing Then
            Ctrl_Espazos_de_reserva.Engadir_elemento(Ctrl_Espazos_de_reserva.Get_elemento_valeiro("Espacio de reserva único"))
        End If
    End Sub

    ''' <summary>
    ''' When the control has no immediate storage spaces, builds one default space at position 0
    ''' holding five checked fractions. Each fraction has the same situation and surface texts and
    ''' its own dCA value. Existing spaces are never overwritten.
    ''' </summary>
    Private Sub Engadir_espacios_de_almacenamento_inmediato()
        Dim a As Item_Espacios_de_almacenamiento_inmediato

        If Ctrl_Capacidade_almacenamento.Espacios_de_almacenamiento_inmediato.Espacios_de_almacenamiento_inmediato Is Nothing Then
            ReDim a.Espacios_de_almacenamiento_inmediato(0)
            a.Posicion_espacio_seleccionado = 0
            a.Espacios_de_almacenamiento_inmediato(0).dPv = 0
            a.Espacios_de_almacenamiento_inmediato(0).iPosicion = 0
            a.Espacios_de_almacenamiento_inmediato(0).sNome_espacio = "Espacio almacenamiento inmediato"
            ' The five fractions take positions 0 to 4, and all point to space 0 through
            ' iPosicion_e_a_i. These are the values that the save uses for its key and that the
            ' load filters on.
            ReDim a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4)
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).bCheckeado = True
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).dCA = 7.8
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).dPv = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).eSituacion = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).eSuperficie = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).iPosicion = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).iPosicion_e_a_i = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).sSituacion = "Cocina"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).sSuperficie = ">= 30x30cm"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(0).sNome_fraccion = "Envases ligeros"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).bCheckeado = True
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).dCA = 3
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).dPv = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).eSituacion = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).eSuperficie = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).iPosicion = 1
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).iPosicion_e_a_i = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).sSituacion = "Cocina"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).sSuperficie = ">= 30x30cm"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(1).sNome_fraccion = "Materia orgánica"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).bCheckeado = True
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).dCA = 10.85
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).dPv = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).eSituacion = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).eSuperficie = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).iPosicion = 2
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).iPosicion_e_a_i = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).sSituacion = "Cocina"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).sSuperficie = ">= 30x30cm"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(2).sNome_fraccion = "Papel/ Cartón"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).bCheckeado = True
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).dCA = 3.36
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).dPv = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).eSituacion = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).eSuperficie = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).iPosicion = 3
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).iPosicion_e_a_i = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).sSituacion = "Cocina"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).sSuperficie = ">= 30x30cm"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(3).sNome_fraccion = "Vidrio"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).bCheckeado = True
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).dCA = 10.5
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).dPv = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).eSituacion = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).eSuperficie = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).iPosicion = 4
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).iPosicion_e_a_i = 0
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).sSituacion = "Cocina"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).sSuperficie = ">= 30x30cm"
            a.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(4).sNome_fraccion = "Varios"
            ' The complete structure is assigned to the control in one step, after every field has
            ' been filled in.
            Ctrl_Capacidade_almacenamento.Espacios_de_almacenamiento_inmediato = a
        End If
    End Sub

    ''' <summary>
    ''' Merges the generated RTF documents of the DB-HS forms by handing input and output file lists
    ''' to Insertar_textos_TXTextControl.
    ''' </summary>
    Private Sub XuntarRTF_DB_HS()
        Dim ficheros_salida(5) As String
        Dim ficheros_entrada(4) As String

        ' Each output path is the project path, the directory and the separator, followed by the
        ' RTF name looked up for the form id and the current language, plus "_gen.rtf". This gives
        ' six paths, from the main DB-HS form through DB_HS5.
        ficheros_salida = New String() {
                    _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf",
                    _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS1, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf",
                    _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS2, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf",
                    _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS3, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf",
                    _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS4, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf",
                    _ruta_proxecto & Directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form_DB_HS5, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf"}

        ' Five section names are given as input, against six output paths.
        ficheros_entrada = New String() {
                "mem_db_hs_seccion_01_mem",
                "mem_db_hs_seccion_02_mem",
                "mem_db_hs_seccion_03_mem",
                "mem_db_hs_seccion_04_mem",
                "mem_db_hs_seccion_05_mem"}

        ' The first output path, the one for the main DB-HS form, is also passed on its own. The
        ' invisible text control carries out the work without showing anything.
        Call Insertar_textos_TXTextControl(ficheros_entrada, ficheros_salida, ficheros_salida(0), TextControl_08_invisible.TextControl, "_gen.rtf")
    End Sub
End Class
