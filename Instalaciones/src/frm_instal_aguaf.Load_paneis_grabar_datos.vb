' Drives a multi-step form that shows its panels one at a time, and moves its data between the
' controls, two database connections and text files on disk. The array paneles and the index
' panel_actual are shared by the navigation handlers. Each handler that changes step hides all
' panels, shows the chosen one, and then calls comprobar_lb_siguiente_y_anterior to set the step
' indicator and the link visibility. On load, the three cargar_* setup methods fill the lookup
' arrays that panel_din and the value loops then read, and change handlers are attached only after
' the values are in. grabar_datos writes everything back through the same arrays and table
' prefixes and then clears modificado.
Imports funciones
Imports Tipos_de_datos.Enumerados
Imports funciones.funciones
Imports Idiomas.ClassIdiomas

Partial Public Class frm_instal_aguaf
    Inherits formulario_resx.form_resx

#Region "Variables"

#End Region

#Region "Propiedades"

#End Region

#Region "Funciones y procedimientos heredados"
    ''' <summary>
    ''' Steps back one panel. At the first panel nothing moves, but the indicator and links are
    ''' still refreshed. PosicionActual is 1-based while panel_actual is a 0-based index into
    ''' paneles, hence the +1.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            ' Hiding every panel before showing the target leaves exactly one step visible,
            ' whatever was on screen before.
            For x = 0 To paneles.Length - 1
                paneles(x).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Mirror of the previous handler: it advances only while panel_actual is below the last index
    ''' of paneles, so the last step is a stop.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For x = 0 To paneles.Length - 1
                paneles(x).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' A click on the step indicator jumps straight to a panel by splitting the control's width
    ''' into equal slices, one per step. For example, with a width of 300 and 6 steps each slice is
    ''' 50 pixels, so a click at X = 120 gives Floor(120 / 50) = Floor(2.4) = 2 and shows
    ''' paneles(2), the third step.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        ' sender is typed as Object, so Size.Width is resolved late at run time; this relies on
        ' sender being the indicator control itself.
        Dim ancho_total As Integer = CType(sender.size.width, Integer)
        Dim pasos_totales As Integer = progressCaracteristicas.PasosTotales
        Dim nuevo_paso As Integer
        ' Both / operators divide as Double, so the slice width keeps its fraction; the floored
        ' result is then narrowed back to Integer.
        nuevo_paso = Math.Floor(e.X / (ancho_total / pasos_totales))
        ' The range test uses PasosTotales, so it holds only while PasosTotales equals
        ' paneles.Length, which Poner_Panel and Quitar_Panel maintain. A click on the current step
        ' changes nothing.
        If nuevo_paso < progressCaracteristicas.PasosTotales And nuevo_paso >= 0 And nuevo_paso <> panel_actual Then
            panel_actual = nuevo_paso
            For x = 0 To paneles.Length - 1
                paneles(x).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Derives the navigation UI from the indicator alone. The next link hides on the last step,
    ''' the previous link hides on step 1, and the indicator itself hides when there is one step or
    ''' none. With a single step both links hide, because position 1 is then both first and last.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Inserts p into the step sequence directly after p_anterior; nothing happens if p is already
    ''' a step or p_anterior is not one. Example: with paneles = A,B,C,D and p_anterior = B (index
    ''' 1), the array grows to five slots and the loop runs i = 4 then 3, moving D and C one slot
    ''' right. p then lands in slot 2, giving A,B,p,C,D. When p_anterior is last the loop does not
    ''' run and p fills the new slot.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim existe As Integer = Array.IndexOf(paneles, p)
        Dim anterior As Integer = Array.IndexOf(paneles, p_anterior)
        If existe = -1 And anterior > -1 Then
            Dim tam As Integer = paneles.Length
            ' ReDim takes the upper bound, so passing the old length adds exactly one slot, and
            ' Preserve keeps the existing entries.
            ReDim Preserve paneles(tam)
            For i = tam To anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' The new panel is made visible but sent behind the others, so the step currently on
            ' screen stays on top.
            p.SendToBack()
            p.Visible = True
            paneles(anterior + 1) = p
            ' Keeps the indicator's step count equal to paneles.Length, which the click handler's
            ' range check depends on.
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p from the step sequence and hides it; a panel that is not a step is ignored.
    ''' Example: with A,B,p,C,D and p at index 2, the loop copies C into slot 2 and D into slot 3,
    ''' then the array is cut to upper bound 3, leaving A,B,C,D. Removing the only remaining step
    ''' leaves an empty array (upper bound -1).
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim existe As Integer = Array.IndexOf(paneles, p)
        If existe > -1 Then
            paneles(existe).Visible = False
            Dim tam As Integer = paneles.Length
            For i = existe To tam - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(tam - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds panel_din with the current connections and idioma, then reapplies language texts to
    ''' the control panels and static panels. Only cargar_idioma_en_paneles is called here, whereas
    ''' the load path also calls carga_valores.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        For i = 0 To paneles_control.Length - 1
            ' Control-panel slots whose panel is Nothing are skipped. The static-panel loop has no
            ' such check, so every entry there must hold a panel.
            If Not paneles_control(i).panel Is Nothing Then
                panel_din.cargar_idioma_en_paneles(paneles_control(i).panel, paneles_control(i).tabla, True)
            End If
        Next
        For i = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla, True)
        Next
    End Sub

#End Region


#Region "Funciones y procedimientos propios"
    ''' <summary>
    ''' Sets the form up in a fixed order: shows step 0, loads the form's stored values, fills the
    ''' lookup arrays, builds panel_din, loads panel and text box values, fills the appliance list,
    ''' and then attaches change tracking.
    ''' </summary>
    Private Sub frm_instal_aguaf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Añadimos los paneles al array de paneles
        paneles(0) = Panel0
        ' Every slot of paneles must already hold a panel here, since each one is hidden through
        ' its Visible property; only slot 0 is assigned in this method.
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0

        ' The values table name is the form's Name plus "_controis". grabar_datos saves to the
        ' same name, so renaming the form changes which table is used.
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        ' These three calls fill paneles_control, tex_box_estaticos, radio_estaticos and
        ' paneles_estaticos, which panel_din and every loop below read, so they must run first.
        cargar_controles_paneles()
        cargar_controles_estaticos()
        cargar_paneles_estaticos()
        'Para cada panel vemos si tiene datos en la bd, a según el idioma los cargamos en los controles
        'Los paneles estaticos tambien contienen elementos multilinguaje
        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_control, idioma, Nothing)
        'Para cada panel vemos si tiene datos en la bd, a según el idioma los cargamos en los controles
        'Ademas del valor de los controles multiidioma se cargan los valores de los controles normales
        For i = 0 To paneles_control.Length - 1
            If Not paneles_control(i).panel Is Nothing Then
                ' For each control panel, carga_panel_form runs before carga_valores.
                panel_din.carga_panel_form(paneles_control(i).panel, paneles_control(i).tabla)
                panel_din.carga_valores(paneles_control(i).panel, paneles_control(i).tabla)
            End If
        Next
        For i = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla, True)
            panel_din.carga_valores(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
        Next
        'Cargamos los controles editbox estaticos que almacenan valores numericos
        For i = 0 To tex_box_estaticos.Length - 1
            Dim nombre As String = tex_box_estaticos(i).nombre
            ' obtener_valor returns Nothing when no stored row exists, and assigning that to Text
            ' leaves the box empty.
            Dim valor As String = obtener_valor(nombre, tex_box_estaticos(i).tabla)
            tex_box_estaticos(i).textbox.Text = valor
        Next
        ' carga_locales runs before carga_lista, which looks up each appliance's location in
        ' ArrayLocales.
        carga_locales()
        carga_lista("Ins_Agu_Fri_Apa_Tab")

        ' Handlers are attached only after all values are loaded, so filling the controls above
        ' does not set modificado.
        eventos_paneles(Panel0)
        eventos_paneles(Panel1)
        eventos_paneles(Panel2)
        eventos_paneles(Panel3)
        eventos_paneles(Panel4)
        eventos_paneles(panel5)

        ' For the three listed work types only the label Lbl_P06_01 is hidden. Any other type
        ' shows that label, hides the indicator and the justification group, and selects
        ' Radio_01_texto.
        Select Case Tipo_de_obra
            Case Tipos_de_datos.Enumerados.Tipo_de_obras.BAJANTES, Tipos_de_datos.Enumerados.Tipo_de_obras.SANEAMENTO, Tipos_de_datos.Enumerados.Tipo_de_obras.REDE_AUGA
                Lbl_P06_01.Visible = False
            Case Else
                Lbl_P06_01.Visible = True
                progressCaracteristicas.Visible = False
                Radio_01_texto.Checked = True
                Gbx_tipo_justificacion.Visible = False

        End Select

        comprobar_lb_siguiente_y_anterior()


        Dim ControlesTexto(0) As controles.TextControl_01
        ControlesTexto(0) = TextControl_011
        ' The text path is ruta_proyecto, then "07 BD", then "Textos", then a final part named
        ' after the form. grabar_datos builds the identical path, so the two must change together.
        Cargar_TextControis(ControlesTexto, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & _
            "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)


        ' Setting Radio_01_texto.Checked above fires cambia_algo through the handlers just attached,
        ' so the flag is cleared last to start unmodified after loading.
        modificado = False
    End Sub

    ''' <summary>
    ''' Walks a container recursively and hooks cambia_algo onto the change event of each text box,
    ''' check box and radio button, so any user edit marks the form modified. Types are matched by
    ''' their exact lower-cased full type name, so a subclass of these controls is hooked only when
    ''' its own name is listed.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        For Each c As Control In panel.Controls
            Dim nombre_tipo As String = LCase(c.GetType.ToString)
            If nombre_tipo = "system.windows.forms.groupbox" Then
                eventos_groupbox(c)
            ElseIf nombre_tipo = "system.windows.forms.panel" OrElse nombre_tipo = "controles.transpanel" Then
                eventos_paneles(c)
            ElseIf nombre_tipo = "system.windows.forms.textbox" Then
                AddHandler c.TextChanged, AddressOf cambia_algo
            ElseIf nombre_tipo = "system.windows.forms.radiobutton" OrElse nombre_tipo = "controles.control_radio_flat" Then
                ' The cast requires controles.control_radio_flat to derive from RadioButton;
                ' otherwise it throws here.
                Dim rb As RadioButton = CType(c, RadioButton)
                AddHandler rb.CheckedChanged, AddressOf cambia_algo
            ElseIf nombre_tipo = "system.windows.forms.checkbox" Then
                Dim cb As CheckBox = CType(c, CheckBox)
                AddHandler cb.CheckedChanged, AddressOf cambia_algo
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same walk for group boxes, but it matches only the standard Windows Forms type names. A
    ''' controles.transpanel or controles.control_radio_flat inside a group box is neither descended
    ''' into nor hooked.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        For Each c As Control In groupbox.Controls
            Dim nombre_tipo As String = LCase(c.GetType.ToString)
            If nombre_tipo = "system.windows.forms.groupbox" Then
                eventos_groupbox(c)
            ElseIf nombre_tipo = "system.windows.forms.panel" Then
                eventos_paneles(c)
            ElseIf nombre_tipo = "system.windows.forms.textbox" Then
                AddHandler c.TextChanged, AddressOf cambia_algo
            ElseIf nombre_tipo = "system.windows.forms.radiobutton" Then
                Dim rb As RadioButton = CType(c, RadioButton)
                AddHandler rb.CheckedChanged, AddressOf cambia_algo
            ElseIf nombre_tipo = "system.windows.forms.checkbox" Then
                Dim cb As CheckBox = CType(c, CheckBox)
                AddHandler cb.CheckedChanged, AddressOf cambia_algo
            End If
        Next
    End Sub
    ''' <summary>
    ''' Both overloads set the same flag; AddressOf cambia_algo in the hooks resolves to the one
    ''' matching the EventHandler signature.
    ''' </summary>
    Private Sub cambia_algo()
        modificado = True
    End Sub
    Private Sub cambia_algo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

#Region "Carga de formularios"
    ''' <summary>
    ''' Pairs each static text box with a value key (nombre) and a table prefix, so index i in all
    ''' three blocks must describe the same field. obtener_valor appends "idioma" and "Val" to the
    ''' prefix to find its tables.
    ''' </summary>
    Private Sub cargar_controles_estaticos()
        tex_box_estaticos(0).textbox = TextBoxMaterial
        tex_box_estaticos(1).textbox = TextBoxDiametro
        tex_box_estaticos(2).textbox = TextBoxProfundidad
        tex_box_estaticos(3).textbox = TextBoxEntidad
        tex_box_estaticos(4).textbox = TextBoxPresion
        tex_box_estaticos(5).textbox = TextboxCaudal
        tex_box_estaticos(6).textbox = TextBoxLlave_corte
        tex_box_estaticos(7).textbox = TextBoxNombre_aparato
        tex_box_estaticos(8).textbox = TextBoxCaudal_aparato
        tex_box_estaticos(9).textbox = txt_cau_ins_stuacion
        tex_box_estaticos(10).textbox = txt_pre_capacidade
        tex_box_estaticos(11).textbox = txt_pre_marca
        tex_box_estaticos(12).textbox = txt_pre_modelo
        tex_box_estaticos(13).textbox = txt_red_otro

        tex_box_estaticos(0).nombre = "material_red"
        tex_box_estaticos(1).nombre = "diametro_red"
        tex_box_estaticos(2).nombre = "profundidad_red"
        tex_box_estaticos(3).nombre = "entidad_propietaria_red"
        tex_box_estaticos(4).nombre = "presion_acometida_red"
        tex_box_estaticos(5).nombre = "caudal_disponible_red"
        tex_box_estaticos(6).nombre = "llave_corte_general"
        tex_box_estaticos(7).nombre = "nombre_otro_aparato"
        tex_box_estaticos(8).nombre = "caudal_otro_aparato"
        tex_box_estaticos(9).nombre = "ubicacion_caudal"
        tex_box_estaticos(10).nombre = "capacidad_pres_acometida"
        tex_box_estaticos(11).nombre = "marca_pres_acometida"
        tex_box_estaticos(12).nombre = "modelo_pres_acometida"
        tex_box_estaticos(13).nombre = "otros_presion_acometida"

        'Asignamos valor "name" nuevo a los elementos que no lo tenian
        ' The labels keep their own names: the language files find their captions by them.
        tex_box_estaticos(9).textbox.Name = "ubicacion_caudal"
        tex_box_estaticos(10).textbox.Name = "capacidad_pres_acometida"
        tex_box_estaticos(11).textbox.Name = "marca_pres_acometida"
        tex_box_estaticos(12).textbox.Name = "modelo_pres_acometida"
        tex_box_estaticos(13).textbox.Name = "otros_presion_acometida"


        ' Entries 0 to 8 share one prefix; entries 9 to 13 use the prefixes of the sub-blocks they
        ' belong to.
        tex_box_estaticos(0).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(1).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(2).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(3).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(4).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(5).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(6).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(7).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(8).tabla = "Ins_Agu_Fri_"
        tex_box_estaticos(9).tabla = "Ins_Agu_Fri_Red_Cau_Ubi_"
        tex_box_estaticos(10).tabla = "Ins_Agu_Fri_Cal_Pre_Gru_"
        tex_box_estaticos(11).tabla = "Ins_Agu_Fri_Cal_Pre_Gru_"
        tex_box_estaticos(12).tabla = "Ins_Agu_Fri_Cal_Pre_Gru_"
        tex_box_estaticos(13).tabla = "Ins_Agu_Fri_Cal_Pre_Otr_"


        ' Radio entries of one option group get the same Name, nombre and table prefix: two
        ' entries for "red_caudal" and three for "presion_acometida".
        radio_estaticos(0).radio = radio_cau_ins
        radio_estaticos(0).radio.Name = "red_caudal"
        radio_estaticos(0).nombre = "red_caudal"
        radio_estaticos(0).tabla = "Ins_Agu_Fri_Red_Cau_"
        radio_estaticos(1).radio = radio_cau_suf
        radio_estaticos(1).radio.Name = "red_caudal"
        radio_estaticos(1).nombre = "red_caudal"
        radio_estaticos(1).tabla = "Ins_Agu_Fri_Red_Cau_"
        radio_estaticos(2).radio = radio_pre_ins
        radio_estaticos(2).radio.Name = "presion_acometida"
        radio_estaticos(2).nombre = "presion_acometida"
        radio_estaticos(2).tabla = "Ins_Agu_Fri_Cal_Pre_"
        radio_estaticos(3).radio = radio_pre_otr
        radio_estaticos(3).radio.Name = "presion_acometida"
        radio_estaticos(3).nombre = "presion_acometida"
        radio_estaticos(3).tabla = "Ins_Agu_Fri_Cal_Pre_"
        radio_estaticos(4).radio = radio_pre_suf
        radio_estaticos(4).radio.Name = "presion_acometida"
        radio_estaticos(4).nombre = "presion_acometida"
        radio_estaticos(4).tabla = "Ins_Agu_Fri_Cal_Pre_"
    End Sub
    ''' <summary>
    ''' The two static panels are read and saved through panel_din like the control panels, but
    ''' without the Nothing check.
    ''' </summary>
    Private Sub cargar_paneles_estaticos()
        paneles_estaticos(0).panel = Ins_Agu_Fri_Red_Cau
        paneles_estaticos(0).subpanel = Nothing
        paneles_estaticos(0).tabla = "Ins_Agu_Fri_Red_Cau_"
        paneles_estaticos(1).panel = Ins_Agu_Fri_Cal_Pre
        paneles_estaticos(1).subpanel = Nothing
        paneles_estaticos(1).tabla = "Ins_Agu_Fri_Cal_Pre_"
    End Sub
    ''' <summary>
    ''' Eleven control panels, at indices 0 to 10. grabar_datos saves exactly indices 0 to 10 with a
    ''' literal bound, so adding or removing an entry here needs that loop changed too.
    ''' </summary>
    Private Sub cargar_controles_paneles()
        paneles_control(0).panel = Panel_presion_necesaria
        paneles_control(0).subpanel = Nothing
        paneles_control(0).tabla = "Ins_Agu_Fri_Red_Pre_Nec_"
        paneles_control(1).panel = Panel_presion_suficiente
        paneles_control(1).subpanel = Nothing
        paneles_control(1).tabla = "Ins_Agu_Fri_Red_Pre_Suf_"
        paneles_control(2).panel = Panel_presion_datos_pres
        paneles_control(2).subpanel = Nothing
        paneles_control(2).tabla = "Ins_Agu_Fri_Red_Dat_"
        paneles_control(3).panel = Panel_caract_agua
        paneles_control(3).subpanel = Nothing
        paneles_control(3).tabla = "Ins_Agu_Fri_Car_Agu_"
        paneles_control(4).panel = Panel_partes_calibre_contador
        paneles_control(4).subpanel = Nothing
        paneles_control(4).tabla = "Ins_Agu_Fri_Par_Cal_"
        paneles_control(5).panel = Panel_partes_tuberia
        paneles_control(5).subpanel = Nothing
        paneles_control(5).tabla = "Ins_Agu_Fri_Par_Tub_"
        paneles_control(6).panel = Panel_partes_deriv_entrada
        paneles_control(6).subpanel = Nothing
        paneles_control(6).tabla = "Ins_Agu_Fri_Par_Der_Ent_"
        paneles_control(7).panel = Panel_partes_distrib_int
        paneles_control(7).subpanel = Nothing
        paneles_control(7).tabla = "Ins_Agu_Fri_Par_Dis_Int_"
        paneles_control(8).panel = Panel_partes_dist_soportes_tub
        paneles_control(8).subpanel = Nothing
        paneles_control(8).tabla = "Ins_Agu_Fri_Par_Sop_Tub_"
        paneles_control(9).panel = Panel_partes_ultimo
        paneles_control(9).subpanel = Nothing
        paneles_control(9).tabla = "Ins_Agu_Fri_Par_Ult_"
        paneles_control(10).panel = Panel_normativa
        paneles_control(10).subpanel = Nothing
        paneles_control(10).tabla = "Ins_Agu_Fri_Nor_"
    End Sub

    ''' <summary>
    ''' Reads every row of the appliance table and fills one ArrayAparatos entry per row.
    ''' numero_aparatos first receives the row count and must leave ArrayAparatos with at least that
    ''' many entries; with zero rows it is not called and the loop does nothing. On a query error
    ''' the method returns without touching the list.
    ''' </summary>
    Private Sub carga_lista(ByVal tabla As String)
        acceso_bd.conexion = oConn_P
        Dim consulta As String = "Select * from " & tabla
        Dim registros As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        If error_txt = "" Then
            If registros.Tables(0).Rows.Count > 0 Then
                numero_aparatos(registros.Tables(0).Rows.Count, False)
            End If
        Else
            Return
        End If
        For i = 0 To registros.Tables(0).Rows.Count - 1
            Dim ubicacion As String
            Dim valor As String
            Dim id_local As Integer
            Dim id_ubicacion As Integer = -1
            ubicacion = FixNull(registros.Tables(0).Rows(i).Item("Aparato"))
            ' The id_proyecto column holds the location id: grabar_tabla writes id_local into
            ' Id_Proyecto, and below it is matched against the ArrayLocales ids.
            id_local = CType(registros.Tables(0).Rows(i).Item("id_proyecto"), Integer)
            valor = FixNull(registros.Tables(0).Rows(i).Item("caudal"))
            isDouble(valor)


            Dim Local_txt As String = ""

            ' Linear search for the location. Its position j becomes the combo box SelectedIndex,
            ' which relies on the combo items being in ArrayLocales order. With no match the
            ' selection is left as it was.
            For j = 0 To ArrayLocales.Length - 1
                If ArrayLocales(j).id = id_local Then
                    Local_txt = ArrayLocales(j).sNombre
                    id_ubicacion = j
                    Exit For
                End If
            Next

            ArrayAparatos(i).id_local = id_local
            ArrayAparatos(i).aparato.Text = ubicacion
            ArrayAparatos(i).caudal.Text = valor
            If id_ubicacion >= 0 Then ArrayAparatos(i).ubicacion.SelectedIndex = id_ubicacion

        Next
    End Sub

#End Region

#Region "Gardar datos"

    ''' <summary>
    ''' Saves in a fixed sequence: text controls to files, form-level values, control panels, static
    ''' panels, static text boxes, then the appliance table, and finally generar_rtf. modificado is
    ''' cleared only after all of it.
    ''' </summary>
    Private Sub grabar_datos()
        'Primero gardamos todos los controles multiidioma
        Dim ControlesTexto(0) As controles.TextControl_01
        ControlesTexto(0) = TextControl_011
        Gardar_TextControis(ControlesTexto, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & _
            "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        ' Gardamos todos os controis cuxos eventos temos en clase_paneis_estaticos
        ' Neste caso todos os controis
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        'Gardamos los controles de cada panel
        For i = 0 To 10
            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next
        'Los paneles estaticos tambien contienen elementos multilinguaje
        For i = 0 To paneles_estaticos.Length - 1
            panel_din.salva_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
        Next
        ' Gardamos os controis de recollida de valores nos cadros
        For i = 0 To tex_box_estaticos.Length - 1
            Dim nombre As String = tex_box_estaticos(i).nombre
            Dim valor As String = tex_box_estaticos(i).textbox.Text
            grabar_valor(nombre, valor, tex_box_estaticos(i).tabla)
        Next
        ' grabar_tabla deletes the stored list before reinserting the current rows.
        grabar_tabla("Ins_Agu_Fri_Apa_Tab")
        generar_rtf()
        modificado = False
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub

#End Region

#Region "Recuperar valores"

    ''' <summary>
    ''' Obtiene o valor da taboa de multiidioma
    ''' </summary>
    ''' <param name="nombre">Nome do elemento de recollida</param>
    ''' <param name="tabla">A taboa de multiidioma no que se busca o valor</param>
    ''' <returns>cadea co valor</returns>
    ''' <remarks></remarks>
    Private Function obtener_valor(ByVal nombre As String, ByVal tabla As String) As String
        ' Two-step lookup. On the catalog connection, the key and the language number give an id
        ' from prefix + "idioma"; on the project connection, that id selects the row in prefix +
        ' "Val". For example, nombre "diametro_red" with prefix "Ins_Agu_Fri_" reads
        ' Ins_Agu_Fri_idioma, then Ins_Agu_Fri_Val.
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt.ToString
        Dim registros As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        ' If no idioma row matches, id stays 0 and the second query runs with Id_Relacionado=0.
        Dim id As Integer
        If registros.Tables(0).Rows.Count > 0 Then
            id = registros.Tables(0).Rows(0).Item("id")
        End If
        ' acceso_bd.conexion is shared, so each query first sets the connection it needs; this
        ' method leaves it on oConn_P.
        acceso_bd.conexion = oConn_P
        consulta = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        registros = acceso_bd.ejecuta_consulta(consulta, error_txt)
        ' With no Val row the function result is never assigned, so Nothing is returned. A value
        ' that fails to convert to String, such as a database null, gives an empty string instead.
        If registros.Tables(0).Rows.Count > 0 Then
            Try
                obtener_valor = registros.Tables(0).Rows(0).Item("valor")
            Catch ex As Exception
                obtener_valor = ""
            End Try
        End If
        Return obtener_valor
    End Function
    ''' <summary>
    ''' Cargamos do elemento RADIO que pasamos o seu valor e texto gardado segundo o idioma correcto
    ''' </summary>
    ''' <param name="radio">Elemento radio a cargar</param>
    ''' <remarks></remarks>
    Private Sub cargar_radio(ByRef radio As frm_instal_aguaf.radio_no_gen)
        ' Same two-step lookup as obtener_valor, but it also copies texto_doc from the idioma row
        ' into radio.texto on the passed entry.
        acceso_bd.conexion = oConn_Cat
        Dim consulta As String = " Select * from " & radio.tabla & "idioma where Texto_xml=""" & radio.nombre & """ and idioma = " & idiomaToInt.ToString
        Dim registros As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        Dim id As Integer
        If registros.Tables(0).Rows.Count > 0 Then
            id = registros.Tables(0).Rows(0).Item("id")
            Try
                radio.texto = registros.Tables(0).Rows(0).Item("texto_doc")
            Catch ex As Exception
                radio.texto = ""
            End Try
        End If
        acceso_bd.conexion = oConn_P
        consulta = " SELECT * FROM " & radio.tabla & "Val WHERE Id_Relacionado=" & id.ToString
        registros = acceso_bd.ejecuta_consulta(consulta, error_txt)
        ' The stored valor is converted to Boolean; if that conversion fails, the radio is checked
        ' anyway.
        If registros.Tables(0).Rows.Count > 0 Then
            Try
                CType(radio.radio, RadioButton).Checked = CType(registros.Tables(0).Rows(0).Item("valor"), Boolean)
            Catch ex As Exception
                CType(radio.radio, RadioButton).Checked = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Replaces the stored list wholesale: all rows are deleted, then one insert is built per
    ''' ArrayAparatos entry. Embedded double quotes are doubled to fit the double-quoted SQL
    ''' literals, so a name containing ab"c is written as ab""c inside its quotes.
    ''' </summary>
    Private Sub grabar_tabla(ByVal tabla As String)
        borra_lista_bd(tabla)
        For i = 0 To ArrayAparatos.Length - 1
            Dim nombre As String = ArrayAparatos(i).aparato.Text
            ' Ubicacion stores the combo's visible text, while carga_lista restores the selection
            ' from id_local alone.
            Dim local As String = ArrayAparatos(i).ubicacion.Text
            Dim caudal As String = ArrayAparatos(i).caudal.Text
            isDouble(caudal)
            Dim id_local As Integer = ArrayAparatos(i).id_local
            Dim sql As String = "insert into " & tabla & " (Id_Proyecto,Aparato,Ubicacion,Caudal) values (" & id_local & ",""" & Replace(nombre, """", """""") & """,""" & Replace(local, """", """""") & """,""" & Replace(caudal, """", """""") & """)"
            almacena_lista_bd(sql)
        Next
    End Sub

    ''' <summary>
    ''' error_txt is shared and overwritten by each call, so after grabar_tabla's loop it holds only
    ''' the result of the last insert.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)
    End Sub
#End Region


#End Region

End Class
