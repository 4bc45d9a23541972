' Declares the controls, the event and the working state of a Windows Forms form derived from
' formulario_resx.form_resx: many labels, two link labels, numbered text boxes, a
' controles.BarraProgreso, three OleDb connections, path strings, an error text, a panel index, an
' array of percentage values and two Double fields. No field has an initializer, so every String,
' connection, array and control starts as Nothing, and every Integer and Double starts at zero,
' until some code assigns it.
Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' In Visual Basic a WithEvents field is a property, so assigning a different control unhooks
    ''' any Handles-bound handlers from the old one and attaches them to the new one; assigning
    ''' Nothing leaves those handlers with no source.
    ''' </summary>
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two are LinkLabel, not Label, so clicks reach code through their LinkClicked event
    ''' rather than through Click alone.
    ''' </summary>
    Friend WithEvents LinkLabelAnt As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSig As System.Windows.Forms.LinkLabel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbers in the text box names are neither contiguous nor in declaration order, and
    ''' declaration order has no effect at runtime: focus order comes from each control's TabIndex,
    ''' not from where the field is declared.
    ''' </summary>
    Friend WithEvents tb23 As System.Windows.Forms.TextBox
    Friend WithEvents tb57 As System.Windows.Forms.TextBox
    Friend WithEvents tb16 As System.Windows.Forms.TextBox
    Friend WithEvents tb10 As System.Windows.Forms.TextBox
    Friend WithEvents tb2 As System.Windows.Forms.TextBox
    Friend WithEvents tb18 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents tb9 As System.Windows.Forms.TextBox
    Friend WithEvents tb56 As System.Windows.Forms.TextBox
    Friend WithEvents tb11 As System.Windows.Forms.TextBox
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents tb19 As System.Windows.Forms.TextBox
    Friend WithEvents tb7 As System.Windows.Forms.TextBox
    Friend WithEvents tb12 As System.Windows.Forms.TextBox
    Friend WithEvents tb61 As System.Windows.Forms.TextBox
    Friend WithEvents tb20 As System.Windows.Forms.TextBox
    Friend WithEvents tb8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The delegate type evento_estadoEventHandler fixes the handler signature; in Visual Basic,
    ''' RaiseEvent with no subscribers does nothing and throws no exception.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents tb51 As System.Windows.Forms.TextBox
    Friend WithEvents tb60 As System.Windows.Forms.TextBox
    Friend WithEvents tb13 As System.Windows.Forms.TextBox
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents tb5 As System.Windows.Forms.TextBox
    Friend WithEvents tb21 As System.Windows.Forms.TextBox
    Friend WithEvents tb52 As System.Windows.Forms.TextBox
    Friend WithEvents tb17 As System.Windows.Forms.TextBox
    Friend WithEvents tb14 As System.Windows.Forms.TextBox
    Friend WithEvents tb6 As System.Windows.Forms.TextBox
    Friend WithEvents tb53 As System.Windows.Forms.TextBox
    Friend WithEvents tb59 As System.Windows.Forms.TextBox
    Friend WithEvents tb22 As System.Windows.Forms.TextBox
    Friend WithEvents tb3 As System.Windows.Forms.TextBox
    Friend WithEvents tb15 As System.Windows.Forms.TextBox
    Friend WithEvents tb54 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb58 As System.Windows.Forms.TextBox
    Friend WithEvents tb4 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents tb55 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This stays Nothing until it is assigned, so any disposal of it has to check for Nothing
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The default Nothing counts as an empty string in Visual Basic comparisons and &amp;
    ''' concatenation, but calling a String method on it throws NullReferenceException.
    ''' </summary>
    Private error_txt As String
    ''' <summary>
    ''' Starts at zero, so zero is the panel index in effect before any assignment.
    ''' </summary>
    Private panel_actual As Integer

    ''' <summary>
    ''' The array reference is Nothing until an array is assigned; indexing it or reading Length
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private arrayValoresPorcentajes As Double()
    ''' <summary>
    ''' These public path strings can be set from outside the form; each one is Nothing until it is
    ''' assigned.
    ''' </summary>
    Public fichero As String
    Public directorio As String
    ''' <summary>
    ''' Being public, these connections can be assigned or replaced by other code; an
    ''' OleDbConnection must be open before commands can run on it.
    ''' </summary>
    Public conexion_p As OleDb.OleDbConnection
    Public conexion_g As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public ruta_proyecto As String
    ''' <summary>
    ''' Both Doubles start at 0.0; dividing by either one while it is still zero gives Infinity or
    ''' NaN rather than throwing an exception.
    ''' </summary>
    Private _pem As Double
    Private _porcentaxeRestante As Double

End Class
