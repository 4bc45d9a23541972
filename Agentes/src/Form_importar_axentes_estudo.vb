' Lets the user choose agents from the Agentes_LOE table of a study database that the caller does
' not already have, and hands the chosen ones back. The caller sets ConexionPrincipal and
' Agentes_de_entrada, then calls Cargar_os_axentes_da_bd_na_lista before showing the form; a False
' result means nothing was listed and a message has already been shown. The list control holds the
' rows and their check marks. Accepting copies the checked entries into the array read through
' Agentes_resultado.
Imports Clase_estructuras_axente

Public Class Form_importar_axentes_estudo
    Inherits formulario_resx.form_resx

#Region "Constructores"
    ''' <summary>
    ''' Constructor básico por defecto
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Builds the designer controls, including Control_agentes_importar1, which the load and
        ' accept methods use.
        Me.InitializeComponent()
    End Sub

#End Region


#Region "Variables persoas"
    'Conexions BD
    Private _conexionPrincipal As OleDb.OleDbConnection
    'Varible que controlará os axentes a listar.
    Public Agentes_de_entrada(-1) As Estructura_axente
    ''' <summary>
    ''' Stays zero-length until accept finds at least one checked agent, so Agentes_resultado is
    ''' never Nothing on a fresh form.
    ''' </summary>
    Private _agentes_de_salida(-1) As Estructura_axente
#End Region


