' Declares the state of the main form's partial class, which derives from form_resx. The controls
' are declared WithEvents so that methods elsewhere in the class can handle their events with
' Handles clauses. The plain fields hold several kinds of shared state: update settings, project
' data, the child menu forms with the one currently shown, and the chapter forms. No methods are
' declared here, so every field starts at its type's default until other members of the class
' assign it.
#Region " Imports "
Imports formulario_resx
Imports funciones
Imports Acceso_datos
Imports Actualizaciones
Imports Menus
Imports Tipos_de_datos
Imports Libro_Edificio
Imports CTE
#End Region
Partial Public Class frmPrincipal
    Inherits form_resx
    
#Region " Codigo Generado  "

    ''' <summary>
    ''' WithEvents lets any method of this class with a Handles clause on the field receive its
    ''' events. Assigning a new object to the field moves those handlers to the new object, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents MenuItemEstudoPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents WinLinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_documentacion As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_agentes As System.Windows.Forms.Label
    Friend WithEvents lb_estudio_previo As System.Windows.Forms.Label
    Friend WithEvents lb_anteproyecto As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_proyecto_basico As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_proyecto_ejecucion As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_direccion_obra As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_final_obra As System.Windows.Forms.Label
    Friend WithEvents lb_navegador As System.Windows.Forms.Label
    Friend WithEvents lb_composicion_memorias As System.Windows.Forms.Label
    Friend WithEvents Panel_botones As System.Windows.Forms.Panel
    Friend WithEvents Panel_inicio As System.Windows.Forms.Panel
    Friend WithEvents Label_pantalla As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel13 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A MainMenu is shown in the form's menu bar only once it is assigned to the form's Menu
    ''' property. The MenuItem fields appear only when they are added to it or to a parent item.
    ''' </summary>
    Friend WithEvents WinMainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents WinLinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinToolbar1 As System.Windows.Forms.ToolBar
    Friend WithEvents WinLinkLabel6 As System.Windows.Forms.LinkLabel
#End Region
    Friend WithEvents WinLinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Fecha As System.Windows.Forms.ColumnHeader
    Friend WithEvents WinLinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemEstudoPechesCalculoAcusticoEngadir As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesCalculoAcusticoEliminar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesFollaValoracion As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesCalculoCondensacion As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesXestionMateriais As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesImportarPeches As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesImportarMateriais As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico2 As System.Windows.Forms.MenuItem
    Friend WithEvents WinLinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemUtilidadesCodigoTecnico3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAxudaAcercaVersionMemorias As System.Windows.Forms.MenuItem
    Friend WithEvents Nombre As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuItemUtilidadesSixpac As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemFerramentasCambiardirectorio As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraPechesImportarPeches As System.Windows.Forms.MenuItem
    Friend WithEvents WinLinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuItemEstudoPechesXestionPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesXestionMateriais_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesImportarPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraPechesXestionPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesGoolZoom As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemForoMemorias As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraDatosTipoObra As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly. It raises nothing until Enabled is set to True or Start is called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItemUtilidadesVisadoA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesVisadoB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTec As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007HR As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007SIm As System.Windows.Forms.MenuItem
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents WinLinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Descripcion As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_nome_proxecto As System.Windows.Forms.Label
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WinLinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents WinLinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents WinLinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents WinLinkLabel10 As System.Windows.Forms.LinkLabel

#Region "Atributos"

    ''' <summary>
    ''' Dim at class level gives Private access, the same as the fields declared with Private below.
    ''' </summary>
    Dim Version As String
