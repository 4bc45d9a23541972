' Declares part of a Windows Forms window built on formulario_resx.form_resx: its designer
' controls, the fields the rest of the class works with, disposal and the constructor. The fields
' hold three OleDb connections, the project path and id, file and directory names, seven table
' names, seven phase flags with seven matching panel slots, and fixed-size arrays of dynamic-panel
' control records and text-box records. The constructor must run before any control field is used,
' because the controls are only created by InitializeComponent. Disposal releases the designer
' component container and then defers to the base form.
Imports Proyecto_Basico
Imports VisualizadorRTF
Imports funciones

Partial Public Class Form_estudio_bas_seguridad_salud
    Inherits formulario_resx.form_resx

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, meaning an explicit Dispose
        ' call; from a finalizer they may already have been collected, so they are left alone.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is always disposed, whether or not disposing is set, and only after this
        ' class's own components, so the base can still release its window handle.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a control to one attaches any Handles clauses
    ''' in the class to it, and assigning a new control detaches the old one.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' The custom progress bar comes from the controles library rather than System.Windows.Forms,
    ''' so its members follow that library.
    ''' </summary>
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_emplazamiento_obra As System.Windows.Forms.Panel
    Friend WithEvents Panel_instalaciones_sanitarias As System.Windows.Forms.Panel
    Friend WithEvents Panel_maquinaria_pesada As System.Windows.Forms.Panel
    Friend WithEvents Panel_riesgos_evitables As System.Windows.Forms.Panel
    Friend WithEvents Panel_medios_auxiliares As System.Windows.Forms.Panel
    Friend WithEvents Panel_demoliciones_riesgos As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel_demoliciones_medidas As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_demoliciones_equipos As System.Windows.Forms.Panel
    Friend WithEvents Panel_movimientos_tierras_riesgos As System.Windows.Forms.Panel
    Friend WithEvents Panel_movimientos_tierras_medidas As System.Windows.Forms.Panel
    Friend WithEvents Panel_movimientos_tierras_equipos As System.Windows.Forms.Panel
    Friend WithEvents Panel_cimentacion_riesgos As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_fases_obra As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    ''' <summary>
    ''' Listeners subscribe with AddHandler or a WithEvents reference; raising the event with no
    ''' subscriber does nothing and throws no error.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler 'evento de salida a visualizador
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The three connections are public and not created here, so whoever opens this form must
    ''' assign them before any database work runs.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_CAT As OleDb.OleDbConnection
    Public ruta_proyecto As String
    Private presupuesto As Form_Proyecto_Basico_presupuesto ' haremos la unión del modulo con el presupuesto
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Both change flags start False, so a new form reports no pending edits until code sets them.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    Friend fichero As String
    Friend directorio As String
    Private panel_din As clase_paneles_dinamicos
    Friend tabla1 As String
    Friend tabla2 As String
    Friend tabla3 As String
    Friend tabla4 As String
    Friend tabla5 As String
    Friend tabla6 As String
    Friend tabla7 As String
    ''' <summary>
    ''' With an upper bound of 6 the array holds seven elements (indices 0 to 6), the same count as
    ''' fases_paneles and as the tabla1 to tabla7 fields.
    ''' </summary>
    Private fases(6) As Boolean
    Private fases_paneles(6) As Panel
    Public error_txt As String
    ''' <summary>
    ''' Declared with upper bound 0, the array starts with exactly one Nothing slot, so growing it
    ''' takes ReDim.
    ''' </summary>
    Private paneles(0) As Panel
    Private panel_actual As Integer
    ''' <summary>
    ''' The panel counter starts at 0 on every new instance.
    ''' </summary>
    Private contador_panel As Integer = 0
    Public id_proyecto As Integer
    Public promotor As String
    Public ubicacion As String
    Private flag1 As Boolean
    Private flag2 As Boolean
    Private flag3 As Boolean
    Private flag4 As Boolean
    ''' <summary>
    ''' An upper bound of 17 gives 18 slots, all Nothing until filled.
    ''' </summary>
    Private tex_box_no_generados(17) As Text_box_no_gen
    ''' <summary>
    ''' An upper bound of 32 gives 33 slots of the nested Controles_paneles type.
    ''' </summary>
    Private paneles_control(32) As clase_paneles_dinamicos.Controles_paneles
    ''' <summary>
    ''' These helpers are created by field initializers, which VB runs right after MyBase.New and
    ''' before InitializeComponent, so they already exist while the controls are being built.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private func As New funciones.funciones
    ''' <summary>
    ''' The template name defaults to the literal "Plantilla", and callers can overwrite it because
    ''' the field is public.
    ''' </summary>
    Public Plantilla As String = "Plantilla"

    ''' <summary>
    ''' The base constructor runs first, then the field initializers, then InitializeComponent;
    ''' until that last call returns, every control field is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
