' Wraps one shared OleDbConnection, supplied through conexion, so callers can open and close it,
' read query results into a DataSet, and run one or more non-query statements. Failures come back
' as text rather than exceptions: an empty string means success, and otherwise the text holds the
' message. The query and update methods open the connection only when it is Closed and leave it
' open afterwards, so cerrar_conexion must be called to release it. The batch methods run every
' non-empty statement inside one transaction.
Imports OleDb
Public Class Acceso_datos
    Private oConexion As OleDbConnection
    ''' <summary>
    ''' Must be set before any other method is called, since every method uses this connection directly.
    ''' </summary>
    Public Property conexion() As OleDbConnection
        Get
            Return oConexion
        End Get
        Set(ByVal con As OleDbConnection)
            oConexion = con
        End Set
    End Property
    ''' <summary>
    ''' Returns an empty string on success. On failure it returns a fixed message, and the
    ''' exception's own detail is dropped.
    ''' </summary>
    Public Function cerrar_conexion() As String
        Dim error_txt As String
        Try
            oConexion.Close()
            error_txt = ""
        Catch ex As Exception
            error_txt = "Error en la apertura de la BD"
        End Try
        Return error_txt
    End Function
    ''' <summary>
    ''' Opening a connection that is already open throws, and that error is reported through the
    ''' returned message.
    ''' </summary>
    Public Function abrir_conexion() As String
        Dim error_txt As String
        Try
            oConexion.Open()
            error_txt = ""
        Catch ex As Exception
            error_txt = "Error en la apertura de la BD"
        End Try
        Return error_txt

    End Function


    ''' <summary>
    ''' On success error_txt is empty and the rows are in a single DataTable named "tabla". On
    ''' failure error_txt starts with the message text and the result is Nothing, so callers must
    ''' check error_txt before using the result.
    ''' </summary>
    Public Function ejecuta_consulta_con(ByVal sql As String, ByRef error_txt As String) As DataSet
        Dim oDAadp1 As OleDbDataAdapter
        Dim dataset1 As New DataSet

        error_txt = ""
        Try
            ' Only a Closed connection is opened here. A connection in any other state is used as
            ' it is.
            If oConexion.State = ConnectionState.Closed Then oConexion.Open()
            oDAadp1 = New OleDbDataAdapter(sql, oConexion)
            'consultamos
            oDAadp1.Fill(dataset1, "tabla")
            Return dataset1
        Catch ex As Exception
            error_txt = "Error en la colsulta de la BD:" + ex.Message
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' The result comes from assigning to the function name. The affected-row count in filas is
    ''' never returned.
    ''' </summary>
    Public Function ejecuta_actualizacion_con(ByVal sql As String) As String
        Dim oDAadp1 As OleDbDataAdapter

        ejecuta_actualizacion_con = ""
        Try
            If oConexion.State = ConnectionState.Closed Then oConexion.Open()
            Dim filas As Integer
            Dim comand1 As New OleDbCommand(sql, oConexion)
            'consultamos
            filas = comand1.ExecuteNonQuery

        Catch ex As Exception
            ejecuta_actualizacion_con = "Error en la actualizacion de la BD:" + ex.Message
        End Try

    End Function


    Public Function ejecuta_multiples_actualizaciones_con(ByVal sql() As String) As String
        ejecuta_multiples_actualizaciones_con = ""

        'import La conexión ya debería estar creada
        If oConexion.State = ConnectionState.Closed Then oConexion.Open()
        ' The open and BeginTransaction calls sit outside the Try, so a failure here reaches the
        ' caller as an exception, not as returned text.
        Dim trans1 As OleDbTransaction = oConexion.BeginTransaction
        Try
            Dim comand2 As OleDbCommand
            Dim i As Integer
            For i = 0 To sql.Length - 1
                ' Empty entries are skipped. For example, {"UPDATE a…", "", "DELETE b…"} runs two
                ' statements; if the DELETE fails, the UPDATE is rolled back. An empty array
                ' commits an empty transaction and returns "".
                If sql(i) <> "" Then
                    comand2 = New OleDbCommand(sql(i), oConexion)
                    comand2.Transaction = trans1
                    comand2.ExecuteNonQuery()
                End If
            Next
            trans1.Commit()

        Catch ex As Exception
            ejecuta_multiples_actualizaciones_con = "Error en la actualización de BD:" + ex.Message
            trans1.Rollback()
        End Try


    End Function

    ''' <summary>
    ''' Same behavior as ejecuta_consulta_con.
    ''' </summary>
    Public Function ejecuta_consulta(ByVal sql As String, ByRef error_txt As String) As DataSet
        Dim oDAadp1 As OleDbDataAdapter
        Dim dataset1 As New DataSet

        error_txt = ""
        Try
            If oConexion.State = ConnectionState.Closed Then oConexion.Open()
            oDAadp1 = New OleDbDataAdapter(sql, oConexion)
            'consultamos
            oDAadp1.Fill(dataset1, "tabla")
            Return dataset1
        Catch ex As Exception
            error_txt = "Error en la colsulta de la BD:" + ex.Message
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same behavior as ejecuta_actualizacion_con.
    ''' </summary>
    Public Function ejecuta_actualizacion(ByVal sql As String) As String
        Dim oDAadp1 As OleDbDataAdapter

        ejecuta_actualizacion = ""
        Try
            If oConexion.State = ConnectionState.Closed Then oConexion.Open()
            Dim filas As Integer
            Dim comand1 As New OleDbCommand(sql, oConexion)
            'consultamos
            filas = comand1.ExecuteNonQuery

        Catch ex As Exception
            ejecuta_actualizacion = "Error en la actualizacion de la BD:" + ex.Message
        End Try

    End Function

    Public Function ejecuta_multiples_actualizaciones(ByVal sql() As String) As String
        ejecuta_multiples_actualizaciones = ""


        If oConexion.State = ConnectionState.Closed Then oConexion.Open()
        Dim trans1 As OleDbTransaction = oConexion.BeginTransaction

        Try
            Dim comand2 As OleDbCommand
            Dim i As Integer
            For i = 0 To sql.Length - 1
                If sql(i) <> "" Then
                    comand2 = New OleDbCommand(sql(i), oConexion)
                    comand2.Transaction = trans1
                    comand2.ExecuteNonQuery()
                End If
            Next
            trans1.Commit()

        Catch ex As OleDb.OleDbException
            ejecuta_multiples_actualizaciones = "Error en la actualización de BD:" + ex.Message
            trans1.Rollback()
        End Try

    End Function

End Class
