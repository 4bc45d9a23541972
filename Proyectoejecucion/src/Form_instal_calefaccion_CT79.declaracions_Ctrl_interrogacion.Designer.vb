Partial Class Form_instal_calefaccion_CT79
    Inherits formulario_resx.form_resx

    Friend WithEvents Ctrl_interrogacion_01 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_interrogacion_02 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_interrogacion_03 As System.Windows.Forms.Label
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
End Class
