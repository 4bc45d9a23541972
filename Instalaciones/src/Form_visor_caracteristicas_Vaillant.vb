' Shows an image file in PictureBox1 and resizes the box to match the image. Setting rutaImagen
' stores the path and loads it at once through CargaImaxe. The resize handler keeps
' pnl_caracteristicas sized to the form.
Imports System.IO

Public Class Form_visor_caracteristicas_Vaillant
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Private _rutaImaxe As String

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Each assignment reloads the image; a path to a file that does not exist leaves the current
    ''' image on screen.
    ''' </summary>
    Public Property rutaImagen() As String
        Get
            Return (_rutaImaxe)
        End Get
        Set(ByVal Value As String)
            _rutaImaxe = Value
            CargaImaxe()
        End Set
    End Property

    Private Sub CargaImaxe()

        If System.IO.File.Exists(_rutaImaxe) Then
            Dim imaxen As Image = Image.FromFile(_rutaImaxe)
            With Me.PictureBox1
                Try

                    ' The old image is disposed only after the new one is assigned, so the box
                    ' never holds a disposed image.
                    Dim anterior As Image = .Image
                    .Image = imaxen
                    If anterior IsNot Nothing Then anterior.Dispose()
                    .Height = imaxen.Height
                    .Width = imaxen.Width

                Catch ex As Exception
                    .Image = Nothing
                End Try
            End With

        End If
    End Sub

    Private Sub Form_visor_caracteristicas_Vaillant_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The panel keeps fixed margins; for example, a 400x300 form gives a 388x220 panel.
        Me.pnl_caracteristicas.Width = Me.Width - 12
        Me.pnl_caracteristicas.Height = Me.Height - 80
    End Sub

End Class
