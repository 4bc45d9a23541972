Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx

    Friend WithEvents MenuItemInformacionTecNormativaCTE2007SUm As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaLeyRuido As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaEficiencia As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaEficienciaSimplificada As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaMateriales As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaMaterialesMortero As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativa As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007_02 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesMapslive As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCalcGrpPresion As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCalcGrpPresion_01 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCalcGrpPresion_02 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecOrdenMam As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecOrdenMamCorrecciones As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecEficEner As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecCaliVivi As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecResi As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
