' Builds the opening yes/no question panels for the floors (suelos) and facades (fachadas) parts
' of the humidity section, and reacts to answers on those panels and on the section pages that
' follow them. Each Inicio_ routine creates a white panel with a title label, an outer group box
' and an inner group box holding a question label and a Si/No radio pair, then adds that panel to
' the form. Choosing Si passes the section's pages to Poner_Panel in a fixed sequence and then
' calls the section's Modificar routine. Choosing No hands the same pages, plus a few extra ones,
' to Quitar_Panel. Other handlers show or hide TPanel sub-panels and warning controls according to
' individual answers.
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports acceso_datos.Funciones
Imports acceso_datos.Funciones_Informes
Imports acceso_datos.Funciones_RichTextBox
Imports formularios.Funciones_formularios
Imports tipos_datos.tipos_simples
Imports tipos_datos.Enumeraciones

Partial Public Class Form_Codigo_Tecnico_DB_HS

    Inherits formulario_resx.form_resx

#Region "DB_HS  Limitación del riesgo de humedad"

#Region "DB_HS 05 Suelos"

    ''' <summary>
    ''' Creates and lays out the controls of the floors opening panel. The Si handler below passes
    ''' Panel_DB_HS_05_inicial to Poner_Panel as the first anchor, so that field only holds a panel
    ''' once this routine has run.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_05_inicial()

