Imports funciones.funciones
Imports Idiomas.IdiomasUtilidades

Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx


#Region "eventos"
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub eventoControlCapituloEventHandler(ByVal iCapitulo As Integer)

#End Region

#Region "Constantes"
    ''' <summary>
    ''' These are base names of embedded RTF help texts; Mostrar_informacion adds the language
    ''' extension.
    ''' </summary>
    Private Const RTF_07 As String = "LE_certificacion_infoC1yC2_Io"
    Private Const RTF_08 As String = "LE_certificacion_infoC1yC2_Ir"
    Private Const RTF_09 As String = "LE_certificacion_infoC1yC2_Is"
    Private Const RTF_10 As String = "LE_certificacion_infoC1yC2_R"
    Private Const RTF_11 As String = "LE_certificacion_infoC1yC2_Rprima"

#End Region

#Region "Variables"

    Private _tipo_edificio As Integer
    Private _es_compacto As Boolean '****************Si el valor es verdadero es ajustado y compacto, si es falso significa que es libre o poco ajustado'


#End Region

#Region " Código generado por el Diseñador de Windows Forms "

#End Region

#Region "Propiedades de la Clase"

#End Region

#Region "Métodos de la clase"
    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Esta función pinta la etiqueta simplificada. Para ello calcula el punto más estrecho  
    ''' y a partir de allí pinta el rótulo oblicuo 
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub pintaetiquetaSimplificada()

        'crea el area de dibujo '
        Dim formGraphics As Graphics = Panel_etiqueta_simplificada.CreateGraphics()

        ' These are fixed panel coordinates. They do not follow the label's size, so moving or
        ' resizing the label in the designer means changing them by hand.
        posX = 219     'punto mas estrecho del polígono, cercano a la etiqueta del certificado
        posY = 18

        Dim myPath As New System.Drawing.Drawing2D.GraphicsPath()

        With lb_certificacion_etiqueta_simplificada
            ' The outline sits 1 px outside the label on the left and top and 2 px outside on the
            ' right and bottom. The label's Left and Top are measured in its parent's coordinates,
            ' while the path is drawn on the panel. The shape lines up only while the label is a
            ' direct child of Panel_etiqueta_simplificada.
            myPath.AddLine(.Left - 1, .Top - 1, .Left + .Width + 2, .Top - 1)
            ' The right side narrows from both corners of the label to the single point posX,
            ' posY, so the figure is a box with a pointed tip toward the certificate label.
            myPath.AddLine(.Left + .Width + 2, .Top - 1, posX, posY)
            myPath.AddLine(posX, posY, .Left + .Width + 2, .Top + .Height + 2)
            myPath.AddLine(.Left + .Width + 2, .Top + .Height + 2, .Left - 1, .Top + .Height + 2)
            myPath.AddLine(.Left - 1, .Top + .Height + 2, .Left - 1, .Top - 1)


            ' Create solid brush. 
            Dim brush As New SolidBrush(.BackColor)

            ' Create pen. 
            Dim blackPen As New Pen(Color.Black)
            myPath.CloseFigure()


            ' Fill path on screen. 
            formGraphics.FillPath(brush, myPath)

            ' Draw path to screen. 
            formGraphics.DrawPath(blackPen, myPath)
            blackPen.Dispose()
            brush.Dispose()

        End With
        myPath.Dispose()
        formGraphics.Dispose()

    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Pinta las etiquetas
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub Panel_etiqueta_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_etiqueta.Paint
        pintaEtiqueta()

    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Pinta la etiqueta simplificada
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub Panel_etiqueta_simplificada_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_etiqueta_simplificada.Paint
        pintaetiquetaSimplificada()
    End Sub
    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' muestra un mensaje sobre la casilla Io
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub lb_Io_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Io.Click
        ' The help title is passed as literal text, not as a message code, so it is not
        ' translated.
        Mostrar_informacion(RTF_07, "", "", "Io")
    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' muestra un mensaje sobre la casilla Ir
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub lb_Ir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Ir.Click
        Mostrar_informacion(RTF_08, "", "", "Ir")
    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' muestra un mensaje sobre la casilla Is
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub lb_Is_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Is.Click
        Mostrar_informacion(RTF_09, "", "", "Is")
    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' muestra un mensaje sobre la casilla R
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub lb_R_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_R.Click
        Mostrar_informacion(RTF_10, "", "", "R")

    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' muestra un mensaje sobre la casilla Rprima
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub lb_Rprima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_Rprima.Click
        Mostrar_informacion(RTF_11, "", "", "R'")
    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Muestra en un formulario la información de un recurso rtf o de un mensaje
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub Mostrar_informacion(ByVal nome_rtf As String, ByVal codigo_mensaxe As String, _
                                    ByVal cod_titulo As String, ByVal titulo As String)
        Dim formu As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' A title code takes priority over a literal title. If neither is given, the title keeps
        ' whatever the form already had.
        If cod_titulo <> "" Then
            'si se indica un código de titulo lo muestra '
            formu.titulo_formulario = cargar_mensaxe(cod_titulo, idiomaToInt)
        ElseIf titulo <> "" Then
            'si se indica directamente el texto del titulo lo muestra'
            formu.titulo_formulario = titulo
        End If
        ' This is copied only after the title is chosen, so both title fields show the same text.
        formu.Titulo = formu.titulo_formulario
        formu.pe_de_paxina = ""
        ' An RTF resource takes priority over a message code. The resource name gets the extension
        ' for the current language appended, so each language needs its own embedded file.
        If nome_rtf <> "" Then
            formu.Cargar_rtf(Get_Stream_Recurso_Incrustado(nome_rtf & get_extenxion_rtf_del_idioma(idiomaToInt)), RichTextBoxStreamType.RichText)
        ElseIf codigo_mensaxe <> "" Then
            formu.Texto = mostrar_mensaje(codigo_mensaxe, False, MsgBoxStyle.Information, "")
        End If
        formu.ShowDialog()
        formu.Dispose()

    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' calcula la compacidad en funcion del volumen encerrado y la superficie exterior
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub tb_volumen_compacidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_superficie_compacidad.TextChanged, tb_volumen_compacidad.TextChanged
        ' This fires on every keystroke in either box, so partial input briefly shows the prompt
        ' texts in tb_compacidad.
        calcula_compacidad()
    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' calcula la compacidad en funcion del volumen encerrado y la superficie exterior
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub calcula_compacidad()

        Dim valor_compacidad, valor_superficie, valor_volumen As Double

        valor_superficie = 0
        valor_volumen = 0

        valor_superficie = obten_doble(tb_superficie_compacidad.Text)
        valor_volumen = obten_doble(tb_volumen_compacidad.Text)

        ' Volume is checked before surface, so with both boxes empty or zero the volume prompt is
        ' shown. No table reload happens until both values are positive.
        If valor_volumen <= 0 Then
            tb_compacidad.Text = "Introduzca volumen"
        Else
            If valor_superficie > 0 Then
                ' Compactness is enclosed volume divided by outer surface. For example, 1000 m³
                ' over 400 m² gives 2.5, which is compact for both types; 700 m³ over 400 m² gives
                ' 1.75, which is compact for neither.
                valor_compacidad = valor_volumen / valor_superficie
                tb_compacidad.Text = Format(valor_compacidad, "0.###")

                ' Only types 0 and 1 are handled. Any other value leaves _compacidad as it was
                ' from the previous calculation.
                Select Case Me._tipo_edif
                    Case 0           'si es una vivienda
                        If valor_compacidad >= 2 Then
                            Me._compacidad = True
                        Else
                            Me._compacidad = False
                        End If

                    Case 1           'si es un Edificio
                        If valor_compacidad >= 2.5 Then
                            Me._compacidad = True
                        Else
                            Me._compacidad = False
                        End If
                End Select
                ' This runs only when both volume and surface are positive. It receives the
                ' properties Tipo_edif and Compacidad, which now holds the compactness just
                ' worked out.
                cargaValoresTablaLE(Tipo_edif, Num_tabla, Compacidad)
            Else
                tb_compacidad.Text = "Introduzca superficie."
            End If
        End If
    End Sub


    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' segun la calificación de la vivienda carga una imagen con una calificación 'totalmente pintada'
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub PonherImaxeEtiqueta()

        Dim bm As System.Drawing.Image = Nothing
        ' An empty rating leaves the current image in place. A rating outside "A" to "G",
        ' including a lowercase letter, leaves bm as Nothing and clears the image.
        If Calificacion <> "" Then
            Select Case Calificacion
                Case "A"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionA.PNG")
                Case "B"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionB.PNG")
                Case "C"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionC.PNG")
                Case "D"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionD.PNG")
                Case "E"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionE.PNG")
                Case "F"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionF.PNG")
                Case "G"
                    bm = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionG.PNG")
            End Select

            PB_etiqueta_certificado.Image = bm
        End If
    End Sub


    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Carga los valores en la etiqueta lo que tenemos en base de datos
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub PonherValoresEtiqueta()
        lb_etiqueta_eficiencia_proyecto.Text = _ProyectoNombre
        lb_etiqueta_eficiencia_edificio.Text = _ProyectoDescripcion
        ' Municipality and climate zone share one label, separated by " / ".
        lb_etiqueta_eficiencia_localidad_zona.Text = _ProyectoMunicipio & " / " & _ZonaClimatica
        ' _ProyectoTipoEdificio must hold an integer as text; CInt throws on an empty or
        ' non-numeric string.
        lb_etiqueta_eficiencia_uso_edificio.Text = NomeTipoVivienda(CInt(_ProyectoTipoEdificio))
    End Sub


    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Muestra el calendario para la fecha 
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub lb_img_data1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_img_data1.Click, lb_img_data2.Click


        With ControlData1
            .Visible = True
            ' The offsets are relative to the form's client area. They place ControlData1
            ' correctly only while its own parent is the form.
            .Top = ObtenerDesplazamientoVerticalPadre(sender)
            ' The second icon opens the calendar above itself, with its bottom edge at the icon's
            ' top. The first icon opens it level with the icon's top.
            If sender.name = "lb_img_data2" Then
                .Top = ObtenerDesplazamientoVerticalPadre(sender) - ControlData1.Height
            End If

            ' The calendar opens 4 px to the right of the clicked icon.
            .Left = sender.Width + ObtenerDesplazamientoIzqPadre(sender) + 4
            .BringToFront()
        End With
        ' This is stored after the calendar is placed and is read when a date is chosen, to know
        ' which icon opened the calendar.
        nomeLabel = sender.name
    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' cuando se cambia la fecha en la etiqueta, calcula la fecha que caducará la certificación y la pone en su control 
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub ControlData1_eventData(ByVal a As Date) Handles ControlData1.eventData
        ' Only a date picked from the second calendar icon fills in the signing place, date and
        ' validity; a date picked from the first icon changes nothing here. If no icon has been
        ' clicked yet, nomeLabel is Nothing and no case matches.
        Select Case nomeLabel
            Case "lb_img_data1"
                Exit Sub
            Case "lb_img_data2"

                Dim fecha As Date
                Dim c As String

                Dim nomes_meses As String() = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, meses)
                ' nomes_meses is indexed from zero, so it must hold twelve month names, January at index
                ' 0. a.Month runs from 1 to 12.
                c = "En " & _ProyectoMunicipio & ",a " & a.Day.ToString & " de " & nomes_meses(a.Month - 1) & " de " & a.Year.ToString
                lb_etiqueta_eficiencia_lugar_fecha.Text = c
                _fechaFirma = a

                ' Validity is ten years from signing on the same day and month. AddYears turns a
                ' signing on 29 February into 28 February when the target year is not a leap year.
                fecha = a.AddYears(10)

                ' CStr formats the date with the current culture's settings, so the displayed text
                ' changes with regional settings.
                tb_etiqueta_eficiencia_validez.Text = CStr(fecha)
                _fechaValidez = fecha
        End Select

    End Sub

    Private Sub ControlData1_pechaData(ByVal a As String) Handles ControlData1.pechaData
        ' Closing the calendar moves focus to Groupb1, so focus does not stay on a hidden control.
        ControlData1.Visible = False
        Groupb1.Focus()

    End Sub

    ''' -----------------------------------------------------------------------------------------------
    ''' <summary>
    ''' calcula el desplazamiento horizonal del control del formulario con respecto a su control contenedor
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------
    Private Function ObtenerDesplazamientoIzqPadre(ByVal ctr As Control)
        Dim valor As Integer = 0
        ' The sum stops at the form and leaves out the form's own Left, giving a position within
        ' the form. A control that is not on a form sums up to its topmost parent.
        If ctr Is Me Then
            'no hacemos nada
        Else
            valor = ctr.Left
            If Not ctr.Parent Is Nothing Then
                valor += ObtenerDesplazamientoIzqPadre(ctr.Parent)
            End If
        End If
        Return valor

    End Function


    ''' -----------------------------------------------------------------------------------------------
    ''' <summary>
    ''' calcula el desplazamiento vertical del control del formulario con respecto a su control contenedor
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------
    Private Function ObtenerDesplazamientoVerticalPadre(ByVal ctr As Control)
        Dim valor As Integer = 0
        If ctr Is Me Then
            'no hacemos nada
        Else
            valor = ctr.Top
            If Not ctr.Parent Is Nothing Then
                valor += ObtenerDesplazamientoVerticalPadre(ctr.Parent)
            End If
        End If
        Return valor
    End Function
    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Cambia el ancho de los controles de este panel
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub Panel_combos_proyecto_viv_Resize(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Panel_combos_proyecto_viv.Resize
        ' Each combo is 10 px narrower than the panel, leaving a margin. Refresh repaints it at
        ' the new width at once.
        ccf_viv_1.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_1.Refresh()
        ccf_viv_2.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_2.Refresh()
        ccf_viv_3.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_3.Refresh()
        ccf_viv_4.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_4.Refresh()
        ccf_viv_5.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_5.Refresh()
        ccf_viv_6.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_6.Refresh()
        ccf_viv_7.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_7.Refresh()
        ccf_viv_8.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_8.Refresh()
        ccf_viv_9.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_9.Refresh()
        ccf_viv_10.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_10.Refresh()
        ccf_viv_11.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_11.Refresh()
        ccf_viv_12.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_12.Refresh()
        ccf_viv_13.Width = Panel_combos_proyecto_viv.Width - 10
        ccf_viv_13.Refresh()

    End Sub

    ''' ------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Cambia el ancho de los controles de este panel
    ''' </summary>
    ''' -----------------------------------------------------------------------------------------------------------
    Private Sub Panel_combos_proyecto_edif_Resize(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Panel_combos_proyecto_edif.Resize
        ' Each combo is 10 px narrower than the panel, leaving a margin. Refresh repaints it at
        ' the new width at once.
        ccf_edif_1.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_1.Refresh()
        ccf_edif_2.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_2.Refresh()
        ccf_edif_3.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_3.Refresh()
        ccf_edif_4.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_4.Refresh()
        ccf_edif_5.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_5.Refresh()
        ccf_edif_6.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_6.Refresh()
        ccf_edif_7.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_7.Refresh()
        ccf_edif_8.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_8.Refresh()
        ccf_edif_9.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_9.Refresh()
        ccf_edif_10.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_10.Refresh()
        ccf_edif_11.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_11.Refresh()
        ccf_edif_12.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_12.Refresh()
        ccf_edif_13.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_13.Refresh()
        ccf_edif_14.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_14.Refresh()
        ccf_edif_15.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_15.Refresh()
        ccf_edif_16.Width = Panel_combos_proyecto_edif.Width - 10
        ccf_edif_16.Refresh()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Si la etiqueta de la fecha está vacía muestra un aviso
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub lb_etiqueta_eficiencia_lugar_fecha_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_etiqueta_eficiencia_lugar_fecha.TextChanged
        ' The warning is visible exactly while the place-and-date text is empty. It therefore
        ' shows until a date is picked from the second calendar icon.
        If lb_etiqueta_eficiencia_lugar_fecha.Text <> "" Then
            Control_advertencia_FECHA.Visible = False
        Else
            Control_advertencia_FECHA.Visible = True
        End If
    End Sub


    Private Sub valores_DB_HE(ByVal sender As Object, ByVal e As System.EventArgs)
        cargar_datos_proxecto()
    End Sub


    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' Only types 0 and 1 run a check; any other value paints without one.
        Select Case Tipo_edif
            Case 0                  'si es una vivienda
                compruebaCondicion_vivienda()
            Case 1                  'si es un Edificio
                compruebaCondicion_edificio()
        End Select

    End Sub

    ''' <summary>
    ''' Sets the captions of all three panels to the finished-building wording as fixed Spanish
    ''' text, without going through the language files.
    ''' </summary>
    Public Sub Edificio_Terminado()
        Me.Label251.Text = "Certificación de Edificio Terminado"
        Me.lb_Panel01_02.Text = "2. Certificado de Edificio Terminado"
        Me.lb_Panel01_01.Text = "1. Certificación de Edificio Terminado"
        Me.Gb_P00_01.Text = "Certificación de eficiencia energética de Edificio Terminado.       ."
        Me.Label18.Text = "Certificación de Edificio Terminado"
        Me.lb_Panel02_02.Text = "2. Certificado de Edificio Terminado"
        Me.lb_Panel02_01.Text = "1. Certificación de Edificio Terminado"
        Me.Label43.Text = "Certificación de Edificio Terminado"
        Me.lb_Panel03_02.Text = "2. Certificado de Edificio Terminado"
        Me.lb_Panel03_01.Text = "1. Certificación de Edificio Terminado"

    End Sub
#End Region


End Class
