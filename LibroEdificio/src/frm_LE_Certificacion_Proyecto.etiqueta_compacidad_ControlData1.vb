' Handles part of the project certification form: radio buttons place or remove form sections,
' five text boxes give the C1 and C2 indices, which become a letter rating from A to G, and an
' arrow-shaped outline is painted behind the rating labels. A date picker (ControlData1) opens
' beside whichever date label was clicked, and the label name saved in nomeLabel decides what the
' chosen date fills in, including a validity date ten years later. Compactness is volume over
' surface, and for building types 0 and 1 it sets _compacidad before the table values are
' reloaded. Other handlers open language-specific RTF help, keep combo widths in step with their
' panels and run condition checks when Panel1 repaints.
Option Strict Off
Option Explicit On

#Region "Imports"
Imports controles
Imports formulario_resx
Imports Tipos_de_datos
Imports Acceso_datos.Funciones_Generales_SQL
Imports Idiomas.MensajesUtilidades
Imports System.Drawing.Printing
Imports Idiomas.IdiomasUtilidades
Imports funciones.funciones
#End Region

Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits form_resx

#Region "Declaraciones"
    ''' <summary>
    ''' Delegate signatures: one passes a menu name as a string, the other a chapter number as an
    ''' integer.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub eventoControlCapituloEventHandler(ByVal iCapitulo As Integer)
#End Region

    ''' <summary>
    ''' Reacts only to changes of Radio_P00_01_Si_B, and acts only when Radio_P00_01_Si is also
    ''' checked. Because = binds tighter than And, the test reads Si.Checked And (Si_B.Checked =
    ''' True).
    ''' </summary>
    Private Sub Radio_P00_01_Si_B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_Si_B.CheckedChanged
        If Radio_P00_01_Si.Checked And Radio_P00_01_Si_B.Checked = True Then
            ' Building types 1 to 5 get both sections and no warning. Any other type gets only the
            ' warning, and no panel is placed.
            Select Case _ProyectoTipoEdificio
                Case 1, 2, 3, 4, 5
                    ' Panel0_simplificada goes in before Panel1, because Panel1's call names
                    ' Panel0_simplificada as its second argument.
                    Poner_Panel(Panel0_simplificada, Panel_Titulo_seccion_02)
                    Poner_Panel(Panel1, Panel0_simplificada)
                    Control_advertencia_simplificada.Visible = False
                Case Else
                    Control_advertencia_simplificada.Visible = True
            End Select

            ' An empty simplified rating defaults to "E". A rating already set is kept when the
            ' option is checked again.
            If Calificacion_simplificada = "" Then
                Calificacion_simplificada = "E"
            End If
        Else
            ' Removal runs in the reverse order of placement: Panel1 first, then
            ' Panel0_simplificada.
            Control_advertencia_simplificada.Visible = False
            Quitar_Panel(Panel1)
            Quitar_Panel(Panel0_simplificada)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the Si_B handler: Panel1_bb is placed against the section title, then
    ''' Panel1_b against Panel1_bb, and unchecking removes them in reverse order.
    ''' </summary>
    Private Sub Radio_P00_01_Si_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_Si_A.CheckedChanged
        If Radio_P00_01_Si.Checked And Radio_P00_01_Si_A.Checked = True Then
            Poner_Panel(Panel1_bb, Panel_Titulo_seccion_02)
            Poner_Panel(Panel1_b, Panel1_bb)
        Else
            Quitar_Panel(Panel1_b)
            Quitar_Panel(Panel1_bb)
        End If
    End Sub


    ''' <summary>
    ''' One handler serves all five inputs, so editing any of them recomputes both indices and the
    ''' rating.
    ''' </summary>
    Private Sub tb_Io_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_Io.TextChanged, tb_Ir.TextChanged, tb_Is.TextChanged, tb_R.TextChanged, tb_Rprima.TextChanged
        Dim C1, C2 As Double
        Dim Io As Double = obten_doble(tb_Io.Text)
        Dim Ir As Double = obten_doble(tb_Ir.Text)
        Dim [Is] As Double = obten_doble(tb_Is.Text)
        Dim R As Double = obten_doble(tb_R.Text)
        Dim Rprima As Double = obten_doble(tb_Rprima.Text)

        ' The guard skips the formula when it would divide by zero (Ir = 0 or R = 1). C1 then
        ' keeps its default 0, which compruebaCalificacion rates as "A".
        If Ir <> 0 And R <> 1 Then
            ' Io / Ir * R evaluates as (Io / Ir) * R. With Io=2, Ir=1, R=2 this gives (4 - 1) / (2
            ' * 1) + 0.6 = 2.1.
            C1 = ((Io / Ir * R - 1) / (2 * (R - 1))) + 0.6
            lb_valor_C1.Text = Format(C1, "0.###")
        Else
            ' With Option Strict Off the integer 0 is converted to the text "0", unlike the
            ' "0.###" format used for computed values.
            lb_valor_C1.Text = 0
        End If

        If [Is] <> 0 And Rprima <> 1 Then
            ' C2 follows the same formula with Is and R' and an offset of 0.5. With Io=2, Is=1,
            ' R'=2 it gives 1.5 + 0.5 = 2.0.
            C2 = ((Io / [Is] * Rprima - 1) / (2 * (Rprima - 1))) + 0.5
            lb_valor_C2.Text = Format(C2, "0.###")
        Else
            lb_valor_C2.Text = 0
        End If
        ' Both indices are passed even when one was skipped, so a skipped index arrives as 0.
        compruebaCalificacion(C1, C2)
    End Sub

    ''' <summary>
    ''' Picks the rating letter from C1 and, for types 0 and 1, also from C2. The result is written
    ''' to Calificacion and shown in lb_certificacion_etiqueta.
    ''' </summary>
    Private Sub compruebaCalificacion(ByVal C1 As Double, ByVal C2 As Double)
        Select Case Tipo_edif
            Case 0, 1
                ' Types 0 and 1 use C1 alone below 1.75, where a lower C1 gives a better letter (A
                ' to D). From 1.75 upward they switch to C2 for E to G. Example: C1=2.1 and C2=2.0
                ' give "G".
                If (C1 < 1.75) Then
                    If (C1 >= 1) Then
                        Calificacion = "D"
                        lb_certificacion_etiqueta.Text = _calificacion
                    ElseIf (C1 >= 0.5) Then
                        Calificacion = "C"
                        lb_certificacion_etiqueta.Text = _calificacion
                    ElseIf (C1 >= 0.15) Then
                        Calificacion = "B"
                        lb_certificacion_etiqueta.Text = _calificacion
                    Else
                        Calificacion = "A"
                        lb_certificacion_etiqueta.Text = _calificacion
                    End If
                Else
                    ' C2 bands: below 1 gives E, from 1 to below 1.5 gives F, and 1.5 or more
                    ' gives G.
                    If (C2 < 1) Then
                        Calificacion = "E"
                        lb_certificacion_etiqueta.Text = _calificacion
                    ElseIf (C2 < 1.5) Then
                        Calificacion = "F"
                        lb_certificacion_etiqueta.Text = _calificacion
                    Else
                        Calificacion = "G"
                        lb_certificacion_etiqueta.Text = _calificacion
                    End If
                End If
            Case Else
                ' All other types use C1 alone, on seven ascending bands. C1=2.1 reaches the last
                ' band and gets "G". C1=0.5 falls between 0.4 and 0.65 and gets "B".
                If (C1 < 0.4) Then
                    Calificacion = "A"
                    lb_certificacion_etiqueta.Text = _calificacion
                ElseIf (C1 < 0.65) Then
                    Calificacion = "B"
                    lb_certificacion_etiqueta.Text = _calificacion
                ElseIf (C1 < 1) Then
                    Calificacion = "C"
                    lb_certificacion_etiqueta.Text = _calificacion
                ElseIf (C1 < 1.3) Then
                    Calificacion = "D"
                    lb_certificacion_etiqueta.Text = _calificacion
                ElseIf (C1 < 1.6) Then
                    Calificacion = "E"
                    lb_certificacion_etiqueta.Text = _calificacion
                ElseIf (C1 < 2) Then
                    Calificacion = "F"
                    lb_certificacion_etiqueta.Text = _calificacion
                Else
                    Calificacion = "G"
                    lb_certificacion_etiqueta.Text = _calificacion
                End If
        End Select
    End Sub

#Region "DIBUDAR LA ETIQUETA"
    ''' <summary>
    ''' Builds a closed five-sided path around lb_certificacion_etiqueta, whose right side narrows
    ''' to the point (posX, posY). It fills the path with the label's BackColor and outlines it in
    ''' black on Panel_etiqueta.
    ''' </summary>
    Private Sub pintaEtiqueta()
        Dim G As Graphics = Panel_etiqueta.CreateGraphics()
        ' posX and posY are fields, and each painter overwrites them before use. This painter sets
        ' the tip's Y to 40, the simplified one to 18.
        posX = 219
        posY = 40

        Dim gp As New System.Drawing.Drawing2D.GraphicsPath
        With lb_certificacion_etiqueta
            ' The outline sits 1 pixel outside the label's left and top edges and 2 pixels outside
            ' its right and bottom edges, so the label itself stays uncovered.
            gp.AddLine(.Left - 1, .Top - 1, .Left + .Width + 2, .Top - 1)
            ' The two middle segments run from the label's right corners to the tip, which gives
            ' the arrow point.
            gp.AddLine(.Left + .Width + 2, .Top - 1, posX, posY)
            gp.AddLine(posX, posY, .Left + .Width + 2, .Top + .Height + 2)
            gp.AddLine(.Left + .Width + 2, .Top + .Height + 2, .Left - 1, .Top + .Height + 2)
            gp.AddLine(.Left - 1, .Top + .Height + 2, .Left - 1, .Top - 1)

            ' Fill comes before the outline, so the black edge is drawn over the filled area.
            Dim sb As New System.Drawing.SolidBrush(.BackColor)
            Dim p As New System.Drawing.Pen(Drawing.Color.Black)
            gp.CloseFigure()
            G.FillPath(sb, gp)
            G.DrawPath(p, gp)
        End With
    End Sub
    ''' <summary>
    ''' Same shape as pintaEtiqueta, built around lb_certificacion_etiqueta_simplificada on
    ''' Panel_etiqueta_simplificada.
    ''' </summary>
    Private Sub pintaetiquetaSimplificada()
        Dim G As Graphics = Panel_etiqueta_simplificada.CreateGraphics()
        posX = 219
        posY = 18

        Dim gp As New System.Drawing.Drawing2D.GraphicsPath
        With lb_certificacion_etiqueta_simplificada
            gp.AddLine(.Left - 1, .Top - 1, .Left + .Width + 2, .Top - 1)
            gp.AddLine(.Left + .Width + 2, .Top - 1, posX, posY)
            gp.AddLine(posX, posY, .Left + .Width + 2, .Top + .Height + 2)
            gp.AddLine(.Left + .Width + 2, .Top + .Height + 2, .Left - 1, .Top + .Height + 2)
            gp.AddLine(.Left - 1, .Top + .Height + 2, .Left - 1, .Top - 1)

            Dim sb As New System.Drawing.SolidBrush(.BackColor)
            Dim p As New System.Drawing.Pen(Drawing.Color.Black)
            gp.CloseFigure()
            G.FillPath(sb, gp)
            G.DrawPath(p, gp)
        End With
    End Sub
    ''' <summary>
    ''' Redraws the arrow on each Paint of its panel. The drawing goes through CreateGraphics rather
    ''' than e.Graphics.
    ''' </summary>
    Private Sub Panel_etiqueta_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_etiqueta.Paint
        pintaEtiqueta()
    End Sub
    Private Sub Panel_etiqueta_simplificada_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_etiqueta_simplificada.Paint
        pintaetiquetaSimplificada()
    End Sub
#End Region

#Region "Mostrar el titulo o el RTF  "

#Region "DEMANDA ENERGÉTICA"

#Region "PROCEDIMIENTO DETALLADO"

    ''' <summary>
    ''' The five label handlers open an RTF resource with a literal title and pass empty message and
    ''' title codes.
    ''' </summary>
    Private Sub lb_Io_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Io.Click
        Mostrar_informacion(RTF_07, "", "", "Io")
    End Sub
    Private Sub lb_Ir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Ir.Click
        Mostrar_informacion(RTF_08, "", "", "Ir")
    End Sub
    Private Sub lb_Is_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Is.Click
        Mostrar_informacion(RTF_09, "", "", "Is")
    End Sub
    Private Sub lb_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_R.Click
        Mostrar_informacion(RTF_10, "", "", "R")
    End Sub
    Private Sub lb_Rprima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Rprima.Click
        Mostrar_informacion(RTF_11, "", "", "R'")
    End Sub
    ''' <summary>
    ''' Opens a modal help window. A title code loaded through cargar_mensaxe takes priority over
    ''' the literal title.
    ''' </summary>
    Private Sub Mostrar_informacion(ByVal nome_rtf As String, ByVal codigo_mensaxe As String, ByVal cod_titulo As String, ByVal titulo As String)
        Dim f As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        If cod_titulo <> "" Then
            f.titulo_formulario = cargar_mensaxe(cod_titulo, idiomaToInt)
        ElseIf titulo <> "" Then
            f.titulo_formulario = titulo
        End If
        f.Titulo = f.titulo_formulario
        f.pe_de_paxina = ""

        ' The resource name is nome_rtf joined to the extension for the current language, so each
        ' language needs its own embedded RTF. A message code is used only when no RTF name is
        ' given.
        If nome_rtf <> "" Then
            f.Cargar_rtf(Get_Stream_Recurso_Incrustado((nome_rtf & get_extenxion_rtf_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas)))), RichTextBoxStreamType.RichText)
        Else
            If codigo_mensaxe <> "" Then
                f.Texto = mostrar_mensaje(codigo_mensaxe, False, MsgBoxStyle.Information, "")
            End If
        End If

        ' ShowDialog blocks until the help window is closed.
        f.ShowDialog()
    End Sub
#End Region
#Region "PROCEDIMIENTO SIMPLIFICADO"

#Region "COMPACIDAD"

    ''' <summary>
    ''' Both inputs share one handler, so compactness is recomputed after either one changes.
    ''' </summary>
    Private Sub tb_volumen_compacidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_volumen_compacidad.TextChanged, tb_superficie_compacidad.TextChanged
        calcula_compacidad()
    End Sub
    ''' <summary>
    ''' Computes compactness as volume divided by surface, shows it, sets _compacidad for types 0
    ''' and 1, then reloads the table values.
    ''' </summary>
    Private Sub calcula_compacidad()
        Dim compacidad_vivienda As Double
        Dim superficie As Double = 0
        Dim volumen As Double = 0
        superficie = obten_doble(tb_superficie_compacidad.Text)
        volumen = obten_doble(tb_volumen_compacidad.Text)

        ' Volume is checked first. A missing or non-positive volume shows a prompt and skips
        ' everything else, including the table reload.
        If volumen <= 0 Then
            tb_compacidad.Text = "Introduzca volumen"
        Else
            If superficie > 0 Then
                ' Example: volume 500 and surface 200 give 2.5, which meets the threshold for both
                ' type 0 (2) and type 1 (2.5).
                compacidad_vivienda = volumen / superficie
                tb_compacidad.Text = Format(compacidad_vivienda, "0.###")

                ' Types other than 0 and 1 leave _compacidad as it was.
                Select Case _tipo_edif
                    Case 0
                        If (compacidad_vivienda >= 2) Then
                            _compacidad = True
                        Else
                            _compacidad = False
                        End If
                    Case 1
                        If (compacidad_vivienda >= 2.5) Then
                            _compacidad = True
                        Else
                            _compacidad = False
                        End If
                End Select
                ' Runs only when both inputs are positive, and passes the Compacidad value that
                ' was just updated.
                cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
            Else
                tb_compacidad.Text = "Introduzca superficie."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the rating letter to its embedded PNG and shows it in PB_etiqueta_certificado. An empty
    ''' rating leaves the current image in place.
    ''' </summary>
    Private Sub PonherImaxeEtiqueta()
        Dim wImaxe As Image

        If Calificacion <> "" Then
            Select Case Calificacion
                Case "A"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionA.PNG")
                Case "B"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionB.PNG")
                Case "C"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionC.PNG")
                Case "D"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionD.PNG")
                Case "E"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionE.PNG")
                Case "F"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionF.PNG")
                Case "G"
                    wImaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionG.PNG")
            End Select
            PB_etiqueta_certificado.Image = wImaxe
        End If
    End Sub

    ''' <summary>
    ''' Copies project data onto the label. Locality is shown as "municipality / climate zone".
    ''' </summary>
    Private Sub PonherValoresEtiqueta()
        lb_etiqueta_eficiencia_proyecto.Text = _ProyectoNombre
        lb_etiqueta_eficiencia_edificio.Text = _ProyectoDescripcion
        lb_etiqueta_eficiencia_localidad_zona.Text = _ProyectoMunicipio & " / " & _ZonaClimatica
        lb_etiqueta_eficiencia_uso_edificio.Text = NomeTipoVivienda(CInt(_ProyectoTipoEdificio))
    End Sub
#End Region


#End Region

#End Region

#End Region

#Region "Control data"
    ''' <summary>
    ''' Shows ControlData1 next to the clicked date label, using the label's position summed through
    ''' its parent chain up to the form.
    ''' </summary>
    Private Sub lb_img_data1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_img_data1.Click, lb_img_data2.Click

        With ControlData1
            .Visible = True
            ' For lb_img_data2 the picker is moved up by its own height, so its bottom edge lines
            ' up with the label's top.
            .Top = ObtenerDesplazamientoVerticalPadre(CType(sender, Control))
            If sender.name = "lb_img_data2" Then
                .Top = ObtenerDesplazamientoVerticalPadre(CType(sender, Control)) - ControlData1.Height
            End If
            ' Left edge = label width + label offset + 4. Example: a label 20 wide at offset 100
            ' puts the picker at 124.
            .Left = sender.Width + ObtenerDesplazamientoIzqPadre(CType(sender, Control)) + 4
            .BringToFront()

        End With

        ' The stored name tells ControlData1_eventData which label opened the picker.
        nomeLabel = sender.name
    End Sub
    ''' <summary>
    ''' Applies the date picked in ControlData1 according to nomeLabel. Only lb_img_data2 produces a
    ''' result.
    ''' </summary>
    Private Sub ControlData1_eventData(ByVal data As Date) Handles ControlData1.eventData
        Dim fecha As String
        Select Case nomeLabel
            Case "lb_img_data1"

            Case "lb_img_data2"
                ' Builds the place-and-date text in the form "En <municipality>,a <day> de <month>
                ' de <year>".
                fecha = "En " + _ProyectoMunicipio + ",a "
                fecha += data.Day.ToString()
                ' When idiomaToInt() returns 1 the built-in month list is used; otherwise meses is
                ' used.
                Dim nomes_meses As String() = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, meses)
                ' nomes_meses is indexed from zero, so it needs twelve entries with January first.
                fecha += " de " + nomes_meses(data.Month - 1)
                fecha += " de " + data.Year.ToString()
                lb_etiqueta_eficiencia_lugar_fecha.Text = fecha
                _fechaFirma = data

                ' Validity is the signature date plus ten years, with the time part dropped.
                ' AddYears moves to the last valid day when that day does not exist in the target
                ' year.
                Dim data1 As DateTime = data.Date.AddYears(10)
                tb_etiqueta_eficiencia_validez.Text = data1
                _fechaValidez = data1
        End Select
    End Sub
    ''' <summary>
    ''' Hides the picker and moves focus to Groupb1.
    ''' </summary>
    Private Sub ControlData1_pechaData(ByVal data As String) Handles ControlData1.pechaData
        ControlData1.Visible = False
        Groupb1.Focus()
    End Sub
    ''' <summary>
    ''' Recursively adds each control's Left up the Parent chain. The form (Me) adds nothing, and
    ''' the recursion stops at it or at a missing parent. Example: Left 10 inside a panel at Left 30
    ''' gives 40.
    ''' </summary>
    Private Function ObtenerDesplazamientoIzqPadre(ByVal ctr As Control)
        Dim despl As Integer = 0
        Dim ctrSup As Control

        If ctr IsNot Me Then
            despl = ctr.Left
            ctrSup = ctr.Parent
            If ctrSup IsNot Nothing Then
                despl += ObtenerDesplazamientoIzqPadre(ctrSup)
            End If
        End If

        Return despl
    End Function

    ''' <summary>
    ''' Same walk as the horizontal version, summing Top values.
    ''' </summary>
    Private Function ObtenerDesplazamientoVerticalPadre(ByVal ctr As Control)
        Dim despl As Integer = 0
        Dim ctrSup As Control

        If ctr IsNot Me Then
            despl = ctr.Top
            ctrSup = ctr.Parent
            If ctrSup IsNot Nothing Then
                despl += ObtenerDesplazamientoVerticalPadre(ctrSup)
            End If
        End If

        Return despl
    End Function
#End Region



    ''' <summary>
    ''' Keeps each of the 13 combos 10 pixels narrower than the panel, for example panel 400 gives
    ''' combos 390. Each combo is refreshed after its width changes.
    ''' </summary>
    Private Sub Panel_combos_proyecto_viv_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_combos_proyecto_viv.Resize
        ccf_viv_1.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_1.Refresh()
        ccf_viv_2.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_2.Refresh()
        ccf_viv_3.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_3.Refresh()
        ccf_viv_4.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_4.Refresh()
        ccf_viv_5.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_5.Refresh()
        ccf_viv_6.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_6.Refresh()
        ccf_viv_7.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_7.Refresh()
        ccf_viv_8.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_8.Refresh()
        ccf_viv_9.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_9.Refresh()
        ccf_viv_10.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_10.Refresh()
        ccf_viv_11.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_11.Refresh()
        ccf_viv_12.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_12.Refresh()
        ccf_viv_13.Width = Panel_combos_proyecto_viv.Width - 10 : ccf_viv_13.Refresh()
    End Sub

    ''' <summary>
    ''' Same rule for the 16 building combos.
    ''' </summary>
    Private Sub Panel_combos_proyecto_edif_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_combos_proyecto_edif.Resize
        ccf_edif_1.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_1.Refresh()
        ccf_edif_2.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_2.Refresh()
        ccf_edif_3.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_3.Refresh()
        ccf_edif_4.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_4.Refresh()
        ccf_edif_5.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_5.Refresh()
        ccf_edif_6.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_6.Refresh()
        ccf_edif_7.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_7.Refresh()
        ccf_edif_8.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_8.Refresh()
        ccf_edif_9.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_9.Refresh()
        ccf_edif_10.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_10.Refresh()
        ccf_edif_11.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_11.Refresh()
        ccf_edif_12.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_12.Refresh()
        ccf_edif_13.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_13.Refresh()
        ccf_edif_14.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_14.Refresh()
        ccf_edif_15.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_15.Refresh()
        ccf_edif_16.Width = Panel_combos_proyecto_edif.Width - 10 : ccf_edif_16.Refresh()
    End Sub
#Region "Validar FECHA"
    ''' <summary>
    ''' The date warning is visible exactly when the place-and-date text is empty, so picking a date
    ''' for lb_img_data2 hides it.
    ''' </summary>
    Private Sub lb_etiqueta_eficiencia_lugar_fecha_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_etiqueta_eficiencia_lugar_fecha.TextChanged
        If lb_etiqueta_eficiencia_lugar_fecha.Text <> "" Then
            Control_advertencia_FECHA.Visible = False
        Else
            Control_advertencia_FECHA.Visible = True
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Has no Handles clause, but its signature matches EventHandler. It only calls
    ''' cargar_datos_proxecto.
    ''' </summary>
    Private Sub valores_DB_HE(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cargar_datos_proxecto()
    End Sub


    ''' <summary>
    ''' Runs the condition check for type 0 or 1 on each repaint of Panel1. Other types run nothing.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Select Case Tipo_edif
            Case 0
                compruebaCondicion_vivienda()
            Case 1
                compruebaCondicion_edificio()
        End Select
    End Sub
End Class
