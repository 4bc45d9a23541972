' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is not on this machine.
' Only the members the program calls are here (structvalida: VB6.CopyArray and VB6.FixedLengthString).
Namespace VB6

    Public Module Support

        ''' <summary>
        ''' Returns a copy of the array it is given, of the same element type and bounds.
        ''' </summary>
        Public Function CopyArray(ByVal origen As Array) As Array
            If origen Is Nothing Then Return Nothing
            Return CType(origen.Clone(), Array)
        End Function

    End Module

    ''' <summary>
    ''' A string that always holds the same number of characters: shorter values are padded with spaces, longer ones cut.
    ''' </summary>
    Public Class FixedLengthString

        Private ReadOnly lonxitude As Integer
        Private texto As String

        Public Sub New(ByVal lonxitude As Integer)
            Me.lonxitude = lonxitude
            Me.texto = New String(" "c, lonxitude)
        End Sub

        Public Property Value() As String
            Get
                Return texto
            End Get
            Set(ByVal valor As String)
                If valor Is Nothing Then valor = ""
                If valor.Length >= lonxitude Then
                    texto = valor.Substring(0, lonxitude)
                Else
                    texto = valor.PadRight(lonxitude)
                End If
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return texto
        End Function

    End Class

End Namespace
