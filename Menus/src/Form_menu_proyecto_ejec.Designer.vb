Imports System.Windows.Forms
Imports System.ComponentModel


Partial Class Form_menu_proyecto_ejec
    Inherits formulario_resx.form_resx

    Public opcion As String
    Private lklabel_actual As System.Windows.Forms.LinkLabel
    Private error_txt As String
    Public lista_links(40) As Estructuras_menus.control_desarrollo
    Public oconn_p As OleDb.OleDbConnection
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = 0
    Private _licenza_colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Lkl_Observacions As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_presupuesto As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HE_S5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SE As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_xustificacion_estructura As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_acabados As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_transporte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_ventilacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HE_S4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_Titulo_SS As System.Windows.Forms.Label
    Friend WithEvents Lkl_PGCSS As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HE_S3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_PCCTE As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HE_S2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Anti_intrusion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_documentacion_necesaria As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_climatizacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HR As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_PGCTE As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Lkl_DB_SU As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_EE_etiqueta As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_EE_certificado As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HE As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_presupuesto As PnlMenuDesplegable
    Friend WithEvents Lkl_control_calidade As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_control_obra As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_planos As PnlMenuDesplegable
    Friend WithEvents Lkl_EE_certificacion As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_memoria_constructiva As PnlMenuDesplegable
    Friend WithEvents Lkl_Eficiencia_energetica As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_ascensores As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_suministro_combustibles As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_Prego_de_condicions As PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_definicion As PnlMenuDesplegable
    Friend WithEvents CollapsiblePanelBar_proxecto_execucion As PnlFondoMenuDesplegable
    Friend WithEvents Lkl_equipamento As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_Normas_derogadas As PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Outros_documentos As PnlMenuDesplegable
    Friend WithEvents Lkl_envolvinte_compartimentacion As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_instal_calefaccion_CT79 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Sistema_estructural_derogado As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_Cumprimento_doutros_regulamentos As PnlMenuDesplegable
    Friend WithEvents CollapsiblePanel_Cumprimento_do_CTE As PnlMenuDesplegable
    Friend WithEvents Lkl_DB_SU_S7 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_HE_S1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CollapsiblePanel_Anexos_a_memoria As PnlMenuDesplegable
    Friend WithEvents Lkl_s_acondicionamento As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_DB_SU_S3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_titulo_pliego As System.Windows.Forms.Label
End Class
