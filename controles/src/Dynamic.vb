' Builds a Ctrl_Elem_lista_pliego_cte from a set of named settings. GetQuestion reads each
' requested property name from the info object by late-bound indexing and assigns that value to
' the new control by name, skipping any name that fails at either end. QuestionInfo can serve as
' such a source: it holds text, colours, size, position and control type, and answers the same
' names through its default Item indexer.
Imports System.Windows.Forms

Public Class Dynamic
    ''' <summary>
    ''' Returns the configured control typed as Object. A property name the control lacks, or a
    ''' value of the wrong type, is silently ignored, so a misspelled name leaves that setting at
    ''' its starting value.
    ''' </summary>
    Public Shared Function GetQuestion(ByVal info As Object, _
    ByVal properties As ArrayList) As Object
        '1) Options and initial values
        Dim o As New Ctrl_Elem_lista_pliego_cte
        ' These are starting values. A "height" entry in properties overrides the height set here
        ' because it is applied later.
        o.Height = 32
        o.Color_fondo_no_seleccionado = Drawing.Color.FromArgb(226, 236, 242)
        o.Color_fondo_seleccionado = Drawing.Color.FromArgb(226, 236, 242)
        Dim sName As String = "System.Windows.Forms, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"
        Dim value As Object
        Try
            '2) Do a loop with each property
            For Each strProperty As String In properties
                ' info is indexed late-bound. When it is a QuestionInfo, an unknown name throws
                ' ArgumentException, which becomes Nothing here so the loop moves on to the next
                ' name.
                Try
                    'Try to get property
                    value = info(strProperty)
                Catch ex As Exception 'Error, property isn't defined,
                    value = Nothing   'so we'll get the default value
                End Try
                ' Both Nothing and DBNull are skipped, so database-style null values never
                ' overwrite the starting values above.
                If Not value Is Nothing And Not value Is DBNull.Value Then
                    Try
                        'Try to use it (So, invoke a function of the object you just created)
                        CallByName(o, strProperty, CallType.Set, value)
                        'CallByName is a function that invokes a function by its name
                    Catch ex As Exception
                        'Error, we continue
                    End Try
                End If
            Next
        Catch ex As Exception
        End Try
        '3) Returns the control. It's an object, so you must convert
        'it to the desired type
        Return o
    End Function

End Class

Public Class QuestionInfo
    Private m_text As String
    Private m_foreColor As String = "Beige"
    Private m_backColor As String = "DarkBlue"
    Private m_height As Integer = 100
    Private m_control As String = "System.Windows.Forms.TextBox"
    Public m_assembly As String = "System.Windows.Forms, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"
    Private m_multiline As Boolean = True
    Private m_top As Integer = 0

    Public Property Text() As String
        Get
            Return m_text
        End Get
        Set(ByVal Value As String)
            m_text = Value
        End Set
    End Property
    Public Property [ForeColor]() As String
        Get
            Return m_foreColor
        End Get
        Set(ByVal Value As String)
            m_foreColor = Value
        End Set
    End Property
    Public Property [BackColor]() As String
        Get
            Return m_backColor
        End Get
        Set(ByVal Value As String)
            m_backColor = Value
        End Set
    End Property
    Public Property Height() As Integer
        Get
            Return m_height
        End Get
        Set(ByVal Value As Integer)
            m_height = Value
        End Set
    End Property
    Public Property Top() As Integer
        Get
            Return m_top
        End Get
        Set(ByVal Value As Integer)
            m_top = Value
        End Set
    End Property
    Public Property Control() As String
        Get
            Return m_control
        End Get
        Set(ByVal Value As String)
            m_control = Value
        End Set
    End Property
    Public Property Assembli() As String
        Get
            Return m_assembly
        End Get
        Set(ByVal Value As String)
            m_assembly = Value
        End Set
    End Property
    Public Property Multiline() As Boolean
        Get
            Return m_multiline
        End Get
        Set(ByVal Value As Boolean)
            m_multiline = Value
        End Set
    End Property
    ''' <summary>
    ''' Name matching is case-insensitive. For example, "Height" becomes "height" and returns
    ''' m_height, which is 100 unless it has been changed. "assembly" maps to the field behind the
    ''' Assembli property, and any other unrecognised name throws ArgumentException.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Dim strName As String = name.ToLower
            If strName = "text" Then Return Text
            If strName = "forecolor" Then Return [ForeColor]
            If strName = "backcolor" Then Return [BackColor]
            If strName = "height" Then Return Height
            If strName = "control" Then Return Control
            If strName = "assembly" Then Return m_assembly
            If strName = "multiline" Then Return Multiline
            If strName = "top" Then Return Top
            Throw New ArgumentException("There is no " & name & " property.")
        End Get
    End Property

End Class
