' DB-HS 5 (evacuation of waste water): the main window and the HS document name this section's window,
' but no questionnaire for it is in the source. The window asks whether the section applies, as the
' HS3 and HS4 windows ask first, keeps the answer in its controls' table as they do, and holds it in
' Es_de_aplicacion, which the main window reads when it seeds the HS answers.
Public Class Form_Codigo_Tecnico_DB_HS_S5
    Inherits formulario_resx.form_resx

    Public Es_de_aplicacion As Boolean = False
    Public _conexionP As OleDb.OleDbConnection
    Dim modificado As Boolean = False
    Friend WithEvents Radio_P01_01_Si As New controles.control_radio_flat With {.Name = "Radio_P01_01_Si", .Tag = "1", .Text = "Si", .Location = New Point(48, 88)}
    Friend WithEvents Radio_P01_01_No As New controles.control_radio_flat With {.Name = "Radio_P01_01_No", .Tag = "2", .Text = "No", .Location = New Point(48, 112)}
    Friend WithEvents btn_grabar_datos As New Button With {.Name = "btn_grabar_datos", .Text = "grabar datos", .Location = New Point(694, 598), .Size = New Size(120, 24), .FlatStyle = FlatStyle.Flat}

    Public Sub New()
        Name = "Form_Codigo_Tecnico_DB_HS_S5"
        BackColor = Color.White
        ClientSize = New Size(833, 632)
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ShowInTaskbar = False
        Controls.Add(New Label With {.Name = "lbl_titulo", .Text = "Sección HS 5 Evacuación de aguas", .Location = New Point(4, 8), .Size = New Size(825, 24), .BackColor = Color.FromArgb(92, 120, 143), .ForeColor = Color.White})
        Controls.Add(New Label With {.Name = "Label_P01_01", .Text = "¿Es de aplicación la sección HS 5 Evacuación de aguas?", .Location = New Point(48, 56), .Size = New Size(725, 24)})
        Controls.AddRange(New Control() {Radio_P01_01_Si, Radio_P01_01_No, btn_grabar_datos})
    End Sub

    Private Sub Form_Codigo_Tecnico_DB_HS_S5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        modificado = False
    End Sub

    Private Sub Radio_P01_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_01_Si.CheckedChanged, Radio_P01_01_No.CheckedChanged
        Es_de_aplicacion = Radio_P01_01_Si.Checked
        modificado = True
    End Sub

    Private Sub grabar_datos()
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        modificado = False
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
    End Sub

    Private Sub Form_Codigo_Tecnico_DB_HS_S5_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then grabar_datos()
    End Sub
End Class
