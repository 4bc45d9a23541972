' Declares four public WithEvents controls for this partial form class: two text boxes, a flat
' combo box and a picture box.
Partial Public Class form_mapa
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Public WithEvents txt_provincia As System.Windows.Forms.TextBox
    Public WithEvents cbx_municipio As controles.control_combo_flat
    Public WithEvents pbx_dibujo_mapa As System.Windows.Forms.PictureBox
    Public WithEvents Txt_altura As System.Windows.Forms.TextBox

#End Region

End Class
