' Drives a step-by-step form built from panels and saves what is entered on it, including checked
' items per code and level. The panels are held in the ordered array paneles, and panel_actual is
' the index of the one shown. The previous and next links and clicks on the progress bar each
' change that index, show only that panel, raise the chapter event for it and refresh the links
' and the bar. Load builds the panel sequence, creates the check table and loads texts, control
' values, checks and agent lists, then clears modificado. Saving writes all of these and records a
' state only when the check batch succeeded, and closing with unsaved changes saves as well.
Imports Idiomas.IdiomasUtilidades

Partial Public Class frm_LE_Xestion_Residuos
    Inherits formulario_resx.form_resx

#Region "Declaraciones"

    ''' <summary>
    ''' Shadows hides any base member with the same name. Both fields hold the RTF document name and
    ''' folder: grabar_datos and Btn_visualizar fill them from the catalogue lookup, and Xerar_rtf
    ''' overwrites them with its arguments before it builds the viewer path.
    ''' </summary>
    Friend Shadows fichero As String, directorio As String

#End Region

#Region "NAVEGACION INTERNA ENTRE PANELES"
    ''' <summary>
    ''' CLICK EN LABEL_VOLVER: LO QUE HACE ES PONER EN VISIBLE(el anterior) Y EN INVISIBLE(el actual) DE FORMA QUE EN NINGUN MOMENTO EXISTE MAS DE UN PANEL CON LA PROPIEDAD VISIBLE=TRUE
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked
        ' Steps back only when the first panel is not already shown. On panel 0 nothing changes,
        ' but the chapter event and the link refresh below still run.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            ' Every panel is hidden before the target is shown, so exactly one panel is visible
            ' whatever was shown before.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        CompruebaCapituloActual()
        ' PosicionActual is 1-based, while panel_actual is a 0-based index into paneles, so index
        ' 2 shows as position 3.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' CLICK EN LABEL_CONTINUAR: LO QUE HACE ES PONER EN VISIBLE(el actual) Y EN INVISIBLE(el anterior) DE FORMA QUE EN NINGUN MOMENTO EXISTE MAS DE UN PANEL CON LA PROPIEDAD VISIBLE=TRUE
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked
        ' The upper bound comes from PasosTotales, which Poner_Panel and Quitar_Panel keep equal
        ' to paneles.Length. With 4 panels, index 3 is the last one that can be reached.
        If panel_actual < progressCaracteristicas.PasosTotales - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        CompruebaCapituloActual()
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' CLICK EN EL PROGRESSBAR: ESTABLECE EN VISIBLE(para el nuevo panel_actual) Y EN INVISIBLE(el resto de paneles del vector) DE FORMA QUE EN NINGUN MOMENTO EXISTE MAS DE UN PANEL CON LA PROPIEDAD VISIBLE = TRUE
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim x, ancho As Integer
        x = sender.location.x
        ancho = sender.size.width
        Dim pasos_total As Integer = progressCaracteristicas.PasosTotales
        ' Step width is the bar's pixel width shared among the steps. For example, width 380 and
        ' 4 steps give round(380 / 4) = 95 px per step. This width must be at least 1 for the
        ' integer division below.
        Dim cada_paso As Double = Math.Round(ancho / pasos_total)
        Dim aux As Double
        ' Integer division maps the click's x inside the bar to a 0-based step. With 95 px steps,
        ' a click at x = 200 gives 200 \ 95 = 2, so the third panel is shown.
        aux = e.X \ CLng(cada_paso)
        ' Results outside the step range are ignored and leave panel_actual unchanged. For
        ' example, width 378 and 4 steps round to 94 px, so a click at x = 377 gives 4 and is
        ' ignored.
        If aux < progressCaracteristicas.PasosTotales And aux >= 0 Then
            panel_actual = CInt(aux)
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        CompruebaCapituloActual()
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Works out link and bar visibility from PosicionActual and PasosTotales, so those must be set
    ''' before this is called. Next is hidden on the last step, Previous on step 1, and the bar
    ''' itself when there are zero or one steps.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False
        Else
            Lkl_Seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_Anterior.Visible = False
        Else
            Lkl_Anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Inserts p into paneles directly after p_anterior and shifts later panels one slot right.
    ''' Nothing happens if p is already present or p_anterior is absent, so repeated calls cannot
    ''' duplicate a panel. Example: for {A, B, C} with X after A, the array grows to 4, j runs from
    ''' 3 down to 2 moving C and then B, and X lands at index 1, giving {A, X, B, C}.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim pos_p, pos_p_anterior As Integer
        pos_p = Array.IndexOf(paneles, p)
        pos_p_anterior = Array.IndexOf(paneles, p_anterior)
        If pos_p = -1 And pos_p_anterior > -1 Then
            Dim i, j As Integer
            i = paneles.Length
            ReDim Preserve paneles(i)
            For j = i To pos_p_anterior + 2 Step -1
                paneles(j) = paneles(j - 1)
            Next
            ' The new panel is made visible but moved to the back of the z-order, so the panel
            ' currently shown stays in front.
            p.SendToBack()
            p.Visible = True
            paneles(pos_p_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Removes p by shifting later entries one slot left and shrinking the array by one; a panel
    ''' not in the array is ignored. Example: removing X at index 1 from {A, X, B, C} copies B to 1
    ''' and C to 2, and then ReDim to upper bound 2 leaves {A, B, C}.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim pos_p As Integer
        pos_p = Array.IndexOf(paneles, p)
        If pos_p > -1 Then
            paneles(pos_p).Visible = False
            Dim i, j As Integer
            i = paneles.Length
            For j = pos_p To i - 2
                paneles(j) = paneles(j + 1)
            Next
            ReDim Preserve paneles(i - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub
    ''' <summary>
    ''' Maps the shown panel's Name to a chapter number from 1 to 10 and raises
    ''' eventoControlCapitulo with it. Several panels share a chapter (Panel_02 to Panel_06 all give
    ''' 4), and a name that is not listed raises nothing.
    ''' </summary>
    Private Sub CompruebaCapituloActual()
        Select Case paneles(panel_actual).Name
            Case "Pnl_00" '"Portada"
                RaiseEvent eventoControlCapitulo(1)
            Case "Panel_info0" ' "Portada"
                RaiseEvent eventoControlCapitulo(2)
            Case "Panel_aplicacion1", "Panel_01" ' "Que aplicacion utilizar"
                RaiseEvent eventoControlCapitulo(3)
            Case "Panel_Titulo_parte_00", "Panel_02", "Panel_03", "Panel_04", "Panel_05", "Panel_06" '"Presentacion"
                RaiseEvent eventoControlCapitulo(4)
            Case "Panel_Titulo_parte_01", "Panel_07", "Panel_08"
                RaiseEvent eventoControlCapitulo(5)
            Case "Panel_Titulo_parte_02", "Panel_09_medidas"
                RaiseEvent eventoControlCapitulo(6)
            Case "Panel_Titulo_parte_03", "Panel_10_lugares"
                RaiseEvent eventoControlCapitulo(7)
            Case "Panel_Titulo_parte_04", "Panel_11_estimacion"
                RaiseEvent eventoControlCapitulo(8)
            Case "Panel_Titulo_parte_05", "Panel_12_financiacion"
                RaiseEvent eventoControlCapitulo(9)
            Case "Panel_Titulo_parte_06", "Panel_13_procedimiento"
                RaiseEvent eventoControlCapitulo(10)
        End Select
    End Sub

#End Region

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        ' The state is recorded as 1 only when grabar_datos cleared modificado, which happens when
        ' the check batch ran without error.
        If Not modificado Then grabar_estado()
    End Sub
    Private Sub cambia_algo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Load attaches this to the TextChanged events of the five text controls, so any edit
        ' marks the form as unsaved.
        modificado = True
    End Sub
    ''' <summary>
    ''' Saves in a fixed order: text-control files under the project's 07 BD/Textos/&lt;form
    ''' name&gt; folder, control values in the &lt;form name&gt;_controis table, the RTF name and
    ''' folder, the checked items, both agent lists, and finally montar_xml.
    ''' </summary>
    Private Sub grabar_datos()
        Dim array_TC() As controles.TextControl_01 = {TextControl_011, TextControl_012, TextControl_013, TextControl_014, TextControl_015}
        funciones.funciones.Gardar_TextControis(array_TC, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")


        grabarDatosValoresChecksXestion()
        ' The outcome of the check batch is captured here, before the agent saves and montar_xml
        ' run, and it decides modificado at the end.
        Dim checks_grabados As Boolean = (error_txt = "")

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto.Name, Me.Name, Control_lista_axentes_arquitecto.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        montar_xml()
        ' Cleared only when the check batch was saved.
        modificado = Not checks_grabados
        Control_lista_axentes_arquitecto.Modificado = False : Control_lista_axentes_cliente.Modificado = False
    End Sub
    ''' <summary>
    ''' State 1 is written on saving and state 2 by grabar_estado_finalizar on finishing; both raise
    ''' evento_estado with the same argument.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Rewrites the &lt;form name&gt;_Gestion table as one batch. The first statement deletes every
    ''' row, and each checked box then adds one row with the level (1 for oResiduosI, 2 for
    ''' oResiduosII), the item code and the check's index. Example: code A'B with checks {False,
    ''' True} on level 1 adds VALUES (1,'A''B',1). With no checks set, the batch holds only the
    ''' delete.
    ''' </summary>
    Private Sub grabarDatosValoresChecksXestion()
        Dim i, z As Integer
        Dim m_AryCons(0) As String

        acceso_bd.conexion = oConn_P

        m_AryCons(0) = "Delete * from " & Me.Name & "_Gestion" ' vaciamos la taboa

        For i = 0 To oResiduosI.Length - 1

            For z = 0 To oResiduosI(i).Residuo.arrayChecks.Length - 1
                If oResiduosI(i).Residuo.arrayChecks(z) = True Then

                    ' Raising the upper bound to the old length adds one slot, which the next line
                    ' fills.
                    ReDim Preserve m_AryCons(m_AryCons.Length)
                    m_AryCons(m_AryCons.Length - 1) = " insert into " & Me.Name & "_Gestion  (NIVEL,CODIGO,POSICIONCHECK) VALUES ("
                    ' Single quotes in the code are doubled so that the text stays inside its
                    ' quoted literal.
                    m_AryCons(m_AryCons.Length - 1) &= " 1 ,'" & Replace(oResiduosI(i).Residuo.codigo, "'", "''") & "'," & z & ")"
                End If
            Next

        Next
        For j = 0 To oResiduosII.Length - 1

            For x = 0 To oResiduosII(j).Residuo.arrayChecks.Length - 1
                If oResiduosII(j).Residuo.arrayChecks(x) = True Then

                    ReDim Preserve m_AryCons(m_AryCons.Length)
                    m_AryCons(m_AryCons.Length - 1) = " insert into " & Me.Name & "_Gestion  (NIVEL,CODIGO,POSICIONCHECK) VALUES ("
                    m_AryCons(m_AryCons.Length - 1) &= " 2 ,'" & Replace(oResiduosII(j).Residuo.codigo, "'", "''") & "'," & x & ")"
                End If
            Next

        Next

        ' All statements go in a single call. The returned text is kept in error_txt for
        ' grabar_datos to read, and a non-empty value is shown to the user.
        error_txt = acceso_bd.ejecuta_multiples_actualizaciones(m_AryCons)

        If error_txt <> "" Then
            mostrar_mensaxe("Error:" & error_txt, MsgBoxStyle.Exclamation, True)
            Exit Sub
        End If

    End Sub
    Private Sub frm_LE_Xestion_Residuos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'IMPORTANTE: si teneis algun panel cuyo visible= false , debe estar obligatoriamente al final
        Dim campos_clave(), tipo_datos(), campos_clave_Valor() As String
        campos_clave = {"NIVEL", "CODIGO", "POSICIONCHECK"}
        tipo_datos = {"INTEGER", "TEXT (50)", "INTEGER"}
        campos_clave_Valor = {"NIVEL", "CODIGO", "POSICIONCHECK"}
        ' Creates the check table with the same three columns that grabarDatosValoresChecksXestion
        ' inserts into.
        funciones.Clase_paneis_estaticos.Crear_taboa(Me.Name & "_Gestion", oConn_P, campos_clave, tipo_datos, campos_clave_Valor)
        AddHandler TextControl_011.TextControl.TextChanged, AddressOf cambia_algo
        AddHandler TextControl_012.TextControl.TextChanged, AddressOf cambia_algo
        AddHandler TextControl_013.TextControl.TextChanged, AddressOf cambia_algo
        AddHandler TextControl_014.TextControl.TextChanged, AddressOf cambia_algo
        AddHandler TextControl_015.TextControl.TextChanged, AddressOf cambia_algo
        WinRoundPanel1.CorFondo = Color.FromArgb(92, 120, 143)
        carga_texto_en_RichTb(Rtb_info_inicial, "GR_info")
        cargaInfos()

        cargar_datos()
        cargar_datos_proxecto()
        leer_xml_datos()


        '--INICIALIZACION DE LA LINEA DE PANELES QUE SE USA PARA DESPLAZARSE---------------------------------------------------------------------
        ' Realmente se podria automatizar de forma que el sistema  -i no se olvidara de añadir a dicha  Linea un nuevo panel- pasaramos la
        ' lista de los pasos que seguir en funcion  del problema a resolver. Esta lista estaria en el archivo de recursos como un vector de
        ' string.
        'Si se automatiza esta incializacion, se podria hacer que progresscaracteristicas sea tambien funcion de esta linea 
        ReDim paneles(0)
        paneles(0) = Pnl_00

        ' Each call needs the previous panel already in paneles, so the chain yields Pnl_00,
        ' Panel_info0, Panel_aplicacion1 and Panel_01 in that order, and the bar gets 4 steps.
        Poner_Panel(Panel_info0, Pnl_00)
        Poner_Panel(Panel_aplicacion1, Panel_info0)
        Poner_Panel(Panel_01, Panel_aplicacion1)

        ' All panels are hidden, including those that Poner_Panel made visible, and then the first
        ' one is shown so the form starts on step 1.
        For i = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0
        comprobar_lb_siguiente_y_anterior()

        Dim array_TC() As controles.TextControl_01 = {TextControl_011, TextControl_012, TextControl_013, TextControl_014, TextControl_015}
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim ruta As String = ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name
        Dim ruta_programa As String = System.IO.Directory.GetCurrentDirectory().ToString & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name
        ' Texts are read from the project folder. It is created if missing and then filled from
        ' the program's own 07 BD/Textos/<form name> folder, which is taken relative to the
        ' current directory.
        If Not System.IO.Directory.Exists(ruta) Then
            System.IO.Directory.CreateDirectory(ruta)
        End If
        copiarTextControl(ruta, ruta_programa)
        funciones.funciones.Cargar_TextControis(array_TC, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        carga_ValoresChecksXestion()
        coloca_Residuos_NivI()
        coloca_Residuos_NivII()

        Control_lista_axentes_arquitecto.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P

        ' Each agent list holds at most one agent.
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)

        ' When neither option is checked after loading, Radio_Aplicacion_Si and
        ' Radio_01_asistencia become the defaults.
        If Radio_01_asistencia.Checked = False And Radio_01_texto.Checked = False Then
            Radio_Aplicacion_Si.Checked = True
            Radio_01_asistencia.Checked = True
        End If
        ' Cleared last, so that changes made while loading do not count as unsaved edits when the
        ' form closes.
        modificado = False
    End Sub
    ''' <summary>
    ''' Copies each file in the program folder that the project folder lacks. Files already in the
    ''' project are never overwritten, so edited texts are kept.
    ''' </summary>
    Private Sub copiarTextControl(ByVal ruta As String, ByVal ruta_programa As String)
        Dim ficheros() As String
        ficheros = listarFicheros(ruta_programa)
        For t As Integer = 0 To ficheros.Length - 1
            If Not System.IO.File.Exists(ruta & System.IO.Path.DirectorySeparatorChar & ficheros(t)) Then
                System.IO.File.Copy(ruta_programa & System.IO.Path.DirectorySeparatorChar & ficheros(t), ruta & System.IO.Path.DirectorySeparatorChar & ficheros(t))
            End If

        Next
    End Sub
    ''' <summary>
    ''' Returns the bare file names of spath (the text after the last separator), in the order
    ''' Directory.GetFiles gives them. The folder must exist, since GetFiles throws otherwise.
    ''' </summary>
    Private Function listarFicheros(ByVal spath As String)
        Dim strFile As String
        Dim strCollection() As String = New String() {}
        For Each strFile In System.IO.Directory.GetFiles(spath)
            ReDim Preserve strCollection(strCollection.Length)
            strCollection(strCollection.Length - 1) = strFile.Substring((strFile.LastIndexOf(System.IO.Path.DirectorySeparatorChar) + 1))
        Next
        Return strCollection
    End Function
    ''' <summary>
    ''' Works like saving but records state 2 instead of 1, again only when the save cleared
    ''' modificado.
    ''' </summary>
    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        grabar_datos()
        If Not modificado Then grabar_estado_finalizar()
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        ' Any viewer already open is closed and released before a new one is created.
        If form_visualizador IsNot Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Xerar_rtf(fichero, directorio)
    End Sub

    ''' <summary>
    ''' montar_xml runs before the viewer opens. The viewer path joins ruta_proxecto and directorio
    ''' directly, then adds a separator and the name followed by _gen.rtf, so for fichero X it opens
    ''' X_gen.rtf.
    ''' </summary>
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub
    ''' <summary>
    ''' On close, unsaved changes are saved and state 1 is recorded. Unlike the two buttons, this
    ''' path writes the state whatever the result of the save.
    ''' </summary>
    Private Sub frm_LE_Xestion_Residuos_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
