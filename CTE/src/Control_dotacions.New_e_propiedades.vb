' Holds the constructor, disposal, public properties and default state of a user control that
' lists Dotacion elements. Assigning Elementos clears the control and reloads it from the given
' array, while assigning Dotacion_xeral appends one general element and marks that one exists.
' Both setters keep _se_estan_cargando_elementos True only while they run. Locais and Recintos
' refresh their views after storing a new value, and Modificado raises
' Evento_modificouse_o_control only when set to False.
Imports Tipos_de_datos
Imports Tipos_de_datos.ConstantesValidacion
Imports formularios.visualizacion
Imports controles

Partial Public Class Control_dotacions

    Inherits System.Windows.Forms.UserControl


    Private C_INDICES_VALORES_CCF_01() As String = {"411", "189", "190", "191", "192"}

    Private C_INDICES_VALORES_CCF_02() As String = {"251", "412", "194"}

    Private C_INDICES_VALORES_CCF_03() As String = {"195", "196", "197", "198"}

    '************************************************************************
    '*********************** Métodos e funcións públicas ********************
    '************************************************************************

    Public Sub New()
        InitializeComponent()
        ' The control starts with no selected element (position -1) and marked empty, so the
        ' delete link begins disabled.
        _panel_actual = New Panel
        Lkl_Eliminar.Enabled = False
        TransPanel_02.ocultar_des()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '************************************************************************
    '*********************** Propiedades Públicas ***************************
    '************************************************************************

    Public Property Elementos() As Tipos_de_datos.Estructuras.Dotacion()
        Get
            Return _elementos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Dotacion())
            ' The loading flag is set before clearing and reset after reloading, so it stays True
            ' across both calls.
            _se_estan_cargando_elementos = True
            ' The getter returns _elementos, which this setter never assigns itself; it reflects
            ' whatever the clear and load steps leave there.
            Valeirar_control()
            Cargar_os_elementos_na_lista(value)
            _se_estan_cargando_elementos = False
        End Set
    End Property

    Public Property Hai_xeral() As Boolean
        Get
            Return _hai_xeral
        End Get
        Set(ByVal value As Boolean)
            ' Only the flag changes here; no element is added or removed.
            _hai_xeral = value
        End Set
    End Property

    Public Property Dotacion_xeral() As Tipos_de_datos.Estructuras.Dotacion
        Get
            Return _dotacion_xeral
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Dotacion)
            _dotacion_xeral = value
            ' Unlike Elementos, nothing is cleared first, so Engadir_elemento adds this element to
            ' the ones already loaded.
            _se_estan_cargando_elementos = True
            _hai_xeral = True
            Engadir_elemento(_dotacion_xeral)
            _se_estan_cargando_elementos = False
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
            ' Only False raises the event; setting True just stores the flag. For example,
            ' Modificado = False raises Evento_modificouse_o_control(Me), and Modificado = True
            ' raises nothing.
            If value = False Then
                RaiseEvent Evento_modificouse_o_control(Me)
            End If

        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            ' The setter does not write _idioma itself, so the getter returns whatever
            ' Cargar_idioma stores.
            Cargar_idioma(value)
        End Set
    End Property

    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    Public ReadOnly Property Posicion_elemento_seleccionado() As Integer
        Get
            Return _posicion_elemento_seleccionado
        End Get
    End Property

    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property

    Public Property Locais As Tipos_de_datos.Estructuras.Tipo_locais
        Get
            Return _locais
        End Get
        Set(value As Tipos_de_datos.Estructuras.Tipo_locais)
            _locais = value
            ' The value is stored before the refresh, so Actualizar_locais works on the new value.
            Actualizar_locais()
        End Set
    End Property
    Public Property Recintos As Tipos_de_datos.Estructuras.Recintos_novos
        Get
            Return _recintos
        End Get
        Set(value As Tipos_de_datos.Estructuras.Recintos_novos)
            _recintos = value
            ' The value is stored before the refresh, so Actualizar_recintos works on the new
            ' value.
            Actualizar_recintos()
        End Set
    End Property

#Region " Eventos "


#End Region

#Region " Variables "

    ''' <summary>
    ''' A value of -1 means nothing counted or selected yet.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' Starts True, so the control counts as loading until a setter resets the flag to False.
    ''' </summary>
    Private _se_estan_cargando_elementos As Boolean = True
    Private _mostrar_elementos As Boolean = False
    Private _vacio As Boolean = True
    Private _modificado As Boolean = False
    Private _superficie_minima As Double = 0
    Private _hai_xeral As Boolean = False
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Nova_rehabilitacion

#End Region

#Region " Controis "

#End Region

End Class
