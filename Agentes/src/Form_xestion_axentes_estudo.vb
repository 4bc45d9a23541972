' Lets the user edit the agents of a study, kept in the Agentes_LOE table of the main connection,
' through an embedded Control_agentes in study mode. The caller sets the three connections, the
' project path and the version data before the form loads. The Load handler hands all of them to
' the control. Cargar_os_axentes_da_bd_na_lista fills the control from the table, and the
' control's change event marks the form as modified. When the form closes, Gardar_axentes makes
' the table match the control's list: it deletes, updates and inserts rows by their id.
Imports Acceso_datos.Acceso_datos
Imports funciones.funciones

Public Class Form_xestion_axentes_estudo

    Private _conexionPrincipal As OleDb.OleDbConnection

    Public Property ConexionPrincipal() As OleDb.OleDbConnection
        Get
            Return _conexionPrincipal
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexionPrincipal = Value
        End Set
    End Property

    Private _conexionSecundaria As OleDb.OleDbConnection

    Public Property ConexionSecundaria() As OleDb.OleDbConnection
        Get
            Return _conexionSecundaria
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexionSecundaria = Value
        End Set
    End Property

    Private _conexionCAT As OleDb.OleDbConnection

    Public Property ConexionCAT() As OleDb.OleDbConnection
        Get
            Return _conexionCAT
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexionCAT = Value
        End Set
    End Property

    ''' <summary>
    ''' These three values are not used by the form itself; they are only forwarded to the control
    ''' in the Load handler.
    ''' </summary>
    Public Ruta_proxectos As String = ""
    Public Version As String = ""
    Public Versiones_compatibles() As String = {}

    Public Sub New()
        MyBase.New()

        'Llamada exixida por el Diseñador de Windows Forms.
        InitializeComponent()
        ' Set before the language loads its caption over it.
        Me.Control_agentes1.Btn_importar.Text = "Importar agentes al estudio de la base de datos de un proyecto"

    End Sub

    ''' <summary>
    ''' Set by the control's change event and cleared after a save that returns no error.
    ''' </summary>
    Private _modificado As Boolean = False

    Public Overrides Sub recargar_formulario()

        ' Passes the language, as returned by idiomaToInt, to the embedded control.
        Me.Control_agentes1.Idioma = CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

    ''' <summary>
    ''' Works from a single snapshot of the table, read before any change. Example: table ids
    ''' {1,2,3} and a list with valid agents of ids 2, 3 and a new one. Row 1 is deleted, 2 and 3
    ''' are updated, and the new agent is inserted because its id is not in the snapshot.
    ''' </summary>
    Private Sub Gardar_axentes()
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim Axentes_a_gardar() As Clase_estructuras_axente.Estructura_axente
        Dim total_axentes As Integer
        Dim axentes As DataSet
        Dim existe_axente As Boolean
        Dim id_axente_bd As Integer
        Dim erro As String
        Dim acceso_principal As Acceso_datos.Acceso_datos

        Axentes_a_gardar = Me.Control_agentes1.Elementos
        acceso_principal = New Acceso_datos.Acceso_datos
        erro = ""

        If (Me._conexionPrincipal Is Nothing) = False Then
            acceso_principal.conexion = _conexionPrincipal

            If Not Axentes_a_gardar Is Nothing Then

                total_axentes = Axentes_a_gardar.Length

                ' An empty list, like a list that is Nothing, means the study has no agents, so
                ' the whole table is cleared.
                If total_axentes = 0 Then
                    erro = acceso_principal.ejecuta_actualizacion("DELETE * FROM Agentes_LOE")
                Else
                    axentes = acceso_principal.ejecuta_consulta("SELECT * FROM Agentes_LOE", erro)

                    If erro = "" Then

                        'Comprobamos cal dos axentes está na bd e ainda non está na lista secundaria, e se é así os borramos.
                        For j = 0 To axentes.Tables(0).Rows.Count - 1
                            id_axente_bd = obten_entero(axentes.Tables(0).Rows(j)("id"))
                            existe_axente = False

                            For k = 0 To total_axentes - 1
                                If Axentes_a_gardar(k).axente.id = id_axente_bd Then
                                    existe_axente = True
                                End If
                            Next

                            If existe_axente = False Then
                                ' Error texts from the individual deletes are joined together, so
                                ' one message at the end reports all of them.
                                erro = erro & acceso_principal.ejecuta_actualizacion("DELETE * FROM Agentes_LOE WHERE id = " & id_axente_bd)
                            End If
                        Next

                        'Actualizamos os axentes, se existe o update, se non está o insertamos
                        For i = 0 To Axentes_a_gardar.Length - 1
                            ' Entries not marked valido are neither updated nor inserted, but
                            ' their rows stay because their id was found above.
                            If Axentes_a_gardar(i).valido Then
                                existe_axente = False

                                For l = 0 To axentes.Tables(0).Rows.Count - 1
                                    id_axente_bd = obten_entero(axentes.Tables(0).Rows(l)("id"))

                                    If Axentes_a_gardar(i).axente.id = id_axente_bd Then
                                        existe_axente = True
                                    End If
                                Next

                                ' The choice between Update and Insert depends only on whether the
                                ' id is present in the snapshot read before the deletions.
                                If existe_axente Then
                                    Axentes_a_gardar(i).axente.gardar_en_bd(Me._conexionPrincipal, Agente.tipo_sentencia_sql.Update, "Agentes_LOE")
                                Else
                                    Axentes_a_gardar(i).axente.gardar_en_bd(Me._conexionPrincipal, Agente.tipo_sentencia_sql.Insert, "Agentes_LOE")
                                End If
                            End If
                        Next
                    End If

                End If
            Else
                erro = acceso_principal.ejecuta_actualizacion("DELETE * FROM Agentes_LOE")
            End If

            ' Any failure while closing the connection is ignored, so that the error collected so
            ' far can still be shown.
            Try
                acceso_principal.cerrar_conexion()
            Catch ex As Exception

            End Try
            If erro <> "" Then Idiomas.IdiomasUtilidades.mostrar_mensaxe(erro, MsgBoxStyle.Exclamation, False)
        End If

        ' When there is no main connection, erro stays empty, so the form is also marked
        ' unmodified.
        If erro = "" Then _modificado = False
    End Sub

    ''' <summary>
    ''' Unlike the import form, this one adds every row without filtering and shows no message. It
    ''' returns False when there is no connection, the query reports an error or the table is empty,
    ''' and True after all rows are added.
    ''' </summary>
    Public Function Cargar_os_axentes_da_bd_na_lista() As Boolean
        Dim Acceso_principal As Acceso_datos.Acceso_datos
        Dim Datos_axentes As System.Data.DataSet
        Dim erro As String
        Dim total_axentes As Integer
        Dim experto As Clase_estructuras_axente.Estructura_axente
        Dim i As Integer

        If (Me._conexionPrincipal Is Nothing) = False Then
            Acceso_principal = New Acceso_datos.Acceso_datos
            erro = ""
            Acceso_principal.conexion = Me._conexionPrincipal
            Datos_axentes = Acceso_principal.ejecuta_consulta("SELECT * FROM Agentes_LOE", erro)

            If erro = "" Then
                total_axentes = Datos_axentes.Tables(0).Rows.Count

                If total_axentes > 0 Then
                    'Engadimos os axentes
                    For i = 0 To total_axentes - 1
                        experto = New Clase_estructuras_axente.Estructura_axente
                        experto.axente = New Agente
                        experto.axente.cargar_dataset(Datos_axentes, 0, i)
                        experto.checkeado = False

                        Me.Control_agentes1.Engadir_elemento(experto)
                    Next
                Else
                    Acceso_principal.cerrar_conexion()
                    Return False
                End If
            Else
                Acceso_principal.cerrar_conexion()
                Return False
            End If

            Acceso_principal.cerrar_conexion()

            Return True
        Else
            Return False
        End If
    End Function

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The control must receive the connections and settings here, before it is used, which is why
    ''' the properties have to be set before the form is shown.
    ''' </summary>
    Private Sub Form_xestion_axentes_estudo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Control_agentes1.ConexionPrincipal = Me._conexionPrincipal
        Me.Control_agentes1.ConexionSecundaria = Me._conexionSecundaria
        Me.Control_agentes1.ConexionCat = Me._conexionCAT
        Me.Control_agentes1.Tipo_de_consulta = Agentes.Control_agentes.Enumerado_tipo_consulta.A_Estudo
        Me.Control_agentes1.Ruta_proxectos = Me.Ruta_proxectos
        Me.Control_agentes1.Version = Me.Version
        Me.Control_agentes1.Versiones_compatibles = Me.Versiones_compatibles
    End Sub

    ''' <summary>
    ''' Records that the user changed the list through the control.
    ''' </summary>
    Private Sub Control_agentes1_Evento_modificouse(ByVal c As Control_agentes) Handles Control_agentes1.Evento_modificouse
        Me._modificado = True
    End Sub

    ''' <summary>
    ''' Saving runs on every close, whatever the value of _modificado, and the close is never
    ''' cancelled, even if saving reports an error.
    ''' </summary>
    Private Sub Form_xestion_axentes_estudo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Gardar_axentes()
    End Sub
End Class
