''' <summary>
''' Shows a modal frm_inicio_cat placed relative to a parent form, which from_padre must store
''' before intro_datos runs.
''' </summary>
Public Class SplashLauncher
    Dim form As Form

    Sub from_padre(ByVal formulario As Form)
        Me.form = formulario
    End Sub

    Sub intro_datos()
        Dim frm_inicio_cat As frm_inicio_cat
        Try
            frm_inicio_cat = New frm_inicio_cat
            With frm_inicio_cat
                ' A parent at (100, 50) puts the dialog at left 292, top 158.
                .Top = 108 + form.DesktopLocation.Y
                .Left = 192 + form.DesktopLocation.X
                .ShowDialog(form)
                ' ShowDialog does not dispose the dialog when it closes, so it is disposed here.
                .Dispose()
            End With

        Catch ex As Exception

        End Try
    End Sub
End Class
