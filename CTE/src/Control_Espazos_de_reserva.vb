' A Windows Forms user control for editing a reserve space (espazo de reserva). It shows the first
' reserve-space entry as a typed project surface in Txt_Sr_P and five fraction sub-controls, and
' computes a required surface into Lbl_Sr_HS. Loading runs from the Espacios_de_reserva or
' Fraccions setter into Cargar_os_datos_do_elemento. That fills the text box and sub-controls and
' calls Calcular_Sr_HS, whose label change in turn reruns Comprobar_advertencias. Edits in the
' text box, the sub-controls or Ocupacion write back into _elementos and set Modificado, which
' raises Evento_modificouse unless _cargando_datos is set. Link labels open embedded image or RTF
' help through mostrar_info.
Imports Tipos_de_datos
Imports Idiomas.IdiomasUtilidades
Imports controles

Public Class Control_Espazos_de_reserva

    Dim C_RTF_INFO_01 As String = "DB_HS2_Almacens_01"
    ''' <summary>
    ''' Holds the reserve-space collection. The calculation, the warning and the sub-control handler
    ''' all read and write index 0 of Espacios_de_reserva, while Engadir_elemento appends at
    ''' _num_elementos.
    ''' </summary>
    Private _elementos As Estructuras.Item_Espacios_de_reserva
    ''' <summary>
    ''' Starts True and is set to False by Engadir_elemento; no code here sets it back.
    ''' </summary>
    Private _vacio As Boolean = True
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _modificado As Boolean = False 'O control ainda non se modificou
    ''' <summary>
    ''' Starts True, so Modificado raises no event until the Espacios_de_reserva or Fraccions setter
    ''' finishes a load and leaves it False.
    ''' </summary>
    Private _cargando_datos As Boolean = True
    Private _tipo_de_obra As Enumerados.Tipo_de_obras = Enumerados.Tipo_de_obras.Nova_Planta
    ''' <summary>
    ''' Multiplier applied in Calcular_Sr_HS. It defaults to 0, so the computed surface is 0 until
    ''' Ocupacion is assigned.
    ''' </summary>
    Private _dOcupacion As Double
    ''' <summary>
    ''' Index of the last appended entry. -1 means none yet, so the first Engadir_elemento call
    ''' brings it to 0 and creates a fresh array.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Set to the index of the latest appended entry in Engadir_elemento.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1

    ''' <summary>
    ''' Raised from the Modificado setter with this control as argument.
    ''' </summary>
    Public Event Evento_modificouse(ByVal c As Control_Espazos_de_reserva)

#Region "Propiedades"

    Public Property Espacios_de_reserva() As Estructuras.Item_Espacios_de_reserva
        Get
            Return _elementos
        End Get
        Set(ByVal Value As Estructuras.Item_Espacios_de_reserva)
            _elementos = Value
            ' Loading raises TextChanged on Txt_Sr_P, and that handler sets Modificado. The flag
            ' keeps the event quiet during the reload and is cleared afterwards so later user
            ' edits do notify.
            _cargando_datos = True
            Cargar_os_datos_do_elemento()
            _cargando_datos = False
        End Set
    End Property

    Public Property Fraccions() As Estructuras.Item_fraccions
        Get
            ' If there is no entry, ose stays default-valued, so the getter returns an empty
            ' fractions value instead of failing.
            Dim ose As Estructuras.Item_Espacio_de_reserva
            If _elementos.Espacios_de_reserva IsNot Nothing Then
                If _elementos.Espacios_de_reserva.Length >= 1 Then
                    ose = _elementos.Espacios_de_reserva(0)
                End If
            End If
            Return ose.vFraccions
        End Get
        Set(ByVal value As Estructuras.Item_fraccions)
            ' Writes into entry 0 and reloads the display. When the collection is Nothing or
            ' empty, the value is silently discarded.
            _cargando_datos = True
            If _elementos.Espacios_de_reserva IsNot Nothing Then
                If _elementos.Espacios_de_reserva.Length >= 1 Then
                    _elementos.Espacios_de_reserva(0).vFraccions = value
                    Cargar_os_datos_do_elemento()
                End If
            End If
            _cargando_datos = False
        End Set
    End Property
    'Control modificado
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal Value As Boolean)
            _modificado = Value
            ' Only a True assignment made outside a load notifies listeners; setting False never
            ' raises the event.
            If Value = True And Not _cargando_datos Then
                RaiseEvent Evento_modificouse(Me)
            End If
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = Value
        End Set
    End Property
    Public Property Tipo_de_obra() As Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property
    Public ReadOnly Property Vacio() As Boolean
        Get
            Return _vacio
        End Get
    End Property

    Public Property Ocupacion() As Double
        Get
            Return _dOcupacion
        End Get
        Set(ByVal valor As Double)
            _dOcupacion = valor
            ' Changing the occupancy recomputes the required surface and marks the control
            ' modified, which notifies listeners unless a load is in progress.
            Actualizar_Espacios_de_reserva_en_funcion_da_ocupacion()
        End Set
    End Property

