' Windows Forms user control that keeps a set of facade items and shows them as a list of
' Control_item_fachada entries, with link labels for adding and deleting items. Assigning Fachadas
' clears the control and reloads it from the new value while the _cargando_datos flag is raised.
' Selection is tracked by index, with -1 meaning no selection, and Muro_seleccionado resolves that
' index against the stored items. Four public events report edits, additions, deletions and
' changes to the selected item's data.
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Funciones.Cadenas_de_texto
Imports Tipos_de_datos.Funciones.DateTime
Imports Tipos_de_datos.Funciones.validacion
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos
Imports Tipos_de_datos.Constantes
Imports Tipos_de_datos.Funciones.Bases_de_datos
Imports Tipos_de_datos.Funciones.Transformar_datos
Imports Tipos_de_datos.Constantes.PATH
Imports Tipos_de_datos.Funciones.BBDD
Imports Tipos_de_datos.Funciones.Mensaje
Imports Acceso_a_datos

Partial Public Class Control_fachadas
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Resource identifiers kept by name; they are instance fields rather than constants, so each
    ''' control instance holds its own copy.
    ''' </summary>
    Private C_RTF_FACHADAS_2_3_1 As String = "DB_HS_RTF_Fachadas_2_3_1"
    Private C_RTF_FACHADAS_2_3_2 As String = "DB_HS_RTF_Fachadas_2_3_2"
    Private C_RTF_FACHADAS_C As String = "DB_HS_RTF_Fachadas_C"
    Private C_RTF_FACHADAS_R As String = "DB_HS_RTF_Fachadas_R"
    Private C_RTF_FACHADAS_B As String = "DB_HS_RTF_Fachadas_B"
    Private C_RTF_FACHADAS_N As String = "DB_HS_RTF_Fachadas_N"
    Private C_RTF_FACHADAS_J As String = "DB_HS_RTF_Fachadas_J"
    Private C_RTF_FACHADAS_H As String = "DB_HS_RTF_Fachadas_H"
    Private C_RTF_FACHADAS_GRAO_IMPERMEABILIDADE As String = "DB_HS_RTF_grao_impermeabilidade"
    Private C_RTF_FACHADAS_ZONA_EOLICA As String = "DB_HS_RTF_zona_eolica"
    Private C_RTF_FACHADAS_ZONA_PLUVIOMETRICA As String = "DB_HS_RTF_zona_pluviometrica"
    Private C_RTF_FACHADAS_CLASE_ENTORNO As String = "DB_HS_RTF_clase_de_entorno"
    Private C_RTF_FACHADAS_CONDICIONS_ESIXIDAS As String = "DB_HS_RTF_condicions_esixidas"
    Private C_RTF_FACHADAS_TIPO_TERREO As String = "DB_HS_RTF_tipo_terreo"