#Region "Panel_DB_HS_05_inicial"

        ' Every control is created before any property is set, so each Controls.Add below refers
        ' to an instance that already exists.
        Me.Panel_DB_HS_05_inicial = New Panel
        Me.Lbl_P05_inicial_01 = New Label
        Me.Groupb_P05_inicial_01 = New controles.Groupb
        Me.Groupb_P05_inicial_02 = New controles.Groupb
        Me.Lbl_P05_inicial_02 = New Label
        Me.Radio_P05_inicial_01_No = New controles.control_radio_flat
        Me.Radio_P05_inicial_01_Si = New controles.control_radio_flat

        ' Layout is suspended on the panel, both group boxes and the form while children are added
        ' and sized, so no layout pass runs on half-built containers. The matching ResumeLayout
        ' calls come at the end in reverse nesting order.
        Me.Panel_DB_HS_05_inicial.SuspendLayout()
        Me.Groupb_P05_inicial_01.SuspendLayout()
        Me.Groupb_P05_inicial_02.SuspendLayout()
        Me.SuspendLayout()

        '
        'Panel_DB_HS_05_inicial
        '
        Me.Panel_DB_HS_05_inicial.BackColor = Color.White
        ' The title label sits at y 8 with height 40, so it ends at 48. The outer group box starts
        ' at y 60, leaving a 12-pixel gap, and its height of 456 ends it at 516, inside the
        ' panel's 520.
        Me.Panel_DB_HS_05_inicial.Controls.Add(Me.Lbl_P05_inicial_01)
        Me.Panel_DB_HS_05_inicial.Controls.Add(Me.Groupb_P05_inicial_01)
        Me.Panel_DB_HS_05_inicial.Font = New Font("Tahoma", 10.0!)
        ' The facades opening panel uses the same location (8, 32) and size 817 x 520, so both
        ' opening panels occupy the same area of the form.
        Me.Panel_DB_HS_05_inicial.Location = New Point(8, 32)
        Me.Panel_DB_HS_05_inicial.Name = "Panel_DB_HS_05_inicial"
        Me.Panel_DB_HS_05_inicial.Size = New Size(817, 520)
        Me.Panel_DB_HS_05_inicial.TabIndex = 396

        '
        'Lbl_P05_inicial_01
        '
        Me.Lbl_P05_inicial_01.BackColor = Color.White
        Me.Lbl_P05_inicial_01.BorderStyle = BorderStyle.FixedSingle
        Me.Lbl_P05_inicial_01.Font = New Font("Century Gothic", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P05_inicial_01.ForeColor = Color.Black
        Me.Lbl_P05_inicial_01.Location = New Point(5, 8)
        Me.Lbl_P05_inicial_01.Name = "Lbl_P05_inicial_01"
        Me.Lbl_P05_inicial_01.Size = New Size(807, 40)
        Me.Lbl_P05_inicial_01.TabIndex = 128
        Me.Lbl_P05_inicial_01.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P05_inicial_01.TextAlign = ContentAlignment.MiddleCenter

        '
        'Groupb_P05_inicial_01
        '
        Me.Groupb_P05_inicial_01.BackColor = Color.White
        Me.Groupb_P05_inicial_01.BorderColor = Color.Black
        ' The outer group box holds only the inner one; the question label and both radio buttons
        ' are nested one level deeper, inside Groupb_P05_inicial_02.
        Me.Groupb_P05_inicial_01.Controls.Add(Me.Groupb_P05_inicial_02)
        Me.Groupb_P05_inicial_01.Font = New Font("Tahoma", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P05_inicial_01.Location = New Point(4, 60)
        Me.Groupb_P05_inicial_01.Name = "Groupb_P05_inicial_01"
        Me.Groupb_P05_inicial_01.Size = New Size(809, 456)
        Me.Groupb_P05_inicial_01.TabIndex = 139
        Me.Groupb_P05_inicial_01.TabStop = False
        Me.Groupb_P05_inicial_01.Text = "Suelos (artículo 2.2)"

        '
        'Groupb_P05_inicial_02
        '
        Me.Groupb_P05_inicial_02.BackColor = Color.White
        Me.Groupb_P05_inicial_02.BorderColor = Color.Black
        Me.Groupb_P05_inicial_02.Controls.Add(Me.Lbl_P05_inicial_02)
        ' Both radio buttons go into the same inner group box as one Si/No pair. No is added
        ' before Si but sits lower (y 74 against 58), and the tab order (Si 0, No 1) follows the
        ' on-screen order rather than the Add order.
        Me.Groupb_P05_inicial_02.Controls.Add(Me.Radio_P05_inicial_01_No)
        Me.Groupb_P05_inicial_02.Controls.Add(Me.Radio_P05_inicial_01_Si)
        Me.Groupb_P05_inicial_02.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P05_inicial_02.ForeColor = Color.Black
        Me.Groupb_P05_inicial_02.Location = New Point(7, 20)
        Me.Groupb_P05_inicial_02.Name = "Groupb_P05_inicial_02"
        Me.Groupb_P05_inicial_02.Size = New Size(380, 95)
        Me.Groupb_P05_inicial_02.TabIndex = 144
        Me.Groupb_P05_inicial_02.TabStop = False
        Me.Groupb_P05_inicial_02.Text = Nothing

        '
        'Lbl_P05_inicial_02
        '
        Me.Lbl_P05_inicial_02.BackColor = Color.White
        Me.Lbl_P05_inicial_02.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P05_inicial_02.ForeColor = Color.Black
        Me.Lbl_P05_inicial_02.Location = New Point(8, 12)
        Me.Lbl_P05_inicial_02.Name = "Lbl_P05_inicial_02"
        Me.Lbl_P05_inicial_02.Size = New Size(328, 36)
        Me.Lbl_P05_inicial_02.TabIndex = 46
        Me.Lbl_P05_inicial_02.Text = "¿Existen suelos en contacto con el terreno?"

        '
        'Radio_P05_inicial_01_No
        '
        Me.Radio_P05_inicial_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_inicial_01_No.ButtonColor = SystemColors.Control
        Me.Radio_P05_inicial_01_No.FlatStyle = FlatStyle.Flat
        Me.Radio_P05_inicial_01_No.Location = New Point(8, 74)
        Me.Radio_P05_inicial_01_No.Name = "Radio_P05_inicial_01_No"
        Me.Radio_P05_inicial_01_No.Size = New Size(288, 17)
        Me.Radio_P05_inicial_01_No.TabIndex = 1
        ' Tag gives each button of the pair a code, "1" for Si and "2" for No, that does not
        ' depend on the displayed Text.
        Me.Radio_P05_inicial_01_No.Tag = "2"
        Me.Radio_P05_inicial_01_No.Text = "No"

        '
        'Radio_P05_inicial_01_Si
        '
        Me.Radio_P05_inicial_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_inicial_01_Si.ButtonColor = SystemColors.Control
        ' Si starts checked, so the question begins answered yes. Only Si is given TabStop = True,
        ' matching the button that is selected by default.
        Me.Radio_P05_inicial_01_Si.Checked = True
        Me.Radio_P05_inicial_01_Si.FlatStyle = FlatStyle.Flat
        Me.Radio_P05_inicial_01_Si.Location = New Point(8, 58)
        Me.Radio_P05_inicial_01_Si.Name = "Radio_P05_inicial_01_Si"
        Me.Radio_P05_inicial_01_Si.Size = New Size(288, 17)
        Me.Radio_P05_inicial_01_Si.TabIndex = 0
        Me.Radio_P05_inicial_01_Si.TabStop = True
        Me.Radio_P05_inicial_01_Si.Tag = "1"
        Me.Radio_P05_inicial_01_Si.Text = "Si"

        ' The finished panel is attached to the form itself, and its location (8, 32) is measured
        ' from the form's client area.
        Me.Controls.Add(Me.Panel_DB_HS_05_inicial)

        ' Layout resumes innermost first: inner group box, outer group box, panel, then the form.
        ' Passing False defers the pending layout instead of forcing it at once.
        Me.Groupb_P05_inicial_02.ResumeLayout(False)
        Me.Groupb_P05_inicial_01.ResumeLayout(False)
        Me.Panel_DB_HS_05_inicial.ResumeLayout(False)
        Me.ResumeLayout(False)

#End Region

    End Sub

    ''' <summary>
    ''' The body runs only for the button that became checked; the event raised when Si is cleared
    ''' skips it. Each Poner_Panel call pairs a page with the one before it, starting from the
    ''' opening panel, which gives the order 05, 05_01, 05_02, 05_03.
    ''' </summary>
    Private Sub Radio_P05_inicial_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_inicial_01_Si.CheckedChanged
        If Me.Radio_P05_inicial_01_Si.Checked Then
            Me.Poner_Panel(Me.Panel_DB_HS_05, Me.Panel_DB_HS_05_inicial)
            Me.Poner_Panel(Me.Panel_DB_HS_05_01, Me.Panel_DB_HS_05)
            Me.Poner_Panel(Me.Panel_DB_HS_05_02, Me.Panel_DB_HS_05_01)
            Me.Poner_Panel(Me.Panel_DB_HS_05_03, Me.Panel_DB_HS_05_02)
            ' Runs once, after all four Poner_Panel calls have been made.
            Me.Modificar_paneis_en_funcion_dos_solos()
        End If
    End Sub

    ''' <summary>
    ''' The No answer removes the four floor pages that the Si handler places, and also pages 67 and
    ''' 68, which the Si handler does not name. The opening panel itself is not passed to
    ''' Quitar_Panel, so the question remains available for the answer to be changed.
    ''' </summary>
    Private Sub Radio_P05_inicial_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_inicial_01_No.CheckedChanged
        If Me.Radio_P05_inicial_01_No.Checked Then
            Me.Quitar_Panel(Me.Panel_DB_HS_05)
            Me.Quitar_Panel(Me.Panel_DB_HS_05_01)
            Me.Quitar_Panel(Me.Panel_DB_HS_05_02)
            Me.Quitar_Panel(Me.Panel_DB_HS_05_03)
            Me.Quitar_Panel(Me.Panel_DB_HS_67)
            Me.Quitar_Panel(Me.Panel_DB_HS_68)

        End If
    End Sub

    ''' <summary>
    ''' This pair shares one warning: Si hides it and No shows it. Only the handler for the button
    ''' that became checked changes the warning.
    ''' </summary>
    Private Sub Radio_P05_01_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_01_01_Si.CheckedChanged
        If Me.Radio_P05_01_01_Si.Checked Then Me.Control_advertencia_P05_01_01.Visible = False
    End Sub

    Private Sub Radio_P05_01_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_01_01_No.CheckedChanged
        If Me.Radio_P05_01_01_No.Checked Then Me.Control_advertencia_P05_01_01.Visible = True
    End Sub

    ''' <summary>
    ''' Loads the two information texts of floor page 05_02 for the given language. Each resource
    ''' name is the RTF base-name field with the language's RTF extension appended directly, with no
    ''' separator added here. The embedded resource stream found under that name is loaded as rich
    ''' text. A third text would need another base-name field and another identical call.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_05_02(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Me.Control_informacion_P05_02_01.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P05_02_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText)

        Me.Control_informacion_P05_02_02.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P05_02_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText)

    End Sub

    ''' <summary>
    ''' Si shows TPanel_P05_02_01 and No hides it. Each direction calls the TPanel's own method
    ''' (mostrar_des or ocultar_des) before changing Visible, and both handlers keep that same
    ''' order.
    ''' </summary>
    Private Sub Radio_P05_02_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_01_Si.CheckedChanged
        If Me.Radio_P05_02_01_Si.Checked Then

            Me.TPanel_P05_02_01.mostrar_des()
            Me.TPanel_P05_02_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P05_02_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_01_No.CheckedChanged

        If Me.Radio_P05_02_01_No.Checked Then

            Me.TPanel_P05_02_01.ocultar_des()
            Me.TPanel_P05_02_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Unlike the radio pairs, each checkbox has one handler that covers both states, so its Else
    ''' branch does the hiding that a separate No handler does elsewhere. This box drives
    ''' TPanel_P05_02_01_01.
    ''' </summary>
    Private Sub Ckb_P05_01_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P05_01_01.CheckedChanged
        If Me.Ckb_P05_01_01.Checked Then
            Me.TPanel_P05_02_01_01.mostrar_des()
            Me.TPanel_P05_02_01_01.Visible = True
        Else
            Me.TPanel_P05_02_01_01.ocultar_des()
            Me.TPanel_P05_02_01_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Drives TPanel_P05_02_01_02 on its own, separately from the previous checkbox, so both
    ''' sub-panels can be shown at the same time.
    ''' </summary>
    Private Sub Ckb_P05_01_02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P05_01_02.CheckedChanged
        If Me.Ckb_P05_01_02.Checked Then
            Me.TPanel_P05_02_01_02.mostrar_des()
            Me.TPanel_P05_02_01_02.Visible = True
        Else
            Me.TPanel_P05_02_01_02.ocultar_des()
            Me.TPanel_P05_02_01_02.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' These two pairs answer questions inside the 05_02 sub-panels, and each pair owns its own
    ''' warning: pair 01 controls Control_advertencia_P05_02_01 and pair 02 controls
    ''' Control_advertencia_P05_02_02.
    ''' </summary>
    Private Sub Radio_P05_02_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_01_Si_01_Si.CheckedChanged
        If Me.Radio_P05_02_01_Si_01_Si.Checked Then Me.Control_advertencia_P05_02_01.Visible = False
    End Sub

    Private Sub Radio_P05_02_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_01_Si_01_No.CheckedChanged
        If Me.Radio_P05_02_01_Si_01_No.Checked Then Me.Control_advertencia_P05_02_01.Visible = True
    End Sub

    Private Sub Radio_P05_02_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_01_Si_02_Si.CheckedChanged
        If Me.Radio_P05_02_01_Si_02_Si.Checked Then Me.Control_advertencia_P05_02_02.Visible = False
    End Sub

    Private Sub Radio_P05_02_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_02_01_Si_02_No.CheckedChanged
        If Me.Radio_P05_02_01_Si_02_No.Checked Then Me.Control_advertencia_P05_02_02.Visible = True
    End Sub

    ''' <summary>
    ''' Page 05_03 nests two levels deep. This pair shows TPanel_P05_03_01, a pair inside it shows
    ''' TPanel_P05_03_01_01, and a pair inside that toggles Control_advertencia_P05_03_01. Hiding an
    ''' outer level changes only that TPanel; the inner answers and the warning's Visible value are
    ''' left as they were.
    ''' </summary>
    Private Sub Radio_P05_03_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_01_Si.CheckedChanged
        If Me.Radio_P05_03_01_Si.Checked Then

            Me.TPanel_P05_03_01.mostrar_des()
            Me.TPanel_P05_03_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P05_03_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_01_No.CheckedChanged

        If Me.Radio_P05_03_01_No.Checked Then

            Me.TPanel_P05_03_01.ocultar_des()
            Me.TPanel_P05_03_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Second level of the 05_03 nesting. Its No branch hides only TPanel_P05_03_01_01, not the
    ''' outer panel.
    ''' </summary>
    Private Sub Radio_P05_03_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_01_Si_01_Si.CheckedChanged
        If Me.Radio_P05_03_01_Si_01_Si.Checked Then

            Me.TPanel_P05_03_01_01.mostrar_des()
            Me.TPanel_P05_03_01_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P05_03_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_01_Si_01_No.CheckedChanged

        If Me.Radio_P05_03_01_Si_01_No.Checked Then

            Me.TPanel_P05_03_01_01.ocultar_des()
            Me.TPanel_P05_03_01_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Innermost level of the nesting: a yes answer hides the warning and a no answer shows it,
    ''' with no TPanel involved.
    ''' </summary>
    Private Sub Radio_P05_03_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_01_Si_01_Si_01_Si.CheckedChanged
        If Me.Radio_P05_03_01_Si_01_Si_01_Si.Checked Then Me.Control_advertencia_P05_03_01.Visible = False
    End Sub

    Private Sub Radio_P05_03_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P05_03_01_Si_01_Si_01_No.CheckedChanged
        If Me.Radio_P05_03_01_Si_01_Si_01_No.Checked Then Me.Control_advertencia_P05_03_01.Visible = True
    End Sub


#End Region

#Region "DB_HS 06 Fachadas"

    ''' <summary>
    ''' Builds the facades opening panel with the same layout, sizes and tab indices as the floors
    ''' panel. Only the field names, the group box title and the question text differ. A layout
    ''' change made in one routine has to be repeated in the other for the two panels to keep
    ''' matching.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_06_inicial()

#Region "Panel_DB_HS_06_inicial"

        Me.Panel_DB_HS_06_inicial = New Panel
        Me.Lbl_P06_inicial_01 = New Label
        Me.Groupb_P06_inicial_01 = New controles.Groupb
        Me.Groupb_P06_inicial_02 = New controles.Groupb
        Me.Lbl_P06_inicial_02 = New Label
        Me.Radio_P06_inicial_01_No = New controles.control_radio_flat
        Me.Radio_P06_inicial_01_Si = New controles.control_radio_flat

        Me.Panel_DB_HS_06_inicial.SuspendLayout()
        Me.Groupb_P06_inicial_01.SuspendLayout()
        Me.Groupb_P06_inicial_02.SuspendLayout()
        Me.SuspendLayout()

        '
        'Panel_DB_HS_06_inicial
        '
        Me.Panel_DB_HS_06_inicial.BackColor = Color.White
        Me.Panel_DB_HS_06_inicial.Controls.Add(Me.Lbl_P06_inicial_01)
        Me.Panel_DB_HS_06_inicial.Controls.Add(Me.Groupb_P06_inicial_01)
        Me.Panel_DB_HS_06_inicial.Font = New Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_inicial.Location = New Point(8, 32)
        Me.Panel_DB_HS_06_inicial.Name = "Panel_DB_HS_06_inicial"
        Me.Panel_DB_HS_06_inicial.Size = New Size(817, 520)
        Me.Panel_DB_HS_06_inicial.TabIndex = 396

        '
        'Lbl_P06_inicial_01
        '
        Me.Lbl_P06_inicial_01.BackColor = Color.White
        Me.Lbl_P06_inicial_01.BorderStyle = BorderStyle.FixedSingle
        Me.Lbl_P06_inicial_01.Font = New Font("Century Gothic", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_inicial_01.ForeColor = Color.Black
        Me.Lbl_P06_inicial_01.Location = New Point(5, 8)
        Me.Lbl_P06_inicial_01.Name = "Lbl_P06_inicial_01"
        Me.Lbl_P06_inicial_01.Size = New Size(807, 40)
        Me.Lbl_P06_inicial_01.TabIndex = 128
        Me.Lbl_P06_inicial_01.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Lbl_P06_inicial_01.TextAlign = ContentAlignment.MiddleCenter

        '
        'Groupb_P06_inicial_01
        '
        Me.Groupb_P06_inicial_01.BackColor = Color.White
        Me.Groupb_P06_inicial_01.BorderColor = Color.Black
        Me.Groupb_P06_inicial_01.Controls.Add(Me.Groupb_P06_inicial_02)
        Me.Groupb_P06_inicial_01.Font = New Font("Tahoma", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P06_inicial_01.Location = New Point(4, 60)
        Me.Groupb_P06_inicial_01.Name = "Groupb_P06_inicial_01"
        Me.Groupb_P06_inicial_01.Size = New Size(809, 456)
        Me.Groupb_P06_inicial_01.TabIndex = 139
        Me.Groupb_P06_inicial_01.TabStop = False
        Me.Groupb_P06_inicial_01.Text = "Fachadas (artículo 2.3)"

        '
        'Groupb_P06_inicial_02
        '
        Me.Groupb_P06_inicial_02.BackColor = Color.White
        Me.Groupb_P06_inicial_02.BorderColor = Color.Black
        Me.Groupb_P06_inicial_02.Controls.Add(Me.Lbl_P06_inicial_02)
        Me.Groupb_P06_inicial_02.Controls.Add(Me.Radio_P06_inicial_01_No)
        Me.Groupb_P06_inicial_02.Controls.Add(Me.Radio_P06_inicial_01_Si)
        Me.Groupb_P06_inicial_02.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P06_inicial_02.ForeColor = Color.Black
        Me.Groupb_P06_inicial_02.Location = New Point(7, 20)
        Me.Groupb_P06_inicial_02.Name = "Groupb_P06_inicial_02"
        Me.Groupb_P06_inicial_02.Size = New Size(380, 95)
        Me.Groupb_P06_inicial_02.TabIndex = 144
        Me.Groupb_P06_inicial_02.TabStop = False
        Me.Groupb_P06_inicial_02.Text = Nothing

        '
        'Lbl_P06_inicial_02
        '
        Me.Lbl_P06_inicial_02.BackColor = Color.White
        Me.Lbl_P06_inicial_02.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P06_inicial_02.ForeColor = Color.Black
        Me.Lbl_P06_inicial_02.Location = New Point(8, 12)
        Me.Lbl_P06_inicial_02.Name = "Lbl_P06_inicial_02"
        Me.Lbl_P06_inicial_02.Size = New Size(328, 36)
        Me.Lbl_P06_inicial_02.TabIndex = 46
        Me.Lbl_P06_inicial_02.Text = "¿Existen fachadas en contacto con el exterior?"

        '
        'Radio_P06_inicial_01_No
        '
        Me.Radio_P06_inicial_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_inicial_01_No.ButtonColor = SystemColors.Control
        Me.Radio_P06_inicial_01_No.FlatStyle = FlatStyle.Flat
        Me.Radio_P06_inicial_01_No.Location = New Point(8, 74)
        Me.Radio_P06_inicial_01_No.Name = "Radio_P06_inicial_01_No"
        Me.Radio_P06_inicial_01_No.Size = New Size(288, 17)
        Me.Radio_P06_inicial_01_No.TabIndex = 1
        Me.Radio_P06_inicial_01_No.Tag = "2"
        Me.Radio_P06_inicial_01_No.Text = "No"

        '
        'Radio_P06_inicial_01_Si
        '
        Me.Radio_P06_inicial_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_inicial_01_Si.ButtonColor = SystemColors.Control
        ' Si starts checked here as well. TabIndex 0 puts it before No in tab order, even though
        ' No is added to the group box first.
        Me.Radio_P06_inicial_01_Si.Checked = True
        Me.Radio_P06_inicial_01_Si.FlatStyle = FlatStyle.Flat
        Me.Radio_P06_inicial_01_Si.Location = New Point(8, 58)
        Me.Radio_P06_inicial_01_Si.Name = "Radio_P06_inicial_01_Si"
        Me.Radio_P06_inicial_01_Si.Size = New Size(288, 17)
        Me.Radio_P06_inicial_01_Si.TabIndex = 0
        Me.Radio_P06_inicial_01_Si.TabStop = True
        Me.Radio_P06_inicial_01_Si.Tag = "1"
        Me.Radio_P06_inicial_01_Si.Text = "Si"

        Me.Controls.Add(Me.Panel_DB_HS_06_inicial)

        Me.Groupb_P06_inicial_02.ResumeLayout(False)
        Me.Groupb_P06_inicial_01.ResumeLayout(False)
        Me.Panel_DB_HS_06_inicial.ResumeLayout(False)
        Me.ResumeLayout(False)

#End Region

    End Sub

    ''' <summary>
    ''' Places the facade pages the same way as the floors handler, with fifteen Poner_Panel calls:
    ''' 06 follows the opening panel, then 06_01 through 06_14 each follow their predecessor.
    ''' Inserting a page means giving it the previous page as the second argument and making the
    ''' following page's call refer to it.
    ''' </summary>
    Private Sub Radio_P06_inicial_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_inicial_01_Si.CheckedChanged
        If Me.Radio_P06_inicial_01_Si.Checked Then
            Me.Poner_Panel(Me.Panel_DB_HS_06, Me.Panel_DB_HS_06_inicial)
            Me.Poner_Panel(Me.Panel_DB_HS_06_01, Me.Panel_DB_HS_06)
            Me.Poner_Panel(Me.Panel_DB_HS_06_02, Me.Panel_DB_HS_06_01)
            Me.Poner_Panel(Me.Panel_DB_HS_06_03, Me.Panel_DB_HS_06_02)
            Me.Poner_Panel(Me.Panel_DB_HS_06_04, Me.Panel_DB_HS_06_03)
            Me.Poner_Panel(Me.Panel_DB_HS_06_05, Me.Panel_DB_HS_06_04)
            Me.Poner_Panel(Me.Panel_DB_HS_06_06, Me.Panel_DB_HS_06_05)
            Me.Poner_Panel(Me.Panel_DB_HS_06_07, Me.Panel_DB_HS_06_06)
            Me.Poner_Panel(Me.Panel_DB_HS_06_08, Me.Panel_DB_HS_06_07)
            Me.Poner_Panel(Me.Panel_DB_HS_06_09, Me.Panel_DB_HS_06_08)
            Me.Poner_Panel(Me.Panel_DB_HS_06_10, Me.Panel_DB_HS_06_09)
            Me.Poner_Panel(Me.Panel_DB_HS_06_11, Me.Panel_DB_HS_06_10)
            Me.Poner_Panel(Me.Panel_DB_HS_06_12, Me.Panel_DB_HS_06_11)
            Me.Poner_Panel(Me.Panel_DB_HS_06_13, Me.Panel_DB_HS_06_12)
            Me.Poner_Panel(Me.Panel_DB_HS_06_14, Me.Panel_DB_HS_06_13)

            ' Runs once, after the last page (06_14) has been passed to Poner_Panel.
            Me.Modificar_paneis_en_funcion_das_fachadas()

        End If
    End Sub

    ''' <summary>
    ''' Removes the fifteen pages that the Si handler places, plus three more that it does not name.
    ''' As with floors, the opening panel is not removed.
    ''' </summary>
    Private Sub Radio_P06_inicial_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_inicial_01_No.CheckedChanged
        If Me.Radio_P06_inicial_01_No.Checked Then
            Me.Quitar_Panel(Me.Panel_DB_HS_06)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_01)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_02)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_03)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_04)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_05)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_06)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_07)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_08)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_09)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_10)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_11)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_12)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_13)
            Me.Quitar_Panel(Me.Panel_DB_HS_06_14)

            ' The extra pages 69, 70 and 71 are removed after the numbered facade pages. A page
            ' added to the Si sequence must also be listed above for the No answer to remove it.
            Me.Quitar_Panel(Me.Panel_DB_HS_69)
            Me.Quitar_Panel(Me.Panel_DB_HS_70)
            Me.Quitar_Panel(Me.Panel_DB_HS_71)

        End If
    End Sub

    ''' <summary>
    ''' Follows the same warning pattern as the floors page: Si hides Control_advertencia_P06_01_01
    ''' and No shows it. Each handler acts only when its own button becomes checked.
    ''' </summary>
    Private Sub Radio_P06_01_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_01_01_Si.CheckedChanged
        If Me.Radio_P06_01_01_Si.Checked Then Me.Control_advertencia_P06_01_01.Visible = False
    End Sub

    Private Sub Radio_P06_01_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_01_01_No.CheckedChanged
        If Me.Radio_P06_01_01_No.Checked Then Me.Control_advertencia_P06_01_01.Visible = True
    End Sub

#End Region

#End Region

End Class
