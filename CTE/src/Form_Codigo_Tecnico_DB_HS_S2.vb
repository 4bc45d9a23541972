' Holds the state of a Windows Forms window built on formulario_resx.form_resx: the controls it
' lays out, three public events a hosting form can subscribe to, the keys of the rich-text items
' it can show, three database connections, and a worker thread with a status window. No logic runs
' here. Every field starts as Nothing and the constants are fixed at compile time. Most control
' names carry a question code such as P82_03, and a Si/No pair of control_radio_flat, a
' control_advertencia and a TransPanel share that code. Search by the code to find every control
' tied to one question.
Imports Acceso_datos.Acceso_datos
Imports TXTextControl

Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de windows form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so a handler written with a Handles clause
    ''' follows the field. Assigning a new control moves the handler from the old instance to the
    ''' new one, and assigning Nothing leaves it attached to nothing.
    ''' </summary>
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents TransPanel2 As controles.TransPanel
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents Groupb_P82_02 As controles.Groupb
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents Lbl_P82_09 As System.Windows.Forms.Label
    Friend WithEvents TransPanel1 As controles.TransPanel
    Friend WithEvents Control_advertencia_P82_03 As controles.control_advertencia
    ''' <summary>
    ''' Raised with RaiseEvent. If no host has subscribed, raising it does nothing and throws
    ''' nothing. The delegate type Evento_HS_e_de_aplicacionEventHandler fixes the arguments each
    ''' handler receives.
    ''' </summary>
    Public Event Evento_HS_e_de_aplicacion As Evento_HS_e_de_aplicacionEventHandler
    ''' <summary>
    ''' The No and Si answers for code P82_03, named to match Control_advertencia_P82_03 and
    ''' TPanel_P82_03. Keep that shared code when renaming so the group stays findable.
    ''' </summary>
    Friend WithEvents Radio_P82_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P82_03_Si As controles.control_radio_flat
    Friend WithEvents Groupb_P82_01_02_01 As controles.Groupb
    Friend WithEvents Radio_P11_06_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P11_06 As controles.control_advertencia
    Friend WithEvents TPanel_P82_03 As controles.TransPanel
    Friend WithEvents TPanel_P11_05 As controles.TransPanel
    Friend WithEvents Radio_P11_05_Si As controles.control_radio_flat
    Friend WithEvents Radio_P11_05_No As controles.control_radio_flat
    Friend WithEvents Lbl_P82_10 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P82_04 As controles.control_advertencia
    Friend WithEvents Radio_P82_04_No As controles.control_radio_flat
    Friend WithEvents Radio_P82_04_Si As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P11_05 As controles.control_advertencia
    Friend WithEvents Groupb_P82_01_02_02 As controles.Groupb
    Friend WithEvents Panel_DB_HS2_12 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS2_13 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The doubled suffix marks an answer nested under an earlier one: Si_02_Si is the Si choice of
    ''' the second follow-up under the Si answer of P10_02, alongside Radio_P10_02_Si_01_Si for the
    ''' first.
    ''' </summary>
    Friend WithEvents Radio_P10_02_Si_02_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P82_04 As controles.TransPanel
    Friend WithEvents Radio_P10_02_Si_02_No As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS2_14 As System.Windows.Forms.Panel
    Friend WithEvents Groupb_P82_01_022 As controles.Groupb
    Friend WithEvents Groupb_P82_01 As controles.Groupb
    Friend WithEvents Lbl_P82_01 As System.Windows.Forms.Label
    Friend WithEvents Label_P86_03 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P86_01 As controles.control_advertencia
    Friend WithEvents Radio_P86_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P86_01_Si As controles.control_radio_flat
    Friend WithEvents Groupb_P86_01_02 As controles.Groupb
    Friend WithEvents TPanel_P86_01 As controles.TransPanel
    Friend WithEvents Label_P86_05 As System.Windows.Forms.Label
    Friend WithEvents Groupb263 As controles.Groupb
    Friend WithEvents Radio_P86_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P86_02_Si As controles.control_radio_flat
    Friend WithEvents Groupb253 As controles.Groupb
    Friend WithEvents Groupb_P86_02_02_01 As controles.Groupb
    Friend WithEvents TPanel_P86_02 As controles.TransPanel
    Friend WithEvents Groupb251 As controles.Groupb
    Friend WithEvents Lbl_P86_123 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P86_02 As controles.control_advertencia
    Friend WithEvents Radio_P86_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P86_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Groupb_P86_02_02_01_01 As controles.Groupb
    Friend WithEvents TPanel_P86_02_01 As controles.TransPanel
    Friend WithEvents Groupb_P86_02 As controles.Groupb
    Friend WithEvents Groupb_P86_01 As controles.Groupb
    Friend WithEvents Lbl_P86_01 As System.Windows.Forms.Label
    Friend WithEvents Txt_ocupacion As System.Windows.Forms.TextBox
    Friend WithEvents Label_P79_031 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P79_01_01_01 As controles.Groupb
    Friend WithEvents Label_P79_02 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P79_01_01 As controles.Groupb
    Friend WithEvents Groupb_P79_01 As controles.Groupb
    Friend WithEvents Lbl_P79_01 As System.Windows.Forms.Label
    Friend WithEvents Groupb_P83_01 As controles.Groupb
    Friend WithEvents Lbl_P83_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pecha_DB_SU As System.Windows.Forms.Label
    Friend WithEvents Groupb158 As controles.Groupb
    Friend WithEvents Groupb22 As controles.Groupb
    Friend WithEvents Groupb24 As controles.Groupb
    Friend WithEvents Groupb25 As controles.Groupb
    Friend WithEvents Groupb23 As controles.Groupb
    Friend WithEvents Groupb27 As controles.Groupb
    Friend WithEvents Groupb26 As controles.Groupb
    Friend WithEvents Groupb28 As controles.Groupb
    ''' <summary>
    ''' A second public event a hosting form can subscribe to. Its signature is set by
    ''' Evento_estadoEventHandler, and as with the other events, raising it with no subscribers is
    ''' harmless.
    ''' </summary>
    Public Event Evento_estado As Evento_estadoEventHandler
    Friend WithEvents Control_radio_flat1 As controles.control_radio_flat
    Friend WithEvents TPanel_P12_01 As controles.TransPanel
    Friend WithEvents TPanel_P12_02 As controles.TransPanel
    Friend WithEvents Radio_P12_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P12_03_No As controles.control_radio_flat
    ''' <summary>
    ''' A standard CheckBox placed among the P12 radio pairs. Its Checked value is a plain Boolean
    ''' unless ThreeState is turned on, in which case CheckState must be read instead.
    ''' </summary>
    Friend WithEvents Ckb_P12_01 As System.Windows.Forms.CheckBox
    Friend WithEvents TPanel_P12_01_01 As controles.TransPanel
    Friend WithEvents Radio_P12_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P12_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P12_01_02 As controles.TransPanel
    Friend WithEvents Radio_P12_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P12_02_No As controles.control_radio_flat
    Friend WithEvents Ckb_P12_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P13_01 As controles.TransPanel
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P13_02 As controles.TransPanel
    Friend WithEvents Groupb30 As controles.Groupb
    Friend WithEvents Groupb31 As controles.Groupb
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    Friend WithEvents Radio_P13_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P13_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P13_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P13_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P10_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P10_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P10_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P10_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P10_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P10_01_No As controles.control_radio_flat
    ''' <summary>
    ''' The third public event. Because these events are Public, any code holding a reference to the
    ''' form can attach or remove handlers with AddHandler and RemoveHandler.
    ''' </summary>
    Public Event Evento_ir_a_seccion As Evento_ir_a_seccionEventHandler
    Friend WithEvents Control_advertencia_P12_01 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P12_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P12_03 As controles.control_advertencia
    Friend WithEvents Groupb29 As controles.Groupb
    Friend WithEvents Control_radio_flat2 As controles.control_radio_flat
    Friend WithEvents Control_advertencia1 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P13_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P13_01 As controles.control_advertencia
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Groupb376 As controles.Groupb
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Groupb375 As controles.Groupb
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Lkl_seguinte and Lkl_anterior are LinkLabels. They report clicks through LinkClicked rather
    ''' than Click, so a handler for them must use that event.
    ''' </summary>
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel

