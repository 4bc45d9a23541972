' Partial class of a Windows Forms user control that adds help links, hover tooltips and drop-down
' sizing. Each of three link labels opens a modal RTF information form. That form loads an
' embedded resource whose name is a per-link constant followed by the RTF extension for the
' control's current language in _idioma. Hovering over two text boxes or seven flat combos shows a
' tooltip with their current text or selected item. Another routine sets each combo's drop-down
' width from a shared helper. The delegate types give handler signatures that receive the raising
' Control_solos instance.
Partial Public Class Control_solos
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each delegate passes the control itself, so one handler can serve several instances and
    ''' still tell which one raised the event.
    ''' </summary>
    Public Delegate Sub Evento_cambiou_os_datos_do_elemento_seleccionadoEventHandler(ByVal c As Control_solos)
    Public Delegate Sub Evento_eliminouse_elementoEventHandler(ByVal c As Control_solos)
    Public Delegate Sub Evento_engadiuse_elementoEventHandler(ByVal c As Control_solos)
    Public Delegate Sub Evento_modificouseEventHandler(ByVal c As Control_solos)

    Private Sub Lkl_grao_impermeabilidade_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_grao_impermeabilidade.LinkClicked
        Dim o_formulario As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' Title and footer are cleared, and Titulo copies the just-cleared titulo_formulario, so
        ' the form shows neither.
        o_formulario.titulo_formulario = ""
        o_formulario.Titulo = o_formulario.titulo_formulario
        o_formulario.pe_de_paxina = ""
        ' The resource name depends on _idioma, so a language change makes the next click load
        ' that language's RTF document.
        Dim archivo As String = C_RTF_SOLOS_GRAO_IMPERMEABILIDADE & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)
        o_formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(archivo), RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until the user closes the form, and Dispose must follow because a form
        ' shown modally is not disposed when it closes.
        o_formulario.ShowDialog()
        o_formulario.Dispose()
    End Sub
    Private Sub Lkl_tipo_muro_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_tipo_muro.LinkClicked
        Dim o_formulario As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        o_formulario.titulo_formulario = ""
        o_formulario.Titulo = o_formulario.titulo_formulario
        o_formulario.pe_de_paxina = ""
        ' Same flow as the other help links, differing only in the resource prefix constant.
        Dim archivo As String = C_RTF_SOLOS_TIPO_MURO & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)
        o_formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(archivo), RichTextBoxStreamType.RichText)
        o_formulario.ShowDialog()
        o_formulario.Dispose()
    End Sub
    Private Sub Lkl_tipo_solo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_tipo_solo.LinkClicked
        Dim o_formulario As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        o_formulario.titulo_formulario = ""
        o_formulario.Titulo = o_formulario.titulo_formulario
        o_formulario.pe_de_paxina = ""
        ' Same flow again, with the soil-type resource prefix.
        Dim archivo As String = C_RTF_SOLOS_TIPO_SOLO & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)
        o_formulario.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(archivo), RichTextBoxStreamType.RichText)
        o_formulario.ShowDialog()
        o_formulario.Dispose()
    End Sub
    Private Sub control_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_grao_impermeabilidade_CTE.MouseHover, Txt_condicions_solo_CTE.MouseHover
        ' GetType gives the runtime type, so only an exact TextBox matches this comparison and a
        ' derived text box class would get no tooltip.
        Dim o_control As String = sender.GetType.ToString.ToLower
        Dim aux As TextBox
        Select Case o_control
            Case "system.windows.forms.textbox"
                aux = CType(sender, TextBox)
                ' The tooltip repeats the box's full text, so content wider than the box can still
                ' be read.
                Me.ToolTip.SetToolTip(aux, aux.Text)
        End Select
    End Sub
    Private Sub Calcular_o_ancho_dos_controis_control_combo_flat()

        ' Each combo gets its own computed width, and the helper receives the combo itself to
        ' compute it.
        Me.Ccf_coef_permeabilidade.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_coef_permeabilidade)
        Me.Ccf_e_in_situ.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_e_in_situ)
        Me.Ccf_grado_impermeabilidade.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_grado_impermeabilidade)
        Me.Ccf_tipo_de_intervencion.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_tipo_de_intervencion)
        Me.Ccf_presencia_auga.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_presencia_auga)
        Me.Ccf_tipo_solo.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_tipo_solo)
        Me.Ccf_tipo_muro.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Me.Ccf_tipo_muro)
    End Sub
    Private Sub control_combo_flat_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_grado_impermeabilidade.MouseHover, Ccf_coef_permeabilidade.MouseHover, Ccf_e_in_situ.MouseHover, Ccf_presencia_auga.MouseHover, Ccf_tipo_de_intervencion.MouseHover, Ccf_tipo_muro.MouseHover, Ccf_tipo_solo.MouseHover
        ' The cast throws if sender is not a control_combo_flat, but every event this handler is
        ' wired to comes from such a combo.
        Dim o_control As controles.control_combo_flat = CType(sender, controles.control_combo_flat)
        Me.ToolTip.SetToolTip(o_control, CStr(o_control.SelectedItem))

    End Sub
End Class
