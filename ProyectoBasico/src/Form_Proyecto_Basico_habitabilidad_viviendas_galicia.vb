' Declares the fields of a partial class derived from formulario_resx.form_resx: many labels and
' panels, text boxes named tb_hab_N, two buttons, two link labels, a date picker, a progress bar,
' a rounded panel and a field of type VisualizadorRTF.visualizadorRTF. Alongside the controls it
' holds data-access state: a project id, three OleDb connections, a project path, file and
' directory strings, four DataSets, a panel index and an error text. Each control field is Friend
' WithEvents, so a method of the class can bind to its events with a Handles clause. None of these
' declarations assigns an initial value, so the public fields must be set by the form's creator
' before anything reads them. Importing Acceso_datos.Acceso_datos and funciones.funciones lets
' their shared members be called without qualification.
Imports Acceso_datos.Acceso_datos
Imports formulario_resx
Imports funciones.funciones
Imports OleDb

Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' class. With WithEvents, assigning a new Label to a field moves any Handles-bound handlers to
    ''' the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    ''' <summary>
    ''' A method marked Handles boton_visualizar.Click runs once per activation. A Button raises
    ''' Click both for a mouse click and for keyboard activation, such as Space while it has focus.
    ''' </summary>
    Friend WithEvents boton_visualizar As System.Windows.Forms.Button
    ''' <summary>
    ''' A Panel passes Visible and Enabled changes down to its children. Hiding or disabling one
    ''' panel therefore affects every label and box placed in it, with no need to touch each
    ''' control.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents boton_grabar As System.Windows.Forms.Button
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker always holds a date in Value. It has no empty state unless ShowCheckBox is
    ''' used, so an unanswered date cannot be detected from Value alone.
    ''' </summary>
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' The type is controles.PanelRedondeado rather than a System.Windows.Forms type, so its
    ''' properties and events come from that type.
    ''' </summary>
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel1 through Panel41 each have a field here with no gaps, unlike the tb_hab_N numbering. A
    ''' loop over panel numbers 1 to 41 therefore finds a declared field for every value.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' If no handler is attached, RaiseEvent on evento_estado does nothing, so the form runs
    ''' without a subscriber. Every handler has to match the evento_estadoEventHandler delegate's
    ''' signature.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tb_hab_N numbers have gaps: 3 to 7, 12 and 23 are not declared, and the highest is 98. N
    ''' is therefore not a position in a dense list, and code that walks the boxes by number has to
    ''' skip absent ones.
    ''' </summary>
    Friend WithEvents tb_hab_24 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' An empty TextBox returns "" from Text, never Nothing. A blank tb_hab box therefore yields
    ''' "", and CInt("") throws InvalidCastException, so blank input has to be tested before any
    ''' numeric conversion.
    ''' </summary>
    Friend WithEvents tb_hab_22 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_21 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_19 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_17 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_15 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_13 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declaration order has no effect on layout. Position, Parent and z-order come from the
    ''' properties and from the Controls.Add order set when the controls are initialized.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LinkLabel raises LinkClicked with LinkLabelLinkClickedEventArgs when its link area is
    ''' clicked, so a handler that reacts to the link has to name LinkClicked, not Click.
    ''' </summary>
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Enabled to False on a LinkLabel stops LinkClicked from firing and draws the link in
    ''' DisabledLinkColor.
    ''' </summary>
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tb_hab boxes are not declared in numeric order: 81 and 79 come before 98 and 90, and 1
    ''' and 2 appear much later. Any ordering taken from these declarations is not the order of N.
    ''' </summary>
    Friend WithEvents tb_hab_81 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_79 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_98 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_90 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tb_hab_91 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tb_hab_92 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tb_hab_96 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tb_hab_95 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field names are fixed at compile time. To reach a box by its number at run time, build the
    ''' name (for example "tb_hab_" &amp; 26) and look it up. Controls(name) searches only direct
    ''' children, so a box inside a panel needs Controls.Find(name, True).
    ''' </summary>
    Friend WithEvents tb_hab_26 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_20 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_18 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_16 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_14 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_71 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_75 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_77 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_63 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_65 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_68 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_69 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_70 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_53 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_55 As System.Windows.Forms.TextBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents tb_hab_56 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_57 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_58 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_59 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_61 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_62 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_47 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_35 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_36 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_41 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_25 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_33 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The lowest number declared is tb_hab_1. It and tb_hab_2, 8, 9 and 10 are grouped here, after
    ''' boxes numbered in the fifties to nineties.
    ''' </summary>
    Friend WithEvents tb_hab_1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_8 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_9 As System.Windows.Forms.TextBox
    Friend WithEvents tb_hab_10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This container starts as Nothing, so any disposal through it has to check it for Nothing
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' If no caller sets this, it stays 0. This declaration alone cannot tell an unset value from a
    ''' project numbered 0.
    ''' </summary>
    Public id_proyecto As Integer
    ''' <summary>
    ''' These are public, so code outside the form can assign them. Each is Nothing until assigned.
    ''' An OleDbCommand run on a connection that is not Open throws InvalidOperationException.
    ''' </summary>
    Public oConn_P As OleDbConnection
    ''' <summary>
    ''' oConn_G and oConn_Cat follow the same rule as oConn_P. Each of the three connections has its
    ''' own Open state, so one being open says nothing about the others. A command reads from the
    ''' database of whichever connection it is created on.
    ''' </summary>
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Concatenating with &amp; treats Nothing as "": if ruta_proyecto is unset, ruta_proyecto
    ''' &amp; "x" gives "x" without an error. IO.Path.Combine(Nothing, "x"), by contrast, throws
    ''' ArgumentNullException.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' fichero and directorio are Private, so only this class can set them. Like ruta_proyecto,
    ''' both start as Nothing.
    ''' </summary>
    Private fichero As String
    Private directorio As String
    ''' <summary>
    ''' This starts at 0, the first index of a VB array. Valid values run from 0 to paneles.Length -
    ''' 1; for example, 5 panels give 0 to 4.
    ''' </summary>
    Private panel_actual As Integer

    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string. String.IsNullOrEmpty treats both
    ''' the same way, but an Is Nothing test does not.
    ''' </summary>
    Private error_txt As String

    ''' <summary>
    ''' A DataSet holds a disconnected copy of rows. Edits made in it reach the database only when
    ''' they are written back explicitly, and all four DataSets are Nothing until assigned.
    ''' </summary>
    Private oDataset_textbox As DataSet
    ''' <summary>
    ''' The DataSet names differ only in the case of their prefix. VB identifiers are
    ''' case-insensitive, so oDataset_radio and odataset_radio name the same field, and declaring
    ''' both would be a duplicate-declaration error.
    ''' </summary>
    Private oDataset_radio As DataSet
    Private odataset_otros As DataSet
    ''' <summary>
    ''' A DataSet can hold several DataTables. Reading Tables(0) from a DataSet that has no tables
    ''' throws IndexOutOfRangeException, so a fill that returned no table has to be checked first.
    ''' </summary>
    Private odataset_general As DataSet

    ''' <summary>
    ''' At class level Dim declares a Private field, the same access as the fields around it.
    ''' </summary>
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF

End Class
