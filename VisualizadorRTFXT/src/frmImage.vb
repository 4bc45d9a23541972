' Lets the user edit one image's layout and export settings in a dialog and write them back to
' that image. The caller must set tx and Image before showing the form. The Load handler copies
' the image's values into the controls. OK checks the inputs, writes them to the image and closes;
' Cancel closes without writing anything. The image keeps its text distances in twips, while the
' dialog shows them in millimeters, and the two helper functions convert between the two with the
' same factor.
Imports TXTextControl

Public Class frmImage
    Inherits System.Windows.Forms.Form

    Public tx As TXTextControl.TextControl
    Public Image As TXTextControl.Image
    ''' <summary>
    ''' A twip is 1/1440 inch, so one millimeter is 1440 / 25.4, about 56.69 twips, rounded here to
    ''' 56.7.
    ''' </summary>
    Const TwipsInOneMillimeter As Double = 56.7

    Private Sub frmImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' An image placed as a character flows with the text, so it has no surrounding text
        ' distances; its fields are disabled and left blank, and OK also skips them.
        If CType(Image, ImageFrame).InsertionMode = ImageInsertionMode.AsCharacter Then
            Me.txtLeftBorder.Enabled = False
            Me.txtTopBorder.Enabled = False
            Me.txtRightBorder.Enabled = False
            Me.txtBottomBorder.Enabled = False
            Me.lblLeftBorder.Enabled = False
            Me.lblTopBorder.Enabled = False
            Me.lblRightBorder.Enabled = False
            Me.lblBottomBorder.Enabled = False
        Else
            ' TextDistances indices 0 to 3 are read as left, top, right and bottom, the same order
            ' OK writes them back in.
            Me.txtLeftBorder.Text = TwipsToMillimetersString(CType(CType(Image, ImageFrame).TextDistances.GetValue(0), Double))
            Me.txtTopBorder.Text = TwipsToMillimetersString(CType(CType(Image, ImageFrame).TextDistances.GetValue(1), Double))
            Me.txtRightBorder.Text = TwipsToMillimetersString(CType(CType(Image, ImageFrame).TextDistances.GetValue(2), Double))
            Me.txtBottomBorder.Text = TwipsToMillimetersString(CType(CType(Image, ImageFrame).TextDistances.GetValue(3), Double))
        End If

        Me.optSaveToFile.Checked = (Image.SaveMode = ImageSaveMode.SaveAsFileReference)
        Me.optEmbed.Checked = Not Me.optSaveToFile.Checked

        Dim exportFilters As String = tx.Images.ExportFilters
        Dim exportFilter() As String
        Dim Delimeter() As Char = New Char(0) {"|"c}

        Me.cboFileFormats.Items.Clear()
        ' The filter string alternates descriptions and patterns, separated by "|". Each pass
        ' keeps only the first part and continues with the third. For example, "A|*.a|B|*.b" adds
        ' "A", leaves "B|*.b", adds "B", and then stops.
        While exportFilters.Length > 0
            exportFilter = exportFilters.Split(Delimeter, 3)
            Me.cboFileFormats.Items.Add(exportFilter(0))
            If exportFilter.GetUpperBound(0) = 2 Then
                exportFilters = exportFilter(2)
            Else
                exportFilters = ""
            End If
        End While

        ' ExportFilterIndex counts from one, and zero leaves the combo box unselected; OK adds the
        ' one back, so no selection (-1) stores 0.
        If Image.ExportFilterIndex > 0 Then
            Me.cboFileFormats.SelectedIndex = Image.ExportFilterIndex - 1
        End If

        If Image.ExportMaxResolution > 0 Then
            Me.txtMaxResolution.Text = Image.ExportMaxResolution.ToString
        End If

        ' A resolution of zero means the default is used, which decides which radio button starts
        ' checked.
        Me.radioImageResolutionDefault.Checked = (Image.ExportMaxResolution = 0)
        Me.radioImageResolutionChangeTo.Checked = Not Me.radioImageResolutionDefault.Checked

        If Image.ExportCompressionQuality > 0 Then
            Me.updnJPEGCompressionQuality.Value = Image.ExportCompressionQuality
        End If

        Me.radioJPEGCompressionDefault.Checked = (Image.ExportCompressionQuality = 0)
        Me.radioJPEGCompressionChangeTo.Checked = Not Me.radioJPEGCompressionDefault.Checked

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Dim parsedDistance As Double
        Dim parsedResolution As Short
        ' If any distance fails to parse while the image is not inline, or if a custom resolution
        ' is not a valid Short, the click returns quietly and the dialog stays open.
        If (CType(Image, ImageFrame).InsertionMode <> ImageInsertionMode.AsCharacter AndAlso _
            Not (Double.TryParse(Me.txtLeftBorder.Text, parsedDistance) AndAlso _
                 Double.TryParse(Me.txtTopBorder.Text, parsedDistance) AndAlso _
                 Double.TryParse(Me.txtRightBorder.Text, parsedDistance) AndAlso _
                 Double.TryParse(Me.txtBottomBorder.Text, parsedDistance))) OrElse _
           (Me.radioImageResolutionChangeTo.Checked AndAlso _
            Not Short.TryParse(Me.txtMaxResolution.Text, parsedResolution)) Then
            Exit Sub
        End If

        If CType(Image, ImageFrame).InsertionMode <> ImageInsertionMode.AsCharacter Then
            ' Each millimeter text becomes whole twips; for example, "10" becomes 567.
            CType(Image, ImageFrame).TextDistances = _
            New Integer() {CType(Me.MillimetersStringToTwips(Me.txtLeftBorder.Text), Integer), _
                           CType(Me.MillimetersStringToTwips(Me.txtTopBorder.Text), Integer), _
                           CType(Me.MillimetersStringToTwips(Me.txtRightBorder.Text), Integer), _
                           CType(Me.MillimetersStringToTwips(Me.txtBottomBorder.Text), Integer)}

        End If

        If Me.optSaveToFile.Checked Then
            Image.SaveMode = ImageSaveMode.SaveAsFileReference
        Else
            Image.SaveMode = ImageSaveMode.SaveAsData
        End If

        If Me.radioImageResolutionChangeTo.Checked Then
            Image.ExportMaxResolution() = Short.Parse(Me.txtMaxResolution.Text)
        Else
            Image.ExportMaxResolution = 0
        End If

        If Me.radioJPEGCompressionChangeTo.Checked Then
            Image.ExportCompressionQuality() = CType(Me.updnJPEGCompressionQuality.Value, Integer)
        Else
            Image.ExportCompressionQuality() = 0
        End If

        Image.ExportFilterIndex() = Me.cboFileFormats.SelectedIndex + 1

        Me.Close()

    End Sub

    Private Function TwipsToMillimetersString(ByVal TwipsValue As Double) As String
        ' Conversion for display; for example, 567 twips becomes "10".
        Return CType(TwipsValue / TwipsInOneMillimeter, String)
    End Function

    Private Function MillimetersStringToTwips(ByVal MillimetersValue As String) As Integer
        ' The cast to Integer rounds to the nearest whole number; for example, "1.5" gives 85.05,
        ' which becomes 85.
        Return CType(CType(MillimetersValue, Double) * TwipsInOneMillimeter, Integer)
    End Function

    Private Sub txtMaxResolution_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxResolution.TextChanged
        ' Typing a value selects the custom-resolution option, so OK applies what was typed.
        Me.radioImageResolutionChangeTo.Checked = True
    End Sub

    Private Sub updnJPEGCompressionQuality_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles updnJPEGCompressionQuality.KeyPress
        ' Only key presses select the custom-quality option; changing the value with the arrows
        ' does not.
        Me.radioJPEGCompressionChangeTo.Checked = True
    End Sub

End Class
