Option Strict Off
Option Explicit On

Partial Public Class frm_LE_Certificacion_Edificio_Terminado
#Region "Código generado por el Diseñador de Windows Forms "
    Inherits formulario_resx.form_resx

    Friend WithEvents lb_Panel1_opcion3_08 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_09 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_12 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_13 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_14 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_titulo As System.Windows.Forms.Label
    Friend WithEvents Panel1_opcion3 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion3_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_claseD As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As controles.control_combo_flat
    Friend WithEvents ComboBox2 As controles.control_combo_flat
    Friend WithEvents ComboBox3 As controles.control_combo_flat
    Friend WithEvents Panel1_vivienda As System.Windows.Forms.Panel
    Friend WithEvents lb_viv_calefaccion2 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_calefaccion3 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_calefaccion4 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_calefaccion7 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_refrigeracion1 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_refrigeracion2 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_refrigeracion3 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_calefaccion5 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_refrigeracion_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_viv_calefaccion6 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_calefaccion1 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_acs2 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_acs1 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_acs3 As System.Windows.Forms.Label
    Friend WithEvents lb_viv_acs_titulo As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_01 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lb_Titulo_claseD_EDIF As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_titulo_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_titulo_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_titulo_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_01_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_02_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_03_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_04_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_05_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_06_edif As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Panel1_edificio As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion2_01_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_02_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_03_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_04_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_05_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_06_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_07_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_08_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_09_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_10_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_11_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_12_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_13_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_14_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_10_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_11_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_12_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_13_edif As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_14_edif As System.Windows.Forms.Label
#End Region

End Class
