' Lets the user pick one enclosure from the cerramiento table over a connection supplied by the
' caller, then loads its full structure. The constructor stores the connection and its kind. The
' Load handler fills the combo box with names and tags the title as central or local. Accept loads
' the chosen name into the peche property and returns OK, so the caller reads peche only after an
' OK result. Both Accept and Cancel call cerrar_conexion on the data-access object that shares the
' caller's connection.
Imports Idiomas.Mensajes
Imports Idiomas.IdiomasUtilidades
Imports Acceso_datos
Imports System.Data
Imports OleDb

''' <summary>
''' Permite seleccionar un cerramiento de los que están en la BBDD
''' </summary>
''' <remarks></remarks>
Public Class frm_cargarCerr
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Recibe el nombre del cerramiento cargado
    ''' </summary>
    ''' <remarks></remarks>
    Public sNombre As String
    ''' <summary>
    ''' When False, enclosures whose num_materiales column is zero or less are left out of the list.
    ''' </summary>
    Private incluir_cerramientos_sin_materiales As Boolean = True
    ''' <summary>
    ''' Conteine la conexión a la BBDD
    ''' </summary>
    ''' <remarks></remarks>
    Private conexion_do_peche As OleDbConnection
    Private error_txt As String
    Private funcions As New funciones.funciones
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Contiene la estructura de datos del cerramiento a cargar
    ''' </summary>
    ''' <remarks></remarks>
    Private _peche As Tipos_de_datos.Estructuras.peche
    Public Property peche() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
            _peche = Value
        End Set
    End Property
    ''' <summary>
    ''' Constructor de la clase
    ''' </summary>
    ''' <param name="conexion">Conexión a la BBDD</param>
    ''' <param name="tipo_conexion">Tipo de conexión (central o local)</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal conexion As OleDbConnection, _
                   ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, _
                   ByVal incluir_cerramientos_sin_materiales As Boolean)


        conexion_do_peche = conexion
        Me.tipo_conexion = tipo_conexion
        ' The data-access object works on the caller's connection object itself; Load assigns it
        ' again before querying.
        acceso_bd.conexion = conexion_do_peche
        InitializeComponent()
        Me.incluir_cerramientos_sin_materiales = incluir_cerramientos_sin_materiales
    End Sub

    Private Sub frm_cargarCerr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ds As DataSet
        Dim sSQL As String
        Dim nombre_cerramiento As String
        ' Starts at 1 so that, when enclosures without materials are included, every row passes
        ' the greater-than-zero test below; otherwise it is overwritten from each row.
        Dim num_materiales As Integer = 1

        sSQL = "SELECT * FROM cerramiento"

        '' Escribimos en el formulario a donde estamos conectados

        Select Case tipo_conexion
            Case Tipos_de_datos.Enumerados.tipo_conexion.central
                Me.Text &= " " & mostrar_mensaje(142, False)
            Case Tipos_de_datos.Enumerados.tipo_conexion.local
                Me.Text &= " " & mostrar_mensaje(143, False)
        End Select

        acceso_bd.conexion = conexion_do_peche

        ds = acceso_bd.ejecuta_consulta(sSQL, error_txt)
        Dim i As Integer

        For i = 0 To ds.Tables(0).Rows.Count - 1
            '' Compruebo si tiene materiales el cerramiento
            nombre_cerramiento = ds.Tables(0).Rows(i).Item("nombre")
            If Not incluir_cerramientos_sin_materiales Then
                num_materiales = ds.Tables(0).Rows(i).Item("num_materiales")
            End If
            If num_materiales > 0 Then
                ' Widens the drop-down to the widest name in the combo's font: a name measuring
                ' 260 pixels against a 200-pixel drop-down raises it to 260.
                If Me.cmb_cerramientos.DropDownWidth < System.Windows.Forms.TextRenderer.MeasureText(nombre_cerramiento, Me.cmb_cerramientos.Font).Width Then
                    Me.cmb_cerramientos.DropDownWidth = System.Windows.Forms.TextRenderer.MeasureText(nombre_cerramiento, Me.cmb_cerramientos.Font).Width
                End If
                Me.cmb_cerramientos.Items.Add(nombre_cerramiento)
            End If

        Next
        ' Preselecting the first name lets Accept work without a choice; with no rows the text
        ' stays empty and Accept does nothing.
        If cmb_cerramientos.Items.Count > 0 Then
            cmb_cerramientos.SelectedIndex = 0
        End If

    End Sub

    Private Sub Btn_Aceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click

        If Not cmb_cerramientos.Text = "" Then
            _peche = funciones.funciones.cargar_cerramiento(cmb_cerramientos.Text, conexion_do_peche)
            acceso_bd.cerrar_conexion()
            ' Setting DialogResult on a modal form closes it; an empty combo text skips all of
            ' this and leaves the dialog open.
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub Btn_Cancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
        acceso_bd.cerrar_conexion()
        Me.Close()

    End Sub

End Class
