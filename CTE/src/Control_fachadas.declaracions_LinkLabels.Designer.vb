Partial Class Control_fachadas
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Lkl_zona_pluviometrica As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_zona_eolica As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_grao_impermeabilidade As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_tipo_terreo As System.Windows.Forms.LinkLabel
End Class