#End Region

    Public Sub New()
        Me.InitializeComponent()
        ' The flag is already True from its declaration and stays True until a setter-driven load
        ' completes.
        _cargando_datos = True
    End Sub

#Region "CARGAR CONTROL"

    ''' <summary>
    ''' Copies entry 0 into the controls. Nothing happens when there is no entry, and the
    ''' sub-controls and calculation are skipped when its fractions array is Nothing.
    ''' </summary>
    Private Sub Cargar_os_datos_do_elemento()
        If _elementos.Espacios_de_reserva IsNot Nothing Then
            If _elementos.Espacios_de_reserva.Length >= 1 Then
                Dim ose As Estructuras.Item_Espacio_de_reserva = _elementos.Espacios_de_reserva(0)

                ' The pattern keeps at least one integer digit and rounds to four decimals, e.g.
                ' 12.34567 shows as 12.3457. Assigning Text fires Txt_Sr_P.TextChanged, which
                ' parses the value back into dSrP.
                Txt_Sr_P.Text = Format(ose.dSrP, "############0.####")
                If ose.vFraccions.Fraccions IsNot Nothing Then
                    ' Indexes 0 to 4 must exist, so Fraccions is expected to hold five items, as
                    ' Get_elemento_valeiro builds.
                    Me.Control_fraccion_item_01.Fraccion = ose.vFraccions.Fraccions(0)
                    Me.Control_fraccion_item_02.Fraccion = ose.vFraccions.Fraccions(1)
                    Me.Control_fraccion_item_03.Fraccion = ose.vFraccions.Fraccions(2)
                    Me.Control_fraccion_item_04.Fraccion = ose.vFraccions.Fraccions(3)
                    Me.Control_fraccion_item_05.Fraccion = ose.vFraccions.Fraccions(4)
                    Calcular_Sr_HS()
                End If
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Called from the Ocupacion setter after _dOcupacion has been stored, so the recalculation
    ''' uses the new value.
    ''' </summary>
    Private Sub Actualizar_Espacios_de_reserva_en_funcion_da_ocupacion()
        Calcular_Sr_HS()
        Modificado = True
    End Sub

