' A modal dialog that offers three ways to get an enclosure ("cerramiento") definition. The two
' link labels and the two pictures close it with option 1 or 2. Picking a name from the combo and
' accepting loads that enclosure into peche through funciones.cargar_cerramiento_CTE and sets
' option 3. On load the combo is filled from the cerramiento_cte table, using the connection
' passed to the constructor. After ShowDialog returns OK, the caller reads OpcionPeche and peche.
Imports System.ComponentModel
Imports System.Data
Imports OleDb
Imports funciones
Imports Tipos_de_datos

Public Class form_cerr_conocido

    Private _peche As Tipos_de_datos.Estructuras.peche
    ''' <summary>
    ''' Starts at -1 and changes only in the click handlers, so after Cancel it keeps whatever value
    ''' it had.
    ''' </summary>
    Private _opcion As Integer = -1
    Public sNombre As String
    ''' <summary>
    ''' When False, the combo lists only enclosures whose num_materiales is greater than zero.
    ''' </summary>
    Private incluir_cerramientos_sin_materiales As Boolean = True
    Private conexion_do_peche As OleDbConnection
    Private error_txt As String
    Private funcions As New funciones.funciones
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private funciones As New funciones.funciones
    Private _calcula_Resistencia As Boolean
    ''' <summary>
    ''' Stores the connection and flags for the Load handler, which runs later when the form is
    ''' shown. calcula_Resistencia switches the captions from U to R.
    ''' </summary>
    Sub New(ByVal conexion As OleDbConnection, ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, ByVal incluir_cerramientos_sin_materiales As Boolean, Optional ByVal calcula_Resistencia As Boolean = False)

        MyBase.New()
        conexion_do_peche = conexion
        Me.tipo_conexion = tipo_conexion
        acceso_bd.conexion = conexion_do_peche
        _calcula_Resistencia = calcula_Resistencia
        InitializeComponent()
        Me.incluir_cerramientos_sin_materiales = incluir_cerramientos_sin_materiales
    End Sub


    Public Property peche() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
            _peche = Value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(GetType(Integer), "0"), System.ComponentModel.CategoryAttribute("Appearance"), System.ComponentModel.Description("Opcion de seleccion de creación do peche")> _
    Public Property OpcionPeche() As Integer
        Get
            Return _opcion
        End Get
        Set(ByVal Value As Integer)
            _opcion = Value
        End Set
    End Property

    Private Sub LinkLabel_PecheConocido_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_PecheConocido.LinkClicked
        _opcion = 1
        ' Setting DialogResult on a modal form closes it, and the caller then reads OpcionPeche as
        ' 1.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    Private Sub LinkLabel_CalculoPeche_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_CalculoPeche.LinkClicked
        _opcion = 2
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub


    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        _opcion = 1
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        _opcion = 2
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub form_cerr_conocido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ToolTip1.SetToolTip(Me.LinkLabel_CalculoPeche, "Calcula la U de un cerramiento definiendo sus características y la de sus materiales (espesor, conductividad)")
        Me.ToolTip1.SetToolTip(Me.LinkLabel_PecheConocido, "Definimos un cerramiento proporcionándole un nombre identificativo y su valor U conocido)")
        If _calcula_Resistencia Then
            ' Replace is case-sensitive here and swaps every capital U in the caption, not only
            ' the one that names the value.
            LinkLabel_CalculoPeche.Text = Replace(LinkLabel_CalculoPeche.Text, "U", "R")
            LinkLabel_PecheConocido.Text = Replace(LinkLabel_PecheConocido.Text, "U", "R")
        End If

        Dim consulta_txt As String
        Dim datos_cerramiento_DS As DataSet
        ' Starts at 1 so that, when enclosures without materials are included, every row passes
        ' the > 0 test without reading num_materiales.
        Dim n_materiales As Integer = 1

        consulta_txt = "SELECT * FROM cerramiento_cte ORDER BY nombre"
        acceso_bd.conexion = conexion_do_peche
        datos_cerramiento_DS = acceso_bd.ejecuta_consulta(consulta_txt, error_txt)
        For n As Integer = 0 To (datos_cerramiento_DS.Tables(0).Rows.Count - 1)

            Dim nombre_cerramiento As String = datos_cerramiento_DS.Tables(0).Rows(n).Item("nombre")

            If Not incluir_cerramientos_sin_materiales Then _
            n_materiales = datos_cerramiento_DS.Tables(0).Rows(n).Item("num_materiales")
            If n_materiales > 0 Then
                ' The dropdown is widened to the widest name measured in the combo's font, so long
                ' names are not clipped. It never shrinks below its designer width.
                Dim ancho_nombre As Integer = System.Windows.Forms.TextRenderer.MeasureText(nombre_cerramiento, cmb_cerramientos.Font).Width
                If cmb_cerramientos.DropDownWidth < ancho_nombre Then
                    cmb_cerramientos.DropDownWidth = ancho_nombre
                End If
                cmb_cerramientos.Items.Add(nombre_cerramiento)
            End If
        Next

        ' Selecting the first entry lets Accept work straight away. With no rows, the combo text
        ' stays empty and Accept does nothing.
        If cmb_cerramientos.Items.Count > 0 Then _
                    cmb_cerramientos.SelectedIndex = 0

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Set before the name check, so an empty selection leaves the dialog open but with option
        ' 3 already stored.
        _opcion = 3
        Dim consulta_txt As String
        Dim datos_cerramiento_DS As DataSet
        Dim conexion_do_peche As OleDbConnection = Me.conexion_do_peche

        acceso_bd.conexion = conexion_do_peche

        ' An empty combo text means nothing is chosen, so peche is not loaded and the form stays
        ' open.
        If cmb_cerramientos.Text <> "" Then
            '*** Debe estar cargado con los valores de todos los materiales de la construccion 
            _peche = funciones.cargar_cerramiento_CTE(cmb_cerramientos.Text, conexion_do_peche)
            'Rellenar estructura del cerramiento
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' Closes the dialog without touching _opcion or _peche.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' Hides the stored-enclosure title, combo and panel, leaving only the link and picture choices
    ''' (options 1 and 2).
    ''' </summary>
    Public Sub ocultar_peches_cargados()
        lb_titulo.Visible = False
        cmb_cerramientos.Visible = False
        WinRoundPanel1.Visible = False
    End Sub
End Class
