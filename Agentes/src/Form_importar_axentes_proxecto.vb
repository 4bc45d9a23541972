' Offers the agents stored in the Agentes_LOE table of the main connection as candidates for
' import, and returns the ones the user ticks. The caller sets ConexionPrincipal and may fill
' Agentes_de_entrada with the agents it already has. It then calls
' Cargar_os_axentes_da_bd_na_lista, which adds to Control_agentes_importar1 only the rows that
' differ from every incoming agent. On Aceptar, the ticked entries are copied into the array
' exposed by Agentes_resultado, and the dialog closes with OK.
Imports Acceso_datos.Acceso_datos
Imports Idiomas.IdiomasUtilidades

Public Class Form_importar_axentes_proxecto

    Private _conexionPrincipal As OleDb.OleDbConnection

    Public Property ConexionPrincipal() As OleDb.OleDbConnection
        Get
            Return _conexionPrincipal
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexionPrincipal = Value
        End Set
    End Property

    ''' <summary>
    ''' Agents the caller already holds; any table row identical to one of them in every compared
    ''' field is left out of the import list.
    ''' </summary>
    Public Agentes_de_entrada() As Clase_estructuras_axente.Estructura_axente = {}
    ''' <summary>
    ''' Filled only by the Aceptar handler, so it stays empty if the dialog is cancelled or nothing
    ''' is ticked.
    ''' </summary>
    Private _agentes_de_salida() As Clase_estructuras_axente.Estructura_axente = {}

    Public ReadOnly Property Agentes_resultado() As Clase_estructuras_axente.Estructura_axente()
        Get
            Return _agentes_de_salida
        End Get
    End Property

    Public Sub New()
        MyBase.New()

        'Llamada exixida por el Diseñador de Windows Forms.
        InitializeComponent()

    End Sub

    Public Overrides Sub recargar_formulario()

        ' Passes the form's current language on to the embedded control so its captions follow it.
        Me.Control_agentes_importar1.Idioma = CType(idioma, Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

    ''' <summary>
    ''' Returns True only when at least one row is added to the list. It returns False, after
    ''' showing a message, when there is no connection, the query reports an error, the table is
    ''' empty, or every row matches an incoming agent.
    ''' </summary>
    Public Function Cargar_os_axentes_da_bd_na_lista() As Boolean
        Dim Acceso_principal As Acceso_datos.Acceso_datos
        Dim Datos_axentes As System.Data.DataSet
        Dim erro As String
        Dim total_axentes As Integer
        Dim experto As Clase_estructuras_axente.Estructura_axente
        Dim id_copiouse As Object
        Dim conta_axentes_non_copiados As Integer
        Dim j As Integer
        Dim i As Integer

        If (Me._conexionPrincipal Is Nothing) = False Then
            Acceso_principal = New Acceso_datos.Acceso_datos
            erro = ""
            Acceso_principal.conexion = Me._conexionPrincipal
            Datos_axentes = Acceso_principal.ejecuta_consulta("SELECT * FROM Agentes_LOE", erro)

            If erro = "" Then
                total_axentes = Datos_axentes.Tables(0).Rows.Count

                If total_axentes > 0 Then
                    ' Holds a Boolean flag meaning the current row duplicates an incoming agent;
                    ' it starts False before the first row.
                    id_copiouse = False

                    conta_axentes_non_copiados = 0

                    'Engadimos os axentes depurando os que xa existen
                    For j = 0 To total_axentes - 1
                        experto = New Clase_estructuras_axente.Estructura_axente
                        experto.axente = New Agente
                        experto.axente.cargar_dataset(Datos_axentes, 0, j)
                        experto.checkeado = False

                        'Agregamos os axentes do estudo que vaiamos recibir
                        If (Me.Agentes_de_entrada Is Nothing) = False Then
                            For i = 0 To Me.Agentes_de_entrada.Length - 1
                                ' Matching nombre is a quick pre-check; only then are all sixteen
                                ' fields compared, and a row counts as a duplicate only when every
                                ' one of them is equal.
                                If experto.axente.nombre = Agentes_de_entrada(i).axente.nombre Then

                                    If experto.axente.nombre = Agentes_de_entrada(i).axente.nombre And _
                                    experto.axente.apellidos = Agentes_de_entrada(i).axente.apellidos And _
                                    experto.axente.ccc = Agentes_de_entrada(i).axente.ccc And _
                                    experto.axente.cod_colegiado = Agentes_de_entrada(i).axente.cod_colegiado And _
                                    experto.axente.colegio = Agentes_de_entrada(i).axente.colegio And _
                                    experto.axente.correo_e = Agentes_de_entrada(i).axente.correo_e And _
                                     experto.axente.cp = Agentes_de_entrada(i).axente.cp And _
                                      experto.axente.direccion = Agentes_de_entrada(i).axente.direccion And _
                                       experto.axente.dni_nif = Agentes_de_entrada(i).axente.dni_nif And _
                                        experto.axente.fax = Agentes_de_entrada(i).axente.fax And _
                                         experto.axente.movil = Agentes_de_entrada(i).axente.movil And _
                                          experto.axente.municipio = Agentes_de_entrada(i).axente.municipio And _
                                           experto.axente.observaciones = Agentes_de_entrada(i).axente.observaciones And _
                                            experto.axente.otros_tlfs = Agentes_de_entrada(i).axente.otros_tlfs And _
                                             experto.axente.tlf = Agentes_de_entrada(i).axente.tlf And experto.axente.provincia = Agentes_de_entrada(i).axente.provincia Then
                                        id_copiouse = True
                                    End If


                                End If
                            Next
                        End If
                        ' For example, with three table rows of which one equals an incoming
                        ' agent, two rows are added and the count ends at 2.
                        If (id_copiouse = False) Then
                            Me.Control_agentes_importar1.Engadir_elemento(experto)
                            conta_axentes_non_copiados += 1
                        Else
                            ' The flag is reset here so the next row is judged on its own fields
                            ' and not skipped because of this one.
                            id_copiouse = False
                        End If

                    Next

                    Acceso_principal.cerrar_conexion()

                    ' A non-empty table whose rows all duplicate incoming agents leaves the count
                    ' at 0 and gets its own message, different from the empty-table one.
                    If conta_axentes_non_copiados = 0 Then
                        'mensaje
                        mostrar_mensaje("axentes_aviso_05", True, MsgBoxStyle.Information, "")
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Acceso_principal.cerrar_conexion()
                    'mensaje
                    mostrar_mensaje("axentes_aviso_02", True, MsgBoxStyle.Information, "")
                    Return False
                End If
            Else
                Acceso_principal.cerrar_conexion()
                'No hay ningún experto
                'mensaje
                mostrar_mensaje("axentes_aviso_02", True, MsgBoxStyle.Information, "")
                Return False
            End If
        Else
            'mensaje
            mostrar_mensaje("axentes_aviso_02", True, MsgBoxStyle.Information, "")
            Return False
        End If
    End Function

    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub Btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_aceptar.Click
        Dim agentes_checkeados As Clase_estructuras_axente.Estructura_axente()
        Dim j As Integer
        Dim i As Integer

        ' Reads back every entry shown in the control, with each entry's checkeado flag as the
        ' user left it.
        agentes_checkeados = Me.Control_agentes_importar1.Elementos
        j = 0

        For i = 0 To agentes_checkeados.Length - 1
            If agentes_checkeados(i).checkeado = True Then
                ' The output array grows by one slot per ticked entry, keeping its order. For
                ' example, ticks on entries 0 and 2 of three give an array of two.
                ReDim Preserve Me._agentes_de_salida(j)
                Me._agentes_de_salida(j) = agentes_checkeados(i)
                j += 1
            End If
        Next

        Me.DialogResult = DialogResult.OK
    End Sub
End Class
