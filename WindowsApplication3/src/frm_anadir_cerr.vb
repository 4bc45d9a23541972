''' <summary>
''' Dialog that lets the user pick a closure from the cerramiento table or build one in the thermal
''' calculation form, leaving its name in snombre and its Kc value as text in Kc for the caller.
''' Load fills the combo box through the shared connection oConexion_G. The accept button looks up
''' the typed name, while the image button and the link both open the calculation form. Both paths
''' format Kc with five decimals and set DialogResult to OK when a closure was found or confirmed,
''' which closes the modal dialog.
''' </summary>
Public Class frm_anadir_cerr
    Inherits formulario_resx.form_resx
    Public snombre As String
    Public Kc As String
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Public error_txt As String
    Private funciones As New funciones.funciones

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The link label is wired here rather than through Handles so that its click reuses the
        ' image button's handler.
        AddHandler WinLinkLabel1.LinkClicked, AddressOf WinLinkLabel1_LinkClicked
    End Sub

    Private Sub frm_anadir_cerr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sentencia As String
        Dim data As DataSet
        Dim oConex As OleDb.OleDbConnection
        oConex = oConexion_G
        acceso_bd.conexion = oConex
        sentencia = "Select * from cerramiento "
        data = acceso_bd.ejecuta_consulta(sentencia, error_txt)
        ' ejecuta_consulta fills error_txt, and any non-empty text leaves the combo box empty.
        If error_txt = "" Then
            If data.Tables(0).Rows.Count > 0 Then
                For a As Integer = 0 To data.Tables(0).Rows.Count - 1
                    cmb_cerramientos.Items.Add(data.Tables(0).Rows(a).Item("nombre"))
                Next
                ' Preselecting the first row lets the accept button work without the user choosing
                ' one.
                cmb_cerramientos.SelectedIndex = 0

            End If
        End If
    End Sub
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        Dim oConex As OleDb.OleDbConnection
        oConex = oConexion_G
        acceso_bd.conexion = oConex
        Dim data As DataSet
        If cmb_cerramientos.Text <> "" Then
            Dim sentencia As String
            ' The name is trimmed and each double quote is doubled so it stays inside the quoted
            ' literal; the code adds no wildcards to the like pattern.
            sentencia = "Select nombre, Kc from cerramiento where nombre like """ & Replace(Trim(cmb_cerramientos.Text), """", """""") & """"
            data = acceso_bd.ejecuta_consulta(sentencia, error_txt)
            ' Only the first matching row is read.
            If data.Tables(0).Rows.Count > 0 Then
                snombre = funciones.FixNull(data.Tables(0).Rows(0).Item("nombre"))
                Try
                    Kc = Format(data.Tables(0).Rows(0).Item("Kc"), "##,##0.00###")
                Catch ex As Exception
                    ' If formatting throws, Kc falls back to the text "0".
                    Kc = CInt(0)
                End Try
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
            ' This runs whether or not a row matched, reformatting whatever Kc already holds.
            Dim prsn As String
            ' Kc is given with five decimals: "0,45" becomes "0,45000".
            prsn = FormatNumber(Kc, 5)
            Kc = prsn
        End If
    End Sub
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        ' DialogResult is not set here, so the caller does not receive OK.
        Me.Close()
    End Sub

    ''' <summary>
    ''' "Añadir nuevo cerramiento" opens the same thermal calculation of closures as the image button.
    ''' </summary>
    Private Sub WinLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        WinImageButton1_Click(sender, e)
    End Sub

    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinImageButton1.Click
        Dim frm_cerr As New forms_comunes.Form_Calculo_Termico_Dos_Peches(var_global.oConexion_G, var_global.oConexion_Proyecto, Tipos_de_datos.Enumerados.tipo_conexion.CONEXION_BASE, Tipos_de_datos.Enumerados.tipo_acceso.acceso_comun, False)
        frm_cerr.add_dir_idiomas(dir_idiomas)
        frm_cerr.cargar_idioma(idioma())
        Dim peche As Tipos_de_datos.Estructuras.peche
        ' Only an OK result from the calculation form copies its peche into this dialog's outputs.
        If frm_cerr.ShowDialog = Windows.Forms.DialogResult.OK Then
            peche = frm_cerr.peche

            Kc = peche.Kc
            Dim prsn As String
            ' This uses the same five-decimal formatting as the accept button, so callers get Kc
            ' in the same form from either path.
            prsn = FormatNumber(Kc, 5)
            Kc = prsn
            snombre = peche.nome
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
