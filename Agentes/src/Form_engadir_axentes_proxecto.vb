' Fills a pick list with agents read from the Agentes_LOE table and returns the ones the user
' checks. The caller sets ConexionPrincipal, Agentes_de_entrada and
' Numero_de_agentes_a_seleccionar, then calls Cargar_os_axentes_da_bd_na_lista before showing the
' form. Rows that match an entry in Agentes_de_entrada are left out. When the user accepts, the
' checked rows are copied into Agentes_resultado and the dialog result is set.
Imports controles
Imports Idiomas
Imports Clase_estructuras_axente
Imports formulario_resx
Imports Acceso_datos

Public Class Form_engadir_axentes_proxecto
    Inherits form_resx
    Private _conexionPrincipal As OleDb.OleDbConnection
    Public Property ConexionPrincipal() As OleDb.OleDbConnection
        Get
            Return _conexionPrincipal
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _conexionPrincipal = value
        End Set
    End Property
    ''' <summary>
    ''' Agents the caller already holds. A database row equal to any of these on every compared
    ''' field is not offered again.
    ''' </summary>
    Public Agentes_de_entrada() As Estructura_axente = New Estructura_axente() {}
    ''' <summary>
    ''' Starts empty. It is filled only by the accept button, so with nothing checked a fresh form
    ''' returns an empty array.
    ''' </summary>
    Private _agentes_de_salida() As Estructura_axente = New Estructura_axente() {}
    Public ReadOnly Property Agentes_resultado() As Estructura_axente()
        Get
            Return _agentes_de_salida
        End Get
    End Property
    ''' <summary>
    ''' Passed to the list control when loading. It defaults to Integer.MaxValue.
    ''' </summary>
    Public Numero_de_agentes_a_seleccionar As Integer = Integer.MaxValue
    ''' <summary>
    ''' Pushes the form's current language to the list control.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Control_agentes_importar1.Idioma = idiomaToInt()
    End Sub
    ''' <summary>
    ''' Returns True only when at least one row reached the list. It returns False with a message on
    ''' every other path: a missing connection, a query error, an empty table, or all rows already
    ''' present.
    ''' </summary>
    Public Function Cargar_os_axentes_da_bd_na_lista() As Boolean

        ' The limit and the dialog's language are copied to the control only here, so they must be set before loading.
        Me.Control_agentes_importar1.Numero_de_axentes_a_seleccionar = Numero_de_agentes_a_seleccionar
        recargar_formulario()


        ' With no connection, control falls through to the axentes_aviso_02 message at the end.
        If (Not _conexionPrincipal Is Nothing) Then
            Dim da1 As New Acceso_datos.Acceso_datos
            Dim dts As DataSet

            Dim errores As String = ""

            Dim estructura_agente As New Estructura_axente

            da1.conexion = _conexionPrincipal
            dts = da1.ejecuta_consulta("SELECT * FROM Agentes_LOE", errores)

            ' A non-empty error text from ejecuta_consulta is treated as a failed query and shown
            ' with the same message as an empty table.
            If errores = "" Then
                Dim longitud_maxima As Integer = dts.Tables(0).Rows.Count

                If longitud_maxima > 0 Then
                    Dim registros_insertados As Integer = 0

                    Dim AgenteIguales As Object = False

                    For i As Integer = 0 To longitud_maxima - 1
                        ' A new Agente is created for each row, so each row's data is built fresh
                        ' before it is compared and added.
                        estructura_agente.axente = New Agente()
                        estructura_agente.axente.cargar_dataset(dts, 0, i)
                        estructura_agente.checkeado = False
                        '9. comprobamos que non esta xa engadido en outro control
                        If Not Agentes_de_entrada Is Nothing Then
                            For t As Integer = 0 To Agentes_de_entrada.Length - 1
                                ' The cheap name test runs first; the full field-by-field test
                                ' runs only for entries whose name matches. The full test uses
                                ' And, so every field is evaluated.
                                If (estructura_agente.axente.nombre = Agentes_de_entrada(t).axente.nombre) Then
                                    If (estructura_agente.axente.nombre = _
                                    Agentes_de_entrada(t).axente.nombre _
                                    And estructura_agente.axente.apellidos = _
                                    Agentes_de_entrada(t).axente.apellidos _
                                    And estructura_agente.axente.ccc = _
                                    Agentes_de_entrada(t).axente.ccc _
                                    And estructura_agente.axente.cod_colegiado = _
                                        Agentes_de_entrada(t).axente.cod_colegiado _
                                        And estructura_agente.axente.colegio = _
                                        Agentes_de_entrada(t).axente.colegio _
                                        And estructura_agente.axente.correo_e = _
                                        Agentes_de_entrada(t).axente.correo_e _
                                        And estructura_agente.axente.cp = _
                                        Agentes_de_entrada(t).axente.cp _
                                        And estructura_agente.axente.direccion = _
                                        Agentes_de_entrada(t).axente.direccion _
                                        And estructura_agente.axente.dni_nif = _
                                        Agentes_de_entrada(t).axente.dni_nif _
                                        And estructura_agente.axente.fax = _
                                        Agentes_de_entrada(t).axente.fax _
                                        And estructura_agente.axente.movil = _
                                        Agentes_de_entrada(t).axente.movil _
                                        And estructura_agente.axente.municipio = _
                                        Agentes_de_entrada(t).axente.municipio _
                                        And estructura_agente.axente.observaciones = _
                                        Agentes_de_entrada(t).axente.observaciones _
                                        And estructura_agente.axente.otros_tlfs = _
                                        Agentes_de_entrada(t).axente.otros_tlfs _
                                        And estructura_agente.axente.tlf = _
                                        Agentes_de_entrada(t).axente.tlf _
                                        And estructura_agente.axente.provincia = _
                                        Agentes_de_entrada(t).axente.provincia _
                                        ) Then
                                        ' One matching entry is enough to skip the row. Later
                                        ' entries may set the flag again with no further effect.
                                        AgenteIguales = True
                                    End If
                                End If
                            Next
                        End If

                        'Si no encontramos ningun agente igual
                        If Not AgenteIguales Then
                            ' New rows go into the control unchecked. For example, with 5 rows
                            ' where only row 3 equals an input agent, rows 0, 1, 2 and 4 are
                            ' added, the count ends at 4, and the method returns True.
                            Control_agentes_importar1.Engadir_elemento(estructura_agente)
                            registros_insertados = registros_insertados + 1
                        Else
                            ' The flag is reset here so that the next row is judged on its own.
                            AgenteIguales = False
                        End If
                    Next
                    da1.cerrar_conexion()
                    ' Rows existed, but every one was already in Agentes_de_entrada, so the
                    ' separate axentes_aviso_01 message is shown instead.
                    If registros_insertados = 0 Then
                        mostrar_mensaje("axentes_aviso_01", True, MsgBoxStyle.Information, "")
                        Return False
                    Else

                        Return True
                    End If
                Else
                    da1.cerrar_conexion()
                    mostrar_mensaje("axentes_aviso_02", True, MsgBoxStyle.Information, "")
                    Return False
                End If
            Else
                da1.cerrar_conexion()
                mostrar_mensaje("axentes_aviso_02", True, MsgBoxStyle.Information, "")
                Return False

            End If
        End If


        mostrar_mensaje("axentes_aviso_02", True, MsgBoxStyle.Information, "")
        Return False
    End Function

    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        ' The value 2 is DialogResult.Cancel, so Agentes_resultado is left untouched.
        DialogResult = 2
    End Sub

    Private Sub Btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_aceptar.Click
        Dim indice As Integer

        Dim arr() As Estructura_axente = Me.Control_agentes_importar1.Elementos

        indice = 0

        ' Checked rows are appended in list order, growing the output array by one slot each time
        ' with ReDim Preserve.
        For i As Integer = 0 To arr.Length - 1
            If arr(i).checkeado = True Then
                ReDim Preserve _agentes_de_salida(indice)

                _agentes_de_salida(indice) = arr(i)
                indice = indice + 1
            End If
        Next

        ' The value 1 is DialogResult.OK. It is set only after the output array has been filled,
        ' so the caller can read Agentes_resultado once the dialog closes.
        DialogResult = 1
    End Sub

End Class