#Region "Propiedades"
    Public Property ConexionPrincipal() As OleDb.OleDbConnection
        Get
            Return _conexionPrincipal
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            _conexionPrincipal = Value
        End Set
    End Property
    ''' <summary>
    ''' Devolve os axentes marcados ao facer click no botón de aceptar
    ''' </summary>
    Public ReadOnly Property Agentes_resultado() As Estructura_axente()
        Get
            Return _agentes_de_salida
        End Get
    End Property
#End Region

#Region "Metodos publicos"
    ''' <summary>
    ''' Passes the form's current language to the list control so its texts follow the same
    ''' language.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        'Cargar os idiomas
        Control_agentes_importar1.Idioma = CInt(idioma)
    End Sub

    ''' <summary>
    ''' Reads every row of Agentes_LOE into an unchecked agent and adds to the list control each one
    ''' not already among Agentes_de_entrada. Returns True only when at least one row was added. A
    ''' missing connection, a query error or an empty table all show the same aviso_04 message and
    ''' return False.
    ''' </summary>
    Public Function Cargar_os_axentes_da_bd_na_lista() As Boolean
        Dim acceso As Acceso_datos.Acceso_datos
        Dim dataset As System.Data.DataSet
        Dim cadea_de_erro As String
        Dim sql As String
        Dim i As Integer
        Dim num_elementos As Integer
        Dim axen As Clase_estructuras_axente.Estructura_axente
        Dim j As Integer
        Dim elemento_correcto As Object

        If _conexionPrincipal IsNot Nothing Then
            acceso = New Acceso_datos.Acceso_datos()
            cadea_de_erro = ""
            acceso.conexion = Me._conexionPrincipal
            sql = "SELECT * FROM Agentes_LOE"
            dataset = acceso.ejecuta_consulta(sql, cadea_de_erro)
            ' An empty error string means the query succeeded; any error text goes to the same
            ' outcome as an empty table.
            If cadea_de_erro = "" Then
                num_elementos = dataset.Tables(0).Rows.Count()
                If num_elementos > 0 Then
                    ' Becomes True when the current row equals some input agent, and is reset
                    ' after that row so the next row starts unmarked.
                    elemento_correcto = False
                    Dim numero_de_wlementos_listados As Integer = 0
                    For i = 0 To num_elementos - 1
                        axen = New Clase_estructuras_axente.Estructura_axente
                        axen.axente = New Agente
                        axen.axente.cargar_dataset(dataset, 0, i)
                        axen.checkeado = False
                        'Comprobarmos que ese axente non está ya listado nos axentes de entrada.
                        If Me.Agentes_de_entrada IsNot Nothing Then
                            For j = 0 To Me.Agentes_de_entrada.Length - 1
                                If axen.axente.nombre = Me.Agentes_de_entrada(j).axente.nombre Then
                                    ' A row counts as already present only if all of these fields
                                    ' are equal, not just the name. A row that differs only in its
                                    ' phone number is still listed. Because And is used rather
                                    ' than AndAlso, every comparison is evaluated.
                                    If axen.axente.nombre = Me.Agentes_de_entrada(j).axente.nombre _
                                    And axen.axente.apellidos = Me.Agentes_de_entrada(j).axente.apellidos _
                                    And axen.axente.ccc = Me.Agentes_de_entrada(j).axente.ccc _
                                    And axen.axente.cod_colegiado = Me.Agentes_de_entrada(j).axente.cod_colegiado _
                                    And axen.axente.colegio = Me.Agentes_de_entrada(j).axente.colegio _
                                    And axen.axente.correo_e = Me.Agentes_de_entrada(j).axente.correo_e _
                                    And axen.axente.cp = Me.Agentes_de_entrada(j).axente.cp _
                                    And axen.axente.direccion = Me.Agentes_de_entrada(j).axente.direccion _
                                    And axen.axente.dni_nif = Me.Agentes_de_entrada(j).axente.dni_nif _
                                    And axen.axente.fax = Me.Agentes_de_entrada(j).axente.fax _
                                    And axen.axente.movil = Me.Agentes_de_entrada(j).axente.movil _
                                    And axen.axente.municipio = Me.Agentes_de_entrada(j).axente.municipio _
                                    And axen.axente.observaciones = Me.Agentes_de_entrada(j).axente.observaciones _
                                    And axen.axente.otros_tlfs = Me.Agentes_de_entrada(j).axente.otros_tlfs _
                                    And axen.axente.tlf = Me.Agentes_de_entrada(j).axente.tlf _
                                    And axen.axente.provincia = Me.Agentes_de_entrada(j).axente.provincia Then
                                        elemento_correcto = True
                                    End If
                                End If
                            Next
                        End If
                        If Not elemento_correcto Then
                            'engadir o elemento en cuestión
                            Me.Control_agentes_importar1.Engadir_elemento(axen)
                            numero_de_wlementos_listados = numero_de_wlementos_listados + 1
                        Else
                            ' Clears the match flag so the previous duplicate does not hide the
                            ' next row.
                            elemento_correcto = False
                        End If
                    Next
                    ' The connection is closed only after every row has been turned into an agent.
                    acceso.cerrar_conexion()
                    'Se o numero de elementos inseridos na nosa lista vale 0 é que todos os axentes do estudo xa están no proxecto, polo que non continuaremos e avisaremos
                    If numero_de_wlementos_listados = 0 Then
                        mostrar_mensaje("axentes_aviso_03", True, MsgBoxStyle.Information, "")
                        Return False
                    Else
                        Return True
                    End If
                Else
                    acceso.cerrar_conexion()
                    mostrar_mensaje("axentes_aviso_04", True, MsgBoxStyle.Information, "")
                    Return False
                End If
            Else
                acceso.cerrar_conexion()
                mostrar_mensaje("axentes_aviso_04", True, MsgBoxStyle.Information, "")
                Return False
            End If
        Else
            mostrar_mensaje("axentes_aviso_04", True, MsgBoxStyle.Information, "")
            Return False
        End If
    End Function

#End Region


#Region "Funcións e métodos privados"
    ''' <summary>
    ''' Botón de cancelar
    ''' </summary>
    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' Botón de aceptar
    ''' </summary>
    Private Sub Btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_aceptar.Click
        ' Elementos returns the listed agents with the check state the user has set.
        Dim _axentes_marcados() As Estructura_axente = Control_agentes_importar1.Elementos
        Dim g As Integer = 0
        Dim i As Integer
        For i = 0 To _axentes_marcados.Length - 1
            If _axentes_marcados(i).checkeado Then
                ' Grows the output one slot per checked agent while keeping earlier entries. If
                ' three agents are listed and those at positions 0 and 2 are checked, the output
                ' has length 2 and holds them in that order.
                ReDim Preserve Me._agentes_de_salida(g)
                Me._agentes_de_salida(g) = _axentes_marcados(i)
                g = g + 1
            End If
        Next
        ' When the form is shown modally, setting DialogResult closes it and tells the caller to
        ' read Agentes_resultado.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


#End Region


End Class
