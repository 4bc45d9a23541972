' Shows a steel grade conversion table, loaded when the form opens from an RTF file in a
' "documentacion" folder under the process's current working directory. Every language branch
' loads the same file, so the text shown does not change with the language. If the file is
' missing, the box keeps its designer content. If the file exists but fails to load, the box is
' cleared. The rich text box is disposed when the form starts closing.
Imports formulario_resx.form_resx
Imports Microsoft.VisualBasic.ControlChars
Partial Public Class form_conversion_aceiro

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub form_conversion_aceiro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cases 0, 1 and Else are identical, so adding a translated file means changing the path
        ' in one branch only.
        Select Case idiomaToInt()

            Case 0
                ' The path is built from the current working directory, not the executable's
                ' folder, so the file is only found when the process runs from the folder that
                ' holds "documentacion".
                If IO.File.Exists(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "NBE_EA_conversion_UNE_EN_10025.rtf") = True Then
                    Try
                        rtbx_conversion_aceiros.LoadFile(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "NBE_EA_conversion_UNE_EN_10025.rtf", RichTextBoxStreamType.RichText)
                    Catch ex As Exception
                        ' Clears anything a partial load may have put in the box.
                        rtbx_conversion_aceiros.Text = ""
                    End Try
                Else
                End If
            Case 1
                If IO.File.Exists(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "NBE_EA_conversion_UNE_EN_10025.rtf") = True Then
                    Try
                        rtbx_conversion_aceiros.LoadFile(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "NBE_EA_conversion_UNE_EN_10025.rtf", RichTextBoxStreamType.RichText)
                    Catch ex As Exception
                        rtbx_conversion_aceiros.Text = ""
                    End Try
                Else
                End If
            Case Else
                If IO.File.Exists(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "NBE_EA_conversion_UNE_EN_10025.rtf") = True Then
                    Try
                        rtbx_conversion_aceiros.LoadFile(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "NBE_EA_conversion_UNE_EN_10025.rtf", RichTextBoxStreamType.RichText)
                    Catch ex As Exception
                        rtbx_conversion_aceiros.Text = ""
                    End Try
                Else
                End If
        End Select
    End Sub

    Private Sub form_conversion_aceiro_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The box is disposed during Closing, so code that runs later must not touch
        ' rtbx_conversion_aceiros.
        rtbx_conversion_aceiros.Dispose()
    End Sub

End Class
