Imports Tipos_datos.Funciones_globales
Imports Tipos_datos.Tipos

Imports Acceso_datos.Acceso_a_datos

Imports VisualizadorRTF.visualizadorRTF

Imports CTE.Form_DB_HE
Imports Libro_Edificio.Funciones_LE
Imports CTE.Funciones_CTE

Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Each WithEvents field is a property as well as a storage slot. Assigning a new control to it
    ''' detaches every Handles-clause handler from the old object and attaches it to the new one.
    ''' Swapping a control at run time keeps its handlers; setting the field to Nothing drops them.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents lb_Panel1_opcion3_07 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_05 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion3_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_03 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion3_01 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_14 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_13 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_12 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_09 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_08 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_07 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_06 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_05 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_04 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_03 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion2_01 As System.Windows.Forms.Label
    Friend WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Panel1_opcion2 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion1_14 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_13 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_12 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_11 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_10 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_9 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_8 As System.Windows.Forms.Label
    ''' <summary>
    ''' This series leaves single-digit numbers unpadded (_7, _8, _9), while the _edif series pads
    ''' them (_07, _08, _09). Both spellings are separate controls, so a name typed with the other
    ''' padding points at a different label.
    ''' </summary>
    Friend WithEvents lb_Panel1_opcion1_7 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_6 As System.Windows.Forms.Label
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents lb_Panel1_opcion1_5 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_4 As System.Windows.Forms.Label
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel1_opcion1_3 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel1_opcion1_2 As System.Windows.Forms.Label
    Friend WithEvents Panel1_opcion1 As System.Windows.Forms.Panel
    Friend WithEvents lb_Panel01_02 As System.Windows.Forms.Label
    Friend WithEvents lb_Panel01_01 As System.Windows.Forms.Label


    'Creamos los eventos para hacer saber al programa principal 
    '   que el estado de la aplicación ha sido modificado
    Public Event evento_estado As evento_estadoEventHandler
    'Creamos un indicador que nos dice si ha habido modificaciones en el formulario
    Public Event eventoControlCapitulo As eventoControlCapituloEventHandler

    ' Colores de la escala de la etiqueta energética, de verde (A) a rojo (G)
    Dim _colorA As System.Drawing.Color = System.Drawing.Color.FromArgb(0, 150, 64)
    Dim _colorB As System.Drawing.Color = System.Drawing.Color.FromArgb(80, 176, 72)
    Dim _colorC As System.Drawing.Color = System.Drawing.Color.FromArgb(191, 215, 48)
    Dim _colorD As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 242, 0)
    Dim _colorE As System.Drawing.Color = System.Drawing.Color.FromArgb(252, 185, 19)
    Dim _colorF As System.Drawing.Color = System.Drawing.Color.FromArgb(243, 112, 33)
    Dim _colorG As System.Drawing.Color = System.Drawing.Color.FromArgb(237, 28, 36)

    ''' <summary>
    ''' The three connections are Public fields with no initializer, so each is Nothing until
    ''' something assigns it. Nothing declared here opens or closes them.
    ''' </summary>
    Public _conexionP As OleDb.OleDbConnection '_conexion base de datos del proyecto
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection
    ''' <summary>
    ''' Public and unset, so it is Nothing until a caller or the form assigns it.
    ''' </summary>
    Public ruta_proyecto As String

    ''' <summary>
    ''' Friend, so code anywhere in this assembly can read or change these paths, not only this
    ''' form.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    ''' <summary>
    ''' False on creation, so the form starts as unmodified. Only an explicit assignment marks it as
    ''' changed.
    ''' </summary>
    Dim modificado As Boolean


    ''' <summary>
    ''' The form's own data access, created with it.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Nothing until created. A check for Nothing tells whether the viewer already exists before it
    ''' is reused.
    ''' </summary>
    Dim Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Starts with one slot, which Load fills with the first panel. panel_actual starts at 0,
    ''' the first valid index.
    ''' </summary>
    Dim paneles(0) As Panel
    Dim panel_actual As Integer

    'Variable plantilla del formulario desde la que viene.
    Public Plantilla As String

    ''' <summary>
    ''' Sized for the table rows that initLabelsTabla puts in them.
    ''' </summary>
    Dim lbPanel1(13) As Label
    Dim lbPanel2(13) As Label
    Dim lbPanel3(13) As Label

    ''' <summary>
    ''' These three arrays are walked together by one index, so they share one size.
    ''' </summary>
    Dim lbNombreElementos_Viv(12) As Label
    Dim checks_vivienda(12) As CheckBox
    Dim combos_vivienda(12) As controles.control_combo_flat

    Dim lbPanel4(16) As Label
    Dim lbPanel5(16) As Label
    Dim lbPanel6(16) As Label

    Dim lbNombreElementos_Edif(15) As Label
    Dim checks_edificio(15) As CheckBox
    Dim combos_edificio(15) As controles.control_combo_flat

    ''' <summary>
    ''' An Integer starts at 0, which is none of the values the comment lists. So 0 here means the
    ''' panel kind has not been set yet.
    ''' </summary>
    Dim _tipo_edif As Integer '"1"er panel con datos del edificio, "2" segundo panel con caracteristicas del edificio, "3"
    'tercer panel con datos para el guion
    Dim _num_tabla As Integer
    ''' <summary>
    ''' False until set, so the compactness path counts as off by default.
    ''' </summary>
    Dim _compacidad As Boolean
    Dim _opcion As Integer
    ''' <summary>
    ''' A String field starts as Nothing, not as a string object. Calling a method such as .Length
    ''' or .Trim on it before assignment throws, although the VB = operator still compares it
    ''' without error.
    ''' </summary>
    Dim _calificacion As String

    ''' <summary>
    ''' All project text fields start as Nothing until loaded. Concatenation with &amp; treats
    ''' Nothing as no text, but calling a method on one of them throws.
    ''' </summary>
    Dim _ProyectoNombre As String
    Dim _ProyectoDescripcion As String
    Dim _ProyectoDireccion As String
    Dim _ProyectoNumDireccion As String
    Dim _ProyectoMunicipio As String
    Dim _ProyectoProvincia As String
    Dim _ProyectoTipoEdificio As String
    Dim _ProyectoTipoAltura As String

    ''' <summary>
    ''' Nothing until assigned, as with the other String fields. Check it before calling methods on
    ''' it.
    ''' </summary>
    Dim _ZonaClimatica As String

    ''' <summary>
    ''' Spanish month names, January at index 0; a Galician window takes the Galician ones when the
    ''' signing date is picked.
    ''' </summary>
    Dim meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' With no initializer this holds Date.MinValue until assigned. A date that was never set can
    ''' be told apart by comparing with Date.MinValue, not with Nothing, because Date is a value
    ''' type.
    ''' </summary>
    Dim _fechaValidez As Date

    ''' <summary>
    ''' Like _fechaValidez, this starts at Date.MinValue and is never Nothing.
    ''' </summary>
    Dim _fechaFirma As Date


    ''' <summary>
    ''' In VB.NET a comma list with one As clause gives every name that type, so posX and posY are
    ''' both Integer and both start at 0.
    ''' </summary>
    Dim posX, posY As Integer
    Dim nomeLabel As String


    ''' <summary>
    ''' Inside this class the name Form_DB_HE means this field, not the imported type
    ''' CTE.Form_DB_HE. A plain Form_DB_HE.X therefore goes through the field, and the field is
    ''' Nothing until assigned. To reach the type itself, write the full name CTE.Form_DB_HE.
    ''' </summary>
    Private Form_DB_HE As CTE.Form_DB_HE

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
