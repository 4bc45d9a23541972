' Confirmation dialog whose message and button captions are read by cargar_texto from a
' language-specific msjs_frm_cierra_formulario.resx. Button1 ends it with DialogResult.OK, and
' Button2 closes it, which for a modal dialog yields Cancel.
Imports formulario_resx.form_resx
Public Class frm_cierra_formulario

    Public Property Color_Fuente() As Color
        Get
            Return Label1.ForeColor
        End Get
        Set(ByVal Value As Color)
            Label1.ForeColor = Value
        End Set
    End Property


#Region "Evento"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On a form shown modally, setting DialogResult closes it with that result.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

#End Region

#Region "Funciones"
    Public Overloads Sub cargar_mensaje(ByVal cod_mensaje As Integer, ByVal idioma As String, Optional ByVal tipo_mensaje As MsgBoxStyle = MsgBoxStyle.DefaultButton2, Optional ByVal add_texto As String = "")
        ' Captions use keys "0" and "1", or "0.0" and "0.1" for YesNo; any other style keeps the
        ' buttons' current captions.
        Select Case tipo_mensaje
            Case MsgBoxStyle.DefaultButton2
                Button1.Text = cargar_texto("0", dir_idiomas & idioma & "\mensajes\msjs_frm_cierra_formulario.resx")
                Button2.Text = cargar_texto("1", dir_idiomas & idioma & "\mensajes\msjs_frm_cierra_formulario.resx")
            Case MsgBoxStyle.YesNo
                Button1.Text = cargar_texto("0.0", dir_idiomas & idioma & "\mensajes\msjs_frm_cierra_formulario.resx")
                Button2.Text = cargar_texto("0.1", dir_idiomas & idioma & "\mensajes\msjs_frm_cierra_formulario.resx")
        End Select

        ' cod_mensaje becomes the key, so 3 reads key "3" from dir_idiomas & idioma &
        ' "\mensajes\...", and add_texto is appended after it.
        Label1.Text = cargar_texto("" & cod_mensaje, dir_idiomas & idioma & "\mensajes\msjs_frm_cierra_formulario.resx") & add_texto
    End Sub

#End Region

End Class
