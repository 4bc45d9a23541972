' Declares the fields of a partial form class that derives from formulario_resx.form_resx. Most of
' them are Friend WithEvents controls, both standard Windows Forms controls and types from the
' controles library, so a method of the class with a Handles clause on one of them is bound to
' whatever instance the field holds. It also holds three public OleDb connections, public path and
' error strings, private Double working values, an RTF viewer reference, a Thread field and one
' public event. None of these declarations creates or opens anything. Each field is therefore
' Nothing, or 0 for the Doubles, until it is assigned, and it must be assigned before it is used.
Partial Public Class Form_Codigo_Tecnico_DB_SU

    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Friend makes this field reachable from any code in the same assembly, not only from this
    ''' form. Because it is WithEvents, storing a different control here moves every Handles-clause
    ''' handler of the class from the old control to the new one, and storing Nothing detaches them
    ''' all.
    ''' </summary>
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' The numbered label fields are declared out of sequence (93, 97 and 99 here, then 74 to 77
    ''' further down), so a label cannot be found by where its number would fall in this list.
    ''' </summary>
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fields typed with the controles library behave like the standard ones here. They are reached
    ''' only through these fields, and reading a property before the field is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents Groupb161 As controles.Groupb
    Friend WithEvents TPanel_P07_03_01 As controles.TransPanel
    ''' <summary>
    ''' The warning and information controls use the same P07 numbering as the radio buttons and
    ''' panels declared near them. The declarations themselves do not link them; any link comes only
    ''' from code that uses them together.
    ''' </summary>
    Friend WithEvents CAdvertencia_P07_01_B As controles.control_advertencia
    Friend WithEvents CInformacion_P07_02_B As controles.Control_informacion
    Friend WithEvents CAdvertencia_P07_01_A As controles.control_advertencia
    Friend WithEvents Groupb160 As controles.Groupb
    Friend WithEvents CInformacion_P07_02_A As controles.Control_informacion
    ''' <summary>
    ''' This field and Radio_P07_01_B_No form a Si/No pair for the key P07_01_B. Nothing in the
    ''' declarations makes checking one uncheck the other, so the pair has to be kept consistent
    ''' wherever either one is set.
    ''' </summary>
    Friend WithEvents Radio_P07_01_B_Si As controles.control_radio_flat
    Friend WithEvents Radio_P07_01_B_No As controles.control_radio_flat
    Friend WithEvents Groupb157 As controles.Groupb
    Friend WithEvents TPanel_P07_01_B As controles.TransPanel
    Friend WithEvents Groupb156 As controles.Groupb
    Friend WithEvents Radio_P07_03_Si_Si As controles.control_radio_flat
    Friend WithEvents Radio_P07_03_Si_No As controles.control_radio_flat
    Friend WithEvents CAdvertencia_P07_03 As controles.control_advertencia
    Friend WithEvents CInformacion_P07_03 As controles.Control_informacion
    Friend WithEvents Radio_P07_01_A_Si As controles.control_radio_flat
    Friend WithEvents TransPanel6 As controles.TransPanel
    Friend WithEvents Radio_P07_01_A_No As controles.control_radio_flat
    Friend WithEvents CAdvertencia_P07_04 As controles.control_advertencia
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents CInformacion_P07_04 As controles.Control_informacion
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Lkl_P02_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents CAdvertencia_P07_02 As controles.control_advertencia
    Friend WithEvents Lkl_P02_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Gbox_P02_02 As controles.Groupb
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P02_03 As System.Windows.Forms.Label
    Friend WithEvents Radio_P02_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P02_02_No As controles.control_radio_flat
    Friend WithEvents TPanel_P07_tramos As controles.TransPanel
    Friend WithEvents TPanel_P07_pedanhos As controles.TransPanel
    ''' <summary>
    ''' A standard CheckBox starts unchecked and raises CheckedChanged only when Checked actually
    ''' changes value, so setting it to the value it already has runs no handler.
    ''' </summary>
    Friend WithEvents Ckb_P07_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Radio_P21_02_Si_01_No_01_Si As controles.control_radio_flat
    Friend WithEvents Lkl_P01_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_P21_02_Si_01_No_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P21_02_Si_01_No_01_No_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P21_02_Si_01_No_01_No_01_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P25_03 As controles.TransPanel
    Friend WithEvents TPanel_P25_04 As controles.TransPanel
    Friend WithEvents Lkl_P01_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents TPanel_P37_00 As controles.TransPanel
    Friend WithEvents TPanel_P07_03 As controles.TransPanel
    Friend WithEvents CInformacion_P07_01 As controles.Control_informacion
    ''' <summary>
    ''' A standard TextBox returns an empty string, never Nothing, from Text. Its value can be
    ''' compared with "" without a Nothing check, but a number typed here stays text until it is
    ''' converted.
    ''' </summary>
    Friend WithEvents Txt_P35_E As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Txt_P35_Nivel_de_proteccion As System.Windows.Forms.TextBox
    Friend WithEvents Lkl_P35_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Txt_P35_Ne_02 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Panel_DB_SU_ fields are plain System.Windows.Forms.Panel, not the controles TransPanel
    ''' used for the TPanel_ fields. The mostrar_des and ocultar_des calls that Form_DB_HE makes on
    ''' its TransPanel fields are therefore not available on these panels.
    ''' </summary>
    Friend WithEvents Panel_DB_SU_07 As System.Windows.Forms.Panel
    Friend WithEvents Txt_P35_Na_02 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Lkl_P37_04 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_DB_SU_06 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_SU_05 As System.Windows.Forms.Panel
    Friend WithEvents TPanel_P07_02 As controles.TransPanel
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Groupb155 As controles.Groupb
    Friend WithEvents TransPanel5 As controles.TransPanel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia1 As controles.control_advertencia
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Groupb29 As controles.Groupb
    Friend WithEvents Groupb37 As controles.Groupb
    Friend WithEvents Groupb35 As controles.Groupb
    Friend WithEvents Groupb34 As controles.Groupb
    ''' <summary>
    ''' Windows Forms does not raise Click for a disabled Button, whether it is clicked or called
    ''' through PerformClick, so setting Enabled to False is enough to keep its Click handlers from
    ''' running.
    ''' </summary>
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    Friend WithEvents Groupb33 As controles.Groupb
    Friend WithEvents Groupb32 As controles.Groupb
    Friend WithEvents Groupb28 As controles.Groupb
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Groupb26 As controles.Groupb
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Groupb27 As controles.Groupb
    Friend WithEvents Groupb23 As controles.Groupb
    Friend WithEvents Groupb25 As controles.Groupb
    Friend WithEvents Groupb22 As controles.Groupb
    Friend WithEvents Groupb21 As controles.Groupb
    Friend WithEvents Radio_P37_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P37_01_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P37_01 As controles.TransPanel
    ''' <summary>
    ''' Declared with an explicit delegate type, so every handler attached to evento_estado must
    ''' match the signature of evento_estadoEventHandler. RaiseEvent does nothing when no handler is
    ''' attached, so raising it needs no Nothing check. A handler that throws propagates the
    ''' exception back into the code that raised the event.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents Groupb20 As controles.Groupb
    Friend WithEvents TransPanel7 As controles.TransPanel
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Groupb18 As controles.Groupb
    Friend WithEvents Groupb17 As controles.Groupb
    Friend WithEvents TPanel_P23_01 As controles.TransPanel
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Groupb15 As controles.Groupb
    Friend WithEvents Groupb13 As controles.Groupb
    Friend WithEvents Groupb12 As controles.Groupb
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Groupb11 As controles.Groupb
    Friend WithEvents Radio_P21_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P21_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Groupb10 As controles.Groupb
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Groupb9 As controles.Groupb
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P35_02 As controles.TransPanel
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P35_02_01 As controles.TransPanel
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P35_01_01 As controles.TransPanel
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P35_01 As controles.TransPanel
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Groupb77 As controles.Groupb
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P06_01 As controles.TransPanel
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Groupb31 As controles.Groupb
    Friend WithEvents Radio_P07_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P07_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P07_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P07_02_No As controles.control_radio_flat
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents TransPanel8 As controles.TransPanel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P07_04 As controles.TransPanel
    Friend WithEvents Radio_P07_04_Si As controles.control_radio_flat
    Friend WithEvents Radio_P07_04_No As controles.control_radio_flat
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels 09 to 16 are declared interleaved with labels 20 to 27. This field order has no
    ''' effect on layout; docking and stacking follow the order in which the controls are added to
    ''' their parent's Controls collection.
    ''' </summary>
    Friend WithEvents Panel_DB_SU_16 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SU_15 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SU_14 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SU_13 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SU_12 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SU_11 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel_DB_SU_10 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_SU_09 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ñ in this name, and in its Groupb counterpart, is a valid Unicode letter in a VB
    ''' identifier. The source must be saved in an encoding that keeps the character, or the name
    ''' will no longer match the places that use it.
    ''' </summary>
    Friend WithEvents lb_escaleras_uso_general_escuelas_si_peldaños As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Gb_escaleras_uso_general_escuelas_si_peldaños As controles.Groupb
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lb_escaleras_uso_general_escalones As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lb_escaleras_uso_general_huella As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Groupb124 As controles.Groupb
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Radio_P37_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P37_02_Si As controles.control_radio_flat
    Friend WithEvents Lbl_pecha_DB_SU As System.Windows.Forms.Label
    Friend WithEvents Groupb158 As controles.Groupb
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat2 As controles.control_radio_flat
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Groupb5 As controles.Groupb
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_02 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_03 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_04 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat1 As controles.control_radio_flat
    Friend WithEvents Panel_Titulo_seccion_05 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents Groupb39 As controles.Groupb

    ''' <summary>
    ''' A Private Const is fixed at compile time and visible only inside this class. Changing the
    ''' string needs a rebuild, and the change applies to every use of RTF_P01 here at once.
    ''' </summary>
    Private Const RTF_P01 As String = "RTF_DB_SU_Info"

#Region "Declaracions"
    ''' <summary>
    ''' Public String fields start as Nothing, not as an empty string. In VB the = operator treats
    ''' Nothing and "" as equal, and Len returns 0 for both. Calling a member such as .Length or
    ''' .Trim on Nothing throws NullReferenceException.
    ''' </summary>
    Public _ruta_proxecto As String
    ''' <summary>
    ''' Like _ruta_proxecto, this is Nothing until assigned, and any caller holding the form can
    ''' overwrite it at any time.
    ''' </summary>
    Public error_txt As String

    ''' <summary>
    ''' Unlike the control fields, this one is Private and not WithEvents. No Handles clause can
    ''' bind to it, so its events can only be caught with AddHandler. It is Nothing until a viewer
    ''' instance is assigned.
    ''' </summary>
    Private form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    'conexion bases Codigo tecnico
    Public _conexionP As OleDb.OleDbConnection
    ''' <summary>
    ''' This connection, _conexionP above and _conexionG below are Public fields, so any caller can
    ''' replace or close them. Code here cannot assume that the instance or its State stays the same
    ''' between two calls. An OleDbConnection must be Open before a command runs on it, or the
    ''' command throws InvalidOperationException.
    ''' </summary>
    Public _conexionCat As OleDb.OleDbConnection
    ''' <summary>
    ''' Each of the three connections is a separate session. A transaction begun on one does not
    ''' cover commands run on another, and closing one leaves the state of the others unchanged.
    ''' </summary>
    Public _conexionG As OleDb.OleDbConnection

    ''' <summary>
    ''' Where these Double values are read from or written to text boxes, CDbl, Double.Parse and
    ''' ToString use the current culture's decimal separator. The same text can therefore give a
    ''' different value, or fail to convert, on a machine with other regional settings.
    ''' </summary>
    Private _C1 As Double
    ''' <summary>
    ''' Unlike the String fields, these Doubles start at 0, never Nothing, so a value that was never
    ''' set reads as 0 instead of failing. Dividing a nonzero value by an unset field gives
    ''' Infinity, and 0 divided by 0 gives NaN; neither case throws an exception.
    ''' </summary>
    Private _Ae As Double
    Private _Ng As Double
    Private _Ne As Double
    Private _C2 As Double
    Private _C3 As Double
    Private _C4 As Double
    Private _C5 As Double
    Private _Na As Double

    'Indica se se debe chamar a visualizar ó rematar ou cancelar


#End Region

    ''' <summary>
    ''' Components added to this container are disposed together when the container is disposed, so
    ''' none of them may be used after that.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Thread created with default settings is a foreground thread, so it keeps the process alive
    ''' until it ends, even after this form closes. The controls of this form belong to the thread
    ''' that created them, so code running on another thread must reach them through Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Private Fio As System.Threading.Thread

    Private F As controles.Form_Mensaxe_Estado

End Class
