' Builds a yes/no question panel asking whether there are walls in contact with the ground, and
' reacts to answers across the wall section by showing or hiding other panels and warnings.
' Inicio_Panel_DB_HS_04_inicial creates the panel, nests a captionless group box holding a label
' and two flat radio buttons, and adds it to the form with Si already checked. The Si and No
' handlers of that question place or remove Panel_DB_HS_04 and its numbered sub-panels. Every
' other pair follows one rule, acting only when its own button becomes checked: Si hides a warning
' control or shows a nested TPanel, and No does the reverse. No handler resets another answer, so
' each warning or nested panel stays as the last checked button of its pair left it.
Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Made visible by the No answer of the Radio_P04_01_01 pair and hidden by its Si answer. This
    ''' file only writes Visible and never reads it.
    ''' </summary>
    Friend WithEvents Control_advertencia_2_1_3_01 As controles.control_advertencia
    ''' <summary>
    ''' Driven the same way by the Radio_P04_01_02 pair.
    ''' </summary>
    Friend WithEvents Control_advertencia_2_1_3_1_01 As controles.control_advertencia

    ''' <summary>
    ''' Creates and lays out the initial question panel, then attaches it to the form. It must run
    ''' before anything relies on Panel_DB_HS_04_inicial, because the Si handler passes that panel
    ''' to Poner_Panel.
    ''' </summary>
    Private Sub Inicio_Panel_DB_HS_04_inicial()

        ' Every control is created before any property is set. The Si radio's handler can run as
        ' soon as Checked is set, and it references Panel_DB_HS_04_inicial.
        Panel_DB_HS_04_inicial = New System.Windows.Forms.Panel
        Lbl_P04_inicial_01 = New System.Windows.Forms.Label
        Groupb_P04_inicial_01 = New controles.Groupb
        Groupb_P04_inicial_02 = New controles.Groupb
        Lbl_P04_inicial_02 = New System.Windows.Forms.Label
        ' These fields have Handles clauses below, so assigning the new instances connects the two
        ' CheckedChanged handlers at this point, before Checked is changed.
        Radio_P04_inicial_01_No = New controles.control_radio_flat
        Radio_P04_inicial_01_Si = New controles.control_radio_flat

        ' Layout is suspended from the outside in and resumed from the inside out at the end.
        ' Adding children and setting bounds therefore does not trigger a layout pass after every
        ' change.
        Panel_DB_HS_04_inicial.SuspendLayout()
        Groupb_P04_inicial_01.SuspendLayout()
        Groupb_P04_inicial_02.SuspendLayout()
        Me.SuspendLayout()

        '
        'Panel_DB_HS_04_inicial
        '
        Panel_DB_HS_04_inicial.BackColor = Color.White
        ' The title label and the outer group box are the panel's only direct children. The label
        ' spans y 8 to 48 and the box starts at y 60, so they do not overlap.
        Panel_DB_HS_04_inicial.Controls.Add(Lbl_P04_inicial_01)
        Panel_DB_HS_04_inicial.Controls.Add(Groupb_P04_inicial_01)
        Panel_DB_HS_04_inicial.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ' These coordinates are in form space, because the panel is added directly to the form's
        ' Controls further down.
        Panel_DB_HS_04_inicial.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_04_inicial.Name = "Panel_DB_HS_04_inicial"
        Panel_DB_HS_04_inicial.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS_04_inicial.TabIndex = 396
        '
        'Lbl_P04_inicial_01
        '
        Lbl_P04_inicial_01.BackColor = Color.White
        Lbl_P04_inicial_01.BorderStyle = BorderStyle.FixedSingle
        Lbl_P04_inicial_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_P04_inicial_01.ForeColor = Color.Black
        Lbl_P04_inicial_01.Location = New System.Drawing.Point(5, 8)
        Lbl_P04_inicial_01.Name = "Lbl_P04_inicial_01"
        ' At 807 pixels wide starting from x 5, the label ends at x 812, inside the panel's
        ' 817-pixel width.
        Lbl_P04_inicial_01.Size = New System.Drawing.Size(807, 40)
        Lbl_P04_inicial_01.TabIndex = 128
        Lbl_P04_inicial_01.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Lbl_P04_inicial_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P04_inicial_01
        '
        Groupb_P04_inicial_01.BackColor = Color.White
        Groupb_P04_inicial_01.BorderColor = Color.Black
        ' The inner box's location (7, 20) is measured from this outer box, not from the panel.
        Groupb_P04_inicial_01.Controls.Add(Groupb_P04_inicial_02)
        Groupb_P04_inicial_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P04_inicial_01.Location = New System.Drawing.Point(4, 60)
        Groupb_P04_inicial_01.Name = "Groupb_P04_inicial_01"
        ' At 456 pixels tall starting from y 60, the box ends at y 516, just inside the panel's
        ' 520-pixel height.
        Groupb_P04_inicial_01.Size = New System.Drawing.Size(809, 456)
        Groupb_P04_inicial_01.TabIndex = 139
        Groupb_P04_inicial_01.TabStop = False
        Groupb_P04_inicial_01.Text = "Muros (artículo 2.1)"
        '
        'Groupb_P04_inicial_02
        '
        Groupb_P04_inicial_02.BackColor = Color.White
        Groupb_P04_inicial_02.BorderColor = Color.Black
        Groupb_P04_inicial_02.Controls.Add(Lbl_P04_inicial_02)
        Groupb_P04_inicial_02.Controls.Add(Radio_P04_inicial_01_No)
        Groupb_P04_inicial_02.Controls.Add(Radio_P04_inicial_01_Si)
        Groupb_P04_inicial_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb_P04_inicial_02.ForeColor = Color.Black
        Groupb_P04_inicial_02.Location = New System.Drawing.Point(7, 20)
        Groupb_P04_inicial_02.Name = "Groupb_P04_inicial_02"
        Groupb_P04_inicial_02.Size = New System.Drawing.Size(380, 95)
        Groupb_P04_inicial_02.TabIndex = 144
        Groupb_P04_inicial_02.TabStop = False
        ' The inner box has no caption. The question text is carried by Lbl_P04_inicial_02
        ' instead.
        Groupb_P04_inicial_02.Text = Nothing
        '
        'Lbl_P04_inicial_02
        '
        Lbl_P04_inicial_02.BackColor = Color.White
        Lbl_P04_inicial_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lbl_P04_inicial_02.ForeColor = Color.Black
        Lbl_P04_inicial_02.Location = New System.Drawing.Point(8, 12)
        Lbl_P04_inicial_02.Name = "Lbl_P04_inicial_02"
        ' The label runs from y 12 to y 48, which leaves a gap above the Si button at y 58.
        Lbl_P04_inicial_02.Size = New System.Drawing.Size(328, 36)
        Lbl_P04_inicial_02.TabIndex = 46
        Lbl_P04_inicial_02.Text = "¿Existen muros en contacto con el terreno?"
        '
        'Radio_P04_inicial_01_No
        '
        Radio_P04_inicial_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P04_inicial_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P04_inicial_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ' No sits below Si (y 74 versus y 58). With a height of 17, Si spans 58 to 75 and No spans
        ' 74 to 91, so the two overlap by one pixel inside the 95-pixel box.
        Radio_P04_inicial_01_No.Location = New System.Drawing.Point(8, 74)
        Radio_P04_inicial_01_No.Name = "Radio_P04_inicial_01_No"
        Radio_P04_inicial_01_No.Size = New System.Drawing.Size(288, 17)
        ' TabIndex 1 puts No after Si in the tab order. Only Si sets TabStop to True.
        Radio_P04_inicial_01_No.TabIndex = 1
        ' The tags are strings rather than numbers: "2" for No and "1" for Si.
        Radio_P04_inicial_01_No.Tag = "2"
        Radio_P04_inicial_01_No.Text = "No"
        '
        'Radio_P04_inicial_01_Si
        '
        Radio_P04_inicial_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P04_inicial_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        ' Si is the starting answer. Its field already holds the new instance at this point, so if
        ' control_radio_flat raises CheckedChanged when Checked is set in code,
        ' Radio_P04_inicial_01_Si_CheckedChanged runs during this setup, before the form is shown.
        Radio_P04_inicial_01_Si.Checked = True
        Radio_P04_inicial_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P04_inicial_01_Si.Location = New System.Drawing.Point(8, 58)
        Radio_P04_inicial_01_Si.Name = "Radio_P04_inicial_01_Si"
        Radio_P04_inicial_01_Si.Size = New System.Drawing.Size(288, 17)
        Radio_P04_inicial_01_Si.TabIndex = 0
        Radio_P04_inicial_01_Si.TabStop = True
        Radio_P04_inicial_01_Si.Tag = "1"
        Radio_P04_inicial_01_Si.Text = "Si"
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.Controls.Add(Panel_DB_HS_04_inicial)
        ' Layout resumes in the reverse of the suspend order: the innermost box first and the form
        ' last. Passing False defers the layout pass instead of forcing it for each container.
        Groupb_P04_inicial_02.ResumeLayout(False)
        Groupb_P04_inicial_01.ResumeLayout(False)
        Panel_DB_HS_04_inicial.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region "SeccionHS1_2.1.1_Muros"

    ''' <summary>
    ''' CheckedChanged fires both when the button is checked and when it is unchecked, so the
    ''' Checked test limits the body to the moment Si becomes selected.
    ''' </summary>
    Private Sub Radio_P04_inicial_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_inicial_01_Si.CheckedChanged

        If Radio_P04_inicial_01_Si.Checked = True Then

            ' Poner_Panel receives Panel_DB_HS_04 together with the initial question panel.
            ' Modificar_paneis_en_funcion_dos_muros runs only after that call returns.
            Poner_Panel(Panel_DB_HS_04, Panel_DB_HS_04_inicial)
            Modificar_paneis_en_funcion_dos_muros()

        End If

    End Sub

    ''' <summary>
    ''' Removes Panel_DB_HS_04 and its sub-panels 04_01 through 04_08, nine panels in all, with one
    ''' Quitar_Panel call each. Panel_DB_HS_04_inicial is not in the list, so the question stays on
    ''' screen and choosing Si again goes back through the Si handler.
    ''' </summary>
    Private Sub Radio_P04_inicial_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_inicial_01_No.CheckedChanged

        If Radio_P04_inicial_01_No.Checked = True Then

            Quitar_Panel(Panel_DB_HS_04)
            Quitar_Panel(Panel_DB_HS_04_01)
            Quitar_Panel(Panel_DB_HS_04_02)
            Quitar_Panel(Panel_DB_HS_04_03)

            Quitar_Panel(Panel_DB_HS_04_04)

            Quitar_Panel(Panel_DB_HS_04_05)
            Quitar_Panel(Panel_DB_HS_04_06)
            Quitar_Panel(Panel_DB_HS_04_07)
            Quitar_Panel(Panel_DB_HS_04_08)


        End If

    End Sub

#End Region

#Region "2.1.3_Bases"

    ''' <summary>
    ''' From here on, every plain pair follows one pattern: Si hides its paired warning and No shows
    ''' it. Neither handler acts on unchecking, so until one of them fires, the warning keeps
    ''' whatever Visible value it already had.
    ''' </summary>
    Private Sub Radio_P04_01_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_01_Si.CheckedChanged
        If Radio_P04_01_01_Si.Checked = True Then
            Control_advertencia_2_1_3_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_01_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_01_No.CheckedChanged
        If Radio_P04_01_01_No.Checked = True Then
            Control_advertencia_2_1_3_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The Radio_P04_01_02 pair drives Control_advertencia_2_1_3_1_01 with the same Si-hides,
    ''' No-shows rule.
    ''' </summary>
    Private Sub Radio_P04_01_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_02_Si.CheckedChanged
        If Radio_P04_01_02_Si.Checked = True Then
            Control_advertencia_2_1_3_1_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_01_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_02_No.CheckedChanged
        If Radio_P04_01_02_No.Checked = True Then
            Control_advertencia_2_1_3_1_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The 01_03 pair drives Control_advertencia_2_1_3_1_02, a third warning besides the two
    ''' declared at the top.
    ''' </summary>
    Private Sub Radio_P04_01_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_03_Si.CheckedChanged
        If Radio_P04_01_03_Si.Checked = True Then
            Control_advertencia_2_1_3_1_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_01_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_03_No.CheckedChanged
        If Radio_P04_01_03_No.Checked = True Then
            Control_advertencia_2_1_3_1_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A Si here opens a nested panel instead of touching a warning. mostrar_des is called on
    ''' TPanel_P04_02_01 first and Visible is set afterwards, so its work is done before the panel
    ''' appears.
    ''' </summary>
    Private Sub Radio_P04_02_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_02_01_Si.CheckedChanged

        If Radio_P04_02_01_Si.Checked = True Then
            TPanel_P04_02_01.mostrar_des()
            Me.TPanel_P04_02_01.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Hiding the nested panel does not reset Radio_P04_02_01_Si_01_Si or _No, and it does not change
    ''' Control_advertencia_P04_02_01. Whatever was answered inside keeps its state when Si is
    ''' chosen again.
    ''' </summary>
    Private Sub Radio_P04_02_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_02_01_No.CheckedChanged

        ' Mirrors the Si handler: ocultar_des runs while the panel is still visible, and only then
        ' is the panel hidden.
        If Radio_P04_02_01_No.Checked = True Then
            TPanel_P04_02_01.ocultar_des()
            Me.TPanel_P04_02_01.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The _Si_01 follow-up pair toggles Control_advertencia_P04_02_01, with Si hiding the warning
    ''' and No showing it.
    ''' </summary>
    Private Sub Radio_P04_02_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_02_01_Si_01_Si.CheckedChanged
        If Radio_P04_02_01_Si_01_Si.Checked = True Then
            Control_advertencia_P04_02_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_02_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_02_01_Si_01_No.CheckedChanged
        If Radio_P04_02_01_Si_01_No.Checked = True Then
            Control_advertencia_P04_02_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the 02_01 pair, applied to TPanel_P04_03_01: Si calls mostrar_des and then
    ''' shows the panel.
    ''' </summary>
    Private Sub Radio_P04_03_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_03_01_Si.CheckedChanged
        If Radio_P04_03_01_Si.Checked = True Then

            TPanel_P04_03_01.mostrar_des()
            Me.TPanel_P04_03_01.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Calls ocultar_des before hiding TPanel_P04_03_01, the same order as the 02_01 No handler.
    ''' </summary>
    Private Sub Radio_P04_03_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_03_01_No.CheckedChanged
        If Radio_P04_03_01_No.Checked = True Then
            TPanel_P04_03_01.ocultar_des()
            Me.TPanel_P04_03_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The follow-up pair for 03_01 drives Control_advertencia_P04_03_01. Hiding TPanel_P04_03_01
    ''' leaves both this warning and these buttons unchanged.
    ''' </summary>
    Private Sub Radio_P04_03_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_03_01_Si_01_Si.CheckedChanged
        If Radio_P04_03_01_Si_01_Si.Checked = True Then
            Control_advertencia_P04_03_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_03_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_03_01_Si_01_No.CheckedChanged
        If Radio_P04_03_01_Si_01_No.Checked = True Then
            Control_advertencia_P04_03_01.Visible = True
        End If
    End Sub

#End Region

#Region "2.1.5_encuentros_con_cimientos"

    ''' <summary>
    ''' In this region, the 04_01 and 04_02 pairs are plain warning toggles. Only the 04_03 pair
    ''' opens a nested panel.
    ''' </summary>
    Private Sub Radio_P04_04_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_01_Si.CheckedChanged
        If Radio_P04_04_01_Si.Checked = True Then
            Control_advertencia_P04_04_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_04_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_01_No.CheckedChanged
        If Radio_P04_04_01_No.Checked = True Then
            Control_advertencia_P04_04_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P04_04_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_02_Si.CheckedChanged
        If Radio_P04_04_02_Si.Checked = True Then
            Control_advertencia_P04_04_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_04_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_02_No.CheckedChanged
        If Radio_P04_04_02_No.Checked = True Then
            Control_advertencia_P04_04_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The 04_03 pair controls TPanel_P04_04_01, while its follow-up pair drives
    ''' Control_advertencia_P04_04_03. Edits must keep these names paired exactly as written here.
    ''' </summary>
    Private Sub Radio_P04_04_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_03_Si.CheckedChanged
        If Radio_P04_04_03_Si.Checked = True Then

            TPanel_P04_04_01.mostrar_des()
            Me.TPanel_P04_04_01.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Runs ocultar_des while TPanel_P04_04_01 is still visible, then hides it.
    ''' </summary>
    Private Sub Radio_P04_04_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_03_No.CheckedChanged
        If Radio_P04_04_03_No.Checked = True Then

            TPanel_P04_04_01.ocultar_des()
            Me.TPanel_P04_04_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Follow-up pair for 04_03. Si hides Control_advertencia_P04_04_03 and No shows it, whether or
    ''' not the panel is open.
    ''' </summary>
    Private Sub Radio_P04_04_03_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_03_Si_01_Si.CheckedChanged
        If Radio_P04_04_03_Si_01_Si.Checked = True Then
            Control_advertencia_P04_04_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_04_03_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_04_03_Si_01_No.CheckedChanged
        If Radio_P04_04_03_Si_01_No.Checked = True Then
            Control_advertencia_P04_04_03.Visible = True
        End If
    End Sub

