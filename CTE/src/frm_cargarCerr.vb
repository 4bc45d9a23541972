''' <summary>
''' Lets the user pick one stored enclosure by name and hands back its loaded structure through the
''' peche property. The constructor stores the connection and the filter flag. Load fills the combo
''' box from the cerramiento_cte table, sorted by name, and widens the drop-down to fit the longest
''' name. Accept loads the chosen enclosure over the same connection and then closes it. Cancel only
''' closes the connection and the form.
''' </summary>
Public Class frm_cargarCerr
    Inherits formulario_resx.form_resx

    Public sNombre As String
    ''' <summary>
    ''' When False, Load lists only rows whose num_materiales is above zero; the default True lists
    ''' every row.
    ''' </summary>
    Private incluir_cerramientos_sin_materiales As Boolean = True
    Private conexion_do_peche As OleDb.OleDbConnection
    Private error_txt As String
    Private funcions As New funciones.funciones
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Public Property peche() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
            _peche = Value
        End Set
    End Property
    Private _peche As Tipos_de_datos.Estructuras.peche

    ''' <summary>
    ''' The connection is handed to acceso_bd before InitializeComponent, so Load can query as soon
    ''' as the form is shown.
    ''' </summary>
    Public Sub New(ByVal conexion As OleDb.OleDbConnection, ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, ByVal incluir_cerramientos_sin_materiales As Boolean)
        conexion_do_peche = conexion
        Me.tipo_conexion = tipo_conexion
        acceso_bd.conexion = conexion_do_peche
        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        Me.incluir_cerramientos_sin_materiales = incluir_cerramientos_sin_materiales
        ' Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub frm_cargarCerr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sql As String
        Dim ds As DataSet
        Dim sTexto As String
        Dim i As Integer
        ' Starting at 1 lets every row pass the contador > 0 test when the flag is True; otherwise
        ' each row overwrites it with its num_materiales.
        Dim contador As Integer = 1
        sql = "SELECT * FROM cerramiento_cte order by nombre"
        Select Case tipo_conexion
            Case Tipos_de_datos.Enumerados.tipo_conexion.Conex_Access
                ' Only these two connection types add a suffix to the title; any other type leaves
                ' it unchanged.
                Me.Text &= " " & mostrar_mensaje(142)
            Case Tipos_de_datos.Enumerados.tipo_conexion.Conex_Bd_peche
                Me.Text &= " " & mostrar_mensaje(143)
        End Select

        acceso_bd.conexion = Me.conexion_do_peche
        ds = acceso_bd.ejecuta_consulta(sql, error_txt)

        For i = 0 To ds.Tables(0).Rows.Count - 1
            sTexto = ds.Tables(0).Rows(i).Item("nombre")
            If Not incluir_cerramientos_sin_materiales Then
                contador = ds.Tables(0).Rows(i).Item("num_materiales")
            End If
            If contador > 0 Then
                ' The drop-down width only grows, so names measuring 120 and 180 pixels give 180
                ' whatever their order.
                If Me.cmb_cerramientos.DropDownWidth < Windows.Forms.TextRenderer.MeasureText(sTexto, Me.cmb_cerramientos.Font).Width Then
                    Me.cmb_cerramientos.DropDownWidth = Windows.Forms.TextRenderer.MeasureText(sTexto, Me.cmb_cerramientos.Font).Width
                End If
                Me.cmb_cerramientos.Items.Add(sTexto)
            End If
        Next
        ' Selecting the first item fills the Text that Accept checks; an empty list leaves it
        ' blank.
        If Me.cmb_cerramientos.Items.Count > 0 Then
            Me.cmb_cerramientos.SelectedIndex = 0
        End If
    End Sub
    Private Sub Btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click
        ' With nothing chosen the click does nothing and the dialog stays open.
        If Me.cmb_cerramientos.Text <> "" Then
            _peche = funciones.funciones.cargar_cerramiento_CTE(Me.cmb_cerramientos.Text, conexion_do_peche)
            ' The connection is closed only after cargar_cerramiento_CTE has used it.
            acceso_bd.cerrar_conexion()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
        ' Cancel closes the same connection without setting peche, so the caller keeps whatever
        ' value it held.
        acceso_bd.cerrar_conexion()
        Me.Close()
    End Sub
End Class
