Partial Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

    Friend WithEvents Panel_Titulo_parte_03 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lb_Titulo_parte_03_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_09 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_08 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_07 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_03_01 As System.Windows.Forms.Label

    Friend WithEvents Panel_Titulo_parte_04 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lb_Titulo_parte_04_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_09 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_08 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_07 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_04_01 As System.Windows.Forms.Label

    Friend WithEvents Panel_Titulo_parte_05 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lb_Titulo_parte_05_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_09 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_08 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_07 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_parte_05_01 As System.Windows.Forms.Label

    Friend WithEvents Panel_Titulo_parte_06 As System.Windows.Forms.Panel

End Class