#End Region

#Region "2.1.9_encuentros_con_estructura"

    ''' <summary>
    ''' The 05_01 pair opens and closes TPanel_P04_05_01. The 05_02 and 05_03 pairs below are plain
    ''' warning toggles.
    ''' </summary>
    Private Sub Radio_P04_05_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_01_Si.CheckedChanged

        If Radio_P04_05_01_Si.Checked = True Then

            TPanel_P04_05_01.mostrar_des()
            Me.TPanel_P04_05_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P04_05_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_01_No.CheckedChanged

        If Radio_P04_05_01_No.Checked = True Then
            TPanel_P04_05_01.ocultar_des()
            Me.TPanel_P04_05_01.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The follow-up pair inside the 05_01 branch drives Control_advertencia_P04_05_01.
    ''' </summary>
    Private Sub Radio_P04_05_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_01_Si_01_Si.CheckedChanged
        If Radio_P04_05_01_Si_01_Si.Checked = True Then
            Control_advertencia_P04_05_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_05_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_01_Si_01_No.CheckedChanged
        If Radio_P04_05_01_Si_01_No.Checked = True Then
            Control_advertencia_P04_05_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each of the two remaining pairs in this region controls only its own warning and never
    ''' touches TPanel_P04_05_01.
    ''' </summary>
    Private Sub Radio_P04_05_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_02_Si.CheckedChanged
        If Radio_P04_05_02_Si.Checked = True Then
            Control_advertencia_P04_05_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_05_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_02_No.CheckedChanged
        If Radio_P04_05_02_No.Checked = True Then
            Control_advertencia_P04_05_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P04_05_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_03_Si.CheckedChanged
        If Radio_P04_05_03_Si.Checked = True Then
            Control_advertencia_P04_05_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_05_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_05_03_No.CheckedChanged
        If Radio_P04_05_03_No.Checked = True Then
            Control_advertencia_P04_05_03.Visible = True
        End If
    End Sub

#End Region

#Region "2.1.6_soleras"


    ''' <summary>
    ''' The 06_01 pair toggles Control_advertencia_P04_06_01. The other handled pair in this region
    ''' is 06_03.
    ''' </summary>
    Private Sub Radio_P04_06_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_06_01_Si.CheckedChanged
        If Radio_P04_06_01_Si.Checked = True Then
            Control_advertencia_P04_06_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_06_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_06_01_No.CheckedChanged
        If Radio_P04_06_01_No.Checked = True Then
            Control_advertencia_P04_06_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The 06_03 pair opens TPanel_P04_06_01, and its follow-up pair drives
    ''' Control_advertencia_P04_06_03. Panel and warning numbers differ here, as in the 04_03 case.
    ''' </summary>
    Private Sub Radio_P04_06_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_06_03_Si.CheckedChanged

        If Radio_P04_06_03_Si.Checked = True Then

            TPanel_P04_06_01.mostrar_des()
            Me.TPanel_P04_06_01.Visible = True

        End If

    End Sub

    Private Sub Radio_P04_06_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_06_03_No.CheckedChanged

        If Radio_P04_06_03_No.Checked = True Then

            TPanel_P04_06_01.ocultar_des()
            Me.TPanel_P04_06_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Follow-up pair for 06_03. Its warning state survives while TPanel_P04_06_01 is closed.
    ''' </summary>
    Private Sub Radio_P04_06_03_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_06_03_Si_01_Si.CheckedChanged
        If Radio_P04_06_03_Si_01_Si.Checked = True Then
            Control_advertencia_P04_06_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_06_03_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_06_03_Si_01_No.CheckedChanged
        If Radio_P04_06_03_Si_01_No.Checked = True Then
            Control_advertencia_P04_06_03.Visible = True
        End If
    End Sub

