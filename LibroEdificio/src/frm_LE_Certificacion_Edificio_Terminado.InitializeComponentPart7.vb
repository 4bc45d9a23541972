Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

#Region "Windows Forms Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Certificacion_Edificio_Terminado))
        'Label27
        '
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(130, 18)
        Label27.TabIndex = 387
        Label27.Text = "Zona climática"
        '
        'ControlData1
        '
        ControlData1.BackColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        ControlData1.Location = New System.Drawing.Point(432, -4)
        ControlData1.Name = "ControlData1"
        ControlData1.Size = New System.Drawing.Size(160, 172)
        ControlData1.TabIndex = 394
        ControlData1.Visible = False
        '
        'Panel1_bb
        '
        Panel1_bb.Controls.Add(Rtb_opcion_general)
        Panel1_bb.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel1_bb.Location = New System.Drawing.Point(8, 32)
        Panel1_bb.Name = "Panel1_bb"
        Panel1_bb.Size = New System.Drawing.Size(818, 538)
        Panel1_bb.TabIndex = 395
        '
        'Rtb_opcion_general
        '
        Rtb_opcion_general.BorderStyle = System.Windows.Forms.BorderStyle.None
        Rtb_opcion_general.Location = New System.Drawing.Point(64, 16)
        Rtb_opcion_general.Name = "Rtb_opcion_general"
        Rtb_opcion_general.Size = New System.Drawing.Size(696, 504)
        Rtb_opcion_general.TabIndex = 0
        Rtb_opcion_general.Text = ""
        '
        'Panel_Titulo_seccion_03
        '
        Panel_Titulo_seccion_03.Controls.Add(Label29)
        Panel_Titulo_seccion_03.Controls.Add(Label37)
        Panel_Titulo_seccion_03.Controls.Add(Label43)
        Panel_Titulo_seccion_03.Controls.Add(Label45)
        Panel_Titulo_seccion_03.Controls.Add(Panel3)
        Panel_Titulo_seccion_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_Titulo_seccion_03.Location = New System.Drawing.Point(8, 32)
        Panel_Titulo_seccion_03.Name = "Panel_Titulo_seccion_03"
        Panel_Titulo_seccion_03.Size = New System.Drawing.Size(818, 538)
        Panel_Titulo_seccion_03.TabIndex = 396
        '
        'Label29
        '
        Label29.Location = New System.Drawing.Point(676, 144)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(20, 32)
        Label29.TabIndex = 131
        '
        'Label37
        '
        Label37.Location = New System.Drawing.Point(110, 144)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(20, 40)
        Label37.TabIndex = 130
        '
        'Label43
        '
        Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label43.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(128, 144)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(552, 32)
        Label43.TabIndex = 126
        Label43.Text = "Certificación de Proyecto"
        '
        'Label45
        '
        Label45.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(124, 80)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(560, 56)
        Label45.TabIndex = 128
        Label45.Text = "Eficiencia energética"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Panel3.Controls.Add(lb_Panel03_03)
        Panel3.Controls.Add(lb_Panel03_02)
        Panel3.Controls.Add(lb_Panel03_01)
        Panel3.Location = New System.Drawing.Point(128, 176)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(552, 316)
        Panel3.TabIndex = 127
        '
        'lb_Panel03_03
        '
        lb_Panel03_03.Cursor = System.Windows.Forms.Cursors.Hand
        lb_Panel03_03.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb_Panel03_03.ForeColor = System.Drawing.Color.Black
        lb_Panel03_03.Location = New System.Drawing.Point(4, 70)
        lb_Panel03_03.Name = "lb_Panel03_03"
        lb_Panel03_03.Size = New System.Drawing.Size(540, 32)
        lb_Panel03_03.TabIndex = 3
        lb_Panel03_03.Text = "3. Etiqueta de Eficiencia Energética"
        '
        'lb_Panel03_02
        '
        lb_Panel03_02.Cursor = System.Windows.Forms.Cursors.Hand
        lb_Panel03_02.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb_Panel03_02.ForeColor = System.Drawing.Color.Gray
        lb_Panel03_02.Location = New System.Drawing.Point(4, 40)
        lb_Panel03_02.Name = "lb_Panel03_02"
        lb_Panel03_02.Size = New System.Drawing.Size(540, 32)
        lb_Panel03_02.TabIndex = 1
        lb_Panel03_02.Text = "2. Certificado de Proyecto"
        '
        'lb_Panel03_01
        '
        lb_Panel03_01.Cursor = System.Windows.Forms.Cursors.Hand
        lb_Panel03_01.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lb_Panel03_01.ForeColor = System.Drawing.Color.Gray
        lb_Panel03_01.Location = New System.Drawing.Point(4, 8)
        lb_Panel03_01.Name = "lb_Panel03_01"
        lb_Panel03_01.Size = New System.Drawing.Size(540, 32)
        lb_Panel03_01.TabIndex = 0
        lb_Panel03_01.Text = "1. Certificación de Proyecto"
        '
        'frm_LE_Certificacion_Edificio_Terminado
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(progressCaracteristicas)
        Me.Controls.Add(Lkl_seguinte)
        Me.Controls.Add(Lkl_anterior)
        Me.Controls.Add(WinRoundPanel1)
        Me.Controls.Add(lb_cierra_form)
        Me.Controls.Add(lb_titulo)
        Me.Controls.Add(ControlData1)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(Panel1_b)
        Me.Controls.Add(Panel1_bb)
        Me.Controls.Add(Panel0)
        Me.Controls.Add(Panel0_simplificada)
        Me.Controls.Add(Panel_Titulo_seccion_03)
        Me.Controls.Add(Panel_Titulo_seccion_02)
        Me.Controls.Add(Panel_Titulo_seccion_01)
        Me.Controls.Add(TextControl_08_invisible)
        Me.Controls.Add(Panel2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 118
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frm_LE_Certificacion_Edificio_Terminado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        WinRoundPanel1.ResumeLayout(False)
        Panel_Titulo_seccion_01.ResumeLayout(False)
        Panel55.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel_etiqueta_simplificada.ResumeLayout(False)
        Panel1_edificio.ResumeLayout(False)
        Panel_combos_proyecto_edif.ResumeLayout(False)
        Panel1_opcion3_edif.ResumeLayout(False)
        Panel1_opcion2_edif.ResumeLayout(False)
        Panel1_opcion1_edif.ResumeLayout(False)
        Panel1_vivienda.ResumeLayout(False)
        Panel_combos_proyecto_viv.ResumeLayout(False)
        Panel1_opcion3.ResumeLayout(False)
        Panel1_opcion2.ResumeLayout(False)
        Panel1_opcion1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel_etiqueta_eficiencia.ResumeLayout(False)
        Panel0.ResumeLayout(False)
        TPanel_P00_01.ResumeLayout(False)
        Groupb4.ResumeLayout(False)
        Gb_P00_01.ResumeLayout(False)
        Panel1_b.ResumeLayout(False)
        Groupb1.ResumeLayout(False)
        Groupb3.ResumeLayout(False)
        Groupb2.ResumeLayout(False)
        Panel_etiqueta.ResumeLayout(False)
        Panel_Titulo_seccion_02.ResumeLayout(False)
        Panel4.ResumeLayout(False)
        Panel0_simplificada.ResumeLayout(False)
        TransPanel1.ResumeLayout(False)
        Groupb5.ResumeLayout(False)
        Groupb6.ResumeLayout(False)
        Panel1_bb.ResumeLayout(False)
        Panel_Titulo_seccion_03.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
