' Collects a title for one element of a tree and can open that element's RTF document for editing.
' The caller sets id, titulo, TipoDocumento and Directorio before showing the form. On load, the
' preset title is placed in the text box, and later edits flow back into titulo. Accept closes
' with OK only when the box is not empty. The link builds a per-language file path from the
' directory, document kind and id. It seeds a missing file from a template and shows it in a modal
' viewer.
Imports Tipos_de_datos.Enumerados
Public Class Form_Libro_Edificio_Definir_Elemento_Arbol
    Inherits formulario_resx.form_resx

    Private _id As String = ""
    Private _titulo As String = ""
    Private _tipo_documento As tipo_documento_arbol
    Private _directorio As String = ""

    Public Property id() As String
        Get
            Return _id
        End Get
        Set(ByVal Value As String)
            _id = Value
        End Set
    End Property
    Public Property titulo() As String
        Get
            Return _titulo
        End Get
        Set(ByVal Value As String)
            _titulo = Value
        End Set
    End Property
    Public Property TipoDocumento() As tipo_documento_arbol
        Get
            Return _tipo_documento
        End Get
        Set(ByVal Value As tipo_documento_arbol)
            _tipo_documento = Value
        End Set
    End Property
    Public Property Directorio() As String
        Get
            Return _directorio
        End Get
        Set(ByVal Value As String)
            _directorio = Value
        End Set
    End Property
    Private Sub Form_Libro_Edificio_Definir_Elemento_Arbol_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a non-empty preset replaces the text box's designer text.
        If _titulo <> "" Then
            TextBox1.Text = _titulo
        End If
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim dForm_txt As Visualizador_RTF_XT.Form_Visualizador_RTF_TXC
        Dim sTexto As String = ""
        Dim sDirectorioElementos As String
        Dim sDirectorioBuscaFichero As String
        Dim sTipoDocumento As String
        ' The document kind becomes the file-name prefix. For example, MU with id "7" gives
        ' "MU_7.rtf".
        Select Case TipoDocumento
            Case tipo_documento_arbol.PCTE
                sTipoDocumento = "PCTE"
            Case tipo_documento_arbol.MU
                sTipoDocumento = "MU"
            Case tipo_documento_arbol.MM
                sTipoDocumento = "MM"
        End Select

        sDirectorioElementos = System.IO.Directory.GetCurrentDirectory.ToString
        ' Directorio is appended straight after the working directory with no separator added, so
        ' it must carry its own leading separator. The path then continues with the three-letter
        ' language code and a "USU" folder.
        sDirectorioBuscaFichero = sDirectorioElementos & Directorio & System.IO.Path.DirectorySeparatorChar & Get_idioma_en_tres_caracteres() & System.IO.Path.DirectorySeparatorChar & "USU" & System.IO.Path.DirectorySeparatorChar
        dForm_txt = New Visualizador_RTF_XT.Form_Visualizador_RTF_TXC
        sTexto = sDirectorioBuscaFichero & sTipoDocumento & "_" & id & ".rtf"
        If System.IO.File.Exists(sTexto) Then
            dForm_txt.Fichero = sTexto
        Else
            ' A missing element file is created as a copy of EJEMPLO.rtf from the same folder.
            ' File.Copy throws if that template is absent.
            Dim driginal As String = sDirectorioBuscaFichero + "EJEMPLO.rtf"
            System.IO.File.Copy(driginal, sDirectorioBuscaFichero & sTipoDocumento & "_" & id & ".rtf")
            dForm_txt.Fichero = sTexto
        End If
        dForm_txt.ShowDialog()
        ' ShowDialog returns only when the viewer closes, so disposing here is safe.
        dForm_txt.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Clearing the box leaves titulo at its last non-empty value. Accept still refuses an
        ' empty box.
        If TextBox1.Text <> "" Then
            _titulo = TextBox1.Text
        End If
    End Sub

    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        If TextBox1.Text = "" Then
            ' The dialog stays open so the user can type a name.
            mostrar_mensaje("nome_elemento", True)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
