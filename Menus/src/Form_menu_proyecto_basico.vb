' Part of a Windows Forms menu form built on form_resx that declares its labels, link labels, a
' public lanza_evento event, menu state fields and a database connection field. Construction runs
' InitializeComponent first, and disposal frees the components container before handing off to the
' base form.
Imports colegio = Tipos_de_datos.Enumerados.Colegios_arquitectos
Imports tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras
Partial Public Class Form_menu_proyecto_basico
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach directly to these controls' events.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_titulo_expositiva As System.Windows.Forms.Label
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_titulo_colegio As System.Windows.Forms.Label
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only this class can raise this event; subscribers must match the lanza_eventoEventHandler
    ''' signature.
    ''' </summary>
    Public Event lanza_evento As lanza_eventoEventHandler
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_titulo_justificativa As System.Windows.Forms.Label
    Friend WithEvents lbl_titulo_concello As System.Windows.Forms.Label
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public opcion As String
    Public graficos As System.Windows.Forms.PaintEventArgs
    Private iMenu As Integer
    Private lklabel_actual As System.Windows.Forms.LinkLabel
    Private error_txt As String

    ''' <summary>
    ''' The upper bound is 25, so the array has 26 slots, indices 0 through 25.
    ''' </summary>
    Public lista_links(25) As Estructuras_menus.control_desarrollo
    Public oconn_p As OleDb.OleDbConnection 'conexion a la base de datos
    ''' <summary>
    ''' Starts at the enum's zero value rather than at a named member.
    ''' </summary>
    Private _tipo_de_obra As tipo_de_obra = 0
    Private _licenza_colexio As colegio

    ''' <summary>
    ''' The WithEvents fields stay Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The components container is released only when disposing is True, but the base Dispose runs
    ''' in both cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
