''' <summary>
''' Holds one record of a code, a description and two Double values; each property reads and writes
''' its own private field as given, with no checks.
''' </summary>
Public Class ctrl_Xestion_Residuo_elemento
    ''' <summary>
    ''' Both strings stay Nothing until set, and the getters return that as is.
    ''' </summary>
    Private _codigo As String
    Private _descripcion As String
    ''' <summary>
    ''' Unset Doubles read as 0.
    ''' </summary>
    Private _t As Double
    Private _m3 As Double
    Public Property sNomeCodigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal Value As String)
            _codigo = Value
        End Set
    End Property
    Public Property sDescripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal Value As String)
            _descripcion = Value
        End Set
    End Property
    Public Property T() As Double
        Get
            Return _t
        End Get
        Set(ByVal Value As Double)
            _t = Value
        End Set
    End Property
    Public Property M3() As Double
        Get
            Return _m3
        End Get
        Set(ByVal Value As Double)
            _m3 = Value
        End Set
    End Property

End Class
