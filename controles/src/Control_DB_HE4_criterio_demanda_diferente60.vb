''' <summary>
''' A user control for one hot-water demand criterion. Setting a connection loads the criteria table
''' into a combo. Picking a criterion fills the unit and litres fields, either as fixed values or as
''' a range combo. Each change to litres, number of units or either temperature goes through its
''' property setter, which calls calcula_demanda; that writes demanda and raises cambia_demanda.
''' Every input raises its own change event, and clicks or focus on its parts raise got_focus so the
''' host can tell which instance is in use.
''' </summary>
Public Class Control_DB_HE4_criterio_demanda_diferente60
#Region "Variables públicas"
    Public Event cambia_criterio(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
    Public Event got_focus(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
    Public Event cambia_unidades_medida(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)

    ''' <summary>
    ''' Raised from the property setters and text handlers below after the stored value has changed.
    ''' </summary>
    Public Event cambia_demanda(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
    Public Event cambia_temp_referencia(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
    Public Event cambia_litros(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
    Public Event cambia_numero_unidades(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
    Public Event cambia_temp_agua_fria(ByVal sender As Control_DB_HE4_criterio_demanda_diferente60)
#End Region
#Region "Variables privadas"
    Private _oconn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Passed to the query in carga_combo_criterios; the combo is filled only when it is empty
    ''' after the call.
    ''' </summary>
    Private error_Txt As String = ""
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Rows are added to the criteria combo in table order, so a combo SelectedIndex is also the
    ''' row index into Tables(0).
    ''' </summary>
    Private ds_criterios As DataSet
    Private _criterio_demanda As String
    Private _unidades_medida As String
    Private _litros As Double
    ''' <summary>
    ''' Stored as Integer although numero_unidades takes a Double, so assigning 2.5 stores 2 and 3.5
    ''' stores 4 (VB rounds halves to even).
    ''' </summary>
    Private _numero_unidades As Integer
    Private _temp_agua_fria As Double
    Private _temp_referencia As Double
    Private _demanda As Double
    ''' <summary>
    ''' Only stored and returned through Posicion; nothing in this class reads it.
    ''' </summary>
    Private _indice_posicion As Integer
    Dim _seleccionado As Boolean
    ''' <summary>
    ''' Background colours for a selected control, for read-only fields and for the normal state.
    ''' </summary>
    Dim _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Dim _color_readonly_claro As Color = Color.FromArgb(226, 236, 242)
    Dim _color_de_fondo As Color = Color.White
#End Region
#Region "Constructor"
    Public Sub New(ByVal oconn_Cat As OleDb.OleDbConnection)
        InitializeComponent()
        ' Goes through the conexionCAT setter, which also loads the criteria combo.
        If oconn_Cat IsNot Nothing Then conexionCAT = oconn_Cat
        Por_informacions(Control_informacion1, "DB_HE_terminoloxia_22_uso_residencial_vivienda.rtf", "Cálculo del número de personas en el uso residencial vivienda")
    End Sub
#End Region
#Region "Métodos y funciones públicos"
    Public Property conexionCAT() As OleDb.OleDbConnection
        Get
            Return _oconn_CAT
        End Get
        Set(ByVal value As OleDb.OleDbConnection)
            _oconn_CAT = value
            ' Reloads the criteria every time a non-null connection is assigned, clearing any
            ' earlier items.
            If Not _oconn_CAT Is Nothing Then carga_combo_criterios()
        End Set
    End Property
    ''' <summary>
    ''' Updates the unit box and raises cambia_unidades_medida but does not recalculate demand.
    ''' </summary>
    Public Property medida() As String
        Get
            Return _unidades_medida
        End Get
        Set(ByVal value As String)
            _unidades_medida = value
            tb_unidad_criterio_demanda.Text = value
            RaiseEvent cambia_unidades_medida(Me)
        End Set
    End Property
    ''' <summary>
    ''' Writes the combo text only; cambia_criterio is raised by the selection handler, not here.
    ''' </summary>
    Public Property criterio() As String
        Get
            Return _criterio_demanda
        End Get
        Set(ByVal value As String)
            _criterio_demanda = value
            ccf_DB_HE4_criterio_demanda.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Recalculates demand before raising cambia_litros, so handlers of that event already see the
    ''' new demanda.
    ''' </summary>
    Public Property litros() As Double
        Get
            Return _litros
        End Get
        Set(ByVal value As Double)
            _litros = value
            calcula_demanda()
            RaiseEvent cambia_litros(Me)
        End Set
    End Property
    Public Property numero_unidades() As Double
        Get
            Return _numero_unidades
        End Get
        Set(ByVal value As Double)
            _numero_unidades = obten_doble(value)
            ' The box shows the unrounded value while the field holds the rounded one. Writing the
            ' box fires tb_numero_unidades_TextChanged, which calls this setter again and raises
            ' cambia_numero_unidades.
            tb_num_unidades.Text = value
            calcula_demanda()
        End Set
    End Property
    Public Property TemperaturaAguaFria() As Double
        Get
            Return _temp_agua_fria
        End Get
        Set(ByVal value As Double)
            _temp_agua_fria = obten_doble(value)
            ' Zero is treated as "not given": the field becomes 0, but the box keeps its old text
            ' and demand is not recalculated.
            If _temp_agua_fria <> 0 Then
                ' The box is written only when its text holds a different number. Writing it fires
                ' its TextChanged, which calls this setter again with the same number and raises
                ' cambia_temp_agua_fria.
                If obten_doble(tb_Temp_agua_fria.Text) <> _temp_agua_fria Then tb_Temp_agua_fria.Text = _temp_agua_fria
                calcula_demanda()
            End If
        End Set
    End Property
    Public Property TemperaturaReferencia() As Double
        Get
            Return _temp_referencia
        End Get
        Set(ByVal value As Double)
            _temp_referencia = obten_doble(value)
            ' Same rule as TemperaturaAguaFria: zero is stored but skips the box update and the
            ' recalculation.
            If _temp_referencia <> 0 Then
                If obten_doble(tb_Temp_referencia.Text) <> _temp_referencia Then tb_Temp_referencia.Text = _temp_referencia
                calcula_demanda()
            End If
        End Set
    End Property
    Public Property demanda() As Double
        Get
            Return _demanda
        End Get
        Set(ByVal value As Double)
            _demanda = value
            ' A zero result leaves the demand box showing its previous text and raises no
            ' cambia_demanda.
            If _demanda <> 0 Then
                tb_demanda.Text = obten_doble(value)
                RaiseEvent cambia_demanda(Me)
            End If
        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Return _indice_posicion
        End Get
        Set(ByVal value As Integer)
            _indice_posicion = value
        End Set
    End Property
    ''' <summary>
    ''' Highlights the control when selected and shows the information panel only for the first two
    ''' criteria.
    ''' </summary>
    Public Property Seleccion() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            _seleccionado = value
            If value Then
                Me.BackColor = _color_seleccionado
                Dim selectNode As Integer = -1
                selectNode = ccf_DB_HE4_criterio_demanda.SelectedIndex
                ' Uses the same index rule as ccf_DB_HE4_criterio_demanda_SelectedIndexChanged, so
                ' the panel matches whether it is shown by selection or by choosing a criterion.
                Select Case selectNode
                    Case 0, 1
                        Control_informacion1.Visible = True
                    Case Else
                        Control_informacion1.Visible = False
                End Select
            Else
                Me.BackColor = _color_de_fondo
                Control_informacion1.Visible = False

            End If
        End Set
    End Property

    ''' <summary>
    ''' Accepts any value through ToString, turns every '.' into ',' and parses with the current
    ''' culture, so the meaning of "12,5" depends on that culture's separators. Any exception,
    ''' including a null argument, gives 0. calcula_demanda passes its Doubles through here as well.
    ''' </summary>
    Public Shared Function obten_doble(ByVal text) As Double
        Dim text_aux As String
        Dim valor As Double
        Try
            text_aux = text.ToString
            text_aux = text_aux.Replace(".", ",")
            valor = Double.Parse(text_aux)
        Catch ex As Exception
            valor = 0
        End Try
        Return valor
    End Function
    Public Sub carga_combo_criterios()
        If Not _oconn_CAT Is Nothing Then
            Dim sSql As String = ""
            acceso_bd.conexion = _oconn_CAT
            sSql = "select * from DB_HE_Seccion4_criterios_demanda"
            ds_criterios = acceso_bd.ejecuta_consulta(sSql, error_Txt)
            ' The combo is cleared even when the query reports an error, leaving it empty.
            ccf_DB_HE4_criterio_demanda.Items.Clear()
            If error_Txt = "" Then
                For i As Integer = 0 To ds_criterios.Tables(0).Rows.Count - 1
                    ccf_DB_HE4_criterio_demanda.Items.Add(ds_criterios.Tables(0).Rows(i).Item("Criterio_demanda"))
                Next
            End If
        End If
    End Sub
#End Region
#Region "Métodos y funciones privados"
    ''' <summary>
    ''' Selecting criterion i reads row i of ds_criterios. A null unit or litres column leaves that
    ''' box editable; otherwise the box is made read-only and filled from the row. Litres reach the
    ''' litros property inside comprueba_valores_litros.
    ''' </summary>
    Private Sub ccf_DB_HE4_criterio_demanda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_DB_HE4_criterio_demanda.SelectedIndexChanged
        Dim selectNode As Integer = -1
        selectNode = sender.SelectedIndex
        Select Case selectNode
            Case 0, 1
                Control_informacion1.Visible = True
            Case Else
                Control_informacion1.Visible = False
        End Select
        If selectNode >= 0 Then
            If Not ds_criterios Is Nothing Then
                With ds_criterios.Tables(0).Rows(selectNode)
                    Dim litros As String
                    Dim medida As String
                    Dim valor_litros As Integer
                    'inicialización de estados de los objetos
                    If .Item("unidades_criterio") Is DBNull.Value Then
                        tb_unidad_criterio_demanda.ReadOnly = False
                        tb_unidad_criterio_demanda.BackColor = _color_de_fondo
                        tb_litros.Visible = True
                        ccf_litros.Visible = False
                    Else
                        tb_unidad_criterio_demanda.BackColor = _color_readonly_claro
                        tb_unidad_criterio_demanda.ReadOnly = True
                        medida = ds_criterios.Tables(0).Rows(selectNode).Item("unidades_criterio")
                    End If
                    If .Item("litros") Is DBNull.Value Then
                        tb_litros.ReadOnly = False
                        tb_litros.BackColor = _color_de_fondo
                        tb_litros.Visible = True
                        ccf_litros.Visible = False
                    Else
                        tb_litros.ReadOnly = True
                        tb_litros.BackColor = _color_readonly_claro
                        litros = ds_criterios.Tables(0).Rows(selectNode).Item("litros")
                        valor_litros = comprueba_valores_litros(litros)
                    End If
                    'Lanzamos el evento que haya cambiado medida-litros
                    Me.medida = medida
                    If valor_litros > 0 Then
                        Me.litros = valor_litros
                    End If
                End With
            End If
            ' sender.text is the chosen item's text, which becomes the criterio value before
            ' cambia_criterio is raised.
            Me.criterio = sender.text
            RaiseEvent cambia_criterio(Me)
        End If
    End Sub
    ''' <summary>
    ''' A '-' after the first character marks a range such as "20-30". Both ends are parsed with
    ''' CInt, the range combo replaces the text box at the same spot, and selecting its first item
    ''' makes ccf_litros_SelectedIndexChanged set litros to 20. A non-numeric end throws here. Any
    ''' other text is shown in the text box and applied as one value.
    ''' </summary>
    Private Function comprueba_valores_litros(ByVal sLitros As String) As Double
        Dim valor As Double
        If sLitros.IndexOf("-") > 0 Then
            Dim arr_litros As String() = sLitros.Split("-")
            Dim valor_inferior As Integer = CInt(Replace(arr_litros(0), "-", ""))
            Dim valor_superior As Integer = CInt(Replace(arr_litros(1), "-", ""))
            carga_valor_combo_litros(valor_inferior, valor_superior)
            tb_litros.Visible = False
            ccf_litros.Visible = True
            ' Items.Clear left the index at -1, so this change fires
            ' ccf_litros_SelectedIndexChanged. If the range's lower end exceeds the upper, the
            ' list is empty and this assignment throws.
            ccf_litros.SelectedIndex = 0
            ccf_litros.Location = tb_litros.Location
        Else
            tb_litros.Visible = True
            ccf_litros.Visible = False
            ' Writing the box already fires tb_litros_TextChanged1, which sets litros; the next
            ' line sets it again directly.
            tb_litros.Text = sLitros
            Me.litros = obten_doble(sLitros)
            Return valor
        End If
    End Function
    Private Sub carga_valor_combo_litros(ByVal lim_inferior As Integer, ByVal lim_superior As Integer)
        ccf_litros.Items.Clear()
        ' Both limits are included: 20 to 30 gives eleven items.
        For i As Integer = lim_inferior To lim_superior
            ccf_litros.Items.Add(i)
        Next
    End Sub
    Private Sub ccf_litros_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_litros.SelectedIndexChanged
        If sender.text <> "" Then
            Me.litros = CInt(sender.text)
        End If
    End Sub
    ''' <summary>
    ''' The event is raised even for an empty box, which leaves numero_unidades unchanged.
    ''' </summary>
    Private Sub tb_numero_unidades_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_num_unidades.TextChanged
        If sender.text <> "" Then Me.numero_unidades = obten_doble(sender.text)
        RaiseEvent cambia_numero_unidades(Me)
    End Sub
    ''' <summary>
    ''' demanda = litros × units × (60 − cold water temp) / (reference temp − cold water temp). For
    ''' example, 28 L × 4 units with 10 and 45 gives 112 × 50 / 35 = 160. Nothing changes unless
    ''' litres and units are both above zero. Equal temperatures or a result of zero or below set
    ''' demanda to 0.
    ''' </summary>
    Private Sub calcula_demanda()
        If (obten_doble(litros) > 0) And (obten_doble(numero_unidades) > 0) Then
            Dim cociente As Double = 0
            Dim dividendo As Double = 0
            dividendo = obten_doble(litros) * obten_doble(numero_unidades)
            If obten_doble(TemperaturaReferencia) - obten_doble(Me.TemperaturaAguaFria) <> 0 Then
                cociente = dividendo * ((60 - obten_doble(TemperaturaAguaFria)) / (obten_doble(TemperaturaReferencia) - obten_doble(Me.TemperaturaAguaFria)))
            End If
            If cociente > 0 Then
                Me.demanda = cociente
            Else
                Me.demanda = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every focus or click handler below raises got_focus, so any part of the control marks this
    ''' instance as active for the host.
    ''' </summary>
    Private Sub ccf_DB_HE4_criterio_demanda_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_DB_HE4_criterio_demanda.GotFocus
        RaiseEvent got_focus(Me)
    End Sub
    Private Sub tb_unidad_criterio_demanda_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_unidad_criterio_demanda.GotFocus
        RaiseEvent got_focus(Me)
    End Sub
    Private Sub tb_numero_unidades_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_num_unidades.GotFocus
        RaiseEvent got_focus(Me)
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is attached to Click, not TextChanged.
    ''' </summary>
    Private Sub tb_litros_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_litros.Click
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub tb_demanda_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_demanda.Click
        RaiseEvent got_focus(Me)
    End Sub
    Private Sub tb_Temp_agua_fria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Temp_agua_fria.Click
        RaiseEvent got_focus(Me)
    End Sub
    Private Sub tb_Temp_referencia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Temp_referencia.Click
        RaiseEvent got_focus(Me)
    End Sub
    Private Sub ccf_litros_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_litros.GotFocus
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub Panel56_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel56.GotFocus
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub tb_litros_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_litros.TextChanged
        ' Text ending in '.' or ',' is skipped until another character follows. Typing "2.5"
        ' applies 2 at "2", skips "2.", then applies "2.5".
        If sender.text <> "" And (sender.Text.LastIndexOf(".") <> sender.Text.Length - 1) And (sender.Text.LastIndexOf(",") <> sender.Text.Length - 1) Then Me.litros = Me.obten_doble(sender.text)
    End Sub

    Private Sub tb_Temp_agua_fria_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Temp_agua_fria.TextChanged
        If sender.text <> "" Then
            ' The setter skips rewriting the box because the parsed box text already equals the
            ' value, so this handler is not re-entered from there.
            Me.TemperaturaAguaFria = obten_doble(sender.text)
            RaiseEvent cambia_temp_agua_fria(Me)
        End If
    End Sub

    Private Sub tb_Temp_referencia_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Temp_referencia.TextChanged
        If sender.text <> "" Then
            Me.TemperaturaReferencia = obten_doble(sender.text)
            RaiseEvent cambia_temp_referencia(Me)
        End If
    End Sub

    ''' <summary>
    ''' Loads the named embedded RTF resource and hands it to the information control through its
    ''' late-bound Cargar_RTF, along with the title, footer and window-title texts.
    ''' </summary>
    Private Sub Por_informacions(ByVal control As Object, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        Dim sRtf As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(rtf)
        control.Cargar_RTF(sRtf, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
#End Region
End Class
