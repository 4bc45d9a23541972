' Lists the rows of the Proyectos table in a list view and, when the user opens one, checks its
' folder before announcing the choice. carga_proyectos fills WinListView1 and the parallel array
' _rutas_proxectos, so a list item's index is also the index of its folder path, and the item's
' Tag holds the project id. The button click and the double click both map the selected item to
' its path, pass it to Verificar_ruta_Proxecto, and either show a message or raise lanza_evento
' with the id. Eliminar_ruta_proxecto removes one slot from the path array and moves the later
' paths down one index.
Imports formulario_resx.form_resx
Imports System.Windows.Forms
Imports Acceso_Datos.Acceso_Datos
Imports funciones.funciones

Public Class inicio
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Raised with the Tag of the selected item (the project id, or -1 when the row had none), and
    ''' only after its path has passed Verificar_ruta_Proxecto.
    ''' </summary>
    Event lanza_evento(ByVal a As String)

    Dim error_txt As String = ""

    Private _versiones_compatibles() As String
    Private _version As String = ""


    ''' <summary>
    ''' Parallel to WinListView1.Items: entry n holds the ruta_proyecto of list item n, so any
    ''' change to the list order must be mirrored here.
    ''' </summary>
    Public _rutas_proxectos() As String

    Public Sub New(ByVal version As String, ByVal v_compatibles() As String)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        ' Both values are stored only after InitializeComponent, which must run first so the
        ' designer controls exist.
        _versiones_compatibles = v_compatibles
        _version = version
        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub inicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carga_proyectos()
    End Sub
    ''' <summary>
    ''' With inicio = 0 the list is cleared first; any other value appends the table's rows after
    ''' the items already shown. Example: 3 items shown, 2 rows returned, inicio = 1, so
    ''' desplazamento is 3, the array grows to 5 entries and the rows fill slots 3 and 4.
    ''' </summary>
    Public Sub carga_proyectos(Optional ByVal inicio As Integer = 0)
        If inicio = 0 Then
            WinListView1.Items.Clear()
        End If
        Dim Accesodatos As New Acceso_Datos.Acceso_Datos
        Accesodatos.conexion = oConexion_G
        Dim proxectos As DataSet
        Dim sql As String
        Dim id As Integer
        sql = "SELECT * FROM Proyectos"
        proxectos = Accesodatos.ejecuta_consulta(sql, error_txt)
        ' On a query error nothing is added, but the connection is still closed at the end of the
        ' method.
        If error_txt = "" Then
            Dim num_proxectos As Integer = proxectos.Tables(0).Rows.Count()
            Dim ruta, nombre, descripcion, data As String
            Dim desplazamento As Integer = WinListView1.Items.Count
            If num_proxectos > 0 Then
                ' Grown by one slot per returned row after the rows already shown, so row i of the
                ' table fills slot desplazamento + i.
                ReDim Preserve _rutas_proxectos(desplazamento + num_proxectos - 1)
                For i As Integer = 0 To num_proxectos - 1
                    _rutas_proxectos(desplazamento + i) = proxectos.Tables(0).Rows(i).Item("ruta_proyecto")
                    ' A NULL name or description becomes empty text; other values pass through
                    ' PonCominhasNoFormulario before they are shown.
                    If proxectos.Tables(0).Rows(i).Item("nombre_proy") Is System.DBNull.Value Then
                        nombre = ""
                    Else
                        nombre = PonCominhasNoFormulario(proxectos.Tables(0).Rows(i).Item("nombre_proy"))
                    End If
                    If proxectos.Tables(0).Rows(i).Item("descripcion") Is System.DBNull.Value Then
                        descripcion = ""
                    Else
                        descripcion = PonCominhasNoFormulario(proxectos.Tables(0).Rows(i).Item("descripcion"))
                    End If
                    If proxectos.Tables(0).Rows(i).Item("fecha") Is System.DBNull.Value Then
                        data = ""
                    Else
                        data = proxectos.Tables(0).Rows(i).Item("fecha")
                    End If
                    ' A NULL id is stored as -1 in the item's Tag, and that is the value
                    ' lanza_evento would carry for this row.
                    If proxectos.Tables(0).Rows(i).Item("id_proyecto") Is System.DBNull.Value Then
                        id = -1
                    Else
                        id = proxectos.Tables(0).Rows(i).Item("id_proyecto")
                    End If
                    ' Columns are name, description and date; the new item is always the last one,
                    ' so Count - 1 addresses it.
                    WinListView1.Items.Add(nombre)
                    WinListView1.Items(WinListView1.Items.Count - 1).SubItems.Add(descripcion)
                    WinListView1.Items(WinListView1.Items.Count - 1).SubItems.Add(data)
                    WinListView1.Items(WinListView1.Items.Count - 1).Tag = id
                Next i
            End If
        End If
        Accesodatos.cerrar_conexion()
    End Sub

    ''' <summary>
    ''' Needs a selection. The loop visits every selected item and keeps ruta and Id from the last
    ''' one. Id first holds the list index used to read the path, then is overwritten with the
    ''' item's Tag.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        Dim indice As Integer = 0
        Dim Id As String
        Dim Id_int As Integer
        Dim ruta As String
        If WinListView1.SelectedIndices.Count = 0 Then
            mostrar_mensaje("escoller_proxecto", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Exit Sub
        End If
        For Id_int = 0 To WinListView1.SelectedIndices.Count - 1
            Id = WinListView1.Items.IndexOf(WinListView1.SelectedItems.Item(Id_int))
            ruta = _rutas_proxectos(CInt(Id))
            Id = WinListView1.Items(CInt(Id)).Tag
        Next Id_int

        Dim resultado_ruta As Estado_ruta_proxecto
        resultado_ruta = Verificar_ruta_Proxecto(ruta)

        ' Each of the three listed path states shows its message and stops; any other state raises
        ' lanza_evento with the id.
        Select Case resultado_ruta
            Case Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
                mostrar_mensaje("240", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Case Estado_ruta_proxecto.AC_RUTA_DE_REDE
                mostrar_mensaje("AC_RUTA_DE_REDE_02", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Case Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                mostrar_mensaje("AD_RUTA_NON_VALIDA", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Case Else
                RaiseEvent lanza_evento(Id)
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same mapping as the button. With no selection Id is set to -1 and the loop body
    ''' does not run.
    ''' </summary>
    Private Sub WinListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinListView1.DoubleClick
        Dim indice As Integer = 0
        Dim Id As String
        Dim Id_int As Integer
        Dim ruta As String
        If WinListView1.SelectedIndices.Count = 0 Then
            Id = "-1"
        End If
        For Id_int = 0 To WinListView1.SelectedIndices.Count - 1
            Id = WinListView1.Items.IndexOf(WinListView1.SelectedItems.Item(Id_int))
            ruta = _rutas_proxectos(CInt(Id))
            Id = WinListView1.Items(CInt(Id)).Tag
        Next Id_int
        Dim resultado_ruta As Estado_ruta_proxecto

        resultado_ruta = Verificar_ruta_Proxecto(ruta)

        Select Case resultado_ruta
            Case Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
                mostrar_mensaje("240", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Case Estado_ruta_proxecto.AC_RUTA_DE_REDE
                mostrar_mensaje("AC_RUTA_DE_REDE_02", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Case Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                mostrar_mensaje("AD_RUTA_NON_VALIDA", True, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "")
            Case Else
                RaiseEvent lanza_evento(Id)
        End Select
    End Sub

   
    ''' <summary>
    ''' On each paint, draws a 2-pixel border with its corner at (16, 2) and a size of 792 by 368.
    ''' The pen and the graphics object are created here, so they are disposed here.
    ''' </summary>
    Private Sub inicio_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim formGraphics As System.Drawing.Graphics
        Dim myPen As New System.Drawing.Pen(System.Drawing.Color.FromArgb(92, 120, 143), 2)
        formGraphics = Me.CreateGraphics()
        formGraphics.DrawRectangle(myPen, 16, 2, 792, 368)
        myPen.Dispose()
        formGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Drops entry indice by shifting each later entry down one place and then shrinking the array
    ''' by one. Example: length 4, indice 1, so slots 1 and 2 take the old entries 2 and 3 and the
    ''' length becomes 3. A one-entry array becomes Nothing. A Nothing array, or an index at or past
    ''' the end, leaves the array unchanged.
    ''' </summary>
    Public Sub Eliminar_ruta_proxecto(ByVal indice As Integer)
        If _rutas_proxectos IsNot Nothing Then
            If indice < _rutas_proxectos.Length Then
                If _rutas_proxectos.Length = 1 Then
                    _rutas_proxectos = Nothing
                Else
                    For i As Integer = indice To _rutas_proxectos.Length - 2
                        _rutas_proxectos(i) = _rutas_proxectos(i + 1)
                    Next i
                    ReDim Preserve _rutas_proxectos(_rutas_proxectos.Length - 2)
                End If
            End If
        End If
    End Sub
End Class
