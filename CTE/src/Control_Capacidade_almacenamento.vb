''' <summary>
''' Edits the value Pv and five fraction rows of the first immediate-storage space in the structure
''' assigned through Espacios_de_almacenamiento_inmediato. Assigning that structure copies dPv into
''' Txt_Pv and fractions 0 to 4 into the five item controls. During that load _cargando_datos is
''' set, so the events it causes don't mark the control modified. Afterwards, a valid number typed
''' in Txt_Pv becomes dPv and is pushed to every item as V_Pv, and item fractions are written back
''' to the space by Posicion. Changes outside loading set Modificado, which raises
''' Evento_modificouse, and link labels open embedded images or language-specific RTF texts in modal
''' forms.
''' </summary>
Public Class Control_Capacidade_almacenamento

    Private C_RTF_INFO_01 As String = "DB_HS2_Almacens_01"                  'rtf de información inicio
    Public Event Evento_modificouse(ByVal c As Control_Capacidade_almacenamento)
    Private _elementos As Tipos_de_datos.Estructuras.Item_Espacios_de_almacenamiento_inmediato
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False
    ''' <summary>
    ''' Starts True so that events raised while InitializeComponent builds the child controls cannot
    ''' mark the control modified; the constructor clears it, and the Espacios setter sets it again
    ''' around each load.
    ''' </summary>
    Private _cargando_datos As Boolean = True
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.Nueva
    Private _dOcupacion As Double = 0.0

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _cargando_datos = False
    End Sub

    Public Property Espacios_de_almacenamiento_inmediato() As Tipos_de_datos.Estructuras.Item_Espacios_de_almacenamiento_inmediato
        Get
            Return _elementos
        End Get
        Set(ByVal e As Tipos_de_datos.Estructuras.Item_Espacios_de_almacenamiento_inmediato)
            _elementos = e
            ' Loading writes Txt_Pv.Text, whose TextChanged handler recalculates; with the flag
            ' set, that pass neither copies item fractions back nor sets Modificado.
            Me._cargando_datos = True
            Cargar_os_datos_do_elemento()
            Me._cargando_datos = False
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return Me._modificado
        End Get
        Set(ByVal v As Boolean)
            Me._modificado = v
            ' Only a change to True raises the event; setting False just clears the flag.
            If v Then RaiseEvent Evento_modificouse(Me)
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
        End Set
    End Property

    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            Me._tipo_de_obra = value
        End Set
    End Property

    Public ReadOnly Property Vacio() As Boolean
        Get
            Return Me._vacio
        End Get
    End Property

    Public Property Ocupacion() As Double
        Get
            Return Me._dOcupacion
        End Get
        Set(ByVal d As Double)
            Me._dOcupacion = d
            ' The recalculation reads dPv from the space, not the value given here, which is only
            ' kept for the getter.
            Calcular_C_HS_en_funcion_de_la_ocupacion()
        End Set
    End Property

    Private Sub Cargar_os_datos_do_elemento()
        Dim eei As Object

        ' Only element 0 of the array is shown; a missing or empty array leaves the controls as
        ' they were.
        If (Me._elementos.Espacios_de_almacenamiento_inmediato Is Nothing) Then Exit Sub
        If (Me._elementos.Espacios_de_almacenamiento_inmediato.Length < 1) Then Exit Sub

        eei = Me._elementos.Espacios_de_almacenamiento_inmediato(0)

        If (eei.vFraccions.Fraccions Is Nothing) Then Exit Sub

        ' The format keeps at least one integer digit and up to four decimals, so 1.234567 shows
        ' as 1.2346 and 3 as 3; setting Text fires Txt_Pv_TextChanged while the loading flag is
        ' still set.
        Me.Txt_Pv.Text = Format(eei.dPv, "############0.####")

        ' Positions 0 to 4 go to items 01 to 05, so a fraction array that is not Nothing needs at
        ' least five entries.
        Me.Control_Capacidade_almacenamento_item_01.Fraccion = CType(eei.vFraccions.Fraccions(0), Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)
        Me.Control_Capacidade_almacenamento_item_02.Fraccion = CType(eei.vFraccions.Fraccions(1), Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)
        Me.Control_Capacidade_almacenamento_item_03.Fraccion = CType(eei.vFraccions.Fraccions(2), Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)
        Me.Control_Capacidade_almacenamento_item_04.Fraccion = CType(eei.vFraccions.Fraccions(3), Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)
        Me.Control_Capacidade_almacenamento_item_05.Fraccion = CType(eei.vFraccions.Fraccions(4), Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)

    End Sub

    Private Sub Marcar_modificado()
        If (Me._cargando_datos = True) Then Exit Sub
        Me.Modificado = True
    End Sub

    Private Sub mostrar_info(ByVal sArquivo As String, ByVal id_titulo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim ficheiro_xeral As String
        Dim form_info As controles.Form_Informacion_Rtf
        Dim titulo As String = ""
        Dim form_info_img As controles.Form_mostrar_imaxe
        Dim imaxe As System.Drawing.Bitmap

        ' In image mode sArquivo is the full resource name and id_titulo is not used; the form,
        ' bitmap and stream are disposed once the modal window closes.
        If (e_Imaxe = True) Then
            form_info_img = New controles.Form_mostrar_imaxe
            Dim fluxo_imaxe As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo)
            imaxe = New System.Drawing.Bitmap(fluxo_imaxe)
            form_info_img.Imaxe = imaxe
            form_info_img.TituloFormulario = ""
            form_info_img.TituloImaxe = sTexto_imaxe
            form_info_img.ShowDialog()
            form_info_img.Dispose()
            imaxe.Dispose()
            fluxo_imaxe.Dispose()
        Else
            'cargamos o ficheiro
            form_info = New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            ' For RTF, sArquivo is a base name completed with the extension for the current
            ' language, so each language reads its own embedded text.
            form_info.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
            form_info.StartPosition = FormStartPosition.CenterScreen
            ' An empty id leaves the title empty instead of looking up a message.
            If (id_titulo <> "") Then
                titulo = Idiomas.IdiomasUtilidades.cargar_mensaxe(id_titulo, Me._idioma)
            End If
            form_info.pe_de_paxina = ""

            form_info.Titulo = titulo
            form_info.titulo_formulario = titulo

            form_info.ShowDialog()
        End If
    End Sub

#Region "links"
    Private Sub Lkl_fraccion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fraccion.LinkClicked
        ' Image links pass the file name with its extension and True; the text links below pass a
        ' base name and take the RTF branch.
        Me.mostrar_info("DB_HS_S2_Taboa_A_3_bn.png", "", True)
    End Sub

    Private Sub Lkl_Cf_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Cf.LinkClicked
        Me.mostrar_info("DB_HS_S2_Figura_2_1_bn.png", "", True)
    End Sub

    Private Sub Lkl_Mf_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.mostrar_info("DB_HS2_Fraccions_Mf", "")
    End Sub

    Private Sub Lkl_SU_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Sr_HS.LinkClicked
        Me.mostrar_info("DB_HS2_Fraccions_SU", "")
    End Sub

    Private Sub Lkl_SUt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_SUt.LinkClicked
        Me.mostrar_info("DB_HS2_Fraccions_SUt", "")
    End Sub

#End Region

    Private Sub Txt_Pv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Pv.TextChanged
        Dim d As Double = funciones.funciones.obten_doble_NaN(Me.Txt_Pv.Text)

        If (Me._elementos.Espacios_de_almacenamiento_inmediato Is Nothing) Then Exit Sub
        If (Me._elementos.Espacios_de_almacenamiento_inmediato.Length < 1) Then Exit Sub

        ' Text that doesn't parse is replaced by the stored dPv, and that assignment fires this
        ' handler again with a number: typing x over 12.5 restores 12.5, and the second pass
        ' stores 12.5 unchanged and recalculates.
        If (Double.IsNaN(d)) Then
            Me.Txt_Pv.Text = Format(Me._elementos.Espacios_de_almacenamiento_inmediato(0).dPv, "############0.####")
            Exit Sub
        End If
        ' A valid number becomes the new dPv before the recalculation pushes it to the items.
        Me._elementos.Espacios_de_almacenamiento_inmediato(0).dPv = d
        Calcular_C_HS_en_funcion_de_la_ocupacion()


    End Sub

    ''' <summary>
    ''' Called from Txt_Pv changes and from the Ocupacion setter: sends dPv to all five items, then,
    ''' outside loading, takes their fractions back and marks the control modified.
    ''' </summary>
    Private Sub Calcular_C_HS_en_funcion_de_la_ocupacion()
        Dim eei As Tipos_de_datos.Estructuras.Item_Espacio_de_almacenamiento_inmediato

        If (Me._elementos.Espacios_de_almacenamiento_inmediato Is Nothing) Then Exit Sub
        If (Me._elementos.Espacios_de_almacenamiento_inmediato.Length < 1) Then Exit Sub

        eei = Me._elementos.Espacios_de_almacenamiento_inmediato(0)
        Me.Control_Capacidade_almacenamento_item_01.V_Pv = eei.dPv
        Me.Control_Capacidade_almacenamento_item_02.V_Pv = eei.dPv
        Me.Control_Capacidade_almacenamento_item_03.V_Pv = eei.dPv
        Me.Control_Capacidade_almacenamento_item_04.V_Pv = eei.dPv
        Me.Control_Capacidade_almacenamento_item_05.V_Pv = eei.dPv
        ' The items recompute their own copies of the fractions: the space's fractions take them back
        ' (not while loading, when the items don't hold the space's fractions yet).
        For Each item As Control_Capacidade_almacenamento_item In New Control_Capacidade_almacenamento_item() {Control_Capacidade_almacenamento_item_01, Control_Capacidade_almacenamento_item_02, Control_Capacidade_almacenamento_item_03, Control_Capacidade_almacenamento_item_04, Control_Capacidade_almacenamento_item_05}
            If Not _cargando_datos AndAlso eei.vFraccions.Fraccions IsNot Nothing Then eei.vFraccions.Fraccions(item.Posicion) = item.Fraccion
        Next

        ' Does nothing while loading, so a freshly assigned structure doesn't report itself as
        ' modified.
        Marcar_modificado()
    End Sub

#Region "capacidade_de_almacenamento_en_funcion_da_funcion"
    ''' <summary>
    ''' One handler serves all five items: e.Posicion picks the slot of the fraction array that
    ''' receives the raising item's current fraction.
    ''' </summary>
    Private Sub Control_Capacidade_almacenamento_item_01_Evento_hubo_cambios(ByVal e As CTE.Control_Capacidade_almacenamento_item) Handles Control_Capacidade_almacenamento_item_01.Evento_hubo_cambios, Control_Capacidade_almacenamento_item_02.Evento_hubo_cambios, Control_Capacidade_almacenamento_item_03.Evento_hubo_cambios, Control_Capacidade_almacenamento_item_04.Evento_hubo_cambios, Control_Capacidade_almacenamento_item_05.Evento_hubo_cambios

        If (Me._elementos.Espacios_de_almacenamiento_inmediato Is Nothing) Then Exit Sub
        If (Me._elementos.Espacios_de_almacenamiento_inmediato.Length < 1) Then Exit Sub

        ' If an item raises this while loading, the fraction is still stored, but
        ' Marcar_modificado leaves Modificado alone.
        Me._elementos.Espacios_de_almacenamiento_inmediato(0).vFraccions.Fraccions(e.Posicion) = e.Fraccion
        Marcar_modificado()
    End Sub

#End Region

#Region "ocupacion_numero_de_persoas"
    ''' <summary>
    ''' Focus and clicks on the panel around the Pv box are forwarded to Txt_Pv, so the whole panel
    ''' acts as the entry field.
    ''' </summary>
    Private Sub Pnl_Pv_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pnl_Pv.GotFocus
        Me.Txt_Pv.Focus()
    End Sub

    Private Sub Pnl_Pv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pnl_Pv.Click
        Me.Txt_Pv.Focus()
    End Sub
#End Region

End Class
