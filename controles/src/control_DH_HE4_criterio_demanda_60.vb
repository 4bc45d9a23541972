' Lets the user pick a demand criterion from the rows of table DB_HE_Seccion4_criterios_demanda
' and works out a demand as litres per unit times number of units. Setting conexionCAT loads the
' criteria into the combo and keeps the DataSet in ds_criterios. The combo's selection index is
' then used as a row index into that DataSet to prefill units and litres. Litres come from a fixed
' value, a range offered in ccf_litros, or user typing, and each change to litros or
' numero_unidades reruns calcula_demanda. Changes are reported to the host through the cambia_*
' events, and focus on or clicks in the child controls raise got_focus.
Imports Idiomas.IdiomasUtilidades

Public Class control_DH_HE4_criterio_demanda_60

    ''' <summary>
    ''' Catalogue connection; the criteria list is loaded only when a non-null value is assigned
    ''' through conexionCAT.
    ''' </summary>
    Dim _oconn_CAT As OleDb.OleDbConnection
    Dim error_Txt As String = ""
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Result of the last criteria query; row i of its first table backs combo item i, so the
    ''' selection handler can index it directly.
    ''' </summary>
    Dim ds_criterios As DataSet
    Dim _criterio_demanda As String
    Dim _unidades_medida As String 'Unidades en las que se mide el criterio de demanda
    Dim _litros As Double
    ''' <summary>
    ''' Stored as Integer although numero_unidades exposes Double, so fractional values are rounded
    ''' when assigned.
    ''' </summary>
    Dim _numero_unidades As Integer
    Dim _demanda As Double
    Dim _indice_posicion As Integer
    Dim _seleccionado As Boolean
    ''' <summary>
    ''' Background colours: the first marks the selected control, the second marks boxes made
    ''' read-only by a criterion, and the third is the normal state.
    ''' </summary>
    Dim _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Dim _color_readonly_claro As Color = Color.FromArgb(226, 236, 242)
    Dim _color_de_fondo As Color = Color.White

    Public Event cambia_demanda(ByVal sender As control_DH_HE4_criterio_demanda_60)
    Public Event got_focus(ByVal sender As control_DH_HE4_criterio_demanda_60)
    Public Event cambia_litros(ByVal sender As control_DH_HE4_criterio_demanda_60)
    Public Event cambia_unidades_medida(ByVal sender As control_DH_HE4_criterio_demanda_60)
    Public Event cambia_numero_unidades(ByVal sender As control_DH_HE4_criterio_demanda_60)
    Public Event cambia_criterio(ByVal sender As control_DH_HE4_criterio_demanda_60)

    ''' <summary>
    ''' The connection goes through conexionCAT rather than the field, so the criteria combo is
    ''' filled as soon as the designer controls exist; a null connection leaves the combo empty
    ''' until the property is set later.
    ''' </summary>
    Public Sub New(ByVal oconn_Cat As OleDb.OleDbConnection)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        If Not oconn_Cat Is Nothing Then
            conexionCAT = oconn_Cat
        End If

        Por_informacions(Control_informacion1, "DB_HE_terminoloxia_22_uso_residencial_vivienda.rtf", "Cálculo del número de personas en el uso residencial vivienda", "", "")

    End Sub

    Public Property conexionCAT() As OleDb.OleDbConnection
        Get
            Return _oconn_CAT
        End Get
        Set(ByVal poconn_CAT As OleDb.OleDbConnection)
            _oconn_CAT = poconn_CAT
            If Not _oconn_CAT Is Nothing Then
                ' Carga la lista con criterios de consumo
                carga_combo_criterios()
            End If

        End Set
    End Property
    ''' <summary>
    ''' Writing this also updates the unit text box; assigning Nothing clears it, which happens when
    ''' the selected criterion has no unit in its row.
    ''' </summary>
    Public Property medida() As String
        Get
            Return _unidades_medida
        End Get
        Set(ByVal value As String)
            _unidades_medida = value
            tb_unidad_criterio_demanda.Text = value

            ' Evento para alertar
            RaiseEvent cambia_unidades_medida(Me)
        End Set
    End Property
    ''' <summary>
    ''' Only mirrors the value into the combo text and raises no event; the combo handler raises
    ''' cambia_criterio itself.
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
    ''' Demand is recomputed before cambia_litros is raised, so listeners see cambia_demanda first.
    ''' Writing the text box fires tb_litros TextChanged, which assigns litros again from the parsed
    ''' text; the cycle stops once the text no longer changes.
    ''' </summary>
    Public Property litros() As Double
        Get
            Return _litros
        End Get
        Set(ByVal value As Double)
            _litros = value
            tb_litros.Text = _litros
            calcula_demanda()

            ' Evento para alertar
            RaiseEvent cambia_litros(Me)

        End Set
    End Property
    ''' <summary>
    ''' The value passes through obten_doble and is then rounded into the Integer field by the
    ''' implicit conversion, so 3.7 becomes 4 while the text box still shows 3.7.
    ''' cambia_numero_unidades is raised by the text box handler, not here.
    ''' </summary>
    Public Property numero_unidades() As Double
        Get
            Return _numero_unidades
        End Get
        Set(ByVal value As Double)
            _numero_unidades = obten_doble(value)
            tb_num_unidades.Text = value
            calcula_demanda()

        End Set
    End Property
    ''' <summary>
    ''' Assigning here recomputes nothing; it only shows the number in the text box and raises
    ''' cambia_demanda.
    ''' </summary>
    Public Property demanda() As Double
        Get
            Return _demanda
        End Get
        Set(ByVal value As Double)
            _demanda = value
            tb_demanda.Text = obten_doble(value)

            ' Evento para alertar
            RaiseEvent cambia_demanda(Me)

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
    ''' Selection changes only the colours and the info icon; the icon shows only while combo item 0
    ''' or 1 is selected, the same rule the combo handler applies.
    ''' </summary>
    Public Property Seleccion() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal pbSeleccionado As Boolean)
            _seleccionado = pbSeleccionado
            If pbSeleccionado Then
                ' Si está seleccionado, pone el color de fondo activo
                Me.BackColor = _color_seleccionado
                ' Y si corresponde, muestra el icono de información
                Dim cual As Integer = -1
                cual = ccf_DB_HE4_criterio_demanda.SelectedIndex
                Select Case cual
                    Case 0, 1
                        Control_informacion1.Visible = True
                    Case Else
                        Control_informacion1.Visible = False
                End Select
            Else
                ' Si está deseleccionado, pone el color de fondo inactivo
                Me.BackColor = _color_de_fondo
                ' Caso de deselección, quita el icono de información
                Control_informacion1.Visible = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Converts any object to a Double by replacing every "." with "," and parsing with the current
    ''' culture, so it expects a comma decimal separator: "12.5" becomes "12,5" and reads as 12.5
    ''' under such a culture. Null, empty or unparsable input throws inside the Try and yields 0, so
    ''' callers cannot tell a real 0 from bad input.
    ''' </summary>
    Public Shared Function obten_doble(ByVal text As Object) As Double
        Dim icifra As String
        Dim dcifra As Double
        Try
            icifra = text.ToString
            icifra = icifra.Replace(".", ",")
            dcifra = Double.Parse(icifra)
        Catch ex As Exception
            dcifra = 0
        End Try
        Return dcifra
    End Function
    ''' <summary>
    ''' The combo is cleared even when the query reports an error, which leaves it empty. Items are
    ''' added in row order, so each combo index equals its row index.
    ''' </summary>
    Public Sub carga_combo_criterios()

        If Not _oconn_CAT Is Nothing Then

            Dim sConsulta As String = ""
            ' Carga del combo #########################################################
            acceso_bd.conexion = _oconn_CAT
            sConsulta = "select * from DB_HE_Seccion4_criterios_demanda"
            ds_criterios = acceso_bd.ejecuta_consulta(sConsulta, error_Txt)
            ccf_DB_HE4_criterio_demanda.Items.Clear()
            If error_Txt = "" Then
                Dim i As Integer
                For i = 0 To ds_criterios.Tables(0).Rows.Count - 1
                    ccf_DB_HE4_criterio_demanda.Items.Add(ds_criterios.Tables(0).Rows(i).Item("Criterio_demanda"))
                Next
            End If
            ' Fin carga del combo ######################################################
        End If

    End Sub
    ''' <summary>
    ''' sender is the combo, used late-bound. SelectedIndex is -1 when nothing is selected; in that
    ''' case units and litres stay as they are and no event is raised.
    ''' </summary>
    Private Sub ccf_DB_HE4_criterio_demanda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_DB_HE4_criterio_demanda.SelectedIndexChanged
        Dim cambio As Integer = sender.SelectedIndex

        ' Controlar visibilidad del icono de información
        Select Case cambio
            Case 0, 1
                Control_informacion1.Visible = True
            Case Else
                Control_informacion1.Visible = False
        End Select
        Dim barrio As DataRow
        If cambio >= 0 Then
            Dim numero_litros As Integer
            Dim sLitros As String
            Dim sMedida As String
            If Not ds_criterios Is Nothing Then
                barrio = ds_criterios.Tables(0).Rows(cambio)

                ' Ponemos el control de litros en el estado predefinido por el criterio
                If barrio.Item("unidades_criterio") Is DBNull.Value Then
                    tb_unidad_criterio_demanda.ReadOnly = False
                    tb_unidad_criterio_demanda.BackColor = Me._color_de_fondo
                    tb_litros.Visible = True
                    ccf_litros.Visible = False
                Else
                    ' Si hay valor, la ponemos "read only" y pintamos el fondo más claro
                    tb_unidad_criterio_demanda.BackColor = Me._color_readonly_claro
                    tb_unidad_criterio_demanda.ReadOnly = True
                    sMedida = ds_criterios.Tables(0).Rows(cambio).Item("unidades_criterio")
                End If

                ' A null litres value lets the user type one. Otherwise the text goes to
                ' comprueba_valores_litros, which sets litros itself, either directly or through
                ' the range combo.
                If barrio.Item("litros") Is DBNull.Value Then
                    tb_litros.ReadOnly = False
                    tb_litros.BackColor = Me._color_de_fondo
                    tb_litros.Visible = True
                    ccf_litros.Visible = False
                Else
                    tb_litros.ReadOnly = True
                    tb_litros.BackColor = Me._color_readonly_claro
                    sLitros = ds_criterios.Tables(0).Rows(cambio).Item("litros")
                    numero_litros = comprueba_valores_litros(sLitros)
                End If
                barrio = Nothing
                medida = sMedida
                If numero_litros > 0 Then
                    litros = numero_litros
                End If
            End If
            ' criterio takes the combo's current text after units and litres are applied, so
            ' cambia_criterio listeners see the finished state.
            criterio = sender.text
            ' Evento para alertar
            RaiseEvent cambia_criterio(Me)
        End If

    End Sub


    ''' <summary>
    ''' A hyphen after the first character marks a range "lower-upper". For "30-40" the combo gets
    ''' 30 to 40, and selecting index 0 fires ccf_litros_SelectedIndexChanged, which sets litros to
    ''' 30. Any other text is shown in the text box and parsed into litros with obten_doble.
    ''' </summary>
    Private Function comprueba_valores_litros(ByVal sLitros As String) As Double

        Dim iLitros As Double
        If sLitros.IndexOf("-") > 0 Then
            '*******************  múltiples
            ' Divide ambos números
            Dim numeros As String() = sLitros.Split("-"c)

            ' Obtine el menor
            Dim menor As Integer = CInt(Replace(numeros(0), "-", ""))

            Dim mayor As Integer = CInt(Replace(numeros(1), "-", ""))

            ' Crea el combo con los límites
            carga_valor_combo_litros(menor, mayor)
            ' Ocultamos la caja de texto de tipo
            tb_litros.Visible = False
            ' Mostramos el ccf de litros
            ccf_litros.Visible = True
            ccf_litros.SelectedIndex = 0
            ' The combo is placed over the hidden text box so it takes the same spot in the
            ' layout.
            ccf_litros.Location = tb_litros.Location
        Else
            tb_litros.Visible = True
            ccf_litros.Visible = False
            tb_litros.Text = sLitros
            litros = obten_doble(sLitros)
            iLitros = Nothing
        End If
        Return iLitros
    End Function
    ''' <summary>
    ''' Both limits are inclusive, so 30 and 40 give eleven items; a lower limit above the upper one
    ''' leaves the list empty.
    ''' </summary>
    Private Sub carga_valor_combo_litros(ByVal lim_inferior As Integer, _
                                         ByVal lim_superior As Integer)
        ccf_litros.Items.Clear()
        Dim i As Integer
        For i = lim_inferior To lim_superior
            ccf_litros.Items.Add(i)
        Next
    End Sub

    ''' <summary>
    ''' Runs both on a user choice and when comprueba_valores_litros selects index 0. Items are
    ''' whole numbers, so CInt does not round here.
    ''' </summary>
    Private Sub ccf_litros_SelectedIndexChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) Handles ccf_litros.SelectedIndexChanged
        ' Esta función actualiza el entero de litros por plaza cuando lo teclea el usuario
        If sender.text <> "" Then
            litros = CInt(sender.text)
        End If

    End Sub
    ''' <summary>
    ''' Empty text keeps the previous count, but cambia_numero_unidades is still raised on every
    ''' text change, including changes made by the numero_unidades setter.
    ''' </summary>
    Private Sub tb_numero_unidades_TextChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) Handles tb_num_unidades.TextChanged
        ' Esta función actualiza el entero de plazas cuando lo teclea el usuario
        If sender.text <> "" Then
            numero_unidades = obten_doble(sender.text)
        End If


        ' Evento para alertar
        RaiseEvent cambia_numero_unidades(Me)

    End Sub
    ''' <summary>
    ''' Demand is recomputed only when both factors are positive, e.g. 28 litres and 4 units give
    ''' 112. If either is zero, the previous demanda and its text stay unchanged.
    ''' </summary>
    Private Sub calcula_demanda()
        ' Esta función actualiza el valor de la demanda cuando se cambia cualquier producto intervenient
        ' en él

        If obten_doble(litros) > 0 And obten_doble(numero_unidades) > 0 Then
            ' Calcula el número de litros totales al día
            Dim _demanda_diaria As Double = obten_doble(litros) * obten_doble(numero_unidades)
            ' Lo asigna a la propiedad demanda
            demanda = _demanda_diaria
        End If
    End Sub
    ''' <summary>
    ''' Together with the handlers below, this forwards focus or clicks from child controls as
    ''' got_focus, so the host learns this control was entered whichever child received it.
    ''' </summary>
    Private Sub ccf_DB_HE4_criterio_demanda_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_DB_HE4_criterio_demanda.GotFocus
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub tb_unidad_criterio_demanda_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_unidad_criterio_demanda.GotFocus
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub tb_numero_unidades_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_num_unidades.GotFocus
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    ''' <summary>
    ''' Despite its name this handles Click, so clicking the litres box raises got_focus even while
    ''' it is read-only.
    ''' </summary>
    Private Sub tb_litros_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_litros.Click
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub tb_demanda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_demanda.Click
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub ccf_litros_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_litros.GotFocus
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    Private Sub Panel56_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel56.GotFocus
        ' Evento para alertar
        RaiseEvent got_focus(Me)
    End Sub

    ''' <summary>
    ''' Empty text and text ending in "." or "," are skipped, so a partly typed decimal like "12,"
    ''' is not parsed and written back as "12" by the litros setter while the user is still typing.
    ''' </summary>
    Private Sub tb_litros_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_litros.TextChanged
        ' Esta función actualiza los litros cuando los teclea el usuario
        If sender.text <> "" And (sender.Text.LastIndexOf(".") <> sender.Text.Length - 1) And (sender.Text.LastIndexOf(",") <> sender.Text.Length - 1) Then
            litros = obten_doble(sender.text)
        End If
    End Sub

    ''' <summary>
    ''' Opens the embedded resource stream named by rtf and hands it to the given control's
    ''' late-bound Cargar_RTF. The optional texts are passed in the order titulo, pe_de_paxina,
    ''' titulo_form, which differs from their order as parameters.
    ''' </summary>
    Private Sub Por_informacions(ByVal control As Object, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        '' Carga la información sobre el criterio de demanda seleccionado
        '************************************************************************************************
        '************************************************************************************************
        Dim resource As IO.Stream = Get_Stream_Recurso_Incrustado(rtf)

        control.Cargar_RTF(resource, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        '************************************************************************************************
        '************************************************************************************************

    End Sub

    ''' <summary>
    ''' Copies the panel colour to the info icon on each repaint, so the icon keeps matching the
    ''' panel background whenever the panel is redrawn.
    ''' </summary>
    Private Sub Panel56_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel56.Paint
        Control_informacion1.CorDeFondo = Panel56.BackColor
    End Sub
End Class
