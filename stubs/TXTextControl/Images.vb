' Stand-in for the TX Text Control editor's image classes (namespace TXTextControl), which can't be had here: only the
' members the program calls, written from its callers (the image attributes dialog of VisualizadorRTFXT).

Public Enum ImageInsertionMode
    AsCharacter
End Enum

Public Enum ImageSaveMode
    SaveAsData
    SaveAsFileReference
End Enum

''' <summary>A frame placed in the text: how it is inserted and its distances to the text (left, top, right, bottom, in twips).</summary>
Public Class ImageFrame
    Public Property InsertionMode As ImageInsertionMode = ImageInsertionMode.AsCharacter
    Public Property TextDistances As Integer() = New Integer() {0, 0, 0, 0}
End Class

''' <summary>An image in the text and how it is saved with the document.</summary>
Public Class Image
    Inherits ImageFrame

    Public Property SaveMode As ImageSaveMode = ImageSaveMode.SaveAsData
    ''' <summary>Index (from 1) in ImageCollection.ExportFilters; 0 is none.</summary>
    Public Property ExportFilterIndex As Integer
    ''' <summary>0 is the image's own resolution.</summary>
    Public Property ExportMaxResolution As Integer
    ''' <summary>0 is the default quality.</summary>
    Public Property ExportCompressionQuality As Integer
End Class

''' <summary>The document's images.</summary>
Public Class ImageCollection
    ''' <summary>The formats images can be saved in, as a file dialog's filter: "description|pattern|description|pattern...".</summary>
    Public ReadOnly Property ExportFilters() As String
        Get
            Dim filtros As New List(Of String)
            For Each codificador As System.Drawing.Imaging.ImageCodecInfo In System.Drawing.Imaging.ImageCodecInfo.GetImageEncoders()
                filtros.Add(codificador.FormatDescription & "|" & codificador.FilenameExtension)
            Next
            Return String.Join("|", filtros.ToArray())
        End Get
    End Property
End Class