#Region "Declaracions"
    '--------------------------------------------------------------------------------
    '   Declaracion das variables para este Control
    '--------------------------------------------------------------------------------
    Private _elementos As Tipos_de_datos.Estructuras.Item_fachadas
    ''' <summary>
    ''' Item controls in the list; Mostrar_fachadas indexes this array with
    ''' _posicion_control_actual.
    ''' </summary>
    Private _controis_nomes() As Control_item_fachada
    ''' <summary>
    ''' -1 is the starting value for the element count.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' -1 means nothing is selected; Muro_seleccionado then returns a new, empty Item_fachada
    ''' instead of indexing the list.
    ''' </summary>
    Private _posicion_elemento_seleccionado As Integer = -1
    Private _posicion_control_actual As Integer = -1
    ''' <summary>
    ''' Starts True and is exposed read-only through Vacio.
    ''' </summary>
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    Private _modificado As Boolean = False
    ''' <summary>
    ''' Starts True, so the control counts as loading until the first Fachadas assignment finishes.
    ''' </summary>
    Private _cargando_datos As Boolean = True
    Private _tipo_de_obra As Tipo_de_obras = Tipo_de_obras.XERAL


    ''' <summary>
    ''' Evento_modificouse is raised from the Modificado setter, passing this control as the sender.
    ''' </summary>
    Public Event Evento_modificouse As Evento_modificouseEventHandler
    Public Event Evento_engadiuse_elemento As Evento_engadiuse_elementoEventHandler
    Public Event Evento_eliminouse_elemento As Evento_eliminouse_elementoEventHandler
    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado As Evento_cambiou_os_datos_do_elemento_seleccionadoEventHandler

#End Region

    Public Sub New()
        InitializeComponent()
        ' Deleting starts disabled, matching the initial state with no selected item.
        Lkl_Eliminar.Enabled = False
    End Sub

    Property Fachadas() As Tipos_de_datos.Estructuras.Item_fachadas
        Get
            ' Returns the stored structure; reading it does not rebuild it from the list controls.
            Return (_elementos)
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.Item_fachadas)
            ' The loading flag covers both calls: Valeirar_control runs first, then
            ' Cargar_os_elementos_na_lista with the new value, and the flag drops to False only
            ' after loading returns.
            _cargando_datos = True
            Valeirar_control()
            Cargar_os_elementos_na_lista(Value)
            _cargando_datos = False
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return (_modificado)
        End Get
        Set(ByVal Value As Boolean)
            ' Only a True value raises Evento_modificouse; setting False, for example after
            ' saving, clears the flag silently.
            _modificado = Value
            If Value Then
                RaiseEvent Evento_modificouse(Me)
            End If
        End Set
    End Property

#Region "Propiedades"

    Public Property Mostrar_fachadas() As Boolean
        Get
            Return _mostrar_elementos
        End Get
        Set(ByVal Value As Boolean)
            _mostrar_elementos = Value
            If Value Then
                ' Showing the list drops the element selection back to -1 and then re-marks the
                ' current item control as selected.
                _posicion_elemento_seleccionado = -1
                ' Guard against indexing the array with -1 when no item control is current.
                If _posicion_control_actual > -1 Then
                    _controis_nomes(_posicion_control_actual).Seleccionado = True
                End If
            Else
                ' Each panel gets ocultar_des before it is made invisible, first panel 01 and then
                ' panel 02.
                TransPanel_01.ocultar_des()
                TransPanel_01.Visible = False
                TransPanel_02.ocultar_des()
                TransPanel_02.Visible = False
            End If
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            ' The setter does not store the value itself; it hands it to Cargar_idioma, while the
            ' getter returns _idioma.
            Cargar_idioma(Value)
        End Set
    End Property
    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return (_tipo_de_obra)
        End Get
        Set(ByVal Value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = Value
        End Set
    End Property

    Public ReadOnly Property Muro_seleccionado() As Tipos_de_datos.Estructuras.Item_fachada
        Get
            ' With a selected position of 2 this returns _elementos.Fachadas(2); with -1 a freshly
            ' constructed empty item comes back.
            If _posicion_elemento_seleccionado > -1 Then
                Return (_elementos.Fachadas(_posicion_elemento_seleccionado))
            Else
                Dim resultado As New Estructuras.Item_fachada
                Return (resultado)
            End If

        End Get
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return (_posicion_elemento_seleccionado)
        End Get
    End Property

    Public ReadOnly Property Vacio() As Boolean
        Get
            Return (_vacio)
        End Get
    End Property
#End Region

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit dispose; the base class is always
        ' called afterwards.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Child controls of the form; WithEvents lets handlers attach with Handles clauses.
    ''' </summary>
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_nmuros As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_grao_impermeabilidade As controles.control_advertencia
    Friend WithEvents Lkl_condicions_muro As System.Windows.Forms.LinkLabel
    Friend WithEvents pnl_datos As System.Windows.Forms.Panel
    Friend WithEvents Txt_condicions_solo_CTE As System.Windows.Forms.TextBox
    Friend WithEvents TransPanel_01 As controles.TransPanel
    Friend WithEvents TransPanel_02 As controles.TransPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Lkl_clase_entorno As System.Windows.Forms.LinkLabel

End Class
