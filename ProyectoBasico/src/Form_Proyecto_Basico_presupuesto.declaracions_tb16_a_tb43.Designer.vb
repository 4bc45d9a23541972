Partial Public Class Form_Proyecto_Basico_presupuesto
    Inherits formulario_resx.form_resx

    Friend WithEvents tb34 As System.Windows.Forms.TextBox
    Friend WithEvents tb42 As System.Windows.Forms.TextBox
    Friend WithEvents tb36 As System.Windows.Forms.TextBox
    Friend WithEvents tb43 As System.Windows.Forms.TextBox
    Friend WithEvents tb41 As System.Windows.Forms.TextBox
    Friend WithEvents tb40 As System.Windows.Forms.TextBox
    Friend WithEvents tb39 As System.Windows.Forms.TextBox
    Friend WithEvents tb38 As System.Windows.Forms.TextBox
    Friend WithEvents tb37 As System.Windows.Forms.TextBox
    Friend WithEvents tb35 As System.Windows.Forms.TextBox
    Friend WithEvents tb33 As System.Windows.Forms.TextBox
    Friend WithEvents tb32 As System.Windows.Forms.TextBox
    Friend WithEvents tb16 As System.Windows.Forms.TextBox
    Friend WithEvents tb31 As System.Windows.Forms.TextBox
    Friend WithEvents tb30 As System.Windows.Forms.TextBox
    Friend WithEvents tb29 As System.Windows.Forms.TextBox
    Friend WithEvents tb28 As System.Windows.Forms.TextBox
    Friend WithEvents tb27 As System.Windows.Forms.TextBox
    Friend WithEvents tb26 As System.Windows.Forms.TextBox
    Friend WithEvents tb25 As System.Windows.Forms.TextBox
    Friend WithEvents tb24 As System.Windows.Forms.TextBox
    Friend WithEvents tb23 As System.Windows.Forms.TextBox
    Friend WithEvents tb22 As System.Windows.Forms.TextBox
    Friend WithEvents tb21 As System.Windows.Forms.TextBox
    Friend WithEvents tb20 As System.Windows.Forms.TextBox
    Friend WithEvents tb19 As System.Windows.Forms.TextBox
    Friend WithEvents tb18 As System.Windows.Forms.TextBox
    Friend WithEvents tb17 As System.Windows.Forms.TextBox
End Class
