Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.Control_radio_flat259.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat259.Location = New System.Drawing.Point(24, 86)
        Me.Control_radio_flat259.Name = "Control_radio_flat259"
        Me.Control_radio_flat259.Size = New System.Drawing.Size(90, 17)
        Me.Control_radio_flat259.TabIndex = 0
        Me.Control_radio_flat259.Tag = "2"
        Me.Control_radio_flat259.Text = "No"
        Me.radio_componentes_captores_carcasa_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_carcasa_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_carcasa_si.Checked = True
        Me.radio_componentes_captores_carcasa_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_carcasa_si.Location = New System.Drawing.Point(24, 70)
        Me.radio_componentes_captores_carcasa_si.Name = "radio_componentes_captores_carcasa_si"
        Me.radio_componentes_captores_carcasa_si.Size = New System.Drawing.Size(90, 17)
        Me.radio_componentes_captores_carcasa_si.TabIndex = 1
        Me.radio_componentes_captores_carcasa_si.TabStop = True
        Me.radio_componentes_captores_carcasa_si.Tag = "1"
        Me.radio_componentes_captores_carcasa_si.Text = "Si"
        Me.Groupb81.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb81.Controls.Add(Me.Control_advertencia73)
        Me.Groupb81.Controls.Add(Me.Label674)
        Me.Groupb81.Controls.Add(Me.radio_componentes_captores_caract_opticas_no)
        Me.Groupb81.Controls.Add(Me.Control_radio_flat262)
        Me.Groupb81.Location = New System.Drawing.Point(28, 42)
        Me.Groupb81.Name = "Groupb81"
        Me.Groupb81.Size = New System.Drawing.Size(396, 138)
        Me.Groupb81.TabIndex = 132
        Me.Groupb81.TabStop = False
        Me.Groupb81.Text = Nothing
        Me.Control_advertencia73.BackColor = System.Drawing.Color.White
        Me.Control_advertencia73.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia73.Location = New System.Drawing.Point(362, 106)
        Me.Control_advertencia73.mensaxe = "Las características no se deberían modificar. (apartado 3.4.1.5 - HE4)"
        Me.Control_advertencia73.Name = "Control_advertencia73"
        Me.Control_advertencia73.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia73.TabIndex = 186
        Me.Control_advertencia73.Visible = False
        Me.Label674.Location = New System.Drawing.Point(8, 16)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(376, 80)
        Me.Label674.TabIndex = 51
        Me.Label674.Text = "¿Las características ópticas del tratamiento superficial aplicado al absorbedor s" & _
            "e modifican substancialmente en el transcurso del periodo de vida previsto por e" & _
            "l fabricante, incluso en condiciones de temperaturas máximas del captador.?"
        Me.radio_componentes_captores_caract_opticas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_caract_opticas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_caract_opticas_no.Checked = True
        Me.radio_componentes_captores_caract_opticas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_caract_opticas_no.Location = New System.Drawing.Point(24, 112)
        Me.radio_componentes_captores_caract_opticas_no.Name = "radio_componentes_captores_caract_opticas_no"
        Me.radio_componentes_captores_caract_opticas_no.Size = New System.Drawing.Size(102, 17)
        Me.radio_componentes_captores_caract_opticas_no.TabIndex = 0
        Me.radio_componentes_captores_caract_opticas_no.TabStop = True
        Me.radio_componentes_captores_caract_opticas_no.Tag = "2"
        Me.radio_componentes_captores_caract_opticas_no.Text = "No"
        Me.Control_radio_flat262.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat262.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat262.Location = New System.Drawing.Point(24, 96)
        Me.Control_radio_flat262.Name = "Control_radio_flat262"
        Me.Control_radio_flat262.sAdvertencia = "Control_advertencia73"
        Me.Control_radio_flat262.Size = New System.Drawing.Size(102, 17)
        Me.Control_radio_flat262.TabIndex = 1
        Me.Control_radio_flat262.Tag = "1"
        Me.Control_radio_flat262.Text = "Si"
        Me.Label642.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label642.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.Location = New System.Drawing.Point(16, 8)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(780, 28)
        Me.Label642.TabIndex = 121
        Me.Label642.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Captadores solares"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransPanel118.Alto_fijo = 210
        Me.TransPanel118.Ancho_fijo = 370
        Me.TransPanel118.Controls.Add(Me.Groupb83)
        Me.TransPanel118.DATO10 = Nothing
        Me.TransPanel118.DATO11 = Nothing
        Me.TransPanel118.DATO11a = Nothing
        Me.TransPanel118.DATO12 = Nothing
        Me.TransPanel118.DATO3 = Nothing
        Me.TransPanel118.DATO8 = Nothing
        Me.TransPanel118.DATO9 = Nothing
        Me.TransPanel118.Location = New System.Drawing.Point(430, 304)
        Me.TransPanel118.Name = "TransPanel118"
        Me.TransPanel118.Size = New System.Drawing.Size(370, 210)
        Me.TransPanel118.TabIndex = 135
        Me.Groupb83.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb83.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb83.Controls.Add(Me.Control_advertencia75)
        Me.Groupb83.Controls.Add(Me.Label681)
        Me.Groupb83.Controls.Add(Me.Control_radio_flat263)
        Me.Groupb83.Controls.Add(Me.radio_componentes_captores_placa_castellano_si)
        Me.Groupb83.Location = New System.Drawing.Point(4, -8)
        Me.Groupb83.Name = "Groupb83"
        Me.Groupb83.Size = New System.Drawing.Size(358, 202)
        Me.Groupb83.TabIndex = 134
        Me.Groupb83.TabStop = False
        Me.Groupb83.Text = Nothing
        Me.Control_advertencia75.BackColor = System.Drawing.Color.White
        Me.Control_advertencia75.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia75.Location = New System.Drawing.Point(312, 166)
        Me.Control_advertencia75.mensaxe = "La placa debe cumplir estas condiciones (apartado 3.4.1.8 - HE4)"
        Me.Control_advertencia75.Name = "Control_advertencia75"
        Me.Control_advertencia75.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia75.TabIndex = 187
        Me.Control_advertencia75.Visible = False
        Me.Label681.Location = New System.Drawing.Point(6, 16)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(348, 56)
        Me.Label681.TabIndex = 51
        Me.Label681.Text = "¿Esta placa estará redactada como mínimo en castellano y podrá ser impresa o graba" & _
            "da con la condición que asegure que los caracteres permanecen indelebles.?"
        Me.Control_radio_flat263.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat263.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat263.Location = New System.Drawing.Point(24, 174)
        Me.Control_radio_flat263.Name = "Control_radio_flat263"
        Me.Control_radio_flat263.sAdvertencia = "Control_advertencia75"
        Me.Control_radio_flat263.Size = New System.Drawing.Size(120, 17)
        Me.Control_radio_flat263.TabIndex = 0
        Me.Control_radio_flat263.Tag = "2"
        Me.Control_radio_flat263.Text = "No"
        Me.radio_componentes_captores_placa_castellano_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_placa_castellano_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_placa_castellano_si.Checked = True
        Me.radio_componentes_captores_placa_castellano_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_placa_castellano_si.Location = New System.Drawing.Point(24, 158)
        Me.radio_componentes_captores_placa_castellano_si.Name = "radio_componentes_captores_placa_castellano_si"
        Me.radio_componentes_captores_placa_castellano_si.Size = New System.Drawing.Size(120, 17)
        Me.radio_componentes_captores_placa_castellano_si.TabIndex = 1
        Me.radio_componentes_captores_placa_castellano_si.TabStop = True
        Me.radio_componentes_captores_placa_castellano_si.Tag = "1"
        Me.radio_componentes_captores_placa_castellano_si.Text = "Si"
        Me.pnl_HE_Seccion4_31.Controls.Add(Me.Groupb79)
        Me.pnl_HE_Seccion4_31.Controls.Add(Me.Groupb78)
        Me.pnl_HE_Seccion4_31.Controls.Add(Me.Groupb76)
        Me.pnl_HE_Seccion4_31.Controls.Add(Me.Groupb75)
        Me.pnl_HE_Seccion4_31.Controls.Add(Me.Label644)
        Me.pnl_HE_Seccion4_31.Controls.Add(Me.TransPanel119)
        Me.pnl_HE_Seccion4_31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_31.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_31.Name = "pnl_HE_Seccion4_31"
        Me.pnl_HE_Seccion4_31.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_31.TabIndex = 511
        Me.pnl_HE_Seccion4_31.Visible = False
        Me.Groupb79.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb79.Controls.Add(Me.Control_advertencia72)
        Me.Groupb79.Controls.Add(Me.Label672)
        Me.Groupb79.Controls.Add(Me.Control_radio_flat257)
        Me.Groupb79.Controls.Add(Me.radio_componentes_captores_tipos_si)
        Me.Groupb79.Location = New System.Drawing.Point(26, 376)
        Me.Groupb79.Name = "Groupb79"
        Me.Groupb79.Size = New System.Drawing.Size(396, 138)
        Me.Groupb79.TabIndex = 125
        Me.Groupb79.TabStop = False
        Me.Groupb79.Text = Nothing
        Me.Control_advertencia72.BackColor = System.Drawing.Color.White
        Me.Control_advertencia72.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia72.Location = New System.Drawing.Point(334, 104)
        Me.Control_advertencia72.mensaxe = "Se debe montar el captador indicado (apartado 3.4.1.4 - HE4)"
        Me.Control_advertencia72.Name = "Control_advertencia72"
        Me.Control_advertencia72.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia72.TabIndex = 185
        Me.Control_advertencia72.Visible = False
        Me.Label672.Location = New System.Drawing.Point(16, 16)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(368, 80)
        Me.Label672.TabIndex = 51
        Me.Label672.Text = "¿Se montará el captador, entre los diferentes tipos existentes en el mercado, que" & _
            " mejor se adapte a las características y condiciones de trabajo de la instalació" & _
            "n, siguiendo siempre las especificaciones y recomendaciones dadas por el fabrica" & _
            "nte.?"
        Me.Control_radio_flat257.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat257.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat257.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat257.Location = New System.Drawing.Point(24, 112)
        Me.Control_radio_flat257.Name = "Control_radio_flat257"
        Me.Control_radio_flat257.sAdvertencia = "Control_advertencia72"
        Me.Control_radio_flat257.Size = New System.Drawing.Size(124, 17)
        Me.Control_radio_flat257.TabIndex = 0
        Me.Control_radio_flat257.Tag = "2"
        Me.Control_radio_flat257.Text = "No"
        Me.radio_componentes_captores_tipos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_tipos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_tipos_si.Checked = True
        Me.radio_componentes_captores_tipos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_tipos_si.Location = New System.Drawing.Point(24, 96)
        Me.radio_componentes_captores_tipos_si.Name = "radio_componentes_captores_tipos_si"
        Me.radio_componentes_captores_tipos_si.Size = New System.Drawing.Size(124, 17)
        Me.radio_componentes_captores_tipos_si.TabIndex = 1
        Me.radio_componentes_captores_tipos_si.TabStop = True
        Me.radio_componentes_captores_tipos_si.Tag = "1"
        Me.radio_componentes_captores_tipos_si.Text = "Si"
        Me.Groupb78.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb78.Controls.Add(Me.Control_advertencia71)
        Me.Groupb78.Controls.Add(Me.Label671)
        Me.Groupb78.Controls.Add(Me.Control_radio_flat255)
        Me.Groupb78.Controls.Add(Me.radio_componentes_captores_ventilacion_si)
        Me.Groupb78.Location = New System.Drawing.Point(24, 218)
        Me.Groupb78.Name = "Groupb78"
        Me.Groupb78.Size = New System.Drawing.Size(396, 156)
        Me.Groupb78.TabIndex = 124
        Me.Groupb78.TabStop = False
        Me.Groupb78.Text = Nothing
        Me.Control_advertencia71.BackColor = System.Drawing.Color.White
        Me.Control_advertencia71.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia71.Location = New System.Drawing.Point(336, 122)
        Me.Control_advertencia71.mensaxe = "En captadores deberá llevar ese orificio (apartado 3.4.1.3 - HE4)"
        Me.Control_advertencia71.Name = "Control_advertencia71"
        Me.Control_advertencia71.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia71.TabIndex = 184
        Me.Control_advertencia71.Visible = False
        Me.Label671.Location = New System.Drawing.Point(16, 16)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(376, 96)
        Me.Label671.TabIndex = 51
        Me.Label671.Text = "¿El captador llevará, preferentemente, un orificio de ventilación de diámetro no " & _
            "inferior a 4 mm situado en la parte inferior de forma que puedan eliminarse acum" & _
            "ulaciones de agua en el captador. Y el orificio se realizará de forma que el agu" & _
            "a pueda drenarse en su totalidad sin afectar al aislamiento.? "
        Me.Control_radio_flat255.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat255.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat255.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat255.Location = New System.Drawing.Point(24, 128)
        Me.Control_radio_flat255.Name = "Control_radio_flat255"
        Me.Control_radio_flat255.sAdvertencia = "Control_advertencia71"
        Me.Control_radio_flat255.Size = New System.Drawing.Size(116, 17)
        Me.Control_radio_flat255.TabIndex = 0
        Me.Control_radio_flat255.Tag = "2"
        Me.Control_radio_flat255.Text = "No"
        Me.radio_componentes_captores_ventilacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_ventilacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_ventilacion_si.Checked = True
        Me.radio_componentes_captores_ventilacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_ventilacion_si.Location = New System.Drawing.Point(24, 112)
        Me.radio_componentes_captores_ventilacion_si.Name = "radio_componentes_captores_ventilacion_si"
        Me.radio_componentes_captores_ventilacion_si.Size = New System.Drawing.Size(116, 17)
        Me.radio_componentes_captores_ventilacion_si.TabIndex = 1
        Me.radio_componentes_captores_ventilacion_si.TabStop = True
        Me.radio_componentes_captores_ventilacion_si.Tag = "1"
        Me.radio_componentes_captores_ventilacion_si.Text = "Si"
        Me.Groupb76.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb76.Controls.Add(Me.Label669)
        Me.Groupb76.Controls.Add(Me.Control_radio_flat251)
        Me.Groupb76.Controls.Add(Me.radio_componentes_captores_absorvente_aluminio_si)
        Me.Groupb76.Location = New System.Drawing.Point(24, 130)
        Me.Groupb76.Name = "Groupb76"
        Me.Groupb76.Size = New System.Drawing.Size(396, 88)
        Me.Groupb76.TabIndex = 123
        Me.Groupb76.TabStop = False
        Me.Groupb76.Text = Nothing
        Me.Label669.Location = New System.Drawing.Point(16, 16)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(376, 20)
        Me.Label669.TabIndex = 51
        Me.Label669.Text = "¿Se utilizan captadores solares con absorbente de aluminio? "
        Me.Control_radio_flat251.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat251.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat251.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat251.Location = New System.Drawing.Point(24, 60)
        Me.Control_radio_flat251.Name = "Control_radio_flat251"
        Me.Control_radio_flat251.Size = New System.Drawing.Size(122, 17)
        Me.Control_radio_flat251.TabIndex = 0
        Me.Control_radio_flat251.Tag = "2"
        Me.Control_radio_flat251.Text = "No"
        Me.radio_componentes_captores_absorvente_aluminio_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_absorvente_aluminio_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_absorvente_aluminio_si.Checked = True
        Me.radio_componentes_captores_absorvente_aluminio_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_absorvente_aluminio_si.Location = New System.Drawing.Point(24, 44)
        Me.radio_componentes_captores_absorvente_aluminio_si.Name = "radio_componentes_captores_absorvente_aluminio_si"
        Me.radio_componentes_captores_absorvente_aluminio_si.Size = New System.Drawing.Size(122, 17)
        Me.radio_componentes_captores_absorvente_aluminio_si.sPanel = "TransPanel119"
        Me.radio_componentes_captores_absorvente_aluminio_si.TabIndex = 1
        Me.radio_componentes_captores_absorvente_aluminio_si.TabStop = True
        Me.radio_componentes_captores_absorvente_aluminio_si.Tag = "1"
        Me.radio_componentes_captores_absorvente_aluminio_si.Text = "Si"
        Me.Groupb75.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb75.Controls.Add(Me.Control_advertencia69)
        Me.Groupb75.Controls.Add(Me.Label643)
        Me.Groupb75.Controls.Add(Me.radio_componentes_captores_absorvente_hierro_no)
        Me.Groupb75.Controls.Add(Me.Control_radio_flat210)
        Me.Groupb75.Location = New System.Drawing.Point(24, 44)
        Me.Groupb75.Name = "Groupb75"
        Me.Groupb75.Size = New System.Drawing.Size(396, 86)
        Me.Groupb75.TabIndex = 122
        Me.Groupb75.TabStop = False
        Me.Groupb75.Text = Nothing
        Me.Control_advertencia69.BackColor = System.Drawing.Color.White
        Me.Control_advertencia69.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia69.Location = New System.Drawing.Point(336, 40)
        Me.Control_advertencia69.mensaxe = "Los captadores con absorbente de hierro no pueden ser utilizados bajo ningún conc" & _
            "epto (apartado 3.4.1.1 - HE4)"
        Me.Control_advertencia69.Name = "Control_advertencia69"
        Me.Control_advertencia69.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia69.TabIndex = 182
        Me.Control_advertencia69.Visible = False
        Me.Label643.Location = New System.Drawing.Point(16, 16)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(370, 20)
        Me.Label643.TabIndex = 51
        Me.Label643.Text = "¿Se utilizan captadores solares con absorbente de hierro? "
        Me.radio_componentes_captores_absorvente_hierro_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_absorvente_hierro_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_absorvente_hierro_no.Checked = True
        Me.radio_componentes_captores_absorvente_hierro_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_absorvente_hierro_no.Location = New System.Drawing.Point(24, 58)
        Me.radio_componentes_captores_absorvente_hierro_no.Name = "radio_componentes_captores_absorvente_hierro_no"
        Me.radio_componentes_captores_absorvente_hierro_no.Size = New System.Drawing.Size(88, 17)
        Me.radio_componentes_captores_absorvente_hierro_no.TabIndex = 0
        Me.radio_componentes_captores_absorvente_hierro_no.TabStop = True
        Me.radio_componentes_captores_absorvente_hierro_no.Tag = "2"
        Me.radio_componentes_captores_absorvente_hierro_no.Text = "No"
        Me.Control_radio_flat210.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat210.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat210.Location = New System.Drawing.Point(24, 42)
        Me.Control_radio_flat210.Name = "Control_radio_flat210"
        Me.Control_radio_flat210.sAdvertencia = "Control_advertencia69"
        Me.Control_radio_flat210.Size = New System.Drawing.Size(88, 17)
        Me.Control_radio_flat210.TabIndex = 1
        Me.Control_radio_flat210.Tag = "1"
        Me.Control_radio_flat210.Text = "Si"
        Me.Label644.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label644.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.Location = New System.Drawing.Point(16, 8)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(780, 28)
        Me.Label644.TabIndex = 121
        Me.Label644.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
            " Captores solares"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransPanel119.Alto_fijo = 96
        Me.TransPanel119.Ancho_fijo = 354
        Me.TransPanel119.Controls.Add(Me.Groupb77)
        Me.TransPanel119.DATO10 = Nothing
        Me.TransPanel119.DATO11 = Nothing
        Me.TransPanel119.DATO11a = Nothing
        Me.TransPanel119.DATO12 = Nothing
        Me.TransPanel119.DATO3 = Nothing
        Me.TransPanel119.DATO8 = Nothing
        Me.TransPanel119.DATO9 = Nothing
        Me.TransPanel119.Location = New System.Drawing.Point(432, 138)
        Me.TransPanel119.Name = "TransPanel119"
        Me.TransPanel119.Size = New System.Drawing.Size(354, 96)
        Me.TransPanel119.TabIndex = 121
        Me.Groupb77.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb77.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb77.Controls.Add(Me.Control_advertencia70)
        Me.Groupb77.Controls.Add(Me.Label670)
        Me.Groupb77.Controls.Add(Me.Control_radio_flat253)
        Me.Groupb77.Controls.Add(Me.radio_componentes_captores_absorvente_aluminio_si_iones_si)
        Me.Groupb77.Location = New System.Drawing.Point(0, -8)
        Me.Groupb77.Name = "Groupb77"
        Me.Groupb77.Size = New System.Drawing.Size(352, 88)
        Me.Groupb77.TabIndex = 124
        Me.Groupb77.TabStop = False
        Me.Groupb77.Text = Nothing
        Me.Control_advertencia70.BackColor = System.Drawing.Color.White
        Me.Control_advertencia70.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia70.Location = New System.Drawing.Point(302, 52)
        Me.Control_advertencia70.mensaxe = "En captadores de alumino deben usarse esos inhibidores (apartado 3.4.1.2 - HE4)"
        Me.Control_advertencia70.Name = "Control_advertencia70"
        Me.Control_advertencia70.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia70.TabIndex = 183
        Me.Control_advertencia70.Visible = False
        Me.Label670.Location = New System.Drawing.Point(22, 14)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(322, 32)
        Me.Label670.TabIndex = 51
        Me.Label670.Text = "¿Se utilizarán fluidos de trabajo con un tratamiento inhibidor de los iones de co" & _
            "bre y hierro?"
        Me.Control_radio_flat253.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat253.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat253.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat253.Location = New System.Drawing.Point(28, 62)
        Me.Control_radio_flat253.Name = "Control_radio_flat253"
        Me.Control_radio_flat253.sAdvertencia = "Control_advertencia70"
        Me.Control_radio_flat253.Size = New System.Drawing.Size(270, 17)
        Me.Control_radio_flat253.TabIndex = 0
        Me.Control_radio_flat253.Tag = "2"
        Me.Control_radio_flat253.Text = "No"
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.Checked = True
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.Location = New System.Drawing.Point(28, 46)
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.Name = "radio_componentes_captores_absorvente_aluminio_si_iones_si"
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.Size = New System.Drawing.Size(270, 17)
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.TabIndex = 1
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.TabStop = True
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.Tag = "1"
        Me.radio_componentes_captores_absorvente_aluminio_si_iones_si.Text = "Si"
        Me.pnl_HE_Seccion4_30.Controls.Add(Me.Label646)
        Me.pnl_HE_Seccion4_30.Controls.Add(Me.TransPanel_sistema_medida_paneles_superior_20)
        Me.pnl_HE_Seccion4_30.Controls.Add(Me.TransPanel_sistema_medida_paneles_inferior_20)
        Me.pnl_HE_Seccion4_30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_30.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_30.Name = "pnl_HE_Seccion4_30"
        Me.pnl_HE_Seccion4_30.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_30.TabIndex = 512
        Me.pnl_HE_Seccion4_30.Visible = False
        Me.Label646.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label646.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label646.Location = New System.Drawing.Point(16, 8)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(780, 28)
        Me.Label646.TabIndex = 121
        Me.Label646.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Sistema de me" & _
            "dida"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransPanel_sistema_medida_paneles_superior_20.Alto_fijo = 282
        Me.TransPanel_sistema_medida_paneles_superior_20.Ancho_fijo = 776
        Me.TransPanel_sistema_medida_paneles_superior_20.Controls.Add(Me.Groupb73)
        Me.TransPanel_sistema_medida_paneles_superior_20.Controls.Add(Me.Groupb72)
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO10 = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO11 = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO11a = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO12 = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO3 = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO8 = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.DATO9 = Nothing
        Me.TransPanel_sistema_medida_paneles_superior_20.Location = New System.Drawing.Point(8, 48)
        Me.TransPanel_sistema_medida_paneles_superior_20.Name = "TransPanel_sistema_medida_paneles_superior_20"
        Me.TransPanel_sistema_medida_paneles_superior_20.Size = New System.Drawing.Size(776, 282)
        Me.TransPanel_sistema_medida_paneles_superior_20.TabIndex = 132
        Me.Groupb73.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb73.Controls.Add(Me.Control_advertencia68)
        Me.Groupb73.Controls.Add(Me.radio_sistema_medida_sup20_tratamiento_no)
        Me.Groupb73.Controls.Add(Me.radio_sistema_medida_sup20_tratamiento_si)
        Me.Groupb73.Controls.Add(Me.Label664)
        Me.Groupb73.Location = New System.Drawing.Point(8, 186)
        Me.Groupb73.Name = "Groupb73"
        Me.Groupb73.Size = New System.Drawing.Size(752, 88)
        Me.Groupb73.TabIndex = 123
        Me.Groupb73.TabStop = False
        Me.Groupb73.Text = Nothing
        Me.Control_advertencia68.BackColor = System.Drawing.Color.White
        Me.Control_advertencia68.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia68.Location = New System.Drawing.Point(540, 52)
        Me.Control_advertencia68.mensaxe = "Deben disponerse esos aparatos de medida.  (apartado 3.3.8.2 - HE4)"
        Me.Control_advertencia68.Name = "Control_advertencia68"
        Me.Control_advertencia68.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia68.TabIndex = 181
        Me.Control_advertencia68.Visible = False
        Me.radio_sistema_medida_sup20_tratamiento_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_medida_sup20_tratamiento_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_medida_sup20_tratamiento_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_medida_sup20_tratamiento_no.Location = New System.Drawing.Point(16, 56)
        Me.radio_sistema_medida_sup20_tratamiento_no.Name = "radio_sistema_medida_sup20_tratamiento_no"
        Me.radio_sistema_medida_sup20_tratamiento_no.sAdvertencia = "Control_advertencia68"
        Me.radio_sistema_medida_sup20_tratamiento_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_medida_sup20_tratamiento_no.TabIndex = 0
        Me.radio_sistema_medida_sup20_tratamiento_no.Tag = "2"
        Me.radio_sistema_medida_sup20_tratamiento_no.Text = "No"
        Me.radio_sistema_medida_sup20_tratamiento_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_medida_sup20_tratamiento_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_medida_sup20_tratamiento_si.Checked = True
        Me.radio_sistema_medida_sup20_tratamiento_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_medida_sup20_tratamiento_si.Location = New System.Drawing.Point(16, 34)
        Me.radio_sistema_medida_sup20_tratamiento_si.Name = "radio_sistema_medida_sup20_tratamiento_si"
        Me.radio_sistema_medida_sup20_tratamiento_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_medida_sup20_tratamiento_si.TabIndex = 1
        Me.radio_sistema_medida_sup20_tratamiento_si.TabStop = True
        Me.radio_sistema_medida_sup20_tratamiento_si.Tag = "1"
        Me.radio_sistema_medida_sup20_tratamiento_si.Text = "Si"
        Me.Label664.Location = New System.Drawing.Point(8, 12)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(720, 20)
        Me.Label664.TabIndex = 51
        Me.Label664.Text = "¿El tratamiento de los datos proporcionará al menos la energía solar térmica acum" & _
            "ulada a lo largo del tiempo.?"
        Me.Groupb72.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb72.Controls.Add(Me.Control_advertencia67)
        Me.Groupb72.Controls.Add(Me.Label667)
        Me.Groupb72.Controls.Add(Me.Label666)
        Me.Groupb72.Controls.Add(Me.Label665)
        Me.Groupb72.Controls.Add(Me.radio_sistema_medida_sup20_analogico_no)
        Me.Groupb72.Controls.Add(Me.radio_sistema_medida_sup20_analogico_si)
        Me.Groupb72.Controls.Add(Me.Label645)
        Me.Groupb72.Location = New System.Drawing.Point(8, 6)
        Me.Groupb72.Name = "Groupb72"
        Me.Groupb72.Size = New System.Drawing.Size(752, 164)
        Me.Groupb72.TabIndex = 122
        Me.Groupb72.TabStop = False
        Me.Groupb72.Text = Nothing
        Me.Control_advertencia67.BackColor = System.Drawing.Color.White
        Me.Control_advertencia67.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia67.Location = New System.Drawing.Point(540, 130)
        Me.Control_advertencia67.mensaxe = "Deben disponerse esos aparatos de medida.  (apartado 3.3.8.1 - HE4)"
        Me.Control_advertencia67.Name = "Control_advertencia67"
        Me.Control_advertencia67.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia67.TabIndex = 181
        Me.Control_advertencia67.Visible = False
        Me.Label667.Location = New System.Drawing.Point(16, 94)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(432, 18)
        Me.Label667.TabIndex = 54
        Me.Label667.Text = "c) caudal de agua fría de red."
        Me.Label666.Location = New System.Drawing.Point(16, 78)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(432, 18)
        Me.Label666.TabIndex = 53
        Me.Label666.Text = "b) temperatura de salida acumulador solar;"
        Me.Label665.Location = New System.Drawing.Point(16, 62)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(432, 18)
        Me.Label665.TabIndex = 52
        Me.Label665.Text = "a) temperatura de entrada agua fría de red;"
        Me.radio_sistema_medida_sup20_analogico_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_medida_sup20_analogico_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_medida_sup20_analogico_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_medida_sup20_analogico_no.Location = New System.Drawing.Point(16, 134)
        Me.radio_sistema_medida_sup20_analogico_no.Name = "radio_sistema_medida_sup20_analogico_no"
        Me.radio_sistema_medida_sup20_analogico_no.sAdvertencia = "Control_advertencia67"
        Me.radio_sistema_medida_sup20_analogico_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_medida_sup20_analogico_no.TabIndex = 0
        Me.radio_sistema_medida_sup20_analogico_no.Tag = "2"
        Me.radio_sistema_medida_sup20_analogico_no.Text = "No"
        Me.radio_sistema_medida_sup20_analogico_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_medida_sup20_analogico_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_medida_sup20_analogico_si.Checked = True
        Me.radio_sistema_medida_sup20_analogico_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_medida_sup20_analogico_si.Location = New System.Drawing.Point(16, 114)
        Me.radio_sistema_medida_sup20_analogico_si.Name = "radio_sistema_medida_sup20_analogico_si"
        Me.radio_sistema_medida_sup20_analogico_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_medida_sup20_analogico_si.TabIndex = 1
        Me.radio_sistema_medida_sup20_analogico_si.TabStop = True
        Me.radio_sistema_medida_sup20_analogico_si.Tag = "1"
        Me.radio_sistema_medida_sup20_analogico_si.Text = "Si"
        Me.Label645.Location = New System.Drawing.Point(8, 12)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(720, 48)
        Me.Label645.TabIndex = 51
        Me.Label645.Text = "¿Además de los aparatos de medida de presión y temperatura que permitan la correc" & _
            "ta operación, para el caso de instalaciones mayores de 20 m2 :Se dispone al meno" & _
            "s de un sistema analógico de medida local y registro de datos que indique como " & _
            "mínimo las siguientes variables:"
        Me.TransPanel_sistema_medida_paneles_inferior_20.Alto_fijo = 280
        Me.TransPanel_sistema_medida_paneles_inferior_20.Ancho_fijo = 776
        Me.TransPanel_sistema_medida_paneles_inferior_20.Controls.Add(Me.Groupb74)
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO10 = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO11 = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO11a = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO12 = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO3 = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO8 = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.DATO9 = Nothing
        Me.TransPanel_sistema_medida_paneles_inferior_20.Location = New System.Drawing.Point(8, 48)
        Me.TransPanel_sistema_medida_paneles_inferior_20.Name = "TransPanel_sistema_medida_paneles_inferior_20"
        Me.TransPanel_sistema_medida_paneles_inferior_20.Size = New System.Drawing.Size(776, 282)
        Me.TransPanel_sistema_medida_paneles_inferior_20.TabIndex = 133
        Me.Groupb74.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb74.Controls.Add(Me.Control_advertencia66)
        Me.Groupb74.Controls.Add(Me.radio_sistema_medida_inf20_aparatos_no)
        Me.Groupb74.Controls.Add(Me.radio_sistema_medida_inf20_aparatos_si)
        Me.Groupb74.Controls.Add(Me.Label668)
    End Sub
End Class
