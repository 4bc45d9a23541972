' Edits the descriptions of seven construction phases, each switched on by a checkbox, and turns
' them into an RTF document. On load, each checkbox is ticked when a row exists in
' Est_Bas_Seg_Sal_Fas_Val for it, and the description boxes are filled from Car_Con_Val_Idioma.
' Ticking phases rebuilds a wizard of panels that the next and previous links and the progress
' control step through. Saving rewrites the Val rows and the texts, writes an XML file and
' transforms it with an XSLT into RTF. Load queries through oConn_CAT and oConn_P, so the caller
' must assign those connections and ruta_proyecto before the form is shown.
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos
Imports OleDb

Partial Public Class Form_caracteristicas_cons
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Raised with "memoria" each time grabar_estado or grabar_estado_finalizar records the form's
    ''' state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    Public Structure Controles_paneles

        Dim panel As Panel
        Dim tabla As String
    End Structure
    ''' <summary>
    ''' Describes one control whose value is stored in the database. Load and graba_datos test
    ''' checkbox first, then textbox, and otherwise use radiobtn, so exactly one of the three should
    ''' be set. nombre is matched against Texto_xml, and tabla is a prefix to which "idioma" and
    ''' "Val" are appended.
    ''' </summary>
    Public Structure Text_box_no_gen
        Dim checkbox As CheckBox
        Dim textbox As TextBox
        Dim radiobtn As Windows.Forms.RadioButton
        Dim nombre, tabla As String
    End Structure
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection

    Public oConn_CAT As OleDbConnection
    ''->Flag para saber si se ha modificado algo en el formulario
    Friend modificado As Boolean = False
    ''->Flag para saber si se ha modificado algo en el formulario
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' fichero and directorio come from get_fichero_rtf and get_directorio_rtf. The XML, XSLT and
    ''' RTF paths are built as ruta_proyecto &amp; directorio, then a separator, then fichero plus a
    ''' suffix, with nothing inserted between ruta_proyecto and directorio.
    ''' </summary>
    Public fichero As String
    Public directorio As String
    Public ruta_proyecto As String
    ''' <summary>
    ''' fases(i) mirrors CheckBox(i+1) for indices 0 to 6. It decides which panels join the wizard,
    ''' which texts graba_textos_fases writes, and which sections montar_xml emits.
    ''' </summary>
    Dim fases(6) As Boolean
    ''' <summary>
    ''' Phase panels, using the same index as fases.
    ''' </summary>
    Dim fases_paneles(6) As Panel
    Public error_txt As String
    ''' <summary>
    ''' Wizard sequence. Index 0 is Panel1, followed by the panels of the ticked phases in phase
    ''' order. coloca_paneles rebuilds it.
    ''' </summary>
    Dim paneles(0) As Panel
    ''' <summary>
    ''' Index into paneles of the visible panel. The progress control's PosicionActual is this value
    ''' plus 1.
    ''' </summary>
    Dim panel_actual As Integer
    Dim contador_panel As Integer = 0
    Public id_proyecto As Integer
    Public promotor, ubicacion As String
    Dim tex_box_no_generados(6) As Text_box_no_gen
    Dim paneles_control(0) As Controles_paneles
    ''' <summary>
    ''' Description text box for each phase, using the same index as fases.
    ''' </summary>
    Dim tb_caracteristicas(6) As TextBox

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim form_visualizador As visualizadorRTF.visualizadorRTF
    Private funciones As New funciones.funciones


    ''' <summary>
    ''' Seven decoded texts. A slot that cargar_textos_car does not fill keeps its empty string, so
    ''' its box shows blank.
    ''' </summary>
    Dim textos() As String = New String() {"", "", "", "", "", "", ""}

    Dim nombre_caract(6) As String

    ''' <summary>
    ''' Closing and the close label are wired with AddHandler here instead of with Handles clauses.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_caracteristicas_cons_Closing
        AddHandler lb_cierra_form.Click, AddressOf lb_cierra_form_Click
    End Sub

    ''' <summary>
    ''' Order matters. Arrays are mapped, texts loaded and panels hidden, then the checkbox states
    ''' are read. The change handlers are attached last, so the values set during load do not mark
    ''' the form as modified.
    ''' </summary>
    Private Sub Form_caracteristicas_cons_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cont, cont_2, cont_4 As Integer
        Dim nombre, tipo, valor As String
        Dim cont_13 As Integer

        nombre_caract(0) = Me.CheckBox1.Text ' nombre de cada una de las fases
        nombre_caract(1) = Me.CheckBox2.Text
        nombre_caract(2) = Me.CheckBox3.Text
        nombre_caract(3) = Me.CheckBox4.Text
        nombre_caract(4) = Me.CheckBox5.Text
        nombre_caract(5) = Me.CheckBox6.Text
        nombre_caract(6) = Me.CheckBox7.Text

        paneles(0) = Panel1

        tb_caracteristicas(0) = tb_desc_demoliciones
        tb_caracteristicas(1) = tb_desc_movimientos
        tb_caracteristicas(2) = tb_desc_cimentacion
        tb_caracteristicas(3) = tb_desc_cubiertas
        tb_caracteristicas(4) = tb_desc_cerramientos
        tb_caracteristicas(5) = tb_desc_acabados
        tb_caracteristicas(6) = tb_desc_inst

        fases_paneles(0) = Panel2
        fases_paneles(1) = Panel3
        fases_paneles(2) = Panel4
        fases_paneles(3) = Panel5
        fases_paneles(4) = Panel6
        fases_paneles(5) = Panel7
        fases_paneles(6) = Panel8

        ' Fills the description boxes before any TextChanged handler is attached.
        cargar_textos_car()

        ' Every phase panel is hidden and placed at (20,20), so whichever panel is shown sits in
        ' the same spot.
        For cont = 0 To fases_paneles.Length - 1
            fases_paneles(cont).Visible = False
            fases_paneles(cont).Top = 20
            fases_paneles(cont).Left = 20
        Next

        ' At this point paneles holds only Panel1, which becomes the first visible step.
        For cont_2 = 0 To paneles.Length - 1

            paneles(cont_2).Visible = False
            paneles(cont_2).Top = 20
            paneles(cont_2).Left = 20

        Next

        paneles(0).Visible = True
        panel_actual = 0

        cargar_controles_no_almacenados()

        ' In this form all seven entries are checkboxes, so only the first branch is taken.
        For cont_13 = 0 To tex_box_no_generados.Length - 1
            If tex_box_no_generados(cont_13).checkbox Is Nothing Then
                If tex_box_no_generados(cont_13).textbox Is Nothing Then
                    tipo = tex_box_no_generados(cont_13).radiobtn.GetType.ToString
                Else
                    tipo = tex_box_no_generados(cont_13).textbox.GetType.ToString
                End If
            Else
                tipo = tex_box_no_generados(cont_13).checkbox.GetType.ToString
            End If

            nombre = tex_box_no_generados(cont_13).nombre

            Select Case tipo

                ' With opcion 0, obtener_valor returns "True" only when a Val row exists. Setting
                ' Checked fires CheckBox1_CheckedChanged, which updates fases and rebuilds
                ' paneles.
                Case ("System.Windows.Forms.CheckBox")
                    valor = obtener_valor(nombre, tex_box_no_generados(cont_13).tabla, 0)

                    If valor = "True" Then
                        tex_box_no_generados(cont_13).checkbox.Checked = True
                    End If

                ' With opcion 1 the stored Valor text is returned, or Nothing when no row exists.
                Case ("System.Windows.Forms.TextBox")
                    valor = obtener_valor(nombre, tex_box_no_generados(cont_13).tabla, 1)

                    tex_box_no_generados(cont_13).textbox.Text = valor

                Case ("System.Windows.Forms.RadioButton")
                    valor = obtener_valor(nombre, tex_box_no_generados(cont_13).tabla, 0)

                    If valor = "True" Then
                        tex_box_no_generados(cont_13).radiobtn.Checked = True
                    End If

            End Select

        Next

        ' By now paneles contains Panel1 plus the panels of the phases ticked in the loop above,
        ' and only their controls get the change handler.
        For cont_4 = 0 To paneles.Length - 1
            eventos_paneles(paneles(cont_4))
        Next

        comprobar_lb_siguiente()
    End Sub
    ''' <summary>
    ''' Reads the catalog rows for the current language from Est_Bas_Seg_Sal_Fas_idioma. Their count
    ''' decides how many texts are taken. For each index cont, it takes row cont of
    ''' Car_Con_Val_Idioma in the same language, so the two result sets are paired by position.
    ''' </summary>
    Private Sub cargar_textos_car()
        Dim acceso As New Acceso_datos.Acceso_datos
        Dim datos, datos2 As DataSet
        Dim cont As Integer
        Dim texto As String

        acceso.conexion = oConn_CAT
        datos = acceso.ejecuta_consulta("Select * from Est_Bas_Seg_Sal_Fas_idioma where idioma = " & idiomaToInt, error_txt)

        For cont = 0 To datos.Tables(0).Rows.Count - 1
            acceso.conexion = oConn_P
            datos2 = acceso.ejecuta_consulta("Select * from Car_Con_Val_Idioma WHERE idioma = " & idiomaToInt, error_txt)

            ' FixNull is applied to Valor before the RTF escapes are turned into plain characters
            ' for the text box.
            texto = FixNull(datos2.Tables(0).Rows(cont).Item("Valor"))

            textos(cont) = cambia_codigos(texto)
        Next

        tb_desc_demoliciones.Text = textos(0)
        tb_desc_movimientos.Text = textos(1)
        tb_desc_cimentacion.Text = textos(2)
        tb_desc_cubiertas.Text = textos(3)
        tb_desc_cerramientos.Text = textos(4)
        tb_desc_acabados.Text = textos(5)
        tb_desc_inst.Text = textos(6)

        datos.Dispose()

    End Sub

    ''' <summary>
    ''' Converts a few RTF escapes to plain text: \par to CRLF, \tab to a tab, and the hex escapes
    ''' of five accented vowels. Binary comparison makes it case-sensitive. For example,
    ''' "Muro\parCasa" becomes "Muro", CRLF, "Casa". Other RTF control words are left as they are.
    ''' </summary>
    Private Function cambia_codigos(ByVal texto As String) As String 'cambia los codigos especiales de un rtf para poder mostrarlo en html, (dentro de un TextBox) 
        Dim texto_cod As String = texto
        'esto es sólo para los textBox
        texto_cod = Replace(texto_cod, "\par", vbCrLf, , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "\tab", Chr(9), , , CompareMethod.Binary) 'con este caracter un textbox hace el salto al siguiente elem.
        texto_cod = Replace(texto_cod, "\'fa", "ú", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "\'f3", "ó", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "\'ed", "í", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "\'e1", "á", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "\'e9", "é", , , CompareMethod.Binary)

        Return texto_cod
    End Function
    ''' <summary>
    ''' Inverse of cambia_codigos for the same seven sequences, so "ó" becomes "\'f3" and converts
    ''' back on the next load. Any other non-ASCII character passes through unchanged.
    ''' </summary>
    Private Function cambia_codigos_RTF(ByVal texto As String) As String 'cambia los caracteres especiales de un TextBox por sus codigos rtf
        Dim texto_cod As String = texto
        texto_cod = Replace(texto_cod, vbCrLf, "\par", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, Chr(9), "\tab", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "ú", "\'fa", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "ó", "\'f3", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "í", "\'ed", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "á", "\'e1", , , CompareMethod.Binary)
        texto_cod = Replace(texto_cod, "é", "\'e9", , , CompareMethod.Binary)

        Return texto_cod
    End Function
    ''' <summary>
    ''' Binds the seven phase checkboxes to the keys fases_obra1 to fases_obra7. The prefix yields
    ''' the tables Est_Bas_Seg_Sal_Fas_idioma and Est_Bas_Seg_Sal_Fas_Val.
    ''' </summary>
    Private Sub cargar_controles_no_almacenados()
        tex_box_no_generados(0).checkbox = CheckBox1
        tex_box_no_generados(1).checkbox = CheckBox2
        tex_box_no_generados(2).checkbox = CheckBox3
        tex_box_no_generados(3).checkbox = CheckBox4
        tex_box_no_generados(4).checkbox = CheckBox5
        tex_box_no_generados(5).checkbox = CheckBox6
        tex_box_no_generados(6).checkbox = CheckBox7

        tex_box_no_generados(0).nombre = "fases_obra1"
        tex_box_no_generados(1).nombre = "fases_obra2"
        tex_box_no_generados(2).nombre = "fases_obra3"
        tex_box_no_generados(3).nombre = "fases_obra4"
        tex_box_no_generados(4).nombre = "fases_obra5"
        tex_box_no_generados(5).nombre = "fases_obra6"
        tex_box_no_generados(6).nombre = "fases_obra7"

        tex_box_no_generados(0).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(1).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(2).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(3).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(4).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(5).tabla = "Est_Bas_Seg_Sal_Fas_"
        tex_box_no_generados(6).tabla = "Est_Bas_Seg_Sal_Fas_"

    End Sub
    ''' <summary>
    ''' Two-step lookup. It first finds the id in {tabla}idioma on oConn_CAT whose Texto_xml equals
    ''' nombre in the current language. It then reads {tabla}Val on oConn_P by Id_Relacionado. Both
    ''' results are Nothing when either query returns no row. opcion 0 returns the presence flag and
    ''' any other value returns Valor.
    ''' </summary>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String, ByVal opcion As Integer) As String

        Dim id As Integer
        Dim valor_check, valor As String
        Dim sql As String
        Dim data_check, data_val As DataSet

        valor_check = Nothing
        valor = Nothing

        acceso_bd.conexion = oConn_CAT
        ' nombre sits inside a double-quoted string literal in the SQL text.
        sql = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt
        data_check = acceso_bd.ejecuta_consulta(sql, error_txt)

        If data_check.Tables(0).Rows.Count > 0 Then

            ' Only the first matching catalog row is used.
            id = data_check.Tables(0).Rows(0).Item("id")
            acceso_bd.conexion = oConn_P

            sql = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
            data_val = acceso_bd.ejecuta_consulta(sql, error_txt)

            If data_val.Tables(0).Rows.Count > 0 Then
                valor_check = "True"
                valor = data_val.Tables(0).Rows(0).Item("valor")

            End If

        End If

        If opcion = 0 Then
            Return valor_check
        Else
            Return valor
        End If

    End Function


    ''' <summary>
    ''' Saves first, then records state 1 and raises evento_estado.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        graba_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Clears the Val table and writes one row per ticked checkbox or radio button, with an empty
    ''' Valor, or per text box, with its text. It then updates the phase texts, rebuilds the XML and
    ''' RTF, and clears bool_cambio.
    ''' </summary>
    Private Sub graba_datos()
        Dim cont As Integer
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim nombre, valor As String

        acceso_bd.conexion = oConn_P
        ' borramos todo antes de grabar
        acceso_bd.ejecuta_actualizacion("Delete  from Est_Bas_Seg_Sal_Fas_Val ")

        For cont = 0 To tex_box_no_generados.Length - 1

            nombre = tex_box_no_generados(cont).nombre
            If tex_box_no_generados(cont).checkbox Is Nothing Then
                If tex_box_no_generados(cont).textbox Is Nothing Then

                    If tex_box_no_generados(cont).radiobtn.Checked Then
                        ' The value is empty because the row's presence is the stored state.
                        valor = ""
                        grabar_valor(nombre, valor, tex_box_no_generados(cont).tabla)
                    Else
                        valor = ""
                    End If

                Else
                    valor = tex_box_no_generados(cont).textbox.Text
                    grabar_valor(nombre, valor, tex_box_no_generados(cont).tabla)
                End If
            Else

                If tex_box_no_generados(cont).checkbox.Checked Then
                    valor = ""
                    grabar_valor(nombre, valor, tex_box_no_generados(cont).tabla)
                Else
                    valor = ""
                End If
            End If

        Next

        ' Texts are written only for ticked phases.
        graba_textos_fases()

        ' The file name and folder are looked up again on each save, from Id_Form and the
        ' language.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        generar_rtf(fichero, directorio)
        ' Cleared so the Closing handler does not save a second time.
        bool_cambio = False
    End Sub
    ''' <summary>
    ''' For each ticked phase, the text is encoded with RTF escapes and used to update the
    ''' Car_Con_Val_Idioma row whose Id_Relacionado is the index plus 1 in the current language. For
    ''' example, cont = 2 updates Id_Relacionado = 3. Only an UPDATE is issued, so nothing is
    ''' written if that row is absent.
    ''' </summary>
    Private Sub graba_textos_fases()
        Dim cont As Integer
        Dim texto, texto_cod As String
        Dim acceso As New Acceso_datos.Acceso_datos
        acceso.conexion = oConn_P
        For cont = 0 To fases.Length - 1
            If fases(cont) Then
                texto = tb_caracteristicas(cont).Text
                texto_cod = cambia_codigos_RTF(texto)
                ' Quotes are doubled because the value goes inside a double-quoted SQL literal: He
                ' said "x" becomes He said ""x"".
                texto_cod = Replace(texto_cod, """", """""")
                acceso.ejecuta_actualizacion("Update Car_Con_Val_Idioma SET Valor=""" & texto_cod & """ where Id_Relacionado=" & (cont + 1).ToString & " and idioma = " & idiomaToInt)

            End If

        Next
    End Sub
    ''' <summary>
    ''' Uses the same id lookup as obtener_valor, then updates the Val row if one exists and inserts
    ''' one otherwise. When no catalog id matches, nothing is written. error_txt receives the result
    ''' of ejecuta_actualizacion.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)
        Dim id As Integer
        Dim sql As String
        Dim data_check, data_val As DataSet

        acceso_bd.conexion = oConn_CAT
        sql = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt
        data_check = acceso_bd.ejecuta_consulta(sql, error_txt)
        If data_check.Tables(0).Rows.Count > 0 Then
            acceso_bd.conexion = oConn_P
            id = data_check.Tables(0).Rows(0).Item("id")
            sql = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
            data_val = acceso_bd.ejecuta_consulta(sql, error_txt)

            ' Quotes are doubled for the double-quoted SQL literal, as in graba_textos_fases.
            valor = Replace(valor, """", """""")

            If data_val.Tables(0).Rows.Count > 0 Then
                sql = "update  " & tabla & "Val  SET  Valor=""" & valor & """ where  Id_Relacionado=" & id.ToString
                error_txt = acceso_bd.ejecuta_actualizacion(sql)

            Else
                sql = "insert into " & tabla & "Val (Id_Relacionado,Valor) values (" & id.ToString & ",""" & valor & """)"
                error_txt = acceso_bd.ejecuta_actualizacion(sql)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shared handler for the seven phase checkboxes. It dispatches on the control name through
    ''' late binding on sender and stores the state in fases(n-1). It also fires when Load sets
    ''' Checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged

        Select Case sender.name
            Case "CheckBox1"
                fases(0) = sender.checked
                If sender.checked Then

                Else

                End If
            Case "CheckBox2"
                fases(1) = sender.checked
                If sender.checked Then

                Else

                End If
            Case "CheckBox3"
                fases(2) = sender.checked
                If sender.checked Then

                Else

                End If
            Case "CheckBox4"
                fases(3) = sender.checked
                If sender.checked Then

                Else

                End If
            Case "CheckBox5"
                fases(4) = sender.checked
                If sender.checked Then

                Else

                End If
            Case "CheckBox6"
                fases(5) = sender.checked
                If sender.checked Then

                Else

                End If
            Case "CheckBox7"
                fases(6) = sender.checked
                If sender.checked Then

                Else

                End If


        End Select

        ' After any toggle, the wizard sequence is rebuilt and the next link is updated.
        coloca_paneles()

        comprobar_lb_siguiente()

    End Sub
    ''' <summary>
    ''' Counts the ticked phases, resizes paneles to 1 + count and fills slots 1 and up in phase
    ''' order. PasosTotales is set to paneles.Length. For example, with phases 2 and 5 ticked,
    ''' paneles becomes {Panel1, Panel3, Panel6} and PasosTotales is 3. Panel visibility is not
    ''' changed here.
    ''' </summary>
    Private Sub coloca_paneles()
        Dim cont_2, cont_c As Integer
        Dim cont_c2 As Integer
        Dim cont As Integer = 0
        For cont_c = 0 To fases.Length - 1
            If fases(cont_c) Then
                cont = cont + 1
            End If
        Next
        ' Preserve keeps Panel1 at index 0. The higher slots are overwritten by the loop below.
        ReDim Preserve paneles(0 + cont)
        progressCaracteristicas.PasosTotales = cont + 1
        cont_2 = 0
        For cont_c2 = 0 To fases.Length - 1
            If fases(cont_c2) Then
                cont_2 = cont_2 + 1
                paneles(0 + cont_2) = fases_paneles(cont_c2)

            End If
        Next
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim cont As Integer
        ' Because coloca_paneles keeps PasosTotales equal to paneles.Length, PasosTotales - 1 is
        ' the last index and the link stops there.
        If panel_actual < progressCaracteristicas.PasosTotales - 1 Then
            panel_actual = panel_actual + 1
            For cont = 0 To paneles.Length - 1
                paneles(cont).Visible = False

            Next
            paneles(panel_actual).Visible = True


        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente()
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim cont As Integer
        ' Stops at index 0, the first step.
        If panel_actual > 0 Then

            panel_actual = panel_actual - 1
            For cont = 0 To paneles.Length - 1
                paneles(cont).Visible = False

            Next
            paneles(panel_actual).Visible = True


        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim cont As Integer
        Dim x_p, w, width_b As Integer
        Dim salto, donde As Double
        x_p = sender.location.x
        w = sender.size.width

        width_b = progressCaracteristicas.PasosTotales

        ' salto is the pixel width of one step. For example, with width 809 and 4 steps,
        ' Math.Round(809 / 4) = 202, and a click at X = 450 gives 450 \ 202 = 2, the third panel.
        salto = Math.Round(w / width_b)
        donde = e.X \ (CLng(salto))

        ' The range check keeps donde inside paneles. With salto 202 and 4 steps, a click at X =
        ' 808 gives 4, which is ignored, and the position stays where it was.
        If donde < progressCaracteristicas.PasosTotales And donde >= 0 Then

            panel_actual = donde
            For cont = 0 To paneles.Length - 1
                paneles(cont).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente()
    End Sub

    ''' <summary>
    ''' PosicionActual is 1-based, so the next link is hidden on the last step.
    ''' </summary>
    Private Sub comprobar_lb_siguiente()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            LinkLabel_siguiente.Visible = False
        Else
            LinkLabel_siguiente.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' montar_xml must run before genera_rtf, because the transform reads the XML file that
    ''' montar_xml writes.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        Dim dir_inicio As String
        dir_inicio = IO.Directory.GetCurrentDirectory.ToString
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    Private Sub montar_xml()
        Dim win As IO.StreamWriter
        Dim cadena, texto As String
        Dim cont As Integer

        ' The file is opened with append False, so each run overwrites fichero.xml in UTF-8.
        win = New IO.StreamWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        acceso_bd.conexion = oConn_G
        cadena = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"

        ' The stylesheet instruction points to fichero.xslt, and the root element is informe.
        cadena = cadena & "<?xml-stylesheet href=" & Chr(34) & fichero & ".xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" & "<informe>"

        For cont = 0 To fases.Length - 1
            If fases(cont) Then
                ' Each ticked phase becomes an element named caracteristicas_constructivasN, where
                ' N is the index plus 1, wrapped in \par markers.
                cadena = cadena & "<caracteristicas_constructivas" & (cont + 1).ToString & ">"
                cadena = cadena & " \par "
                texto = Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_caracteristicas(cont).Text)
                cadena = cadena & texto
                ' Carriage returns in the accumulated string become \par, so line breaks from the
                ' text box turn into RTF paragraph breaks. Line feeds are left in place. Earlier
                ' sections no longer contain CR, so repeating this on each pass changes nothing
                ' there.
                cadena = Replace(cadena, Chr(13), "\par", , , CompareMethod.Binary)
                cadena = cadena & "</caracteristicas_constructivas" & (cont + 1).ToString & ">"
                cadena = cadena & " \par \par "

            End If

        Next
        ' Accents are converted once, over the whole string.
        cadena = pasar_texto_a_texto_xml_rtf_acentos(cadena)

        win.WriteLine(cadena)


        ' The closing root tag is written on its own line after the body.
        win.WriteLine("</informe>")

        win.Close()

    End Sub
    ''' <summary>
    ''' Calls funciones.gen_xslt with the file names and the current directory. It then loads the
    ''' XML written by montar_xml and transforms it with fichero.xslt into fichero_gen.rtf. A load
    ''' error is shown in a message, and the transform is still attempted.
    ''' </summary>
    Private Sub genera_rtf()
        Dim dir_inicio As String
        dir_inicio = IO.Directory.GetCurrentDirectory.ToString
        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, dir_inicio)
        Dim xmlDoc As New Xml.XmlDocument
        Dim xslt_version As Xml.Xsl.XslTransform
        Dim xw As Xml.XmlTextWriter = Nothing
        dir_inicio = IO.Directory.GetCurrentDirectory.ToString

        ' With no resolver, external resources referenced by the XML are not fetched on load.
        xmlDoc.XmlResolver = Nothing
        Try
            xmlDoc.Load(ruta_proyecto & directorio & "\" & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        xslt_version = New Xml.Xsl.XslTransform


        Try
            ' The RTF is written in the system default ANSI encoding, unlike the UTF-8 XML.
            xw = New Xml.XmlTextWriter(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf", System.Text.Encoding.Default)
            'crea un objeto para guardar los datos
            ' el proc.  xslt q se carga
            Dim xslFile2 As New Xml.Xsl.XslTransform

            ' carga el proc. XSLT

            xslFile2.Load(ruta_proyecto & directorio & "\" & fichero & ".xslt")
            'Cambia el documento xml en documento rtf usando el procedimiento
            ' xslt y lo escribe en  el objeto guardar
            xslFile2.Transform(xmlDoc, Nothing, xw, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            ' The writer is closed even when loading or transforming the stylesheet fails.
            If xw IsNot Nothing Then
                xw.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Regenerates the RTF from the current tick state and text box contents without saving to the
    ''' database, so bool_cambio is left as it is. It then opens the viewer as an MDI child at this
    ''' form's position.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
        generar_rtf(fichero, directorio)
        Dim visu As New visualizadorRTF.visualizadorRTF
        visu.fichero = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        visu.MdiParent = Me.ParentForm
        visu.Left = Me.Left
        visu.Top = Me.Top
        visu.Show()
        form_visualizador = visu
    End Sub
    ''' <summary>
    ''' Walks the controls recursively through panels and group boxes and attaches cambia_algo to
    ''' text, radio and checkbox changes. Types are matched by their exact lowercase full name, so
    ''' subclasses of these controls are skipped.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Panel)
        Dim tipo_control As String
        For Each ctrl As Control In panel.Controls

            tipo_control = LCase(CObj(ctrl).GetType.ToString)
            Select Case tipo_control

                Case "system.windows.forms.groupbox"
                    eventos_groupbox(ctrl)

                Case "system.windows.forms.panel"
                    eventos_paneles(ctrl)

                Case "system.windows.forms.textbox"
                    AddHandler ctrl.TextChanged, AddressOf cambia_algo

                Case "system.windows.forms.radiobutton"
                    Dim radio As RadioButton
                    radio = ctrl
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo

                Case "system.windows.forms.checkbox"
                    Dim chk As CheckBox
                    chk = ctrl
                    AddHandler chk.CheckedChanged, AddressOf cambia_algo

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same walk as eventos_paneles, starting from a group box. The two methods call each other for
    ''' nested containers.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim tipo_control As String
        For Each ctrl As Control In groupbox.Controls

            tipo_control = LCase(CObj(ctrl).GetType.ToString)
            Select Case tipo_control

                Case "system.windows.forms.groupbox"
                    eventos_groupbox(ctrl)

                Case "system.windows.forms.panel"
                    eventos_paneles(ctrl)

                Case "system.windows.forms.textbox"
                    AddHandler ctrl.TextChanged, AddressOf cambia_algo

                Case "system.windows.forms.radiobutton"
                    Dim radio As RadioButton
                    radio = ctrl
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo

                Case "system.windows.forms.checkbox"
                    Dim chk As CheckBox
                    chk = ctrl
                    AddHandler chk.CheckedChanged, AddressOf cambia_algo

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Any edit marks the form as modified, which triggers the save in Closing.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bool_cambio = True
    End Sub

    ''' <summary>
    ''' Records state 1 for this form and language.
    ''' </summary>
    Private Sub grabar_estado()
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("memoria")

    End Sub
    ''' <summary>
    ''' Records state 2, which is used when the user finishes.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Saves and records the finished state. The form stays open.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        graba_datos()

        grabar_estado_finalizar()
    End Sub

    ''' <summary>Changes not yet saved are saved on closing.</summary>
    Private Sub Form_caracteristicas_cons_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' The save happens only when bool_cambio is set. e.Cancel is never set, so the form closes
        ' after saving.
        If bool_cambio Then
            graba_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Close goes through the Closing handler, so pending changes are saved here as well.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
