' Lists the entries of the folder in ruta_proyecto and opens a double-clicked entry through the
' shell. Load reads ruta_proyecto once, so it must be set before the form is shown. Each item's
' Tag carries the full path that the double-click handler uses.
Namespace Direccion_de_obra
    ''' <summary>
    ''' The browser of a project's associated documents (boton_navegador): the entries of the folder it
    ''' is given, each opened with the program the system has for it.
    ''' </summary>
    Public Class Form_visor
        Inherits formulario_resx.form_resx
        Public id_proyecto As Integer
        Public ruta_proyecto As String
        Public nombre_proy As String
        Friend WithEvents lista As New ListView

        Public Sub New()
            MyBase.New()
            Name = "Form_visor"
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
            ClientSize = New Size(833, 632)
            lista.Dock = DockStyle.Fill
            lista.View = View.List
            Controls.Add(lista)
        End Sub

        Private Sub Form_visor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            lista.Items.Clear()
            ' A missing or unset folder leaves the list empty instead of throwing.
            If IO.Directory.Exists(ruta_proyecto) Then
                For Each entrada As String In IO.Directory.GetFileSystemEntries(ruta_proyecto)
                    ' Add returns the new item, so only the file name is shown while its Tag keeps
                    ' the full path.
                    lista.Items.Add(IO.Path.GetFileName(entrada)).Tag = entrada
                Next
            End If
        End Sub

        Private Sub lista_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lista.DoubleClick
            If lista.SelectedItems.Count = 0 Then Exit Sub
            ' Process.Start opens the path with its associated program. Any failure shows a
            ' message instead of propagating.
            Try
                Process.Start(CStr(lista.SelectedItems(0).Tag))
            Catch ex As Exception
                mostrar_mensaje("203", True, MsgBoxStyle.Exclamation, "")
            End Try
        End Sub
    End Class
End Namespace
