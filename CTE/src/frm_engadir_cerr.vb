''' <summary>
''' Lets the user choose an enclosure from the project database, or create one, and returns it in
''' the public peche field. Before showing the form, the caller sets oConn_p for the list and
''' oConn_G and oConn_CAT for the calculator. Load makes sure the cerramiento_CTE table exists and
''' then lists its names. Accept loads the selected enclosure and sets DialogResult to OK. The link
''' opens the thermal calculator and puts the enclosure it saves into the list.
''' </summary>
Public Class frm_engadir_cerr
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Kc is held as text and is rewritten with five decimals on each Accept click.
    ''' </summary>
    Public snombre, Kc As String

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Public error_txt As String
    'Evento que se desencadena ao cargar o formulario
    ' Todas as comprobacions para cargar o formulario
    Dim funciones As New funciones.funciones
    Public oConn_p As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_CAT As OleDb.OleDbConnection
    Public tipo_peche_creacion As Tipos_de_datos.Enumerados.DB_HE_Tipo_Peche_creacion
    Public peche As Tipos_de_datos.Estructuras.peche

    Public Sub New()
        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        AddHandler WinLinkLabel1.LinkClicked, AddressOf WinLinkLabel1_LinkClicked
    End Sub

    Private Sub frm_engadir_cerr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

      
        ' The table is created with this column set when it is missing, so the SELECT below also
        ' works on a new project.
        Call Global.funciones.funciones.compruebaExisteTabla("cerramiento_CTE", oConn_p, "(nombre text(255)NOT NULL,num_materiales int,Kc double,sRutaImaxe text NULL,he double,hi double,espesor text(50),densidad text(50),Decibelios text(50),Tipo text(50))")
        Dim ds As DataSet
        Dim sql As String
        acceso_bd.conexion = oConn_p
        sql = "Select * from cerramiento_CTE"
        ds = acceso_bd.ejecuta_consulta(sql, error_txt)
        ' The list is filled only when the query reports no error text; an empty table leaves
        ' nothing selected.
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    cmb_cerramientos.Items.Add(ds.Tables(0).Rows(i).Item("nombre"))
                Next
                cmb_cerramientos.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        Dim sql As String
        Dim ds As DataSet
        Dim oConn As OleDb.OleDbConnection = oConn_p
        acceso_bd.conexion = oConn
        ' An empty Text leaves peche unchanged and keeps the dialog open.
        If cmb_cerramientos.Text <> "" Then
            peche = Global.funciones.funciones.cargar_cerramiento_CTE(cmb_cerramientos.Text, oConn)
            DialogResult = System.Windows.Forms.DialogResult.OK
        End If
        ' This runs even when nothing is selected, so a Kc of 2 becomes "2.00000" in the current
        ' culture's number format.
        Dim sTxtK As String = FormatNumber(Kc, 5)
        Kc = sTxtK
    End Sub

    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' "Add new enclosure": the CTE calculator opens empty on the project; the enclosure it saves
    ''' is offered in the list.
    ''' </summary>
    Private Sub WinLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' The calculator opens in new mode against the project connection, starting with no
        ' enclosure loaded.
        Dim f As New Form_Calculo_Termico_Dos_Peches_CTE(oConn_G, oConn_p, oConn_CAT, Tipos_de_datos.Enumerados.tipo_conexion.Proyecto, Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
        ' The calculator receives this form's language folder and current language, so it shows
        ' the same texts.
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK AndAlso f.sNom_peche <> "" Then
            ' The name is added only if it is not already listed, and setting Text selects it for
            ' Accept.
            If Not cmb_cerramientos.Items.Contains(f.sNom_peche) Then cmb_cerramientos.Items.Add(f.sNom_peche)
            cmb_cerramientos.Text = f.sNom_peche
        End If
        ' The dialog is disposed explicitly, because a form shown with ShowDialog is not disposed
        ' when it closes.
        f.Dispose()
    End Sub

End Class