#Region "actualizacion"
    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until it is assigned or sized with
    ''' ReDim. Code must test for Nothing before reading Length or indexing it.
    ''' </summary>
    Dim versiones_compatibles() As String
    ''' <summary>
    ''' These String fields start as Nothing, not as an empty string. Calling an instance method on
    ''' one before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim url_Actualizacion As String
    Dim arquivo_UpdateVersion As String
    Dim arquivo_actualizacion_off_line As String
    Dim arquivo_DatosVersiones As String
    Dim mensaxe_actualizando As Form_Mensaxe_Actualizando
#End Region
    Private _ruta_proxectos As String
    Private _plantilla As String
    ''' <summary>
    ''' VB is case-insensitive, so in expressions inside this class the bare name acceso_datos
    ''' refers to this field and not to the imported namespace with the same spelling.
    ''' </summary>
    Private acceso_datos As Acceso_datos.Acceso_datos
    Private error_txt As String
    Private ofrmtipo_obra As FormTipoObra
    Public ofrminicio As inicio
    Private ofrmayuda_ppal As frmayuda_ppal
    Private tipo_frmayuda As String
    ''' <summary>
    ''' A Microsoft.VisualBasic.Collection is indexed from 1, not 0. Its string keys are compared
    ''' case-insensitively, and adding a key already present throws ArgumentException.
    ''' </summary>
    Private coleccion_form As Collection
    ''' <summary>
    ''' These menu form fields are Public, so other objects can replace or clear them. Code here
    ''' cannot assume a field still holds the instance this form assigned.
    ''' </summary>
    Public ofrm_menu_inicio As Form_menu_inicio
    Public ofrm_menu_Proy_Bas As Form_menu_proyecto_basico
    Public ofrm_menu_proyecto_ejec As Form_menu_proyecto_ejec
    Public ofrm_menu_estudio_previo As Form_menu_estudio_previo
    Public ofrm_menu_anteproyecto As Form_menu_anteproyecto
    Public ofrm_menu_documentacion As Form_menu_documentacion
    Public ofrm_menu_vacio As Form_menu_vacio
    Public ofrm_menu_libro_edificio As Form_menu_libro_edificio
    Public ofrm_menu_obra As Form_menu_obra
    Public ofrm_menu_crear_memoria As Form_menu_crear_mem

    ''' <summary>
    ''' Typed as the base form_resx, not as one specific menu form, so it can refer to any form of
    ''' that type or derived from it. Reaching members of a particular menu form needs a cast.
    ''' </summary>
    Public m_frmmenu_actual As formulario_resx.form_resx
    Private ubicacion As String
    Private promotor As String
    Private descripcion_proy As String
    Private tipo_obra As String
    Private demo_aviso As Form_aviso_inicial
    Private formulario As System.Windows.Forms.Form
    Public cadena As String
    ''' <summary>
    ''' An Integer field starts at 0, and being Public it can be changed by any caller that holds
    ''' this form.
    ''' </summary>
    Public icontador As Integer
    Private idesplazamiento_so As Integer
    Private iNum_id As Integer
    Private ofunciones As funciones.funciones
    Private contador_splash As Integer

    ''' <summary>
    ''' Holds Label controls, not ToolBarButton objects. It stays Nothing until it is created, so
    ''' indexing it before then throws.
    ''' </summary>
    Private array_botones_toolbar() As Label
    Private _TipoLetra As System.Drawing.Font

    ''' <summary>
    ''' A Boolean field starts as False, so nothing is treated as aborted until code sets it.
    ''' </summary>
    Private abortar_actualizacion As Boolean
    Private _Permisos_SOLDEREL As String
    ''' <summary>
    ''' An enum field starts at the underlying value 0, whether or not the enum names a member with
    ''' that value.
    ''' </summary>
    Private _colexio_proxecto As Tipos_de_datos.Enumerados.Colegios_arquitectos
    Private id_proyecto As Integer
    Private nombre_proy As String
    ''' <summary>
    ''' Public, so objects outside this form can read or set the flag. It starts as False.
    ''' </summary>
    Public ErroNaActualizacion As Boolean
#Region "modulos programatura para capítulos"
    ''' <summary>
    ''' Each chapter form field starts as Nothing and must be created before use. A form that has
    ''' been closed and disposed stays referenced by its field until the field is reassigned or
    ''' cleared.
    ''' </summary>
    Private Formulario_DB_HS As CTE.FCodigo_Tecnico_DB_HS
    Private Formulario_DB_HS1 As CTE.Form_Codigo_Tecnico_DB_HS
    Private Formulario_DB_HS2 As CTE.Form_Codigo_Tecnico_DB_HS_S2
    Private Formulario_DB_HS3 As CTE.Form_Codigo_Tecnico_DB_HS_S3
    Private Formulario_DB_HS4 As CTE.Form_Codigo_Tecnico_DB_HS_S4
    Private Formulario_DB_HS5 As CTE.Form_Codigo_Tecnico_DB_HS_S5
    ''' <summary>
    ''' Declared among the chapter form fields but holds a plain Integer that starts at 0.
    ''' </summary>
    Private _num_sotos As Integer
    Private Formulario_DB_SI As CTE.Form_Codigo_Tecnico_DB_SI
    Private Formulario_DB_SU As CTE.Form_Codigo_Tecnico_DB_SU
    Private Formulario_DB_HE As CTE.Form_DB_HE
    Private form_LE_Eficiencia_Proy As frm_LE_Certificacion_Proyecto
    Private form_LE_Eficiencia_Edif_Terminado As frm_LE_Certificacion_Edificio_Terminado
    Private form_xestion_residuos As frm_LE_Xestion_Residuos

#End Region
#End Region

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Components added to this container are disposed together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region

End Class