#Region "Variables"
    ''' <summary>
    ''' A public String that any holder of the form can overwrite. Until assigned it is Nothing, and
    ''' VB's &amp; operator treats Nothing as an empty string, so joining paths onto it before
    ''' assignment silently yields a relative path.
    ''' </summary>
    Public _ruta_proxecto As String
    ''' <summary>
    ''' Public text slot. Like _ruta_proxecto, it is Nothing until written, so a caller testing it
    ''' should use String.IsNullOrEmpty rather than comparing to an empty string alone.
    ''' </summary>
    Public error_txt As String
    ''' <summary>
    ''' Dim at class level makes this Private. It is not declared WithEvents, so its events can only
    ''' be handled through AddHandler, not a Handles clause.
    ''' </summary>
    Dim Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Constants without a modifier are Private to the class, and their values are compiled into
    ''' every use. A constant's name and the code inside its key need not agree; for example,
    ''' RTF_P05_01 holds a P81 key. Search by the string value, not the constant name, to find what
    ''' a constant selects.
    ''' </summary>
    Const RTF_P01_01 As String = "DB_HS_RTF_S2_info_01"
    Const RTF_P03_01 As String = "DB_HS_S2_A_2_1_info_01"

    Const RTF_P04B_01 As String = "DB_HS2_Espacio_reserva_01"

    Const RTF_P80_01 As String = "DB_HS_RTF_S2_P80_info_01"

    Const RTF_P05_01 As String = "DB_HS_RTF_S2_P81_info_01"

    Const RTF_P13_01 As String = "DB_HS2_2_2_4_1_01"

    Const RTF_P14_01 As String = "DB_HS2_2_3_2_01"
    Const RTF_P14_02 As String = "DB_HS2_2_3_2_02"

    Const RTF_P19_01 As String = "DB_HS2_Seccion_2_Apendice_A"

    ''' <summary>
    ''' Three public OleDbConnection fields that this class never creates or opens. An
    ''' OleDbConnection must be open before a command runs on it, and one instance should not be
    ''' shared by two threads at once, which matters because the class also keeps its own thread in
    ''' Fio.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection

    ''' <summary>
    ''' A Thread object can be started only once. Calling Start again on the same instance throws
    ''' ThreadStateException, so each run needs a new Thread assigned here. Any work it does on
    ''' controls must be marshalled to the UI thread.
    ''' </summary>
    Private Fio As System.Threading.Thread
    ''' <summary>
    ''' A form kept in a field, so it can be shown and later closed from separate steps. Like every
    ''' control, it belongs to the thread that created its handle. Calls from Fio must go through
    ''' Invoke or BeginInvoke, or Windows Forms raises a cross-thread exception when that check is
    ''' enabled.
    ''' </summary>
    Private F As controles.Form_Mensaxe_Estado


    'Variables control instalaciones para las diferentes fichas rellenadas

#End Region

End Class