#End Region

#Region "2.2_Impermeabilizacion"

    ''' <summary>
    ''' The 07_01 pair is the only handled pair in this region. It shows or hides TPanel_P04_07_01,
    ''' calling mostrar_des or ocultar_des first.
    ''' </summary>
    Private Sub Radio_P04_07_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_07_01_Si.CheckedChanged

        If Radio_P04_07_01_Si.Checked = True Then

            TPanel_P04_07_01.mostrar_des()
            Me.TPanel_P04_07_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P04_07_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_07_01_No.CheckedChanged

        If Radio_P04_07_01_No.Checked = True Then

            TPanel_P04_07_01.ocultar_des()
            Me.TPanel_P04_07_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' The follow-up pair for 07_01 drives Control_advertencia_P04_07_01.
    ''' </summary>
    Private Sub Radio_P04_07_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_07_01_Si_01_Si.CheckedChanged
        If Radio_P04_07_01_Si_01_Si.Checked = True Then
            Control_advertencia_P04_07_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P04_07_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_07_01_Si_01_No.CheckedChanged
        If Radio_P04_07_01_Si_01_No.Checked = True Then
            Control_advertencia_P04_07_01.Visible = True

        End If
    End Sub

#End Region

#Region "2.3_Drenaje_y_Evacuacion"

    ''' <summary>
    ''' The 08_01 pair opens and closes TPanel_P04_08_01 with the same call-then-set-Visible order
    ''' used throughout this file.
    ''' </summary>
    Private Sub Radio_P04_08_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_08_01_Si.CheckedChanged
        If Radio_P04_08_01_Si.Checked = True Then

            TPanel_P04_08_01.mostrar_des()
            Me.TPanel_P04_08_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P04_08_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_08_01_No.CheckedChanged
        If Radio_P04_08_01_No.Checked = True Then

            TPanel_P04_08_01.ocultar_des()
            Me.TPanel_P04_08_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' The last follow-up pair: Si hides Control_advertencia_P04_08_01 and No shows it,
    ''' independently of whether TPanel_P04_08_01 is open.
    ''' </summary>
    Private Sub Radio_P04_08_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_08_01_Si_01_Si.CheckedChanged
        If Radio_P04_08_01_Si_01_Si.Checked = True Then
            Control_advertencia_P04_08_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P04_08_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_08_01_Si_01_No.CheckedChanged
        If Radio_P04_08_01_Si_01_No.Checked = True Then
            Control_advertencia_P04_08_01.Visible = True

        End If
    End Sub


#End Region

End Class
