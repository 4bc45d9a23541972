' Builds the form's pages 75 and 76, wires a few labels to section navigation, and merges the
' generated section documents. Each Inicio_Panel method creates one page the way a designer would:
' a title label, an outer group box, and an inner group box holding a Si/No pair of flat radio
' buttons, a question label and an information control. The matching Cargar_idioma method fills
' that information control with RTF help text from an embedded resource chosen by language, so the
' Inicio method must run first or the control reference is still Nothing. The label click handlers
' raise Evento_ir_a_seccion with a section index. XuntarRTF_DB_HS reads the six Id_Form_DB_HS
' fields, so they must be set before it runs, and hands the resulting file paths to a shared
' helper that works on the hidden TextControl_08_invisible.
Imports OleDb
Imports System.IO
Imports TXTextControl

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Each of these six ids is looked up with get_fichero_rtf in XuntarRTF_DB_HS to get the base
    ''' name of one generated file. Id_Form_DB_HS (index 0) also supplies the path that is passed to
    ''' the helper on its own as the third argument.
    ''' </summary>
    Public Id_Form_DB_HS As Integer
    Public Id_Form_DB_HS1 As Integer
    Public Id_Form_DB_HS2 As Integer
    Public Id_Form_DB_HS3 As Integer
    Public Id_Form_DB_HS4 As Integer
    Public Id_Form_DB_HS5 As Integer

#Region "Documentos RTF del formulario"
    ''' <summary>
    ''' Both constants are base names of embedded RTF resources and are never used alone. The
    ''' Cargar_idioma methods append the extension returned by get_extenxion_rtf_del_idioma, so each
    ''' supported language needs its own resource under the base name plus that extension.
    ''' </summary>
    Private Const RTF_P75_01 As String = "DB_HS_6_info_01"              '"Mantenimiento y conservación (artículo 6). Sección HS 1 Protección frente a la humedad"
    Private Const RTF_P76_01 As String = "DB_HS_Seccion_1_Apendice_A"       '"Apéndice A, terminología. Sección HS 1 Protección frente a la humedad"

#End Region
#Region "Carga de documento  RTF del formulario"

#Region "DOCUMENTOS DEL FORMULARIO"

