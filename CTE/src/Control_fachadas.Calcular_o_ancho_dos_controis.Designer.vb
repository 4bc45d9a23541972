Partial Class Control_fachadas
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Ccf_tipo_terreo As controles.control_combo_flat
    Friend WithEvents Ccf_zona_eolica As controles.control_combo_flat


    Private Sub Calcular_o_ancho_dos_controis_control_combo_flat()


        Me.Ccf_altura_edificio.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_altura_edificio)

        Me.Ccf_E_dunha_folla.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_E_dunha_folla)

        Me.Ccf_grao_impermeabilidade.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_grao_impermeabilidade)

        Me.Ccf_revestimento_exterior.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_revestimento_exterior)

        Me.Ccf_tipo_terreo.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_tipo_terreo)

        Me.Ccf_zona_eolica.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_zona_eolica)

        Me.Ccf_zona_pluviometrica_promedios.DropDownWidth = funciones.funciones.Calcular_ancho_do_control_combo_flat(Ccf_zona_pluviometrica_promedios)

    End Sub

    Public Delegate Sub Evento_cambiou_os_datos_do_elemento_seleccionadoEventHandler(ByVal c As Control_fachadas)
    Public Delegate Sub Evento_eliminouse_elementoEventHandler(ByVal c As Control_fachadas)
    Public Delegate Sub Evento_engadiuse_elementoEventHandler(ByVal c As Control_fachadas)
    Public Delegate Sub Evento_modificouseEventHandler(ByVal c As Control_fachadas)

End Class
