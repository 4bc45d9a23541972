' User control that lists image file names and previews the selected one beside the list.
' Selecting an item loads the file at RutaDocumentos plus the item text, scales it to the picture
' box and keeps the full path in PictureBox1.Tag. The splitter handler and the picture click read
' that Tag to reload or open the file. Clicking the label removes the selected item and refreshes
' the preview.
Partial Public Class ctrl_ListaImaxen
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Folder prefix for item names; it is joined by plain concatenation, so it needs its own
    ''' trailing separator.
    ''' </summary>
    Dim _rutaDocumentos As String

    Public Property RutaDocumentos() As String
        Get
            Return _rutaDocumentos
        End Get
        Set(ByVal Value As String)
            _rutaDocumentos = Value
        End Set

    End Property

    ''' <summary>
    ''' Exposes the inner ListBox so callers can fill Items directly.
    ''' </summary>
    Public Property Lista() As ListBox
        Get
            Return Me.ListBox1
        End Get
        Set(ByVal Value As ListBox)
            Me.ListBox1 = Value

        End Set
    End Property

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        visualizaImagen()
    End Sub


    Private Sub visualizaImagen()
        Dim sImagen As String = ""
        Dim img As Image
        ' With no selection this is Nothing, which VB compares equal to "", so the Else branch
        ' clears the preview.
        sImagen = Me.ListBox1.SelectedItem
        ' Fills the area right of the splitter, leaving 8 pixels on each side.
        Me.PictureBox1.Width = Me.Panel1.Width - Me.Splitter1.Left - Me.Splitter1.Width - 16
        Me.PictureBox1.Left = Me.Splitter1.Left + Me.Splitter1.Width + 8
        If sImagen <> "" And _rutaDocumentos <> "" Then
            Dim StrRutaFich As String = Me._rutaDocumentos & sImagen
            ' Image.FromFile keeps the file locked until disposed, so only the resized copy is
            ' kept and the loaded image is disposed at once.
            img = System.Drawing.Image.FromFile(StrRutaFich)
            ' The old image is disposed only after the new one is assigned, so the box never holds
            ' a disposed image.
            Dim imgAnterior As Image = Me.PictureBox1.Image
            Me.PictureBox1.Image = redimensionar_imagen(img, Me.PictureBox1.Size, True)
            img.Dispose()
            If imgAnterior IsNot Nothing Then imgAnterior.Dispose()
            ' Tag is the shared state for the splitter and click handlers; "" means nothing shown.
            Me.PictureBox1.Tag = StrRutaFich
        Else
            Dim imgAnterior As Image = Me.PictureBox1.Image
            Me.PictureBox1.Image = Nothing
            If imgAnterior IsNot Nothing Then imgAnterior.Dispose()
            Me.PictureBox1.Tag = ""
        End If

        Me.Groupb2.Refresh()
    End Sub

    Private Sub Splitter1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter1.SplitterMoved
        Dim nDist As Integer = 16
        Me.PictureBox1.Width = Me.Panel1.Width - Me.Splitter1.Left - Me.Splitter1.Width - nDist
        ' nDist \ 2 gives the same 8-pixel margin as visualizaImagen.
        Me.PictureBox1.Left = Me.Splitter1.Left + Me.Splitter1.Width + nDist \ 2
        Me.Label1.Left = Me.Splitter1.Left + Me.Splitter1.Width + nDist \ 2
        Dim img As Image
        Dim strRuta As String = Me.PictureBox1.Tag
        If strRuta <> "" Then
            img = System.Drawing.Image.FromFile(strRuta)
            Dim imgAnterior As Image = Me.PictureBox1.Image
            ' Unlike the selection path, escalado False stretches the image to both box
            ' dimensions.
            Me.PictureBox1.Image = redimensionar_imagen(img, Me.PictureBox1.Size, False)
            img.Dispose()
            If imgAnterior IsNot Nothing Then imgAnterior.Dispose()
            Me.PictureBox1.Top = 4
        End If

    End Sub
    Public Shared Function redimensionar_imagen(ByVal imaxe As Bitmap, ByVal newsize As Size, Optional ByVal escalado As Boolean = False) As Bitmap
        Dim imagen_redimensionado As Graphics

        Dim imagenRedimensionada As Bitmap = Nothing

        ' Returns Nothing when either dimension is zero.
        If Not (imaxe.Width = 0) And (imaxe.Height > 0) Then
            Dim razon_h As Single = newsize.Width / imaxe.Width
            Dim razon_v As Single = newsize.Height / imaxe.Height
            ' Both ratios follow the height, keeping aspect: a 400x100 image in a 300x200 box
            ' gives ratio 2 and an 800x200 result, wider than the box.
            If escalado Then
                razon_v = newsize.Height / imaxe.Height
                razon_h = razon_v
            End If
            Dim imagenOrig As Bitmap = New Bitmap(imaxe)
            ' CInt rounds the scaled size to whole pixels.
            imagenRedimensionada = New Bitmap(CInt(imagenOrig.Width * razon_h), CInt(imagenOrig.Height * razon_v))
            imagen_redimensionado = Graphics.FromImage(imagenRedimensionada)
            imagen_redimensionado.DrawImage(imagenOrig, 0, 0, imagenRedimensionada.Width + 1, imagenRedimensionada.Height + 1)
            imagen_redimensionado.Dispose()
            imagenOrig.Dispose()

        End If
        Return imagenRedimensionada
    End Function

    ''' <summary>
    ''' Lays out the panel, label, picture and group box from the control's new size.
    ''' </summary>
    Private Sub ctrl_ListaImaxen_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Dim nSize As System.Drawing.Size = Me.Size
        Me.Panel1.Width = nSize.Width - 10
        Me.Panel1.Height = nSize.Height - 6
        Me.Panel1.Top = 10
        Me.Label1.Top = Me.Panel1.Height - 12
        Me.PictureBox1.Height = nSize.Height - 24
        Me.PictureBox1.Top = 4
        Me.Groupb2.Width = nSize.Width
        Me.Groupb2.Height = nSize.Height + 6
        Me.Groupb2.Top = -6
        Me.Groupb2.Left = 0
        Me.Groupb2.Refresh()
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.ListBox1.Items.Remove(Me.ListBox1.SelectedItem)
        visualizaImagen()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If Me.PictureBox1.Tag <> "" Then
            ' Opens the file with its associated application.
            System.Diagnostics.Process.Start(Me.PictureBox1.Tag)
        End If

    End Sub
End Class
