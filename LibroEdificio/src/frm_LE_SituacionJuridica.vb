' Declares the controls and shared state of a Windows Forms dialog, a partial class that inherits
' a resource-aware base form. The controls are yes/no radio pairs under transparent panels,
' image-list controls, section title panels, navigation links and save, finish and view buttons.
' The constructor runs the base constructor and then InitializeComponent, so the WithEvents fields
' are assigned before the form is used. Three OleDb connections, a panel array with a current
' index and a modified flag are fields kept for the rest of the class. Dispose releases the
' designer component container before handing over to the base form.
Imports formulario_resx.idioma_defecto
Imports controles.ModificarPropiedades
Imports VisualizadorRTF.VisualizadorRTF
Imports idioma.HabIdi
Imports funciones.funcion_cadena

Partial Public Class frm_LE_SituacionJuridica
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Designer-created controls. WithEvents lets Handles clauses attach to them, and assigning a
    ''' new instance to a field moves those handlers to that instance.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Groupb5 As controles.Groupb
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_03 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_02 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_03 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_04 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_05 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    Friend WithEvents TPanel_P00_01 As controles.TransPanel
    ''' <summary>
    ''' The P00_01, P00_02 and P00_03 radios form yes/no pairs. The 02 and 03 questions also have
    ''' separata and escaneado variants, sharing suffixes with the image lists and buttons below.
    ''' </summary>
    Friend WithEvents Radio_P00_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P00_01_No As controles.control_radio_flat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Groupb7 As controles.Groupb
    Friend WithEvents Radio_P00_03_si_separata As controles.control_radio_flat
    Friend WithEvents Radio_P00_03_si_escaneado As controles.control_radio_flat
    Friend WithEvents Radio_P00_02_Si_separata As controles.control_radio_flat
    Friend WithEvents Radio_P00_02_Si_escaneado As controles.control_radio_flat
    Friend WithEvents Radio_P00_03_si As controles.control_radio_flat
    Friend WithEvents Radio_P00_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P00_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P00_02_No As controles.control_radio_flat
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_01 As System.Windows.Forms.Label
    Public WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Groupb6 As controles.Groupb
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_02 As System.Windows.Forms.Label
    Friend WithEvents Groupb9 As controles.Groupb
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents lb_Panel01_04 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents lb_Panel01_05 As System.Windows.Forms.Label
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents TPanel_P00_03 As controles.TransPanel
    Friend WithEvents TPanel_P00_02 As controles.TransPanel
    Friend WithEvents Ctrl_ListaImaxen_P00_03 As ctrl_ListaImaxen
    Friend WithEvents Ctrl_ListaImaxen_P00_02 As ctrl_ListaImaxen
    Friend WithEvents btn_P00_02 As System.Windows.Forms.Button
    Friend WithEvents btn_P00_03 As System.Windows.Forms.Button
    Friend WithEvents lb_Panel01_06 As System.Windows.Forms.Label

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' MyBase.New must run first so the base form is initialised before InitializeComponent creates
    ''' the child controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. On a finalizer call (False)
        ' they are left alone and only the base class runs.
        If disposing Then
            ' components stays Nothing when no designer component needed a container, so this
            ' check prevents a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs last in both paths, so the form itself is torn down after its
        ' component container.
        MyBase.Dispose(disposing)
    End Sub


#End Region

#Region " INTERVENCIONES Y ACTUACIONES "

    ''' <summary>
    ''' Listeners attach with AddHandler or Handles. The delegate type evento_estadoEventHandler
    ''' fixes the arguments they receive.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler

    ''' <summary>
    ''' Public connection fields that callers can assign before using the form. Neither the
    ''' constructor nor Dispose above opens or closes them.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection

    Const RTF_info_01 As String = "RTF_info_separata_y_escaneado"

    ''' <summary>
    ''' Declared with upper bound 0, so it starts with a single Nothing slot. Adding panels requires
    ''' ReDim, and panel_actual's default of 0 is the only valid index at declaration.
    ''' </summary>
    Dim paneles(0) As Panel
    Dim panel_actual As Integer
    ''' <summary>
    ''' Starts False, so a freshly opened form reports no unsaved changes until something sets it.
    ''' </summary>
    Dim modificado As Boolean = False

#End Region

#Region " Declaraciones Públicas "

    Public ruta_proyecto As String

#End Region

#Region " Declaraciones Privadas - Protegidas - Amigo "

    ''' <summary>
    ''' Friend fields are visible to the whole assembly, not only to this form.
    ''' </summary>
    Friend fichero As String ' nombre del documento
    Friend directorio As String ' directorio de trabajo

#End Region

    ''' <summary>
    ''' Nothing until assigned, so any use must check for or create the viewer first.
    ''' </summary>
    Dim Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' The default "Plantilla" applies unless a caller overwrites this public field before it is
    ''' read.
    ''' </summary>
    Public Plantilla As String = "Plantilla"

End Class