#Region "Pagina 75"


    ''' <summary>
    ''' Loads page 75's help text into Control_informacion_P75_01, which only exists after
    ''' Inicio_Panel_DB_HS_75 has run. The stream comes from the embedded resource named by
    ''' RTF_P75_01 plus the language extension, and it is read as rich text.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_75(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim fstream_DB_HS As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P75_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Dim pass As String = ""
        Dim mem_str_2 As String = ""
        ' The same empty pass variable goes in as both the third and the fifth argument, and
        ' mem_str_2 is empty as well. Only the stream, the stream type and the display mode carry
        ' page-specific data.
        Control_informacion_P75_01.Cargar_RTF(fstream_DB_HS,
                                              RichTextBoxStreamType.RichText,
                                              pass,
                                              mem_str_2,
                                              pass,
                                              Controles.Form_Informacion_RTF.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Page 75 hierarchy: Panel_DB_HS_75 holds the title label and Groupb_P75_01. That group holds
    ''' Groupb_P75_01_01, which holds the warning icon, both radio buttons, the question label and
    ''' the information control. The finished panel is added to the form's Controls at the end.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_75()
        'Agrupados => Panel, Label...
        Me.Panel_DB_HS_75 = New System.Windows.Forms.Panel()
        Me.Lbl_P75_01 = New System.Windows.Forms.Label()
        Me.Groupb_P75_01 = New controles.Groupb()
        Me.Groupb_P75_01_01 = New controles.Groupb()
        Me.Control_advertencia_P75_01 = New controles.control_advertencia()
        Me.Radio_P75_01_Si = New controles.control_radio_flat()
        Me.Radio_P75_01_No = New controles.control_radio_flat()
        Me.Label_P75_02 = New System.Windows.Forms.Label()
        Me.Control_informacion_P75_01 = New controles.Control_informacion()
        ' Layout is suspended on the panel, both groups and the form before the many property
        ' assignments below, so they do not each trigger a layout pass.
        Me.Panel_DB_HS_75.SuspendLayout()
        Me.Groupb_P75_01.SuspendLayout()
        Me.Groupb_P75_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_75
        '
        Me.Panel_DB_HS_75.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_75.Controls.Add(Me.Lbl_P75_01)
        Me.Panel_DB_HS_75.Controls.Add(Me.Groupb_P75_01)
        Me.Panel_DB_HS_75.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' Page 76's panel uses the same location, size and TabIndex, so the two pages occupy
        ' exactly the same area of the form.
        Me.Panel_DB_HS_75.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_75.Name = "Panel_DB_HS_75"
        Me.Panel_DB_HS_75.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_75.TabIndex = 485
        '
        'Lbl_P75_01
        '
        Me.Lbl_P75_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P75_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P75_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P75_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P75_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P75_01.Name = "Lbl_P75_01"
        Me.Lbl_P75_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P75_01.TabIndex = 128
        ' The title matches the text noted next to RTF_P75_01, so the heading and the loaded help
        ' document describe the same topic.
        Me.Lbl_P75_01.Text = "Mantenimiento y conservación (artículo 6). Sección HS 1 Protección frente a la hum" & _
            "edad"
        Me.Lbl_P75_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P75_01
        '
        Me.Groupb_P75_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P75_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P75_01.Controls.Add(Me.Groupb_P75_01_01)
        Me.Groupb_P75_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' y=60 places the group just below the title label, which runs from y=8 to y=48 (8 + 40).
        Me.Groupb_P75_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P75_01.Name = "Groupb_P75_01"
        Me.Groupb_P75_01.Size = New System.Drawing.Size(809, 460)
        Me.Groupb_P75_01.TabIndex = 139
        Me.Groupb_P75_01.TabStop = False
        Me.Groupb_P75_01.Text = Nothing
        '
        'Groupb_P75_01_01
        '
        Me.Groupb_P75_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P75_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P75_01_01.Controls.Add(Me.Control_advertencia_P75_01)
        Me.Groupb_P75_01_01.Controls.Add(Me.Radio_P75_01_Si)
        Me.Groupb_P75_01_01.Controls.Add(Me.Radio_P75_01_No)
        Me.Groupb_P75_01_01.Controls.Add(Me.Label_P75_02)
        Me.Groupb_P75_01_01.Controls.Add(Me.Control_informacion_P75_01)
        Me.Groupb_P75_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P75_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P75_01_01.Name = "Groupb_P75_01_01"
        ' The height of 116 is sized to the radios: the No button starts at y=92 and is 19 high,
        ' so it ends at 111, inside the box.
        Me.Groupb_P75_01_01.Size = New System.Drawing.Size(380, 116)
        Me.Groupb_P75_01_01.TabIndex = 166
        Me.Groupb_P75_01_01.TabStop = False
        Me.Groupb_P75_01_01.Text = Nothing
        '
        'Control_advertencia_P75_01
        '
        Me.Control_advertencia_P75_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P75_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P75_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' The warning icon sits at the bottom right of the inner group (352 + 24 = 376 of 380) and
        ' starts hidden. Its mensaxe text is what it carries when shown.
        Me.Control_advertencia_P75_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P75_01.mensaxe = "Advertencia:  ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P75_01.Name = "Control_advertencia_P75_01"
        Me.Control_advertencia_P75_01.Size = New System.Drawing.Size(24, 22)
        Me.Control_advertencia_P75_01.TabIndex = 98
        Me.Control_advertencia_P75_01.Visible = False
        '
        'Radio_P75_01_Si
        '
        Me.Radio_P75_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' Si starts checked, so a new page reads as answered "Si" until the user changes it. Tag
        ' "1" here and Tag "2" on No tell the two answers apart.
        Me.Radio_P75_01_Si.Checked = True
        Me.Radio_P75_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P75_01_Si.Name = "Radio_P75_01_Si"
        Me.Radio_P75_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P75_01_Si.TabIndex = 0
        Me.Radio_P75_01_Si.TabStop = True
        Me.Radio_P75_01_Si.Tag = "1"
        Me.Radio_P75_01_Si.Text = "Si"
        '
        'Radio_P75_01_No
        '
        Me.Radio_P75_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P75_01_No.Name = "Radio_P75_01_No"
        ' The No button refers to the warning icon by its Name string rather than by reference.
        ' Renaming Control_advertencia_P75_01 without updating this string would break that link
        ' silently.
        Me.Radio_P75_01_No.sAdvertencia = "Control_advertencia_P75_01"
        Me.Radio_P75_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P75_01_No.TabIndex = 1
        Me.Radio_P75_01_No.Tag = "2"
        Me.Radio_P75_01_No.Text = "No"
        '
        'Label_P75_02
        '
        Me.Label_P75_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The question label is 342 wide starting at x=8, so it ends at 350, where the information
        ' icon begins.
        Me.Label_P75_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P75_02.Name = "Label_P75_02"
        Me.Label_P75_02.Size = New System.Drawing.Size(342, 60)
        Me.Label_P75_02.TabIndex = 73
        Me.Label_P75_02.Text = "¿Se realizarán las operaciones de mantenimiento que, junto con su periodicidad, se" & _
            " incluyen en la tabla 6.1 y las correcciones pertinentes en el caso de que se det" & _
            "ecten defectos? (apartado 6.1)"
        '
        'Control_informacion_P75_01
        '
        Me.Control_informacion_P75_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P75_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P75_01.Cursor = System.Windows.Forms.Cursors.Hand
        ' This is the control that Cargar_idioma_Panel_DB_HS_75 fills with the RTF help text.
        Me.Control_informacion_P75_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P75_01.Name = "Control_informacion_P75_01"
        Me.Control_informacion_P75_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P75_01.TabIndex = 99
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_75)

    End Sub
#End Region
#Region "Pagina 76"

    ''' <summary>
    ''' Same loading pattern as page 75, using the resource named by RTF_P76_01 plus the language
    ''' extension. Inicio_Panel_DB_HS_76 must have created Control_informacion_P76_01 first.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_76(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim fstream_DB_HS As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P76_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Dim pass As String = ""
        Dim mem_str_2 As String = ""
        Control_informacion_P76_01.Cargar_RTF(fstream_DB_HS,
                                              RichTextBoxStreamType.RichText,
                                              pass,
                                              mem_str_2,
                                              pass,
                                              Controles.Form_Informacion_RTF.visualizar_rtf.ata_que_se_peche)

    End Sub
    ''' <summary>
    ''' Page 76 has the same hierarchy as page 75 but no warning icon, and its No button sets no
    ''' sAdvertencia. Its inner group is 86 high instead of 116 because the question label is
    ''' shorter.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_76()


        'Agrupados => Panel, Label...
        Me.Panel_DB_HS_76 = New System.Windows.Forms.Panel()
        Me.Lbl_P76_01 = New System.Windows.Forms.Label()
        Me.Groupb_P76_01 = New controles.Groupb()
        ' The inner group holds only four children here: both radios, the question label and the
        ' information control.
        Me.Groupb_P76_01_01 = New controles.Groupb()
        Me.Radio_P76_01_Si = New controles.control_radio_flat()
        Me.Radio_P76_01_No = New controles.control_radio_flat()
        Me.Label_P76_02 = New System.Windows.Forms.Label()
        Me.Control_informacion_P76_01 = New controles.Control_informacion()
        Me.Panel_DB_HS_76.SuspendLayout()
        Me.Groupb_P76_01.SuspendLayout()
        Me.Groupb_P76_01_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS_76
        '
        Me.Panel_DB_HS_76.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_76.Controls.Add(Me.Lbl_P76_01)
        Me.Panel_DB_HS_76.Controls.Add(Me.Groupb_P76_01)
        Me.Panel_DB_HS_76.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_76.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_76.Name = "Panel_DB_HS_76"
        Me.Panel_DB_HS_76.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_76.TabIndex = 485
        '
        'Lbl_P76_01
        '
        Me.Lbl_P76_01.BackColor = System.Drawing.Color.White
        Me.Lbl_P76_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P76_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P76_01.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P76_01.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P76_01.Name = "Lbl_P76_01"
        Me.Lbl_P76_01.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P76_01.TabIndex = 128
        Me.Lbl_P76_01.Text = "Apéndice A, terminología. Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P76_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P76_01
        '
        Me.Groupb_P76_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P76_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P76_01.Controls.Add(Me.Groupb_P76_01_01)
        Me.Groupb_P76_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P76_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P76_01.Name = "Groupb_P76_01"
        Me.Groupb_P76_01.Size = New System.Drawing.Size(809, 460)
        Me.Groupb_P76_01.TabIndex = 139
        Me.Groupb_P76_01.TabStop = False
        Me.Groupb_P76_01.Text = Nothing
        '
        'Groupb_P76_01_01
        '
        Me.Groupb_P76_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P76_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P76_01_01.Controls.Add(Me.Radio_P76_01_Si)
        Me.Groupb_P76_01_01.Controls.Add(Me.Radio_P76_01_No)
        Me.Groupb_P76_01_01.Controls.Add(Me.Label_P76_02)
        Me.Groupb_P76_01_01.Controls.Add(Me.Control_informacion_P76_01)
        Me.Groupb_P76_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P76_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P76_01_01.Name = "Groupb_P76_01_01"
        ' 86 fits the No button, which starts at y=62 and is 19 high, so it ends at 81.
        Me.Groupb_P76_01_01.Size = New System.Drawing.Size(380, 86)
        Me.Groupb_P76_01_01.TabIndex = 166
        Me.Groupb_P76_01_01.TabStop = False
        Me.Groupb_P76_01_01.Text = Nothing
        '
        'Radio_P76_01_Si
        '
        Me.Radio_P76_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P76_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' Si is checked by default, so the terminology annex counts as requested until the user
        ' picks No.
        Me.Radio_P76_01_Si.Checked = True
        Me.Radio_P76_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P76_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The radios sit 30 pixels higher than on page 75 (46 and 62 instead of 76 and 92) because
        ' this question label is 30 high, not 60.
        Me.Radio_P76_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P76_01_Si.Name = "Radio_P76_01_Si"
        Me.Radio_P76_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P76_01_Si.TabIndex = 0
        Me.Radio_P76_01_Si.TabStop = True
        Me.Radio_P76_01_Si.Tag = "1"
        Me.Radio_P76_01_Si.Text = "Si"
        '
        'Radio_P76_01_No
        '
        Me.Radio_P76_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P76_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P76_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P76_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P76_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P76_01_No.Name = "Radio_P76_01_No"
        Me.Radio_P76_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P76_01_No.TabIndex = 1
        Me.Radio_P76_01_No.Tag = "2"
        Me.Radio_P76_01_No.Text = "No"
        '
        'Label_P76_02
        '
        Me.Label_P76_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P76_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P76_02.Name = "Label_P76_02"
        ' The label is 30 high from y=12, so it ends at 42, just above the Si button at y=46.
        Me.Label_P76_02.Size = New System.Drawing.Size(342, 30)
        Me.Label_P76_02.TabIndex = 73
        Me.Label_P76_02.Text = "¿Desea incorporar el anexo de terminología? (aproximadamente 3 páginas)"
        '
        'Control_informacion_P76_01
        '
        Me.Control_informacion_P76_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P76_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P76_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P76_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P76_01.Name = "Control_informacion_P76_01"
        Me.Control_informacion_P76_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P76_01.TabIndex = 99
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Me.Panel_DB_HS_76)

    End Sub

#End Region

#End Region

#End Region

#Region "Comprobar si se modifican los datos del formulario"


    ''' <summary>
    ''' Label277, Label274 and Label251 all raise section 0, so clicking any of the three leads to
    ''' the same destination.
    ''' </summary>
    Private Sub Label277_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label277.Click
        RaiseEvent Evento_ir_a_seccion(0)
    End Sub

    Private Sub Label274_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label274.Click
        RaiseEvent Evento_ir_a_seccion(0)
    End Sub

    Private Sub Label251_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label251.Click
        RaiseEvent Evento_ir_a_seccion(0)
    End Sub


    ''' <summary>
    ''' The Handles clause decides which label fires this method; despite the Lbl_P77_03 name, it is
    ''' Label244's click that raises section 2.
    ''' </summary>
    Private Sub Lbl_P77_03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label244.Click
        RaiseEvent Evento_ir_a_seccion(2)
    End Sub


    ''' <summary>
    ''' Label93 raises section 3, Label87 section 4 and Label82 section 5. None of the handlers in
    ''' this group raises index 1.
    ''' </summary>
    Private Sub Lbl_P77_09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label93.Click
        RaiseEvent Evento_ir_a_seccion(3)
    End Sub

    Private Sub Lbl_P77_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label87.Click
        RaiseEvent Evento_ir_a_seccion(4)
    End Sub

    Private Sub Lbl_P77_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label82.Click
        RaiseEvent Evento_ir_a_seccion(5)
    End Sub

#End Region
#Region "Juntar  RTF"

    ''' <summary>
    ''' Builds the six generated-file paths and the five marker names, then passes them to
    ''' Insertar_textos_TXTextControl together with the hidden TX Text Control. Every path depends
    ''' on the current language through idiomaToInt() and on the catalogue connection _conexionCat.
    ''' </summary>
    Private Sub XuntarRTF_DB_HS()
        ' VB array bounds are upper indices, so myarray1 has six elements (0 to 5) and myarray2
        ' has five (0 to 4). Both are String arrays.
        Dim myarray1(5), myarray2(4) As String

        ' Path = _ruta_proxecto & Directorio & separator & looked-up name & "_gen.rtf". For
        ' example, with Directorio "X", a looked-up name "hs1" and a "\" separator, the path ends
        ' in "X\hs1_gen.rtf". No separator is added between _ruta_proxecto and Directorio, so any
        ' separator needed there must already be part of one of those two values.
        myarray1(0) = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
            funciones.funciones.get_fichero_rtf(Id_Form_DB_HS, idiomaToInt(), _conexionCat, "documentos") &
            "_gen.rtf"

        ' Slots 1 to 5 follow the same pattern, each reading the next id field from Id_Form_DB_HS1
        ' to Id_Form_DB_HS5.
        myarray1(1) = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
            funciones.funciones.get_fichero_rtf(Id_Form_DB_HS1, idiomaToInt(), _conexionCat, "documentos") &
            "_gen.rtf"

        myarray1(2) = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
            funciones.funciones.get_fichero_rtf(Id_Form_DB_HS2, idiomaToInt(), _conexionCat, "documentos") &
            "_gen.rtf"

        myarray1(3) = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
            funciones.funciones.get_fichero_rtf(Id_Form_DB_HS3, idiomaToInt(), _conexionCat, "documentos") &
            "_gen.rtf"

        myarray1(4) = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
            funciones.funciones.get_fichero_rtf(Id_Form_DB_HS4, idiomaToInt(), _conexionCat, "documentos") &
            "_gen.rtf"

        myarray1(5) = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar &
            funciones.funciones.get_fichero_rtf(Id_Form_DB_HS5, idiomaToInt(), _conexionCat, "documentos") &
            "_gen.rtf"

        ' There are five marker names but six paths. The helper receives both arrays whole, and
        ' the way it pairs them is decided there.
        myarray2(0) = "mem_db_hs_seccion_01_mem"
        myarray2(1) = "mem_db_hs_seccion_02_mem"
        myarray2(2) = "mem_db_hs_seccion_03_mem"
        myarray2(3) = "mem_db_hs_seccion_04_mem"
        myarray2(4) = "mem_db_hs_seccion_05_mem"
        ' The arguments are, in order: the marker names, all six paths, the first path again on
        ' its own, the TextControl inside TextControl_08_invisible, and the suffix "_gen.rtf". The
        ' suffix matches the one appended to every path above.
        funciones.funciones.Insertar_textos_TXTextControl(myarray2,
                                                myarray1,
                                                myarray1(0),
                                                TextControl_08_invisible.TextControl,
                                                "_gen.rtf")


    End Sub


#End Region
End Class
