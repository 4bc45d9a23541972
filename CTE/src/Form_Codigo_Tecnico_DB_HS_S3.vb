' Declares the controls, events, constants and shared state for one part of a partial form class
' that inherits formulario_resx.form_resx, for use by the class's other parts. Controls are
' grouped by a Pnn_mm code that runs across control kinds: radio pairs, warning and information
' controls, transparent panels, images and labels with the same code belong together.
' Panel_DB_HS3_nn fields stand for the nn section. The form talks to its host through three events
' whose delegate types are declared here. Database connections, project id and path, file and
' folder names, the local array and a viewer instance are fields that any part of the class can
' read or set.
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Funciones
Imports funciones
Imports formularios.AbrirFormularios


Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Because these fields are WithEvents, a Handles clause naming a field follows whatever
    ''' control is currently assigned to it. Assigning a new control moves the handlers to that
    ''' control, and setting the field to Nothing detaches them. Friend makes each field reachable
    ''' from anywhere in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents Lbl_P77_04 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel_indice_P77 shares the P77 code with the Lbl_P77_nn labels. Those labels run 01 to 05
    ''' and 07 to 11 with no 06, so code that builds their names from a counter must skip that
    ''' number.
    ''' </summary>
    Friend WithEvents Panel_indice_P77 As System.Windows.Forms.Panel
    Friend WithEvents TPanel_P43_01 As controles.TransPanel
    Friend WithEvents Lbl_P77_03 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_01 As System.Windows.Forms.Label
    ''' <summary>
    ''' The P43 group has three warning controls (01 to 03) matching TPanel_P43_01 to TPanel_P43_03.
    ''' It also has the radio pairs Radio_P43_01 and Radio_P43_02 with their extended sub-pairs.
    ''' </summary>
    Friend WithEvents Control_advertencia_P43_03 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P43_02 As controles.control_advertencia
    ''' <summary>
    ''' Label48, Label49, Label51 and the other LabelNNN fields carry no Pnn code, so nothing in
    ''' their names ties them to a question.
    ''' </summary>
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P43_01 As controles.control_advertencia
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each Si field has a matching No field with the same Pnn_mm part, as Radio_P43_01_Si and
    ''' Radio_P43_01_No. Rename both together so the pair stays matched by name.
    ''' </summary>
    Friend WithEvents Radio_P43_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_No As controles.control_radio_flat
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' P45 has warnings 01 and 02, transparent panels 01 to 03, radio pairs 01 to 03, a sub-pair
    ''' under Radio_P45_03_Si and the check boxes Ckb_P45_01 and Ckb_P45_02. There is no
    ''' Control_advertencia_P45_03 to pair with the third panel.
    ''' </summary>
    Friend WithEvents Control_advertencia_P45_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P45_01 As controles.control_advertencia
    Friend WithEvents TPanel_P45_01 As controles.TransPanel
    Friend WithEvents Radio_P45_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P45_01_No As controles.control_radio_flat
    ''' <summary>
    ''' P46 has warnings 01 to 03 and radio pairs 01 to 03. Its P46_02 and P46_03 pairs sit next to
    ''' the uncoded TransPanel9 and TransPanel10 rather than TPanel_P46 fields, so those panels can
    ''' only be matched to the pairs by position in the declarations.
    ''' </summary>
    Friend WithEvents Control_advertencia_P46_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P46_01 As controles.control_advertencia
    Friend WithEvents Radio_P46_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P46_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P48_01 As controles.control_advertencia
    Friend WithEvents Radio_P48_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P48_01_No As controles.control_radio_flat
    ''' <summary>
    ''' Longer names extend an existing one, as Radio_P43_01_Si_01_Si extends Radio_P43_01_Si. Each
    ''' extended name is its own field and its own control.
    ''' </summary>
    Friend WithEvents Radio_P43_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Label_P78_01 As System.Windows.Forms.Label
    ''' <summary>
    ''' Groupb_P78_01_01 extends Groupb_P78_01 by the same naming rule used for the radio sub-pairs.
    ''' Label_P78_01 and Label_P78_02 share the P78 code.
    ''' </summary>
    Friend WithEvents Groupb_P78_01 As controles.Groupb
    Friend WithEvents Groupb_P78_01_01 As controles.Groupb
    Friend WithEvents Label_P78_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_09 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_08 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P77_07 As System.Windows.Forms.Label
    ''' <summary>
    ''' The No half of this pair is declared before the Si half. Declaration order says nothing
    ''' about which answer a control holds; only the _Si or _No suffix does.
    ''' </summary>
    Friend WithEvents Radio_P01_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P01_01_Si As controles.control_radio_flat
    Friend WithEvents Groupb33 As controles.Groupb
    Friend WithEvents Groupb28 As controles.Groupb
    ''' <summary>
    ''' Image controls exist for P05, P06 and P08 here and for P07 further down. Code that gathers
    ''' them by name has to look past this block.
    ''' </summary>
    Friend WithEvents Ctrl_imagen_P08_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P06_01 As controles.Ctrl_imagen
    Friend WithEvents Ctrl_imagen_P05_01 As controles.Ctrl_imagen
    ''' <summary>
    ''' The information controls use the codes P01_01, P03_01, P25_01, P25_02, P27_01, P29_01,
    ''' P29_02, P31_01, P34_01 and P35_01 to P35_03. Of these, P01_01 and P34_01 have no RTF
    ''' constant with the same code below.
    ''' </summary>
    Friend WithEvents Control_informacion_P29_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_P35_03 As controles.Control_informacion
    Friend WithEvents Control_informacion_P35_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_P34_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P31_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P29_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P27_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P25_02 As controles.Control_informacion
    Friend WithEvents Control_informacion_P25_01 As controles.Control_informacion
    Friend WithEvents Radio_P43_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P43_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P43_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P43_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P43_03 As controles.TransPanel
    Friend WithEvents TPanel_P43_02 As controles.TransPanel
    ''' <summary>
    ''' Panel_DB_HS3_43_b is the only section panel with a letter suffix. A name built as
    ''' Panel_DB_HS3_ plus a two-digit number will not reach it.
    ''' </summary>
    Friend WithEvents Panel_DB_HS3_43_b As System.Windows.Forms.Panel
    Friend WithEvents Radio_P35_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P35_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P35_01_Si_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P35_01_Si_03_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P35_03 As controles.TransPanel
    Friend WithEvents Control_advertencia_P35_04 As controles.control_advertencia
    Friend WithEvents TPanel_P35_04 As controles.TransPanel
    ''' <summary>
    ''' TextControl_011 carries no question code.
    ''' </summary>
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Radio_P26_02_Si_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P26_02_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P26_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P26_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS3_49 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS3_48 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS3_47 As System.Windows.Forms.Panel
    Friend WithEvents Radio_P46_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P46_03_Si As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P46_03 As controles.control_advertencia
    ''' <summary>
    ''' TransPanel8, TransPanel9 and TransPanel10 are numbered panels, unlike the TPanel_Pnn_mm
    ''' fields, so no code links them to a question by name.
    ''' </summary>
    Friend WithEvents TransPanel10 As controles.TransPanel
    Friend WithEvents Radio_P46_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P46_02_Si As controles.control_radio_flat
    Friend WithEvents TransPanel9 As controles.TransPanel
    ''' <summary>
    ''' These four control types are named without the controles prefix. They resolve from the
    ''' project's own namespace or from the Imports at the top, not from controles.
    ''' </summary>
    Friend WithEvents Ctrl_locais_aberturas_ventilacion_HS3 As Control_locais_aberturas_ventilacion_HS3
    Friend WithEvents Ctrl_cond_extraccion_hib_HS3 As Control_cond_extraccion_hib_HS3
    Friend WithEvents Ctrl_cond_extraccion_mec_HS3 As Control_cond_extraccion_mec_HS3
    Friend WithEvents Ctrl_locais_ventas_portas_HS3 As Control_locais_ventas_portas_HS3
    Friend WithEvents TransPanel8 As controles.TransPanel
    Friend WithEvents Panel_DB_HS3_46 As System.Windows.Forms.Panel
    Friend WithEvents Radio_P45_03_No As controles.control_radio_flat
    Friend WithEvents Radio_P45_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P45_03_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P45_03_Si_01_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P45_03 As controles.TransPanel
    Friend WithEvents Radio_P45_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P45_02_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P45_02 As controles.TransPanel
    Friend WithEvents Control_informacion_P03_01 As controles.Control_informacion
    ''' <summary>
    ''' Ckb_P45_01, Ckb_P45_02 and Ckb_P04_01 are standard Windows Forms CheckBox controls, whose
    ''' state is the Checked property. They are not control_radio_flat like the answer pairs.
    ''' </summary>
    Friend WithEvents Ckb_P45_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Ckb_P45_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Radio_P44_05_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P44_05_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P44_05 As controles.control_advertencia
    Friend WithEvents Radio_P49_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P49_01_Si As controles.control_radio_flat
    Friend WithEvents Control_informacion_P35_01 As controles.Control_informacion
    Friend WithEvents Control_advertencia_P35_03 As controles.control_advertencia
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P14_03 As controles.control_advertencia
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    ''' <summary>
    ''' The delegate type is declared on the next line; Visual Basic allows an event to name a
    ''' delegate declared later in the class. RaiseEvent on an event with no handlers attached does
    ''' nothing and raises no error.
    ''' </summary>
    Public Event Evento_estado As Evento_estadoEventHandler
    Public Delegate Sub Evento_estadoEventHandler(ByVal menu As String)
    ''' <summary>
    ''' Handlers of Evento_HS_e_de_aplicacion receive no arguments, so they learn only that the
    ''' event was raised.
    ''' </summary>
    Public Delegate Sub Evento_HS_e_de_aplicacionEventHandler()
    ''' <summary>
    ''' num_seccion is a plain Integer with no range stated here. Handlers receive whatever number
    ''' the raising code passes and must check it themselves.
    ''' </summary>
    Public Delegate Sub Evento_ir_a_seccionEventHandler(ByVal num_seccion As Integer)
    ''' <summary>
    ''' The three buttons btn_grabar_datos, Btn_rematar and Btn_visualizar differ only in prefix
    ''' casing. Visual Basic identifiers are case-insensitive, so these names cannot be reused for
    ''' another member that differs only in case.
    ''' </summary>
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents Control_informacion_P01_01 As controles.Control_informacion
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_imagen_P07_01 As controles.Ctrl_imagen
    Public Event Evento_HS_e_de_aplicacion As Evento_HS_e_de_aplicacionEventHandler
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Groupb204 As controles.Groupb
    Friend WithEvents Groupb205 As controles.Groupb
    Friend WithEvents Groupb206 As controles.Groupb
    Friend WithEvents Groupb219 As controles.Groupb
    Friend WithEvents Groupb220 As controles.Groupb
    Friend WithEvents Groupb221 As controles.Groupb
    Friend WithEvents Groupb222 As controles.Groupb
    Friend WithEvents Groupb223 As controles.Groupb
    Friend WithEvents Groupb224 As controles.Groupb
    Friend WithEvents Groupb29 As controles.Groupb
    Friend WithEvents Groupb225 As controles.Groupb
    Friend WithEvents Groupb226 As controles.Groupb
    Friend WithEvents Groupb227 As controles.Groupb
    Friend WithEvents Groupb228 As controles.Groupb
    Friend WithEvents Groupb229 As controles.Groupb
    Friend WithEvents Groupb230 As controles.Groupb
    Friend WithEvents Groupb231 As controles.Groupb
    Friend WithEvents Groupb232 As controles.Groupb
    Friend WithEvents Groupb233 As controles.Groupb
    Friend WithEvents Groupb234 As controles.Groupb
    Friend WithEvents Groupb235 As controles.Groupb
    Friend WithEvents Label271 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicks on this Label reach code only through a Handles clause on this WithEvents field or an
    ''' AddHandler call.
    ''' </summary>
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_P77_05 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Groupb236 As controles.Groupb
    Friend WithEvents Groupb237 As controles.Groupb
    Friend WithEvents Groupb242 As controles.Groupb
    Public Event Evento_ir_a_seccion As Evento_ir_a_seccionEventHandler
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' LinkLabel raises LinkClicked as well as Click. A handler attached to the wrong event will
    ''' not run when the link text is clicked.
    ''' </summary>
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P01_01_01 As controles.TransPanel
    ''' <summary>
    ''' Radio_01_texto and Radio_01_asistencia do not follow the Pnn_mm_Si/No naming. Code that
    ''' finds answer pairs by that pattern will pass over them.
    ''' </summary>
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Panel_DB_HS3_01 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS3_00_indice As System.Windows.Forms.Panel
    Friend WithEvents Control_advertencia_P01_01 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P03_01 As controles.control_advertencia
    Friend WithEvents Panel_DB_HS3_03 As System.Windows.Forms.Panel
    Friend WithEvents Panel_DB_HS3_04 As System.Windows.Forms.Panel
    Friend WithEvents TPanel_P04_02 As controles.TransPanel
    Friend WithEvents Radio_P04_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_01_No As controles.control_radio_flat
    Friend WithEvents Ckb_P04_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Radio_P28_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P28_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P28_02_No As controles.control_radio_flat
    Friend WithEvents Btn_rematar As System.Windows.Forms.Button
    ''' <summary>
    ''' progressCaracteristicas is a controles.BarraProgreso, not a standard ProgressBar, so its
    ''' members are those of that control.
    ''' </summary>
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Radio_P28_02_Si As controles.control_radio_flat
    Friend WithEvents Btn_visualizar As System.Windows.Forms.Button
    ''' <summary>
    ''' An IContainer holds the components added to it, and disposing the container disposes each of
    ''' them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Declaracions"
    ''' <summary>
    ''' Each constant pairs a question code with a key string made of DB_HS3_ followed by the same
    ''' code. Several codes have no constant at all, for example P09, P28 and P45, so any lookup
    ''' from a code must handle the case where no key exists.
    ''' </summary>
    Private Const RTF_P03_01 = "DB_HS3_P03_01"
    Private Const RTF_P04_01 = "DB_HS3_P04_01"
    Private Const RTF_P05_01 = "DB_HS3_P05_01"
    Private Const RTF_P05_02 = "DB_HS3_P05_02"
    Private Const RTF_P05_03 = "DB_HS3_P05_03"
    Private Const RTF_P05_04 = "DB_HS3_P05_04"
    Private Const RTF_P06_01 = "DB_HS3_P06_01"
    Private Const RTF_P06_02 = "DB_HS3_P06_02"
    Private Const RTF_P06_03 = "DB_HS3_P06_03"
    Private Const RTF_P07_01 = "DB_HS3_P07_01"
    Private Const RTF_P07_02 = "DB_HS3_P07_02"
    Private Const RTF_P07_03 = "DB_HS3_P07_03"
    Private Const RTF_P07_04 = "DB_HS3_P07_04"
    Private Const RTF_P08_01 = "DB_HS3_P08_01"
    Private Const RTF_P10_01 = "DB_HS3_P10_01"
    Private Const RTF_P10_02 = "DB_HS3_P10_02"
    Private Const RTF_P11_01 = "DB_HS3_P11_01"
    Private Const RTF_P11_02 = "DB_HS3_P11_02"
    Private Const RTF_P11_03 = "DB_HS3_P11_03"
    Private Const RTF_P12_01 = "DB_HS3_P12_01"
    Private Const RTF_P12_02 = "DB_HS3_P12_02"
    Private Const RTF_P18_01 = "DB_HS3_P18_01"
    Private Const RTF_P21_01 = "DB_HS3_P21_01"
    Private Const RTF_P21_02 = "DB_HS3_P21_02"
    Private Const RTF_P22_01 = "DB_HS3_P22_01"
    Private Const RTF_P22_02 = "DB_HS3_P22_02"
    Private Const RTF_P23_01 = "DB_HS3_P23_01"
    Private Const RTF_P23_02 = "DB_HS3_P23_02"
    Private Const RTF_P23_03 = "DB_HS3_P23_03"
    Private Const RTF_P24_01 = "DB_HS3_P24_01"
    Private Const RTF_P24_02 = "DB_HS3_P24_02"
    Private Const RTF_P25_01 = "DB_HS3_P25_01"
    Private Const RTF_P25_02 = "DB_HS3_P25_02"
    Private Const RTF_P26_01 = "DB_HS3_P26_01"
    Private Const RTF_P27_01 = "DB_HS3_P27_01"
    Private Const RTF_P29_01 = "DB_HS3_P29_01"
    Private Const RTF_P29_02 = "DB_HS3_P29_02"
    Private Const RTF_P31_01 = "DB_HS3_P31_01"
    Private Const RTF_P35_01 = "DB_HS3_P35_01"
    Private Const RTF_P35_02 = "DB_HS3_P35_02"
    Private Const RTF_P35_03 = "DB_HS3_P35_03"
    Private Const RTF_P44_01 = "DB_HS3_P44_01"
    ''' <summary>
    ''' RTF_P49_01 breaks the pattern: its value is DB_HS3_apendice_A, not DB_HS3_P49_01. A key
    ''' built from the code alone would not match it.
    ''' </summary>
    Private Const RTF_P49_01 = "DB_HS3_apendice_A"
    ''' <summary>
    ''' The three connections are declared without New, so each is Nothing until some other code
    ''' assigns it. Being Public, they can be set from outside the form before it needs them.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection
    ''' <summary>
    ''' As an Integer field, id_proyecto starts at 0. A value of 0 cannot be told apart from a
    ''' project id that was never set.
    ''' </summary>
    Public id_proyecto As Integer       '   Variable en la que almacenamos el id del proyecto 
    ''' <summary>
    ''' The String fields _ruta_proxecto, fichero and directorio start as Nothing. Calling a member
    ''' such as Length on them throws until they are assigned; String.IsNullOrEmpty handles both
    ''' Nothing and empty text.
    ''' </summary>
    Public _ruta_proxecto As String
    Public fichero As String
    Public directorio As String
    ''' <summary>
    ''' form_visualizador is Nothing until an instance is created, so any use must create it or
    ''' check it first.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ' Por defecto visualizamos el formulario en modo editable
    ''' <summary>
    ''' Nothing until an array is assigned, and reading Length or looping with For Each over Nothing
    ''' throws NullReferenceException. An empty array is different: its Length is 0 and its UBound
    ''' is -1.
    ''' </summary>
    Private _locais() As Tipo_Item_local

    Private Fio As System.Threading.Thread
    Private F As controles.Form_Mensaxe_Estado

#End Region

End Class
