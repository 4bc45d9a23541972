' Declares the controls and shared state of a Windows Forms window built from numbered panels,
' section title panels, image list controls, labels, buttons, navigation link labels and a
' progress bar. The constructor builds the control tree through InitializeComponent, which fills
' every WithEvents field, so any other code that touches these controls must run after
' construction. The remaining fields hold state for the rest of the partial class: a panel array
' with a current index, three OLE DB connections, a modified flag, path strings and an RTF viewer
' reference. Dispose releases the designer's component container before the base form tears itself
' down.
Imports OleDb

Partial Public Class frm_LE_InstalacionTermica
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning them in InitializeComponent attaches
    ''' any Handles clauses elsewhere in the class, and assigning a new control later moves those
    ''' handlers to the new instance.
    ''' </summary>
    Friend WithEvents TPanel_P05_01 As controles.TransPanel
    Friend WithEvents Panelcontenedor5 As System.Windows.Forms.Panel
    Friend WithEvents Panelcontenedor4 As System.Windows.Forms.Panel
    Friend WithEvents Panelcontenedor3 As System.Windows.Forms.Panel
    Friend WithEvents Groupb13 As controles.Groupb
    Friend WithEvents lb_Panel02_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel02_05 As System.Windows.Forms.Label
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents lb_Panel03_04 As System.Windows.Forms.Label
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents lb_Panel03_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel03_05 As System.Windows.Forms.Label
    Friend WithEvents Panelcontenedor2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents Panelcontenedor1 As System.Windows.Forms.Panel
    Friend WithEvents Panelcontenedor7 As System.Windows.Forms.Panel
    Friend WithEvents Gb_P05_01 As controles.Groupb
    Friend WithEvents Groupb9 As controles.Groupb
    Friend WithEvents Ctrl_ListaImaxen_P05_01 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents Groupb6 As controles.Groupb
    Friend WithEvents lb_Panel04_04 As System.Windows.Forms.Label

    ''' <summary>
    ''' Callers subscribe to this event with AddHandler or their own WithEvents field, and
    ''' evento_estadoEventHandler fixes its signature; in Visual Basic, RaiseEvent with no
    ''' subscribers does nothing.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents Panel_Titulo_seccion_02 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel04_06 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_03 As System.Windows.Forms.Panel
    Friend WithEvents btn_P05_01 As System.Windows.Forms.Button
    Friend WithEvents lb_Panel04_05 As System.Windows.Forms.Label
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Panel_Titulo_seccion_04 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel04_03 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P04_01 As controles.TransPanel
    Friend WithEvents Panel_Titulo_seccion_05 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel04_02 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_06 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel04_01 As System.Windows.Forms.Label
    Friend WithEvents Gb_P04_01 As controles.Groupb
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_ListaImaxen_P04_01 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents btn_P04_01 As System.Windows.Forms.Button
    Friend WithEvents Gb_P03_01 As controles.Groupb
    Friend WithEvents Ctrl_ListaImaxen_P03_01 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents btn_P03_01 As System.Windows.Forms.Button
    Friend WithEvents Panel5_new As System.Windows.Forms.Panel
    Friend WithEvents Panel3_new As System.Windows.Forms.Panel
    Friend WithEvents Panel4_new As System.Windows.Forms.Panel
    Friend WithEvents Groupb7 As controles.Groupb
    Friend WithEvents Panel2_new As System.Windows.Forms.Panel
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Panel1_new As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel01_04 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_06 As System.Windows.Forms.Label
    Friend WithEvents btn_P00_03 As System.Windows.Forms.Button
    Friend WithEvents btn_P00_02 As System.Windows.Forms.Button
    Friend WithEvents Ctrl_ListaImaxen_P00_02 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents Ctrl_ListaImaxen_P00_03 As Libro_Edificio.ctrl_ListaImaxen
    Friend WithEvents TPanel_P00_02 As controles.TransPanel
    Friend WithEvents TPanel_P00_03 As controles.TransPanel
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents lb_Panel02_01 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel02_02 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents lb_Panel01_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel02_03 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel03_03 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents lb_Panel01_02 As System.Windows.Forms.Label
    Friend WithEvents Groupb5 As controles.Groupb
    Friend WithEvents lb_Panel01_01 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel03_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel03_01 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel02_04 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P03_01 As controles.TransPanel
    Friend WithEvents Gb_P00_01 As controles.Groupb

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Const RTF_info_01 As String = "RTF_info_separata_y_escaneado"
    ''' <summary>
    ''' The bound 0 gives an array of exactly one element, holding Nothing until it is assigned;
    ''' ReDim must resize it before a second panel can be stored.
    ''' </summary>
    Private paneles(0) As Panel 'Array de paneles
    ''' <summary>
    ''' Starts at 0, the only valid index of paneles as declared, so reading paneles(panel_actual)
    ''' before any resize stays in range.
    ''' </summary>
    Private panel_actual As Integer

    ''' <summary>
    ''' These connections are public so the caller can assign them, and Dispose below does not close
    ''' them, so closing them stays with whoever assigned them.
    ''' </summary>
    Public _conexionP As OleDbConnection
    Public _conexionCat As OleDbConnection
    Public _conexionG As OleDbConnection

    ''' <summary>
    ''' The initializer runs as part of construction, before InitializeComponent in the constructor
    ''' body, so the flag is False while the controls are first set up.
    ''' </summary>
    Private modificado As Boolean = False

    ''' <summary>
    ''' Public, while fichero and directorio are Friend and so visible only inside this assembly;
    ''' all three hold Nothing until assigned.
    ''' </summary>
    Public ruta_proyecto As String
    Friend fichero As String
    Friend directorio As String
    ''' <summary>
    ''' The viewer form is kept in a field and starts as Nothing, so code using it must check for
    ''' Nothing or create it first.
    ''' </summary>
    Private Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' InitializeComponent must run first, because it creates every control field above and wires
    ''' their handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True on an explicit Dispose call and False when the finalizer runs, and
        ' managed components may only be released in the True case.
        If disposing Then
            ' The container can be Nothing when the designer added no component that needed it, so
            ' this check prevents a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's window handle and child controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
