' Partial class of the form that rewrites captions and option lists of existing controls and
' builds, in code, an extra auxiliary-system group that it moves into another panel. Three of its
' methods only assign fixed Spanish strings or fresh string arrays, so running them again gives
' the same result. The HE4 method builds new controls, wires their events, fills a group box, and
' then moves two panels out of the section panel into TransPanel124. Its steps must keep that
' order: create, wire, fill, then move. Several of the control fields it uses are declared here
' next to the method that touches them.
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Declaracions"
    Dim modificado As Boolean
#End Region

    ''' <summary>
    ''' Each of the four heading labels pairs high and low internal load captions;
    ''' modifica_texto_termica_interna is what sets their text.
    ''' </summary>
    Friend WithEvents lb_alta_zona_alta_carga_inicio As System.Windows.Forms.Label
    Friend WithEvents lb_alta_zona_baja_carga_inicio As System.Windows.Forms.Label
    Friend WithEvents lb_baja_zona_alta_carga_inicio As System.Windows.Forms.Label
    Friend WithEvents lb_baja_zona_baja_carga_inicio As System.Windows.Forms.Label
    Friend WithEvents ctr_advertencia_alta_lucernarios As controles.control_advertencia
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9 As controles.control_DB_HE_ficha_peches_tipos_envolvente
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label

    ''' <summary>
    ''' Overwrites captions for the separation-enclosure section and the conformity and summary
    ''' sheets with literal text. Alta captions and baja captions are set in matching groups, so one
    ''' edited caption should get its counterpart edited too.
    ''' </summary>
    Private Sub modifica_texto_termica_interna()
        'textos sección 3.2.3.4 - Dimensionado de los cerramientos de separación
        lb_alta_zona_alta_carga_inicio.Text = "ZONAS DE ALTA CARGA INTERNA"
        lb_alta_zona_baja_carga_inicio.Text = "ZONAS DE BAJA CARGA INTERNA"
        lb_baja_zona_alta_carga_inicio.Text = "ZONAS DE ALTA CARGA INTERNA"
        lb_baja_zona_baja_carga_inicio.Text = "ZONAS DE BAJA CARGA INTERNA"

        ' These three labels take the same high-load sheet title, and the next three take the
        ' low-load one, so a wording change has to reach all six.
        Label300.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga interna"
        Label268.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga interna"
        Label193.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga interna"

        Label64.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga interna"
        Label26.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga interna"
        Label10.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga interna"

        'Conformidad 
        Label450.Text = "CONFORMIDAD- Condensaciones. Zonas de alta carga interna"
        ' Label450/Label492 are the high-load conformity headings; Label188/Label146 below are
        ' their low-load counterparts with the same wording.
        Label492.Text = "CONFORMIDAD- Demanda enerxética. Zonas de alta carga interna"
        Label359.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga interna"
        Label231.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga interna"

        Label188.Text = "CONFORMIDAD- Condensaciones. Zonas de baja carga interna"
        Label146.Text = "CONFORMIDAD- Demanda energética. Zonas de baja carga interna"
        Label379.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga interna"
        Label166.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga interna"

        ' Label331 is declared at the top of this file; it and Label401 close the set as one more
        ' high/low title pair.
        Label331.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga interna"
        Label401.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga interna"

    End Sub

    'CAMBIAR el texto de la peche Lucernarios/cubiertas no asignala peche diferente a las cubiertas
    Private Sub cambios_lucernarios_cubiertas()

        ' Label265 and the alta_carga9 control are the high-load pair; Label21 and baja_carga9
        ' below get the same caption and entries.
        Label265.Text = "CUBIERTAS"
        ' Each control receives its own New array of three entries, so the two controls never
        ' share one array instance.
        Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.arrayTiposPeches = New String() {"En contacto con el aire", "En contacto con un espacio no habitable", "Puente térmico (contorno de lucernario > 0.5 m²)"}


        Label21.Text = "CUBIERTAS"
        Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.arrayTiposPeches = New String() {"En contacto con el aire", "En contacto con un espacio no habitable", "Puente térmico (contorno de lucernario > 0.5 m²)"}


        'mensaxe do valor límite do factor solar

        ctr_advertencia_baja_lucernarios.mensaxe = "El factor solar modificado límite deberá ser mayor o igual al factor solar modificado medio"
        ' Both skylight warnings get one identical message; set both together if the wording
        ' changes.
        ctr_advertencia_alta_lucernarios.mensaxe = "El factor solar modificado límite deberá ser mayor o igual al factor solar modificado medio"

    End Sub

    'nov 2016 Añade "Cubiertas enterradas"

    Private Sub cambios_combo_muros_cto_terreo()
        ' The low-load and high-load controls number 7 get the same two-entry list; the first
        ' entry is still the wall type and the second is added next to it.
        Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga7.arrayTiposPeches = New String() {"Muro en contacto con el terreno", "Cubiertas enterradas"}


        Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.arrayTiposPeches = New String() {"Muro en contacto con el terreno", "Cubiertas enterradas"}

    End Sub

    'incluímos un novo radio para sistemas de acumulación que use apoio por termostato
    Friend WithEvents radio_sistema_energia_convencional_acumulacion_si_termostato_si As controles.control_radio_flat
    Friend WithEvents radio_sistema_energia_convencional_acumulacion_si_termostato_no As controles.control_radio_flat
    Friend WithEvents Control_advertencia_sistema_auxiliar_legionelosis1 As controles.control_advertencia
    Friend WithEvents Groupb_enerxia_convencional_auxiliar1 As controles.Groupb
    ''' <summary>
    ''' Builds the auxiliary energy group (two radios plus a hidden warning), puts it into
    ''' TransPanel125, then puts TransPanel123 and TransPanel125 under TransPanel124. Each call
    ''' creates new control instances and adds new handlers.
    ''' </summary>
    Private Sub cambios_HE4_sistema_enexia_auxiliar()

        ' The controls must exist before AddHandler below, because adding a handler to an event of
        ' a Nothing reference fails at run time.
        radio_sistema_energia_convencional_acumulacion_si_termostato_si = New controles.control_radio_flat()
        radio_sistema_energia_convencional_acumulacion_si_termostato_no = New controles.control_radio_flat()
        Control_advertencia_sistema_auxiliar_legionelosis1 = New controles.control_advertencia()
        Groupb_enerxia_convencional_auxiliar1 = New controles.Groupb()

        ' Both radios raise cambia_check into the same radio_check_panel handler, which must tell
        ' them apart by the sender.
        AddHandler radio_sistema_energia_convencional_acumulacion_si_termostato_si.cambia_check, AddressOf radio_check_panel
        AddHandler radio_sistema_energia_convencional_acumulacion_si_termostato_no.cambia_check, AddressOf radio_check_panel

        With Me.radio_sistema_energia_convencional_acumulacion_si_termostato_si
            .Name = "radio_sistema_energia_convencional_acumulacion_si_termostato_si"
            .Text = "Sí"
            .Height = 17
            ' Locations are relative to the group box; the No radio sits 16 pixels below the Sí
            ' radio.
            .Location = New System.Drawing.Point(10, 38)
        End With
        With Me.radio_sistema_energia_convencional_acumulacion_si_termostato_no
            .Name = "radio_sistema_energia_convencional_acumulacion_si_termostato_no"
            .Text = "No"
            .Height = 17
            .Location = New System.Drawing.Point(10, 54)
            ' This string equals the Name given to the warning control below; renaming one without
            ' the other breaks that match.
            .sAdvertencia = "Control_advertencia_sistema_auxiliar_legionelosis1"
        End With
        With Me.Control_advertencia_sistema_auxiliar_legionelosis1
            .Name = "Control_advertencia_sistema_auxiliar_legionelosis1"
            .mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.6.4 - SE4)"
            .Location = New System.Drawing.Point(572, 52)
            ' The warning starts hidden; nothing in this method makes it visible.
            .Visible = False
        End With
        With Me.Groupb_enerxia_convencional_auxiliar1
            .Name = "Groupb_enerxia_convencional_auxiliar1"
            .Location = New System.Drawing.Point(2, 8)
            .Size = New System.Drawing.Size(790, 78)
            ' SuspendLayout/ResumeLayout bracket the three Adds so the group lays out once, not
            ' after each child.
            .SuspendLayout()
            .Controls.Add(Me.radio_sistema_energia_convencional_acumulacion_si_termostato_si)
            .Controls.Add(Me.radio_sistema_energia_convencional_acumulacion_si_termostato_no)
            .Controls.Add(Me.Control_advertencia_sistema_auxiliar_legionelosis1)
            .ResumeLayout()
        End With

        'se incluye la catontrola dinamicamente
        Me.TransPanel123.Location = New System.Drawing.Point(0, 280)
        With Me.TransPanel125
            .Location = New System.Drawing.Point(0, 280)
            .SuspendLayout()
            .Controls.Add(Me.Groupb_enerxia_convencional_auxiliar1)
            .ResumeLayout()
        End With
        ' Removing both panels from pnl_HE_Seccion4_27 detaches them there, so they are only
        ' children of TransPanel124 once the Adds below run.
        Me.pnl_HE_Seccion4_27.Controls.Remove(Me.TransPanel125)
        Me.pnl_HE_Seccion4_27.Controls.Remove(Me.TransPanel123)

        With Me.TransPanel124
            ' The fixed height is set inside the same layout suspension that adds TransPanel123
            ' first and TransPanel125 second, in that child order.
            .Alto_fijo = 428
            .SuspendLayout()
            .Controls.Add(Me.TransPanel123)
            .Controls.Add(Me.TransPanel125)
            .ResumeLayout()
        End With

    End Sub

    'BLOQUES DE HE4 BLOQUES DE CUMPLIMIENTO NORMATIVO
    Friend WithEvents lb_titulo_condiciones_generales As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel, label and rich text box fields for two HE4 blocks, general conditions and
    ''' installation components; this file only declares them.
    ''' </summary>
    Friend WithEvents Panel_he4_condicones_generales As System.Windows.Forms.Panel
    Friend WithEvents lb_condiciones_generales As System.Windows.Forms.Label
    Friend WithEvents RichTextBox_condiciones_generales As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel_he4_componentes_instalacion As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox_componentes_instalacion As System.Windows.Forms.RichTextBox
    Friend WithEvents lb_componentes_instalacion As System.Windows.Forms.Label
    Friend WithEvents lb_titulo_componentes_instalacion As System.Windows.Forms.Label

    'Cambio hey opcion simplificada o opcion general
    Friend WithEvents Control_advertencia_opcion_general As controles.control_advertencia
    Friend WithEvents Control_advertencia_simplificada_no As controles.control_advertencia
    Friend WithEvents lb_drenaje As System.Windows.Forms.Label
    Friend WithEvents lb_numero_puntos_local As System.Windows.Forms.Label
    ''' <summary>
    ''' Integer-typed text box for the number of points per room; like the warning fields around it,
    ''' it is only declared here.
    ''' </summary>
    Friend WithEvents tb_puntos_local As controles.TextBox_Int
    Friend WithEvents Control_advertencia_productos_construccion_HE3 As controles.control_advertencia
    Friend WithEvents Panel_00 As System.Windows.Forms.Panel
    Friend WithEvents Groupb_panel00 As controles.Groupb
    Friend WithEvents Rtb_P00_01 As System.Windows.Forms.RichTextBox

End Class
