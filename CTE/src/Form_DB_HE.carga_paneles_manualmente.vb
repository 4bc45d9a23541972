' Creates and lays out, in code, two hidden HE 4 text panels, a points-count label and integer
' box, and several warning icons. It then places them into containers and radio buttons that other
' parts of this partial form already own. One method does all the work: it constructs the new
' controls, suspends layout on each container it touches, sets positions, sizes, fonts and texts,
' adds the children, and resumes layout without forcing an immediate pass. Warning icons start
' hidden and are tied to radio buttons in two ways: each radio receives the warning's Name as its
' sAdvertencia text, and its cambia_check event is routed to radio_check_panel. It also rewrites
' the texts and visibility of existing controls, so it must run after those controls have been
' created; otherwise the member accesses on Nothing throw.
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    Private adv_caracteristicas_productos As controles.control_advertencia
    ''' <summary>
    ''' Warning icon for the project points box. Unlike the other warnings it is created and
    ''' positioned inside the method, and its position is computed from tb_puntos_local.
    ''' </summary>
    Private adv_numeroPuntos_proxecto As controles.control_advertencia

    ''' <summary>
    ''' Every control here is reached through form fields, so a second call would replace the fields
    ''' with new instances while the earlier ones stay in their parents' Controls collections.
    ''' </summary>
    Private Sub carga_paneles_manualmente()
        Me.Panel_he4_condicones_generales = New System.Windows.Forms.Panel
        Me.lb_titulo_condiciones_generales = New System.Windows.Forms.Label
        Me.lb_condiciones_generales = New System.Windows.Forms.Label
        Me.RichTextBox_condiciones_generales = New System.Windows.Forms.RichTextBox
        Me.Panel_he4_componentes_instalacion = New System.Windows.Forms.Panel
        Me.RichTextBox_componentes_instalacion = New System.Windows.Forms.RichTextBox
        Me.lb_componentes_instalacion = New System.Windows.Forms.Label
        Me.lb_titulo_componentes_instalacion = New System.Windows.Forms.Label
        Me.lb_drenaje = New System.Windows.Forms.Label
        Me.lb_numero_puntos_local = New System.Windows.Forms.Label
        Me.tb_puntos_local = New controles.TextBox_Int
        Me.Control_advertencia_opcion_general = New controles.control_advertencia
        Me.Control_advertencia_simplificada_no = New controles.control_advertencia
        ' Layout is suspended on both new panels and on the form before any child is added, so the
        ' many Location, Size and Controls.Add changes below do not each trigger a layout pass.
        ' Each SuspendLayout is paired with a ResumeLayout(False) near the end.
        Me.Panel_he4_condicones_generales.SuspendLayout()
        Me.Panel_he4_componentes_instalacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_he4_condicones_generales
        '
        Me.Panel_he4_condicones_generales.Controls.Add(Me.RichTextBox_condiciones_generales)
        Me.Panel_he4_condicones_generales.Controls.Add(Me.lb_condiciones_generales)
        Me.Panel_he4_condicones_generales.Controls.Add(Me.lb_titulo_condiciones_generales)
        ' CType(0, Byte) is the GDI character set argument. The bold labels set their own Font, so
        ' changing only the panel font would not restyle them.
        Me.Panel_he4_condicones_generales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_he4_condicones_generales.Location = New System.Drawing.Point(8, 16)
        Me.Panel_he4_condicones_generales.Name = "Panel_he4_condicones_generales"
        ' Both HE 4 panels share this 808 x 524 size. The rich text box inside reaches x = 32 +
        ' 672 = 704 and y = 80 + 328 = 408, which leaves space to the right and below within the
        ' panel.
        Me.Panel_he4_condicones_generales.Size = New System.Drawing.Size(808, 524)
        Me.Panel_he4_condicones_generales.TabIndex = 0
        ' Starts hidden; nothing in this method makes either HE 4 panel visible.
        Me.Panel_he4_condicones_generales.Visible = False
        '
        'lb_titulo_condiciones_generales
        '
        Me.lb_titulo_condiciones_generales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_condiciones_generales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_condiciones_generales.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_condiciones_generales.Name = "lb_titulo_condiciones_generales"
        Me.lb_titulo_condiciones_generales.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_condiciones_generales.TabIndex = 0
        Me.lb_titulo_condiciones_generales.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria"
        Me.lb_titulo_condiciones_generales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_condiciones_generales
        '
        Me.lb_condiciones_generales.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_condiciones_generales.Location = New System.Drawing.Point(32, 48)
        Me.lb_condiciones_generales.Name = "lb_condiciones_generales"
        Me.lb_condiciones_generales.Size = New System.Drawing.Size(336, 23)
        Me.lb_condiciones_generales.TabIndex = 1
        Me.lb_condiciones_generales.Text = "Condiciones generales de la instalación"
        '
        'RichTextBox_condiciones_generales
        '
        Me.RichTextBox_condiciones_generales.AcceptsTab = True
        Me.RichTextBox_condiciones_generales.Location = New System.Drawing.Point(32, 80)
        Me.RichTextBox_condiciones_generales.Name = "RichTextBox_condiciones_generales"
        Me.RichTextBox_condiciones_generales.Size = New System.Drawing.Size(672, 328)
        Me.RichTextBox_condiciones_generales.TabIndex = 2
        Me.RichTextBox_condiciones_generales.Text = ""
        '
        'Panel_he4_componentes_instalacion
        '
        Me.Panel_he4_componentes_instalacion.Controls.Add(Me.RichTextBox_componentes_instalacion)
        Me.Panel_he4_componentes_instalacion.Controls.Add(Me.lb_componentes_instalacion)
        Me.Panel_he4_componentes_instalacion.Controls.Add(Me.lb_titulo_componentes_instalacion)
        Me.Panel_he4_componentes_instalacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Placed at (12, 120) rather than (8, 16), so the two hidden panels overlap with an
        ' offset. This one's far corner lands at 12 + 808 = 820 and 120 + 524 = 644 in form
        ' coordinates.
        Me.Panel_he4_componentes_instalacion.Location = New System.Drawing.Point(12, 120)
        Me.Panel_he4_componentes_instalacion.Name = "Panel_he4_componentes_instalacion"
        Me.Panel_he4_componentes_instalacion.Size = New System.Drawing.Size(808, 524)
        Me.Panel_he4_componentes_instalacion.TabIndex = 1
        Me.Panel_he4_componentes_instalacion.Visible = False
        '
        'RichTextBox_componentes_instalacion
        '
        Me.RichTextBox_componentes_instalacion.AcceptsTab = True
        Me.RichTextBox_componentes_instalacion.Location = New System.Drawing.Point(32, 80)
        Me.RichTextBox_componentes_instalacion.Name = "RichTextBox_componentes_instalacion"
        Me.RichTextBox_componentes_instalacion.Size = New System.Drawing.Size(672, 328)
        Me.RichTextBox_componentes_instalacion.TabIndex = 2
        Me.RichTextBox_componentes_instalacion.Text = ""
        '
        'lb_componentes_instalacion
        '
        Me.lb_componentes_instalacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_componentes_instalacion.Location = New System.Drawing.Point(32, 48)
        Me.lb_componentes_instalacion.Name = "lb_componentes_instalacion"
        Me.lb_componentes_instalacion.Size = New System.Drawing.Size(336, 23)
        Me.lb_componentes_instalacion.TabIndex = 1
        Me.lb_componentes_instalacion.Text = "Componentes de la instalación"
        '
        'lb_titulo_componentes_instalacion
        '
        Me.lb_titulo_componentes_instalacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_componentes_instalacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_componentes_instalacion.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_componentes_instalacion.Name = "lb_titulo_componentes_instalacion"
        Me.lb_titulo_componentes_instalacion.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_componentes_instalacion.TabIndex = 0
        Me.lb_titulo_componentes_instalacion.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria"
        Me.lb_titulo_componentes_instalacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_advertencia_simplificada_no
        '
        Me.Control_advertencia_simplificada_no.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_simplificada_no.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_simplificada_no.Cursor = System.Windows.Forms.Cursors.Hand
        ' (376, 40) is relative to Tpnl_condiciones_aplicabilidad_simplificada, the container this
        ' warning is added to further down, not to the form.
        Me.Control_advertencia_simplificada_no.Location = New System.Drawing.Point(376, 40)
        Me.Control_advertencia_simplificada_no.mensaxe = "Si no se cumplen las condiciones de aplicabilidad no se puede utilizar la opcion s" & _
            "implificada"
        Me.Control_advertencia_simplificada_no.Name = "Control_advertencia_simplificada_no"
        Me.Control_advertencia_simplificada_no.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_simplificada_no.TabIndex = 137
        Me.Control_advertencia_simplificada_no.Visible = False
        '
        'Control_advertencia_opcion_general
        '
        Me.Control_advertencia_opcion_general.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_opcion_general.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_opcion_general.Cursor = System.Windows.Forms.Cursors.Hand
        ' (384, 4) is relative to pnl_procedimiento_comprobacion. The message starts empty here
        ' and is filled in near the end of the method.
        Me.Control_advertencia_opcion_general.Location = New System.Drawing.Point(384, 4)
        Me.Control_advertencia_opcion_general.mensaxe = ""
        ' The two pieces join to "Control_advertencia_opcion_general", the same text later given
        ' to radio_comprobacion_general.sAdvertencia.
        Me.Control_advertencia_opcion_general.Name = "Control_advertencia_opcion_gene" & _
            "ral"
        Me.Control_advertencia_opcion_general.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_opcion_general.TabIndex = 138
        Me.Control_advertencia_opcion_general.Visible = False
        '
        'lb_drenaje
        '
        Me.lb_drenaje.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_drenaje.Location = New System.Drawing.Point(8, 4)
        Me.lb_drenaje.Name = "lb_drenaje"
        Me.lb_drenaje.Size = New System.Drawing.Size(392, 32)
        Me.lb_drenaje.TabIndex = 1
        Me.lb_drenaje.Text = "¿Los conductos de drenaje de las baterías de los captadores se han diseñado en lo" & _
            " posible de forma que no puedan congelarse?"
        '
        'TransPanel114
        '
        Me.TransPanel114.SuspendLayout()
        Me.TransPanel114.Controls.Add(Me.lb_drenaje)
        Me.TransPanel114.ResumeLayout(False)

        '
        'lb_numero_puntos_local
        '
        Me.lb_numero_puntos_local.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label spans x 224–352 and the text box begins exactly at 352, so the two sit flush
        ' side by side inside Gb_CaracteristicasLocal.
        Me.lb_numero_puntos_local.Location = New System.Drawing.Point(224, 200)
        Me.lb_numero_puntos_local.Name = "lb_numero_puntos_local"
        Me.lb_numero_puntos_local.Size = New System.Drawing.Size(128, 48)
        Me.lb_numero_puntos_local.TabIndex = 14
        Me.lb_numero_puntos_local.Text = "Nº de puntos utilizados en el local:"
        '
        'lb_numero_puntos
        '
        Me.lb_numero_puntos.Text = "Nº de puntos de cálculo mínimo según DB-HE:"
        '
        'tb_puntos_local
        '
        Me.tb_puntos_local.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_puntos_local.Location = New System.Drawing.Point(352, 208)
        Me.tb_puntos_local.Name = "tb_puntos_local"
        Me.tb_puntos_local.Size = New System.Drawing.Size(64, 24)
        Me.tb_puntos_local.TabIndex = 35
        Me.tb_puntos_local.Text = "0"
        Me.tb_puntos_local.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        ' Constructed before its Location is computed, because that computation reads the
        ' instance's own Width.
        adv_numeroPuntos_proxecto = New controles.control_advertencia


        Me.Control_advertencia_productos_construccion_HE3 = New controles.control_advertencia

        ' Aligns the icon's right edge with the text box's right edge and places it 4 pixels below
        ' the box. With the box at (352, 208) and 64 x 24, x = 352 + 64 − Width and y = 208 + 24 +
        ' 4 = 236. This reads tb_puntos_local's position and size, so it must stay after they are
        ' set.
        adv_numeroPuntos_proxecto.Location = New System.Drawing.Point(tb_puntos_local.Location.X + tb_puntos_local.Width - adv_numeroPuntos_proxecto.Width, tb_puntos_local.Top + tb_puntos_local.Height + 4)
        adv_numeroPuntos_proxecto.Name = "adv_caracteristicas_productos"
        adv_numeroPuntos_proxecto.Cursor = System.Windows.Forms.Cursors.Hand
        adv_numeroPuntos_proxecto.mensaxe = "El número de puntos en el proyecto debe ser mayor o igual al número de puntos mínimo según DB-HE"
        adv_numeroPuntos_proxecto.Visible = False
        adv_numeroPuntos_proxecto.BackColor = Color.FromArgb(226, 236, 242)
        ' The group box is resized to 432 x 264 at (8, 176). The children added below fit inside
        ' it: the text box's right edge is 416 and the warning's top is 236, both within 432 x
        ' 264.
        Gb_CaracteristicasLocal.Size = New System.Drawing.Size(432, 264)
        Gb_CaracteristicasLocal.Location = New System.Drawing.Point(8, 176)
        Gb_CaracteristicasLocal.SuspendLayout()
        Gb_CaracteristicasLocal.Controls.Add(adv_numeroPuntos_proxecto)
        Gb_CaracteristicasLocal.Controls.Add(lb_numero_puntos_local)
        Gb_CaracteristicasLocal.Controls.Add(tb_puntos_local)
        Gb_CaracteristicasLocal.ResumeLayout(False)

        Label16.Location = New System.Drawing.Point(16, 108)
        ccf_local_TipoActividad.Location = New System.Drawing.Point(8, 132)


        'Control_advertencia_productos_construccion_HE3
        '
        Me.Control_advertencia_productos_construccion_HE3.Location = New System.Drawing.Point(486, 52)
        Me.Control_advertencia_productos_construccion_HE3.Name = "Control_advertencia_productos_construccion_HE3"
        Me.Control_advertencia_productos_construccion_HE3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_productos_construccion_HE3.mensaxe = "Se deben cumplir las características"
        Me.Control_advertencia_productos_construccion_HE3.Visible = False
        Me.Control_advertencia_productos_construccion_HE3.BackColor = System.Drawing.Color.White
        ' The radio is given the warning's Name as plain text, the same string assigned to Name
        ' above. The two radios further down use the same pairing.
        Me.radio_caracteristicas_productos_construccion_no.sAdvertencia = "Control_advertencia_productos_construccion_HE3"
        Me.Groupb222.SuspendLayout()
        Me.Groupb222.Controls.Add(Me.Control_advertencia_productos_construccion_HE3)
        Me.Groupb222.ResumeLayout(False)

        ' The same radio_check_panel handler is registered for cambia_check on all three radios
        ' that receive an sAdvertencia value in this method.
        AddHandler radio_caracteristicas_productos_construccion_no.cambia_check, AddressOf Me.radio_check_panel

        Me.radio_ZonaNoRepresentacion.Checked = False

        Me.radio_ZonaNoRepresentacion.Checked = False

        ' The warnings join their containers only after their properties are set, and their
        ' Locations are interpreted relative to these panels.
        Me.pnl_procedimiento_comprobacion.Controls.Add(Me.Control_advertencia_opcion_general)

        Me.Tpnl_condiciones_aplicabilidad_simplificada.Controls.Add(Me.Control_advertencia_simplificada_no)

        ' Both panels go straight into the form's Controls, so their Locations are form
        ' coordinates.
        Me.Controls.Add(Me.Panel_he4_componentes_instalacion)
        Me.Controls.Add(Me.Panel_he4_condicones_generales)
        ' ResumeLayout(False) re-enables layout without running a pass now; the pending changes
        ' apply on the next layout.
        Me.Panel_he4_condicones_generales.ResumeLayout(False)
        Me.Panel_he4_componentes_instalacion.ResumeLayout(False)
        Me.ResumeLayout(False)

        Me.Label6.Text = "¿La permeabilidad al aire de las carpinterías, medida con una sobrepresión de 100 " & _
            "Pa,tendrá un valor inferior al siguiente?: "




        ' Fills the message that was left empty when this warning was configured. The doubled
        ' quotes produce literal quotation marks around the cited passage, and vbCrLf puts it on a
        ' new line.
        Me.Control_advertencia_opcion_general.mensaxe = "Tal y como podrá comprobar al final de estas líneas, esta opción implica la utilización " & _
    "de un programa externo de referencia llamado LIDER  (Limitación de la Demanda Ene" & _
    "rgética). Deberá utilizar el programa LIDER e incorporar los resultados a esta me" & _
    "moria." & vbCrLf & """APARTADO 3.3.2.3 de la sección HE 1 del DB HE.Programa informático de r" & _
    "eferencia1 El método de cálculo de la opción general se formaliza a través de un" & _
    " programa informático oficial o de referencia que realiza de manera automática l" & _
    "os aspectos mencionados en el apartado anterior, previa entrada de los datos nec" & _
    "esarios.2 La versión oficial de este programa se denomina Limitación de la Deman" & _
    "da Energética, LIDER, y tiene la consideración de Documento Reconocido del CTE, " & _
    "estando disponible al público para su libre utilización."""
        ' These strings match the Name values of Control_advertencia_opcion_general and
        ' Control_advertencia_simplificada_no set earlier.
        Me.radio_comprobacion_general.sAdvertencia = "Control_advertencia_opcion_general"
        Me.radio_comprobacion_simplificada_no.sAdvertencia = "Control_advertencia_simplificada_no"
        AddHandler radio_comprobacion_general.cambia_check, AddressOf Me.radio_check_panel
        AddHandler radio_comprobacion_simplificada_no.cambia_check, AddressOf Me.radio_check_panel
        ' Uses the same tint as the warning backgrounds above.
        Me.tb_total_demanda_60_grados.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        ' Existing information icons are hidden here and below by Visible only; they stay in their
        ' containers.
        Me.Control_informacion1.Visible = False

        ' Only the captions of existing radio buttons and the check box change; their state and
        ' handlers are untouched.
        Me.radio_sistema_captacion_3_si.Text = "Si (recomendado)"
        Me.radio_sistema_llenado_automaticas_no.Text = "No (aconsejable. Apartado 3.4.9.3 – HE4)"
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.Visible = False
        Me.ck_SistemaControl_luz_1.Text = "Regulación y control bajo demanda del usuario,por interruptor manual, pulsador," & _
            " potenciómetro o mando a distancia"
    End Sub
End Class
