' A Windows Forms user control that holds an Item_solos collection, keeps an array of
' Control_item_solo child controls and tracks which element and which child control are current.
' Assigning the solos property reloads everything inside a loading window marked by
' _cargando_datos. Setting Modificado to True raises Evento_modificouse. Mostrar_solos either
' restores the highlight on the current child control or hides the two TransPanel panels. The
' idiom and work-type properties only store or forward their values.
Imports Tipos_de_datos
Imports Idiomas
Partial Public Class Control_solos
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These RTF name strings are instance fields rather than Const values, so every instance of
    ''' the control carries its own copy.
    ''' </summary>
    Private C_RTF_SOLOS_2_2_1 As String = "DB_HS_RTF_Solos_2_2_1"
    Private C_RTF_SOLOS_2_2_2 As String = "DB_HS_RTF_Solos_2_2_2"

    Private C_RTF_SOLOS_PRESENCIA_AUGA As String = "DB_HS_Rtf_Muros_presencia_auga"

    Private C_RTF_SOLOS_C As String = "DB_HS_RTF_Solos_C"
    Private C_RTF_SOLOS_I As String = "DB_HS_RTF_Solos_I"
    Private C_RTF_SOLOS_D As String = "DB_HS_RTF_Solos_D"
    Private C_RTF_SOLOS_S As String = "DB_HS_RTF_Solos_S"
    Private C_RTF_SOLOS_P As String = "DB_HS_RTF_Solos_P"
    Private C_RTF_SOLOS_V As String = "DB_HS_RTF_Solos_V"

    Private C_RTF_SOLOS_GRAO_IMPERMEABILIDADE As String = "DB_HS_RTF_grao_impermeabilidade"
    Private C_RTF_SOLOS_TIPO_MURO As String = "DB_HS_RTF_tipos_muro"
    Private C_RTF_SOLOS_TIPO_SOLO As String = "DB_HS_RTF_tipos_solo"
#Region "Declaracion de variables globales"
    Private _elementos As Tipos_de_datos.Estructuras.Item_solos
    Private _controis_nomes() As Control_item_solo
    ''' <summary>
    ''' Counters and positions use -1 to mean none; Mostrar_solos and Muro_seleccionado test for
    ''' values above -1 before they index anything.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_elemento_seleccionado As Integer = -1
    ''' <summary>
    ''' Index into _controis_nomes for the current child control; it is separate from the
    ''' selected-element position.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1
    Private _vacio As Boolean = True
    Private _idioma As IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False

    Private _modificado As Boolean = False
    ''' <summary>
    ''' Starts True, so the control counts as loading until a solos assignment has finished.
    ''' </summary>
    Private _cargando_datos As Boolean = True
    ''' <summary>
    ''' Defaults to ObxRef until Tipo_de_obra is set.
    ''' </summary>
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.ObxRef

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region
#Region "Declaracion de Eventos"

    Public Event Evento_modificouse As Evento_modificouseEventHandler
    Public Event Evento_engadiuse_elemento As Evento_engadiuse_elementoEventHandler
    Public Event Evento_eliminouse_elemento As Evento_eliminouse_elementoEventHandler
    Public Event Evento_cambiou_os_datos_do_elemento_seleccionado As Evento_cambiou_os_datos_do_elemento_seleccionadoEventHandler
#End Region
#Region "Declaracion de Propiedades"
    Public Property solos() As Tipos_de_datos.Estructuras.Item_solos
        Get

            Return _elementos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Item_solos)

            ' The flag stays True across both the clearing call and the loading call, and drops to
            ' False only after the whole reload.
            _cargando_datos = True

            Valeirar_control()

            Cargar_os_elementos_na_lista(value)


            _cargando_datos = False
        End Set
    End Property
    ''' <summary>
    ''' Only assigning True raises Evento_modificouse, and it raises it again even when the value
    ''' was already True. Assigning False clears the flag silently.
    ''' </summary>
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
            If value Then
                RaiseEvent Evento_modificouse(Me)
            End If
        End Set
    End Property
    Public Property Mostrar_solos() As Boolean
        Get
            Return _mostrar_elementos
        End Get
        Set(ByVal value As Boolean)
            _mostrar_elementos = value
            ' Showing resets the selected element to -1 and then re-highlights the current child
            ' control, if there is one. Hiding calls ocultar_des on each panel before making it
            ' invisible.
            If value Then
                _posicion_elemento_seleccionado = -1
                If _posicion_control_actual > -1 Then
                    _controis_nomes(_posicion_control_actual).Seleccionado = True
                End If
            Else
                TransPanel_01.ocultar_des()
                TransPanel_01.Visible = False
                TransPanel_02.ocultar_des()
                TransPanel_02.Visible = False

            End If
        End Set
    End Property
    Public Property Idioma() As IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As IdiomasUtilidades.Idiomas)
            ' The setter passes the value to Cargar_idioma and does not assign _idioma itself, so
            ' the getter reflects whatever Cargar_idioma stores.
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
    ''' <summary>
    ''' When an element is selected, this returns the item at _posicion_control_actual in
    ''' _elementos.Solos. When the selected position is -1, it returns a fresh, empty Item_solo.
    ''' </summary>
    Public ReadOnly Property Muro_seleccionado() As Tipos_de_datos.Estructuras.Item_solo
        Get
            If _posicion_elemento_seleccionado > -1 Then
                Return _elementos.Solos(_posicion_control_actual)
            Else
                Return New Tipos_de_datos.Estructuras.Item_solo
            End If
        End Get
    End Property
    Public ReadOnly Property Posicion_local_seleccionado() As Integer
        Get
            ' Returns -1 when no element is selected, for example right after Mostrar_solos is set
            ' to True.
            Return _posicion_elemento_seleccionado
        End Get
    End Property
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property
#End Region


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Lkl_Eliminar.Enabled = False
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Releases the designer component container only on an explicit dispose, then defers
            ' to the base UserControl.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Designer-created child controls are declared WithEvents so that their handlers can attach
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Lkl_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ckb_C2 As System.Windows.Forms.CheckBox
    Friend WithEvents Control_advertencia_C As controles.control_advertencia
    Friend WithEvents Ckb_C1 As System.Windows.Forms.CheckBox
    Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents Control_advertencia_V As controles.control_advertencia
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Control_advertencia_D As controles.control_advertencia
    Friend WithEvents Control_advertencia_I As controles.control_advertencia
    Friend WithEvents Ckb_V1 As System.Windows.Forms.CheckBox

    Friend WithEvents Ckb_D4 As System.Windows.Forms.CheckBox
    Friend WithEvents Lkl_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lbl_nmuros As System.Windows.Forms.Label
    Friend WithEvents Ckb_D1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_C3 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_I2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_I1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_D2 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_D3 As System.Windows.Forms.CheckBox
End Class
