Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart40()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Dim arrayString As String()
        '
        'radio_permeabilidad_aire_no
        '
        Me.radio_permeabilidad_aire_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_permeabilidad_aire_no.TabIndex = 0
        Me.radio_permeabilidad_aire_no.Tag = "2"
        Me.radio_permeabilidad_aire_no.Text = "No"
        '
        'radio_permeabilidad_aire_si
        '
        Me.radio_permeabilidad_aire_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_permeabilidad_aire_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_permeabilidad_aire_si.Checked = True
        Me.radio_permeabilidad_aire_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_permeabilidad_aire_si.Location = New System.Drawing.Point(12, 16)
        Me.radio_permeabilidad_aire_si.Name = "radio_permeabilidad_aire_si"
        Me.radio_permeabilidad_aire_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_permeabilidad_aire_si.TabIndex = 1
        Me.radio_permeabilidad_aire_si.TabStop = True
        Me.radio_permeabilidad_aire_si.Tag = "1"
        Me.radio_permeabilidad_aire_si.Text = "Si"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 404)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(760, 24)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "¿ La permeabilidad al aire de las carpinterías, medida con una sobrepresión de 10" & _
        "0 Pa, tendrá un valor inferior al siguiente?"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 16)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "Condensaciones"
        '
        'TransPanel4
        '
        Me.TransPanel4.Controls.Add(Me.Groupb248)
        Me.TransPanel4.DATO10 = Nothing
        Me.TransPanel4.DATO11 = Nothing
        Me.TransPanel4.DATO11a = Nothing
        Me.TransPanel4.DATO12 = Nothing
        Me.TransPanel4.DATO3 = Nothing
        Me.TransPanel4.DATO8 = Nothing
        Me.TransPanel4.DATO9 = Nothing
        Me.TransPanel4.Location = New System.Drawing.Point(16, 304)
        Me.TransPanel4.Name = "TransPanel4"
        Me.TransPanel4.Size = New System.Drawing.Size(472, 76)
        Me.TransPanel4.TabIndex = 124
        '
        'Groupb248
        '
        Me.Groupb248.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb248.Controls.Add(Me.radio_condensaciones_intersticiales_si)
        Me.Groupb248.Controls.Add(Me.radio_condensaciones_intersticiales_no)
        Me.Groupb248.Location = New System.Drawing.Point(8, 0)
        Me.Groupb248.Name = "Groupb248"
        Me.Groupb248.Size = New System.Drawing.Size(364, 68)
        Me.Groupb248.TabIndex = 136
        Me.Groupb248.TabStop = False
        Me.Groupb248.Text = Nothing
        '
        'radio_condensaciones_intersticiales_si
        '
        Me.radio_condensaciones_intersticiales_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condensaciones_intersticiales_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condensaciones_intersticiales_si.Checked = True
        Me.radio_condensaciones_intersticiales_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condensaciones_intersticiales_si.Location = New System.Drawing.Point(12, 16)
        Me.radio_condensaciones_intersticiales_si.Name = "radio_condensaciones_intersticiales_si"
        Me.radio_condensaciones_intersticiales_si.Size = New System.Drawing.Size(120, 17)
        Me.radio_condensaciones_intersticiales_si.TabIndex = 1
        Me.radio_condensaciones_intersticiales_si.TabStop = True
        Me.radio_condensaciones_intersticiales_si.Tag = "1"
        Me.radio_condensaciones_intersticiales_si.Text = "Si"
        '
        'radio_condensaciones_intersticiales_no
        '
        Me.radio_condensaciones_intersticiales_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condensaciones_intersticiales_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condensaciones_intersticiales_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condensaciones_intersticiales_no.Location = New System.Drawing.Point(12, 40)
        Me.radio_condensaciones_intersticiales_no.Name = "radio_condensaciones_intersticiales_no"
        Me.radio_condensaciones_intersticiales_no.Size = New System.Drawing.Size(120, 17)
        Me.radio_condensaciones_intersticiales_no.TabIndex = 0
        Me.radio_condensaciones_intersticiales_no.Tag = "2"
        Me.radio_condensaciones_intersticiales_no.Text = "No"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 236)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(756, 68)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "¿Las condensaciones intersticiales que se produzcan en los cerramientos y partici" & _
        "ones interiores que componen la envolvente térmica del edificio serán tales que n" & _
        "o produzcan una merma significativa en sus prestaciones térmicas o supongan un  " & _
        "riesgo de degradación o pérdida de su vida útil. Además, la máxima  condensación" & _
        " acumulada en cada periodo anual no será superior a la cantidad de evaporación p" & _
        "osible en el mismo periodo?"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(736, 48)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Para ello, en aquelllas superficies interiores de los cerramientos que puedan abs" & _
        "orber agua o susceptibles de degradarse y especialmente en los puentes térmicos " & _
        "de los mismos, la humedad relativa mensual en dicha superficie será inferior al 8" & _
        "0 %"
        '
        'TransPanel2
        '
        Me.TransPanel2.Controls.Add(Me.Groupb247)
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(16, 140)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(632, 84)
        Me.TransPanel2.TabIndex = 121
        '
        'Groupb247
        '
        Me.Groupb247.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb247.Controls.Add(Me.radio_condensaciones_superficiales_no)
        Me.Groupb247.Controls.Add(Me.radio_condensaciones_superficiales_si)
        Me.Groupb247.Location = New System.Drawing.Point(4, 0)
        Me.Groupb247.Name = "Groupb247"
        Me.Groupb247.Size = New System.Drawing.Size(368, 80)
        Me.Groupb247.TabIndex = 136
        Me.Groupb247.TabStop = False
        Me.Groupb247.Text = Nothing
        '
        'radio_condensaciones_superficiales_no
        '
        Me.radio_condensaciones_superficiales_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condensaciones_superficiales_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condensaciones_superficiales_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condensaciones_superficiales_no.Location = New System.Drawing.Point(12, 48)
        Me.radio_condensaciones_superficiales_no.Name = "radio_condensaciones_superficiales_no"
        Me.radio_condensaciones_superficiales_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_condensaciones_superficiales_no.TabIndex = 0
        Me.radio_condensaciones_superficiales_no.Tag = "2"
        Me.radio_condensaciones_superficiales_no.Text = "No"
        '
        'radio_condensaciones_superficiales_si
        '
        Me.radio_condensaciones_superficiales_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_condensaciones_superficiales_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_condensaciones_superficiales_si.Checked = True
        Me.radio_condensaciones_superficiales_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_condensaciones_superficiales_si.Location = New System.Drawing.Point(12, 24)
        Me.radio_condensaciones_superficiales_si.Name = "radio_condensaciones_superficiales_si"
        Me.radio_condensaciones_superficiales_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_condensaciones_superficiales_si.TabIndex = 1
        Me.radio_condensaciones_superficiales_si.TabStop = True
        Me.radio_condensaciones_superficiales_si.Tag = "1"
        Me.radio_condensaciones_superficiales_si.Text = "Si"
        '
        'lb_titulo_HE1_3
        '
        Me.lb_titulo_HE1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE1_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE1_3.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE1_3.Name = "lb_titulo_HE1_3"
        Me.lb_titulo_HE1_3.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE1_3.TabIndex = 120
        Me.lb_titulo_HE1_3.Text = "Sección HE 1. Limitación de demanda energética"
        Me.lb_titulo_HE1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_condensaciones
        '
        Me.lb_condensaciones.Location = New System.Drawing.Point(16, 60)
        Me.lb_condensaciones.Name = "lb_condensaciones"
        Me.lb_condensaciones.Size = New System.Drawing.Size(736, 32)
        Me.lb_condensaciones.TabIndex = 51
        Me.lb_condensaciones.Text = "¿Las condensaciones superficiales en los cerramientos y particiones que componen " & _
        "la envolvente térmica del edificio, se limitarán de forma que se evite la formaci" & _
        "ón de mohos en su superficie interior?"
        '
        'pnl_HE_Seccion1_2
        '
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.Control_informacion_HE1_4)
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.Control_informacion_HE1_5)
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.TPanel_clasificacion_exceso_humedad_interior)
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.lb_clasificacion_exceso_humedad_interior)
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.TPanel_clasificacion_cantidad_calor_disipado)
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.lb_clasificacion_cantidad_calor_disipado)
        Me.pnl_HE_Seccion1_2.Controls.Add(Me.lb_titulo_HE1_2)
        Me.pnl_HE_Seccion1_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_2.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_2.Name = "pnl_HE_Seccion1_2"
        Me.pnl_HE_Seccion1_2.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_2.TabIndex = 443
        Me.pnl_HE_Seccion1_2.Visible = False
        '
        'Control_informacion_HE1_4
        '
        Me.Control_informacion_HE1_4.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_4.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_4.Location = New System.Drawing.Point(464, 68)
        Me.Control_informacion_HE1_4.Name = "Control_informacion_HE1_4"
        Me.Control_informacion_HE1_4.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_4.TabIndex = 133
        '
        'Control_informacion_HE1_5
        '
        Me.Control_informacion_HE1_5.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_5.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_5.Location = New System.Drawing.Point(464, 204)
        Me.Control_informacion_HE1_5.Name = "Control_informacion_HE1_5"
        Me.Control_informacion_HE1_5.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_5.TabIndex = 132
        '
        'TPanel_clasificacion_exceso_humedad_interior
        '
        Me.TPanel_clasificacion_exceso_humedad_interior.Controls.Add(Me.Groupb219)
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO10 = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO11 = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO11a = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO12 = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO3 = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO8 = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.DATO9 = Nothing
        Me.TPanel_clasificacion_exceso_humedad_interior.Location = New System.Drawing.Point(24, 240)
        Me.TPanel_clasificacion_exceso_humedad_interior.Name = "TPanel_clasificacion_exceso_humedad_interior"
        Me.TPanel_clasificacion_exceso_humedad_interior.Size = New System.Drawing.Size(472, 108)
        Me.TPanel_clasificacion_exceso_humedad_interior.TabIndex = 127
        '
        'Groupb219
        '
        Me.Groupb219.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb219.Controls.Add(Me.ck_espacio_higrometria3)
        Me.Groupb219.Controls.Add(Me.ck_espacio_higrometria4)
        Me.Groupb219.Controls.Add(Me.ck_espacio_higrometria5)
        Me.Groupb219.Location = New System.Drawing.Point(0, -4)
        Me.Groupb219.Name = "Groupb219"
        Me.Groupb219.Size = New System.Drawing.Size(472, 88)
        Me.Groupb219.TabIndex = 134
        Me.Groupb219.TabStop = False
        Me.Groupb219.Text = Nothing
        '
        'ck_espacio_higrometria3
        '
        Me.ck_espacio_higrometria3.Location = New System.Drawing.Point(16, 60)
        Me.ck_espacio_higrometria3.Name = "ck_espacio_higrometria3"
        Me.ck_espacio_higrometria3.Size = New System.Drawing.Size(360, 24)
        Me.ck_espacio_higrometria3.TabIndex = 8
        Me.ck_espacio_higrometria3.Text = "Espacios de clase de higrometría 3 o inferior"
        '
        'ck_espacio_higrometria4
        '
        Me.ck_espacio_higrometria4.Location = New System.Drawing.Point(16, 36)
        Me.ck_espacio_higrometria4.Name = "ck_espacio_higrometria4"
        Me.ck_espacio_higrometria4.Size = New System.Drawing.Size(360, 24)
        Me.ck_espacio_higrometria4.TabIndex = 7
        Me.ck_espacio_higrometria4.Text = "Espacios de clase de higrometría 4"
        '
        'ck_espacio_higrometria5
        '
        Me.ck_espacio_higrometria5.Location = New System.Drawing.Point(16, 12)
        Me.ck_espacio_higrometria5.Name = "ck_espacio_higrometria5"
        Me.ck_espacio_higrometria5.Size = New System.Drawing.Size(360, 24)
        Me.ck_espacio_higrometria5.TabIndex = 6
        Me.ck_espacio_higrometria5.Text = "Espacios de clase de higrometría 5"
        '
        'lb_clasificacion_exceso_humedad_interior
        '
        Me.lb_clasificacion_exceso_humedad_interior.Location = New System.Drawing.Point(24, 204)
        Me.lb_clasificacion_exceso_humedad_interior.Name = "lb_clasificacion_exceso_humedad_interior"
        Me.lb_clasificacion_exceso_humedad_interior.Size = New System.Drawing.Size(436, 32)
        Me.lb_clasificacion_exceso_humedad_interior.TabIndex = 125
        Me.lb_clasificacion_exceso_humedad_interior.Text = "¿Que caracterización por el exceso de humedad interior tienen los espacios habita" & _
        "bles?"
        '
        'TPanel_clasificacion_cantidad_calor_disipado
        '
        Me.TPanel_clasificacion_cantidad_calor_disipado.Controls.Add(Me.Groupb220)
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO10 = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO11 = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO11a = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO12 = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO3 = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO8 = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.DATO9 = Nothing
        Me.TPanel_clasificacion_cantidad_calor_disipado.Location = New System.Drawing.Point(24, 104)
        Me.TPanel_clasificacion_cantidad_calor_disipado.Name = "TPanel_clasificacion_cantidad_calor_disipado"
        Me.TPanel_clasificacion_cantidad_calor_disipado.Size = New System.Drawing.Size(480, 92)
        Me.TPanel_clasificacion_cantidad_calor_disipado.TabIndex = 124
        '
        'Groupb220
        '
        Me.Groupb220.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb220.Controls.Add(Me.ck_espacio_no_habitable)
        Me.Groupb220.Controls.Add(Me.ck_espacio_habitable_alta_carga)
        Me.Groupb220.Controls.Add(Me.ck_espacio_habitable_baja_carga)
        Me.Groupb220.Location = New System.Drawing.Point(0, -4)
        Me.Groupb220.Name = "Groupb220"
        Me.Groupb220.Size = New System.Drawing.Size(472, 96)
        Me.Groupb220.TabIndex = 134
        Me.Groupb220.TabStop = False
        Me.Groupb220.Text = Nothing
        '
        'ck_espacio_no_habitable
        '
        Me.ck_espacio_no_habitable.Location = New System.Drawing.Point(16, 60)
        Me.ck_espacio_no_habitable.Name = "ck_espacio_no_habitable"
        Me.ck_espacio_no_habitable.Size = New System.Drawing.Size(360, 24)
        Me.ck_espacio_no_habitable.TabIndex = 5
        Me.ck_espacio_no_habitable.Text = "Espacios no habitables"
        '
        'ck_espacio_habitable_alta_carga
        '
        Me.ck_espacio_habitable_alta_carga.Location = New System.Drawing.Point(16, 36)
        Me.ck_espacio_habitable_alta_carga.Name = "ck_espacio_habitable_alta_carga"
        Me.ck_espacio_habitable_alta_carga.Size = New System.Drawing.Size(360, 24)
        Me.ck_espacio_habitable_alta_carga.TabIndex = 4
        Me.ck_espacio_habitable_alta_carga.Text = "Espacios habitables de alta carga interna"
        '
        'ck_espacio_habitable_baja_carga
        '
        Me.ck_espacio_habitable_baja_carga.Location = New System.Drawing.Point(16, 12)
        Me.ck_espacio_habitable_baja_carga.Name = "ck_espacio_habitable_baja_carga"
        Me.ck_espacio_habitable_baja_carga.Size = New System.Drawing.Size(360, 24)
        Me.ck_espacio_habitable_baja_carga.TabIndex = 3
        Me.ck_espacio_habitable_baja_carga.Text = "Espacios habitables de baja carga interna"
        '
        'lb_clasificacion_cantidad_calor_disipado
        '
        Me.lb_clasificacion_cantidad_calor_disipado.Location = New System.Drawing.Point(24, 68)
        Me.lb_clasificacion_cantidad_calor_disipado.Name = "lb_clasificacion_cantidad_calor_disipado"
        Me.lb_clasificacion_cantidad_calor_disipado.Size = New System.Drawing.Size(436, 32)
        Me.lb_clasificacion_cantidad_calor_disipado.TabIndex = 122
        Me.lb_clasificacion_cantidad_calor_disipado.Text = "¿Qué clasificación en función de la cantidad de calor disipada tienen los espacios" & _
        " interiores?"
        '
        'lb_titulo_HE1_2
        '
        Me.lb_titulo_HE1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE1_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE1_2.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE1_2.Name = "lb_titulo_HE1_2"
        Me.lb_titulo_HE1_2.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE1_2.TabIndex = 120
        Me.lb_titulo_HE1_2.Text = "Sección HE 1. Limitación de demanda energética"
        Me.lb_titulo_HE1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_6
        '
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label45)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Groupb246)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label43)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label154)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Groupb244)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.TPanel_Caracteristicas2)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label41)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label40)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label165)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label166)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Label160)
        Me.pnl_HE_Seccion1_6.Controls.Add(Me.Groupb245)
        Me.pnl_HE_Seccion1_6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_6.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_6.Name = "pnl_HE_Seccion1_6"
        Me.pnl_HE_Seccion1_6.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_6.TabIndex = 447
        Me.pnl_HE_Seccion1_6.Visible = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(20, 348)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(144, 16)
        Me.Label45.TabIndex = 151
        Me.Label45.Text = "Orientación C-TER"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb246
        '
        Me.Groupb246.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb246.Controls.Add(Me.PictureBox31)
        Me.Groupb246.Controls.Add(Me.ctr_advertencia_baja_murosCTer)
        Me.Groupb246.Controls.Add(Me.lb_Umedia_murosCTer_baja_carga)
        Me.Groupb246.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7)
        Me.Groupb246.Controls.Add(Me.Panel29)
        Me.Groupb246.Controls.Add(Me.lb_Ulimite_murosCTer_baja_carga)
        Me.Groupb246.Location = New System.Drawing.Point(8, 348)
        Me.Groupb246.Name = "Groupb246"
        Me.Groupb246.Size = New System.Drawing.Size(576, 108)
        Me.Groupb246.TabIndex = 226
        Me.Groupb246.TabStop = False
        Me.Groupb246.Text = Nothing
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(504, 52)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 218
        Me.PictureBox31.TabStop = False
        '
        'ctr_advertencia_baja_murosCTer
        '
        Me.ctr_advertencia_baja_murosCTer.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosCTer.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosCTer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosCTer.Location = New System.Drawing.Point(460, 76)
        Me.ctr_advertencia_baja_murosCTer.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosCTer.Name = "ctr_advertencia_baja_murosCTer"
        Me.ctr_advertencia_baja_murosCTer.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosCTer.TabIndex = 223
        Me.ctr_advertencia_baja_murosCTer.Visible = False
        '
        'lb_Umedia_murosCTer_baja_carga
        '
        Me.lb_Umedia_murosCTer_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosCTer_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosCTer_baja_carga.Location = New System.Drawing.Point(456, 48)
        Me.lb_Umedia_murosCTer_baja_carga.Name = "lb_Umedia_murosCTer_baja_carga"
        Me.lb_Umedia_murosCTer_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosCTer_baja_carga.TabIndex = 169
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7
        '
        arrayString = New String() {"Muro en contacto con el terreno", "Cubiertas enterradas", "Suelos a una profundidad mayor de 0.5m"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.arrayTiposPeches = arrayString
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.TabIndex = 174
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MUROS_TERRENO
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label150)
        Me.Panel29.Controls.Add(Me.Label164)
        Me.Panel29.Controls.Add(Me.Label167)
        Me.Panel29.Controls.Add(Me.Label168)
        Me.Panel29.Location = New System.Drawing.Point(456, 20)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(116, 28)
        Me.Panel29.TabIndex = 206
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(72, 5)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 23)
        Me.Label150.TabIndex = 204
        Me.Label150.Tag = "U_media_limite"
        Me.Label150.Text = "U"
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(88, 8)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(32, 20)
        Me.Label164.TabIndex = 205
        Me.Label164.Tag = "U_media_limite"
        Me.Label164.Text = "Tlim"
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(24, 8)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(24, 20)
        Me.Label167.TabIndex = 203
        Me.Label167.Tag = "U_media_terreno"
        Me.Label167.Text = "Tm"
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(8, 5)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(14, 23)
        Me.Label168.TabIndex = 202
        Me.Label168.Tag = "U_media_terreno"
        Me.Label168.Text = "U"
        '
        'lb_Ulimite_murosCTer_baja_carga
        '
        Me.lb_Ulimite_murosCTer_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosCTer_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosCTer_baja_carga.Location = New System.Drawing.Point(524, 48)
        Me.lb_Ulimite_murosCTer_baja_carga.Name = "lb_Ulimite_murosCTer_baja_carga"
        Me.lb_Ulimite_murosCTer_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosCTer_baja_carga.TabIndex = 170
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(20, 232)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 16)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "Orientación SO"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.White
        Me.Label154.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(20, 120)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(120, 16)
        Me.Label154.TabIndex = 121
        Me.Label154.Text = "Orientación SE"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb244
        '
        Me.Groupb244.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb244.Controls.Add(Me.lb_Ulimite_murosSE_baja_carga)
        Me.Groupb244.Controls.Add(Me.PictureBox29)
        Me.Groupb244.Controls.Add(Me.lb_Umedia_murosSE_baja_carga)
        Me.Groupb244.Controls.Add(Me.Panel27)
        Me.Groupb244.Controls.Add(Me.ctr_advertencia_baja_murosSE)
        Me.Groupb244.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5)
        Me.Groupb244.Location = New System.Drawing.Point(8, 120)
        Me.Groupb244.Name = "Groupb244"
        Me.Groupb244.Size = New System.Drawing.Size(576, 108)
        Me.Groupb244.TabIndex = 224
        Me.Groupb244.TabStop = False
        Me.Groupb244.Text = Nothing
        '
        'lb_Ulimite_murosSE_baja_carga
        '
        Me.lb_Ulimite_murosSE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosSE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosSE_baja_carga.Location = New System.Drawing.Point(528, 48)
        Me.lb_Ulimite_murosSE_baja_carga.Name = "lb_Ulimite_murosSE_baja_carga"
        Me.lb_Ulimite_murosSE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosSE_baja_carga.TabIndex = 164
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(504, 52)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 216
        Me.PictureBox29.TabStop = False
        '
        'lb_Umedia_murosSE_baja_carga
        '
        Me.lb_Umedia_murosSE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosSE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosSE_baja_carga.Location = New System.Drawing.Point(460, 48)
        Me.lb_Umedia_murosSE_baja_carga.Name = "lb_Umedia_murosSE_baja_carga"
        Me.lb_Umedia_murosSE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosSE_baja_carga.TabIndex = 163
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label138)
        Me.Panel27.Controls.Add(Me.Label139)
        Me.Panel27.Controls.Add(Me.Label140)
        Me.Panel27.Controls.Add(Me.Label141)
        Me.Panel27.Location = New System.Drawing.Point(456, 20)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(116, 28)
        Me.Panel27.TabIndex = 204
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(72, 5)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(16, 23)
        Me.Label138.TabIndex = 204
        Me.Label138.Tag = "U_media_limite"
        Me.Label138.Text = "U"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(88, 8)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(32, 20)
        Me.Label139.TabIndex = 205
        Me.Label139.Tag = "U_media_limite"
        Me.Label139.Text = "Mlim"
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(24, 8)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(24, 20)
        Me.Label140.TabIndex = 203
        Me.Label140.Tag = "U_media_muros_sureste"
        Me.Label140.Text = "Mm"
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(8, 5)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(14, 23)
        Me.Label141.TabIndex = 202
        Me.Label141.Tag = "U_media_muros_sureste"
        Me.Label141.Text = "U"
        '
        'ctr_advertencia_baja_murosSE
        '
        Me.ctr_advertencia_baja_murosSE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosSE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosSE.Location = New System.Drawing.Point(460, 76)
        Me.ctr_advertencia_baja_murosSE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosSE.Name = "ctr_advertencia_baja_murosSE"
        Me.ctr_advertencia_baja_murosSE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosSE.TabIndex = 221
        Me.ctr_advertencia_baja_murosSE.Visible = False
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5
        '
        arrayString = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.arrayTiposPeches = arrayString
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.TabIndex = 172
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga5.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MUROS_ALTERADOS
        '
        'TPanel_Caracteristicas2
        '
        Me.TPanel_Caracteristicas2.Alto_fijo = 300
        Me.TPanel_Caracteristicas2.Ancho_fijo = 212
        Me.TPanel_Caracteristicas2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas2.Controls.Add(Me.lb_nome_peche_2_baja)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.link_nome_peche_2_baja)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.tbSumTransmitancias2)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.tbTransmitancia2)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.tbArea2)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.Label74)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.Label75)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.Label76)
        Me.TPanel_Caracteristicas2.Controls.Add(Me.Label78)
        Me.TPanel_Caracteristicas2.DATO10 = Nothing
        Me.TPanel_Caracteristicas2.DATO11 = Nothing
        Me.TPanel_Caracteristicas2.DATO11a = Nothing
        Me.TPanel_Caracteristicas2.DATO12 = Nothing
        Me.TPanel_Caracteristicas2.DATO3 = Nothing
        Me.TPanel_Caracteristicas2.DATO8 = Nothing
        Me.TPanel_Caracteristicas2.DATO9 = Nothing
        Me.TPanel_Caracteristicas2.Location = New System.Drawing.Point(588, 128)
        Me.TPanel_Caracteristicas2.Name = "TPanel_Caracteristicas2"
        Me.TPanel_Caracteristicas2.Size = New System.Drawing.Size(212, 328)
        Me.TPanel_Caracteristicas2.TabIndex = 162
        '
        'lb_nome_peche_2_baja
        '
        Me.lb_nome_peche_2_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_2_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_2_baja.Location = New System.Drawing.Point(8, 28)
        Me.lb_nome_peche_2_baja.Name = "lb_nome_peche_2_baja"
        Me.lb_nome_peche_2_baja.Size = New System.Drawing.Size(196, 88)
        Me.lb_nome_peche_2_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_2_baja, "Haga click para editar el cerramiento actual")
        '
        'link_nome_peche_2_baja
        '
        Me.link_nome_peche_2_baja.Location = New System.Drawing.Point(104, 8)
        Me.link_nome_peche_2_baja.Name = "link_nome_peche_2_baja"
        Me.link_nome_peche_2_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_2_baja.TabIndex = 20
        Me.link_nome_peche_2_baja.TabStop = True
        Me.link_nome_peche_2_baja.Text = "Seleccionar"
        '
        'tbSumTransmitancias2
        '
        Me.tbSumTransmitancias2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias2.Location = New System.Drawing.Point(8, 252)
        Me.tbSumTransmitancias2.Name = "tbSumTransmitancias2"
        Me.tbSumTransmitancias2.ReadOnly = True
        Me.tbSumTransmitancias2.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias2.TabIndex = 19
        Me.tbSumTransmitancias2.Text = ""
        '
        'tbTransmitancia2
        '
        Me.tbTransmitancia2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancia2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancia2.Location = New System.Drawing.Point(8, 196)
        Me.tbTransmitancia2.Name = "tbTransmitancia2"
        Me.tbTransmitancia2.ReadOnly = True
        Me.tbTransmitancia2.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancia2.TabIndex = 18
        Me.tbTransmitancia2.Text = ""
        '
        'tbArea2
        '
        Me.tbArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea2.Location = New System.Drawing.Point(8, 140)
        Me.tbArea2.Name = "tbArea2"
        Me.tbArea2.Size = New System.Drawing.Size(88, 24)
        Me.tbArea2.TabIndex = 17
        Me.tbArea2.Text = ""
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
