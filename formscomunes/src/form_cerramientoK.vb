' Dialog that takes a name and a K value for a closure (peche) and saves it. The TextChanged
' handlers copy both fields into the shared _peche object as the user types. Accept runs only when
' both boxes have text. It then adds a creacionK column to the Cerramiento table in each
' connection given, marks the record and saves it there. The caller must assign oPeche before any
' text changes.
Imports Acceso_datos.Acceso_datos
Imports controles.Textbox_num
Imports OleDb
Imports Tipos_de_datos.Estructuras
Imports funciones.funciones

Partial Public Class form_cerramientoK
    Inherits formulario_resx.form_resx
    Private _nombre As String
    Private _K As String
    ''' <summary>
    ''' The TextChanged handlers write into this object without checking it, so oPeche must be set
    ''' first.
    ''' </summary>
    Private _peche As peche = Nothing

    Private funciones As New funciones.funciones
    Private conexionG As OleDb.OleDbConnection
    Private conexionP As OleDb.OleDbConnection
    Private conexionCat As OleDb.OleDbConnection
    ''' <summary>
    ''' Each data call overwrites this, so only the result of the last call survives.
    ''' </summary>
    Private error_txt As String = ""

    ''' <summary>
    ''' The arguments come in P-then-G order. Either connection may be Nothing, and that database is
    ''' then skipped.
    ''' </summary>
    Sub New(ByVal oConn_P As OleDbConnection, ByVal oConn_G As OleDbConnection)
        MyBase.New()
        conexionG = oConn_G
        conexionP = oConn_P
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    <System.ComponentModel.DefaultValueAttribute(GetType(Integer), ""), System.ComponentModel.DescriptionAttribute("Opcion de seleccion de creación do peche"), System.ComponentModel.CategoryAttribute("Appearance")> Public Property sNombre() As String
        Get
            Return _nombre
        End Get
        Set(ByVal Value As String)
            _nombre = Value
        End Set
    End Property

    <System.ComponentModel.DescriptionAttribute("Opcion de seleccion de creación do peche"), System.ComponentModel.DefaultValueAttribute(GetType(Integer), "0"), System.ComponentModel.CategoryAttribute("Appearance")> Public Property sK() As String
        Get
            Return _K
        End Get
        Set(ByVal Value As String)
            _K = Value
        End Set
    End Property

    Public Property oPeche() As peche
        Get
            Return _peche
        End Get
        Set(ByVal Value As peche)
            _peche = Value
        End Set
    End Property
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' An empty box gets focus and the form stays open, with nothing written to the database.
        If tbNombre.Text = "" Then
            tbNombre.Focus()
        Else
            If tbK.Text = "" Then
                tbK.Focus()
            Else
                ' Runs before the save so the column is added before the record is written.
                comprueba_tabla()
                garda_peche()
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub tbNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNombre.TextChanged
        sNombre = tbNombre.Text
        _peche.nome = sNombre
    End Sub

    Private Sub tbK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbK.TextChanged
        If tbK.Text <> "" Then
            sK = tbK.Text
            _peche.Kc = obten_doble(sK)
        Else
            ' An emptied box sets sK to "0" through String conversion, so Kc becomes 0 rather than
            ' keeping its old value.
            sK = 0
            _peche.Kc = obten_doble(sK)
        End If
    End Sub

    Private Sub comprueba_tabla()
        Dim acceso As New Acceso_datos.Acceso_datos
        If Not conexionG Is Nothing Then
            acceso.conexion = conexionG
            ' Runs on every Accept. The result goes into error_txt and is not checked, so the save
            ' continues either way.
            error_txt = acceso.ejecuta_actualizacion("alter table Cerramiento add column creacionK integer")
        End If
        If Not conexionP Is Nothing Then
            acceso.conexion = conexionP
            error_txt = acceso.ejecuta_actualizacion("alter table Cerramiento add column creacionK integer")
        End If
    End Sub

    ''' <summary>
    ''' Saves the closure, with no layers and marked as made from its K, in each database given.
    ''' </summary>
    Private Sub garda_peche()
        _peche.creado = 1
        If Not conexionG Is Nothing Then error_txt = guardar_cerramiento(_peche, conexionG, False)
        ' With both connections set, the same record is saved to G and then to P, and error_txt
        ' keeps only P's result.
        If Not conexionP Is Nothing Then error_txt = guardar_cerramiento(_peche, conexionP, False)
    End Sub

End Class