#Region "Calculos"

    ''' <summary>
    ''' Sums dFf × dMf over the checked fractions of entry 0 and multiplies by occupancy. With the
    ''' defaults from Get_elemento_valeiro, the sum is 0.03906 + 0.06048 + 0.0054 + 0.012 + 0.0378×4
    ''' = 0.26814, and occupancy 4 gives 1.07256.
    ''' </summary>
    Private Sub Calcular_Sr_HS()
        Dim dSr_HS As Double
        If _elementos.Espacios_de_reserva IsNot Nothing Then
            If _elementos.Espacios_de_reserva.Length >= 1 Then
                If _elementos.Espacios_de_reserva(0).vFraccions.Fraccions IsNot Nothing Then
                    'Precorro as fraccións para saber cal tamaño é
                    Dim fraccion As Estructuras.Item_fraccion
                    For Each fraccion In _elementos.Espacios_de_reserva(0).vFraccions.Fraccions
                        If fraccion.bCheckeado Then
                            dSr_HS += fraccion.dFf * fraccion.dMf
                        End If
                    Next
                    ' If the fractions array is Nothing this block is skipped, and 0 is stored as
                    ' dSrHS and shown.
                    dSr_HS = _dOcupacion * dSr_HS
                End If
                _elementos.Espacios_de_reserva(0).dSrHS = dSr_HS
                ' Changing this label's text raises Lbl_Sr_HS.TextChanged, which reruns
                ' Comprobar_advertencias against the new dSrHS.
                Lbl_Sr_HS.Text = Format(_elementos.Espacios_de_reserva(0).dSrHS, "############0.####")
            End If
        End If
    End Sub

#End Region

#Region "Eventos dos controis do espazo de reserva"

    ''' <summary>
    ''' Keeps the warning in step with every redisplay of the computed surface; it does not fire if
    ''' the formatted text is unchanged.
    ''' </summary>
    Private Sub Lbl_SUt_HS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_Sr_HS.TextChanged
        Comprobar_advertencias()
    End Sub

    Private Sub Txt_SUt_P_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Sr_P.TextChanged
        If _elementos.Espacios_de_reserva IsNot Nothing Then
            If _elementos.Espacios_de_reserva.Length >= 1 Then
                Try
                    ' Every '.' is turned into ',' before Double.Parse, so the accepted input
                    ' depends on the current culture's separators.
                    _elementos.Espacios_de_reserva(0).dSrP = Double.Parse(Txt_Sr_P.Text.Replace(".", ","))
                Catch ex As Exception
                    ' On a parse failure, such as empty text, the box is rewritten with the last
                    ' stored dSrP. That raises TextChanged again and reenters this handler with
                    ' parseable text.
                    Txt_Sr_P.Text = Format(_elementos.Espacios_de_reserva(0).dSrP, "############0.####")
                End Try
                Comprobar_advertencias()
                ' Reached after a failed parse as well, so any edit attempt marks the control
                ' modified.
                Modificado = True
            End If
        End If
    End Sub

#End Region

#Region "ADVERTENCIAS DO CONTROL"

    ''' <summary>
    ''' Checks entry 0 in priority order. A project surface of 3.5 or less shows the minimum-surface
    ''' message. Otherwise a computed surface larger than the project surface shows the second
    ''' message. Otherwise the warning is hidden. For example, dSrP 5 with dSrHS 1.07256 hides it,
    ''' and dSrP 1 shows the first message. With no entry, the warning is left as it was.
    ''' </summary>
    Private Sub Comprobar_advertencias()
        Dim sRestado_advertencia As String = ""
        If _elementos.Espacios_de_reserva IsNot Nothing Then
            If _elementos.Espacios_de_reserva.Length >= 1 Then
                Dim espacio_reserva As Estructuras.Item_Espacio_de_reserva = _elementos.Espacios_de_reserva(0)
                If espacio_reserva.dSrP <= 3.5 Then
                    Control_advertencia_F_01.mensaxe = "ADVERTENCIA: ""La superficie debe ser siempre superior a 3,5 m²""."
                    sRestado_advertencia += Environment.NewLine & Control_advertencia_F_01.mensaxe
                    Me.Control_advertencia_F_01.Visible = True
                ElseIf espacio_reserva.dSrHS > espacio_reserva.dSrP Then
                    sRestado_advertencia += Control_advertencia_F_01.mensaxe
                    Me.Control_advertencia_F_01.mensaxe = "ADVERTENCIA: ""La superficie útil del proyecto no puede ser inferior a la calculada según el DB-HS""."
                    Me.Control_advertencia_F_01.Visible = True
                Else
                    Me.Control_advertencia_F_01.Visible = False
                End If
            End If
        End If
    End Sub

#End Region

#Region "Mostrar distintos tipos de información"
    ''' <summary>
    ''' Tipos de información
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub mostrar_info(ByVal sArquivo As String, ByVal id_titulo As String, _
                             Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim stitulo_rtf As String = ""
        ' With e_Imaxe True, sArquivo is used as a complete embedded resource name and shown as a
        ' bitmap in a modal image form.
        If e_Imaxe = True Then
            Dim imaxe_01 As New Form_mostrar_imaxe
            Dim buits_imaxe As New Bitmap(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo))
            imaxe_01.Imaxe = buits_imaxe
            imaxe_01.TituloFormulario = ""
            imaxe_01.TituloImaxe = sTexto_imaxe
            imaxe_01.ShowDialog()
        Else
            Dim forminfo_n_1_o As New controles.Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            ' For text help, the language-dependent RTF extension for _idioma is appended to
            ' sArquivo before the embedded resource is read.
            forminfo_n_1_o.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
            forminfo_n_1_o.StartPosition = FormStartPosition.CenterScreen
            ' An empty id leaves the title blank instead of looking up a message.
            If id_titulo <> "" Then
                stitulo_rtf = Idiomas.IdiomasUtilidades.cargar_mensaxe(id_titulo, _idioma)
            End If
            forminfo_n_1_o.pe_de_paxina = ""
            forminfo_n_1_o.Titulo = stitulo_rtf
            forminfo_n_1_o.titulo_formulario = stitulo_rtf
            forminfo_n_1_o.ShowDialog()
        End If
    End Sub

#Region "EVENTOS PARA MOSTRAR INFORMACION"

    Private Sub Lkl_fraccion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_fraccion.LinkClicked
        ' Image links pass full resource names with their extension.
        mostrar_info("DB_HS_S2_Taboa_A_3_bn.png", "", True)
    End Sub
    Private Sub Lkl_Cf_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Cf.LinkClicked
        mostrar_info("DB_HS_S2_Taboa_2_1_bn.png", "", True)
    End Sub
    Private Sub Lkl_SU_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Ff.LinkClicked
        ' Text links pass base names only; mostrar_info adds the language suffix.
        mostrar_info("DB_HS2_FactorFraccion_01", "")
    End Sub
    Private Sub Lkl_SUt_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Sr_HS.LinkClicked
        mostrar_info("DB_HS2_Superficie_E_R", "")
    End Sub
    Private Sub Lkl_existe_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_existe.LinkClicked
        mostrar_info("DB_HS2_Info_E_R", "")
    End Sub
#End Region
#End Region

#Region "EVENTOS TANTO DOS DATOS DO ESPEZO DE RESERVA COMO DAS SUAS FRACCIÓNS"

    Private Sub Control_fraccion_item_Evento_modificouse(ByVal e As Control_espazo_reserva_fraccion_item) Handles Control_fraccion_item_01.Evento_modificouse, _
                                                                                                                 Control_fraccion_item_02.Evento_modificouse, _
                                                                                                                 Control_fraccion_item_03.Evento_modificouse, _
                                                                                                                 Control_fraccion_item_04.Evento_modificouse, _
                                                                                                                 Control_fraccion_item_05.Evento_modificouse

        ' e.Posicion picks the slot in entry 0's fractions, so each sub-control's Posicion must be
        ' 0 to 4. Entry 0 and its array must exist, or this indexing throws.
        _elementos.Espacios_de_reserva(0).vFraccions.Fraccions(e.Posicion) = e.Fraccion
        ' The recalculation comes before Modificado so that listeners notified by the event see
        ' the updated dSrHS.
        Calcular_Sr_HS()
        Me.Modificado = True
    End Sub

#End Region

#Region "Métodos de datos"

    ''' <summary>
    ''' Builds an unsaved entry with five fractions, all checked and with dSU 0. Their owning index
    ''' is 0 until Engadir_elemento rewrites it. Calcular_Sr_HS uses only the dFf and dMf values set
    ''' here.
    ''' </summary>
    Public Function Get_elemento_valeiro(Optional ByVal nome As String = "") As Estructuras.Item_Espacio_de_reserva
        Dim elemento As Estructuras.Item_Espacio_de_reserva
        elemento.sNome_espacio = nome
        ' The upper bound 4 gives five elements, indexes 0 to 4, matching the five fraction
        ' sub-controls.
        elemento.vFraccions.Fraccions = New Estructuras.Item_fraccion(4) {}
        elemento.vFraccions.Fraccions(0).sNome_fraccion = "Papel / cartón"
        elemento.vFraccions.Fraccions(0).iPosicion = 0
        elemento.vFraccions.Fraccions(0).bCheckeado = True 'Como non existe polo simple feito que non se coloca, checkeado indica si se considera ou non
        elemento.vFraccions.Fraccions(0).dCf = 0.0036
        elemento.vFraccions.Fraccions(0).dGf = 1.55
        elemento.vFraccions.Fraccions(0).dMf = 1
        elemento.vFraccions.Fraccions(0).dSU = 0
        elemento.vFraccions.Fraccions(0).dTf = 7
        elemento.vFraccions.Fraccions(0).dFf = 0.03906
        elemento.vFraccions.Fraccions(0).iPosicion_espacio_reserva = 0

        elemento.vFraccions.Fraccions(1).sNome_fraccion = "Envases ligeros"
        elemento.vFraccions.Fraccions(1).iPosicion = 1
        elemento.vFraccions.Fraccions(1).bCheckeado = True 'Como non existe polo simple feito que non se coloca, checkeado indica si se considera ou non
        elemento.vFraccions.Fraccions(1).dCf = 0.0036
        elemento.vFraccions.Fraccions(1).dGf = 8.4
        elemento.vFraccions.Fraccions(1).dMf = 1
        elemento.vFraccions.Fraccions(1).dSU = 0
        elemento.vFraccions.Fraccions(1).dTf = 2
        elemento.vFraccions.Fraccions(1).dFf = 0.06048
        elemento.vFraccions.Fraccions(1).iPosicion_espacio_reserva = 0

        elemento.vFraccions.Fraccions(2).sNome_fraccion = "Materia orgánica"
        elemento.vFraccions.Fraccions(2).iPosicion = 2
        elemento.vFraccions.Fraccions(2).bCheckeado = True 'Como non existe polo simple feito que non se coloca, checkeado indica si se considera ou non
        elemento.vFraccions.Fraccions(2).dCf = 0.0036
        elemento.vFraccions.Fraccions(2).dGf = 1.5
        elemento.vFraccions.Fraccions(2).dMf = 1
        elemento.vFraccions.Fraccions(2).dSU = 0
        elemento.vFraccions.Fraccions(2).dTf = 1
        elemento.vFraccions.Fraccions(2).dFf = 1
        elemento.vFraccions.Fraccions(2).dFf = 0.0054
        elemento.vFraccions.Fraccions(2).iPosicion_espacio_reserva = 0

        elemento.vFraccions.Fraccions(3).sNome_fraccion = "Vidrio"
        elemento.vFraccions.Fraccions(3).iPosicion = 3
        elemento.vFraccions.Fraccions(3).bCheckeado = True 'Como non existe polo simple feito que non se coloca, checkeado indica si se considera ou non
        elemento.vFraccions.Fraccions(3).dCf = 0.0036
        elemento.vFraccions.Fraccions(3).dGf = 0.48
        elemento.vFraccions.Fraccions(3).dMf = 1
        elemento.vFraccions.Fraccions(3).dSU = 0
        elemento.vFraccions.Fraccions(3).dTf = 7
        elemento.vFraccions.Fraccions(3).dFf = 0.012
        elemento.vFraccions.Fraccions(3).iPosicion_espacio_reserva = 0

        elemento.vFraccions.Fraccions(4).sNome_fraccion = "Varios"
        elemento.vFraccions.Fraccions(4).iPosicion = 4
        elemento.vFraccions.Fraccions(4).bCheckeado = True 'Como non existe polo simple feito que non se coloca, checkeado indica si se considera ou non
        elemento.vFraccions.Fraccions(4).dCf = 0.0036
        elemento.vFraccions.Fraccions(4).dGf = 1.5
        elemento.vFraccions.Fraccions(4).dMf = 4
        elemento.vFraccions.Fraccions(4).dSU = 0
        elemento.vFraccions.Fraccions(4).dTf = 7
        elemento.vFraccions.Fraccions(4).dFf = 0.0378
        elemento.vFraccions.Fraccions(4).iPosicion_espacio_reserva = 0

        Return elemento
    End Function

    Public Sub Engadir_elemento(ByVal e As Estructuras.Item_Espacio_de_reserva)
        ' The first call (from -1 to 0) allocates a new one-element array. Later calls use ReDim
        ' Preserve so earlier entries survive the resize.
        _num_elementos += 1
        If _num_elementos = 0 Then
            ReDim Me._elementos.Espacios_de_reserva(_num_elementos)
            e.iPosicion = _num_elementos
        Else
            ReDim Preserve _elementos.Espacios_de_reserva(_num_elementos)
            e.iPosicion = _num_elementos
        End If
        _elementos.Espacios_de_reserva(_num_elementos) = e
        'Como agora non se elimina xa non é vacío
        _vacio = False
        'Actualizar a posicion_seleccionado
        _elementos.Posicion_espacio_seleccionado = _num_elementos
        _posicion_control_actual = _num_elementos
        _elementos.Espacios_de_reserva(_num_elementos).iPosicion = _num_elementos
        ' Stamps the owning entry's index into each of its five fractions, so e must carry a
        ' five-item fractions array.
        _elementos.Espacios_de_reserva(_num_elementos).vFraccions.Fraccions(0).iPosicion_espacio_reserva = _num_elementos
        _elementos.Espacios_de_reserva(_num_elementos).vFraccions.Fraccions(1).iPosicion_espacio_reserva = _num_elementos
        _elementos.Espacios_de_reserva(_num_elementos).vFraccions.Fraccions(2).iPosicion_espacio_reserva = _num_elementos
        _elementos.Espacios_de_reserva(_num_elementos).vFraccions.Fraccions(3).iPosicion_espacio_reserva = _num_elementos
        _elementos.Espacios_de_reserva(_num_elementos).vFraccions.Fraccions(4).iPosicion_espacio_reserva = _num_elementos
        ' Shows the new entry's fractions in the sub-controls without raising the modified event.
        Me.Cargar_os_datos_dun_elemento(_elementos.Espacios_de_reserva(_num_elementos))
    End Sub

    ''' <summary>
    ''' Saves and restores the caller's loading flag rather than forcing False, so a load already in
    ''' progress stays quiet. Txt_Sr_P is not refreshed here.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Estructuras.Item_Espacio_de_reserva)
        Dim cargando_datos_orixinal As Boolean = _cargando_datos
        _cargando_datos = True

        Me.Control_fraccion_item_01.Fraccion = e.vFraccions.Fraccions(0)
        Me.Control_fraccion_item_02.Fraccion = e.vFraccions.Fraccions(1)
        Me.Control_fraccion_item_03.Fraccion = e.vFraccions.Fraccions(2)
        Me.Control_fraccion_item_04.Fraccion = e.vFraccions.Fraccions(3)
        Me.Control_fraccion_item_05.Fraccion = e.vFraccions.Fraccions(4)
        ' The warning is checked before the recalculation. The later label change reruns it if the
        ' computed value differs.
        Comprobar_advertencias()

        Calcular_Sr_HS()
        _cargando_datos = cargando_datos_orixinal
    End Sub

#End Region


    ''' <summary>
    ''' Opens the RTF help for the Mf factor in the current language.
    ''' </summary>
    Private Sub Lkl_Mf_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Mf.LinkClicked
        mostrar_info("DB_HS2_Fraccions_Mf", "")
    End Sub
End Class
