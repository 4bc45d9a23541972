' A Windows Forms user control that holds a set of walls and one child item control per wall, and
' tracks which wall is selected and whether the data has been modified. Assigning Muros first
' clears the control and then loads the new walls, with a loading flag raised for the whole
' operation. Setting Numero_de_sotos writes the basement count into its text box and then passes
' it on to the walls. Mostrar_muros restores the highlighted item when the control is shown, and
' collapses and hides both transparent panels when it is hidden. The add, delete and data-change
' events let the host react to edits.
Partial Public Class Control_muros
    Inherits System.Windows.Forms.UserControl

#Region "Declaraciones"

    Private C_RTF_MUROS_2_1_1 As String = "DB_HS_RTF_Muros_2_1_1"
    Private C_RTF_MUROS_2_1_2 As String = "DB_HS_RTF_Muros_2_1_2"
    Private C_RTF_MUROS_PRESENCIA_AUGA As String = "DB_HS_Rtf_Muros_presencia_auga"
    Private C_RTF_MUROS_C As String = "DB_HS_RTF_Muros_C"
    Private C_RTF_MUROS_D As String = "DB_HS_RTF_Muros_D"
    Private C_RTF_MUROS_V As String = "DB_HS_RTF_Muros_V"
    Private C_RTF_MUROS_I As String = "DB_HS_RTF_Muros_I"
    Private C_RTF_GRAO_IMPERMEABILIDADE As String = "DB_HS_RTF_grao_impermeabilidade"
    Private C_RTF_MUROS_TIPO_MURO As String = "DB_HS_RTF_tipos_muro"

    Private _elementos As Tipos_de_datos.Estructuras.Item_muros
    Private _controis_nomes() As Control_item_muro
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' A value of -1 means no wall is selected, and Muro_seleccionado checks for exactly that
    ''' value.
    ''' </summary>
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' A value of -1 means there is no current item control, and Mostrar_muros skips
    ''' re-highlighting in that case.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1
    ''' <summary>
    ''' Starts True and is exposed read-only through Vacio.
    ''' </summary>
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    Private _modificado As Boolean = False
    Public Event Evento_modificouse As Evento_modificouseEventHandler
    ''' <summary>
    ''' Starts True, so the control counts as loading until the first assignment to Muros finishes.
    ''' </summary>
    Private _cargando_datos As Boolean = True
    ''' <summary>
    ''' New controls assume a Reforma project until the host sets Tipo_de_obra.
    ''' </summary>
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Reforma
    Private _numero_sotos As Integer = 0

#End Region
#Region " Eventos "
    Public Event Evento_engadiuse_elemento As Evento_engadiuse_elementoEventHandler
    Public Event Evento_eliminouse_elemento As Evento_eliminouse_elementoEventHandler
    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado As Evento_cambiou_os_datos_do_elemento_seleccionadoEventHandler
#End Region

#Region "Controis"

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Control_advertencia_I As controles.control_advertencia
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_advertencia_V As controles.control_advertencia
    Friend WithEvents Control_advertencia_C As controles.control_advertencia
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_advertencia_D As controles.control_advertencia
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nmuros As System.Windows.Forms.Label
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_C3 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_I2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_V1 As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_C2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_D4 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_I3 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_C1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_D5 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_I1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_D1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_D3 As System.Windows.Forms.CheckBox
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_D2 As System.Windows.Forms.CheckBox

#End Region

#Region "Propiedades"

    Public Property Muros() As Tipos_de_datos.Estructuras.Item_muros
        Get
            Return (_elementos)
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.Item_muros)
            ' The flag is raised before clearing and lowered only after loading, so the whole
            ' replacement happens under it.
            _cargando_datos = True
            Valeirar_control()
            Cargar_os_elementos_na_lista(Value)
            _cargando_datos = False
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
            ' The event is raised only when the value becomes True, so setting False clears the
            ' flag without notifying anyone.
            If Value Then RaiseEvent Evento_modificouse(Me)
        End Set
    End Property

    Public Property Mostrar_muros() As Boolean

        Get
            Return (_mostrar_elementos)
        End Get
        Set(ByVal Value As Boolean)
            _mostrar_elementos = Value
            If Value Then
                ' Showing the control resets the selected position to -1 but marks the current
                ' item control as selected again. Until a selection is set once more,
                ' Muro_seleccionado returns an empty wall.
                _posicion_elemento_seleccionado = -1
                If _posicion_control_actual > -1 Then _controis_nomes(_posicion_control_actual).Seleccionado = True
            Else
                ' Each panel is collapsed with ocultar_des before it is made invisible.
                TransPanel_01.ocultar_des()
                TransPanel_01.Visible = False
                TransPanel_02.ocultar_des()
                TransPanel_02.Visible = False
            End If
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Idioma = _idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)

            ' The setter passes the value to Cargar_idioma and does not assign _idioma itself.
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

    Public ReadOnly Property Muro_seleccionado() As Tipos_de_datos.Estructuras.Item_muro
        Get
            ' With a selection, the wall is read at the current control position. Otherwise a new
            ' default Item_muro is returned, so this property never returns a missing value.
            If _posicion_elemento_seleccionado > -1 Then
                Return (_elementos.Muros(_posicion_control_actual))
            Else
                Dim Salida As New Tipos_de_datos.Estructuras.Item_muro
                Return (Salida)
            End If
        End Get
    End Property

    Public Property Numero_de_sotos() As Integer
        Get
            Return (_numero_sotos)
        End Get
        Set(ByVal Value As Integer)
            _numero_sotos = Value
            ' The Integer is assigned to Text through implicit conversion, so 3 becomes "3". The
            ' walls are updated only after the field and the text box hold the new count.
            Txt_num_sotos.Text = Value
            Actualizar_Numero_Sotos_Muros()
        End Set
    End Property

    Public ReadOnly Property Posicion_local_seleccionado() As Integer
        Get
            Return _posicion_elemento_seleccionado
        End Get
    End Property

    Public ReadOnly Property Vacio() As Boolean
        Get
            Vacio = _vacio
        End Get
    End Property

#End Region

#Region "Constructor"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Delete starts disabled because no wall is selected yet.
        Lkl_Eliminar.Enabled = False
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit dispose, but the base Dispose is
        ' always called.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
