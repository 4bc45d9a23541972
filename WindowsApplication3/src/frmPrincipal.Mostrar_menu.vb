' The main MDI form swaps its left-hand menu panel by giving the chosen menu form a size of
' 192x632 and collapsing every other menu form to 0x0. It then records that form as the current
' menu, attaches it to this window and brings it to the front. Menus that work on the open project
' receive oConexion_Proyecto before they are shown, and two menus receive the current tipo_obra on
' every switch. The rest of the code opens two calculation dialogs, clears the stored references
' to certain child forms when those forms close, and highlights a link in the execution-project
' menu for a numbered chapter.
Imports Documentos_DB_he.informes_DB_he
Imports libro_Edificio.informes_DB_SI
Imports CTE.documentos_DB_SI
Imports CTE.AccesoAutoCAD

Imports System.Security.Cryptography

Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Constantes
Imports Tipos_de_datos.FuncionesPublicasBasedeDatos
Imports Tipos_de_datos.General
Imports Tipos_de_datos.Temporal
Imports Tipos_de_datos.Obras_de_urbanizacion_y_reparaciones

Imports Menus
Imports Utilidades
Imports CTE
Imports Libro_Edificio

Imports Agentes.General

Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' nom_menu must exactly match one of the eleven Case strings, which are the menu field names
    ''' and are case-sensitive. An unmatched name changes no sizes and leaves m_frmmenu_actual as it
    ''' was. The code after the Select still runs, so it re-parents and raises the previous menu,
    ''' and it fails with a NullReferenceException if no menu has been shown yet.
    ''' </summary>
    Private Sub Mostrar_menu(ByVal nom_menu As String)

        ' Eleven menu forms take part: obra, proyecto_ejec, Proy_Bas, libro_edificio,
        ' estudio_previo, documentacion, crear_memoria, anteproyecto, agentes, inicio and vacio.
        ' Each case enlarges one of them and sets the other ten to 0x0, so only one menu is ever
        ' visible. Adding a menu form means adding a new case and also a zero-size line to every
        ' existing case.
        Select Case nom_menu
            ' The inicio, agentes, crear_memoria and vacio cases do not set oconn_p. These menus
            ' are shown without receiving the project connection.
            Case "ofrm_menu_inicio"
                m_frmmenu_actual = ofrm_menu_inicio
                ofrm_menu_inicio.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)

            Case "ofrm_menu_agentes"
                m_frmmenu_actual = ofrm_menu_agentes
                ofrm_menu_agentes.size = New System.Drawing.Size(192, 632)
                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)
            Case "ofrm_menu_anteproyecto"
                ' The connection is assigned on every switch, before the menu becomes visible, so
                ' the menu always works with whichever project connection is current at that
                ' moment. This line must stay ahead of the sizing so the menu has its connection
                ' by the time it is displayed.
                ofrm_menu_anteproyecto.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_anteproyecto
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(192, 632)


                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)
            Case "ofrm_menu_crear_memoria"
                m_frmmenu_actual = ofrm_menu_crear_memoria
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)
            Case "ofrm_menu_documentacion"
                ' Same ordering as the other project menus: the connection is set first, then the
                ' form becomes the current menu and is enlarged.
                ofrm_menu_documentacion.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_documentacion
                ofrm_menu_documentacion.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)

            Case "ofrm_menu_estudio_previo"
                ofrm_menu_estudio_previo.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_estudio_previo
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)

            Case "ofrm_menu_libro_edificio"
                ' The building-book menu also receives the live project connection each time it is
                ' selected.
                ofrm_menu_libro_edificio.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_libro_edificio
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)

            Case "ofrm_menu_Proy_Bas"

                ' Here the connection assignment is separated from the Case line by a blank line,
                ' but the order matches the other project menus.
                ofrm_menu_Proy_Bas.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_Proy_Bas
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(192, 632)
                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)

            Case "ofrm_menu_proyecto_ejec"
                ofrm_menu_proyecto_ejec.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_proyecto_ejec
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)

            Case "ofrm_menu_obra"

                ' The obra menu receives the connection as well. In this case the inicio menu is
                ' the first one collapsed, but the full set of ten is still hidden.
                ofrm_menu_obra.oconn_p = oConexion_Proyecto
                m_frmmenu_actual = ofrm_menu_obra
                ofrm_menu_obra.size = New System.Drawing.Size(192, 632)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_vacio.size = New System.Drawing.Size(0, 0)
            ' The vacio case follows the same enlarge-one, collapse-ten pattern. It does not pass
            ' a connection.
            Case "ofrm_menu_vacio"
                m_frmmenu_actual = ofrm_menu_vacio
                ofrm_menu_vacio.size = New System.Drawing.Size(192, 632)

                ofrm_menu_obra.size = New System.Drawing.Size(0, 0)
                ofrm_menu_proyecto_ejec.size = New System.Drawing.Size(0, 0)
                ofrm_menu_Proy_Bas.size = New System.Drawing.Size(0, 0)
                ofrm_menu_libro_edificio.size = New System.Drawing.Size(0, 0)
                ofrm_menu_estudio_previo.size = New System.Drawing.Size(0, 0)
                ofrm_menu_documentacion.size = New System.Drawing.Size(0, 0)
                ofrm_menu_crear_memoria.size = New System.Drawing.Size(0, 0)
                ofrm_menu_anteproyecto.size = New System.Drawing.Size(0, 0)
                ofrm_menu_agentes.size = New System.Drawing.Size(0, 0)
                ofrm_menu_inicio.size = New System.Drawing.Size(0, 0)

        End Select

        ' These two assignments run after every switch, whichever menu was chosen. As a result,
        ' the execution-project and basic-project menus hold the current work type even while they
        ' are collapsed to 0x0. CInt converts tipo_obra to Integer before assigning it to
        ' Tipo_de_obra.
        ofrm_menu_proyecto_ejec.Tipo_de_obra = CInt(tipo_obra)
        ofrm_menu_Proy_Bas.Tipo_de_obra = CInt(tipo_obra)


        'Congigurando el menu
        Me.m_frmmenu_actual.MdiParent = Me
        ' Setting MdiParent keeps the menu inside this window as an MDI child. BringToFront then
        ' places it above the other children, which matters because the collapsed menus remain in
        ' the child list.
        Me.m_frmmenu_actual.BringToFront()

    End Sub
    ''' <summary>
    ''' A new dialog instance is created on each click, so nothing carries over between openings.
    ''' The languages directory is registered before cargar_idioma is called with the current
    ''' idioma(). ShowDialog blocks the main form until this dialog closes.
    ''' </summary>
    Private Sub MenuItemUtilidadesCalcGrpPresion_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCalcGrpPresion_01.Click
        Dim [of] As New Form_calc_deps_auxi_alim
        [of].add_dir_idiomas(dir_idiomas)
        [of].cargar_idioma(idioma())
        [of].ShowDialog()

    End Sub
    ''' <summary>
    ''' This handler follows the same pattern as the previous one for the second calculation dialog:
    ''' register the language directory, load the current language, then show the dialog modally.
    ''' </summary>
    Private Sub MenuItemUtilidadesCalcGrpPresion_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCalcGrpPresion_02.Click
        Dim [of] As New Form_calc_deps_pres
        [of].add_dir_idiomas(dir_idiomas)
        [of].cargar_idioma(idioma())
        [of].ShowDialog()


    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only for forms whose Closed event was
    ''' attached to it with AddHandler. It compares the full runtime type name, namespace included.
    ''' If a form class or its namespace is renamed, no case matches and the field keeps pointing at
    ''' the closed form. Clearing the matching field drops the reference to the closed instance.
    ''' </summary>
    Private Sub DBS_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Tipo_obj As String = sender.GetType().ToString
        Select Case Tipo_obj
            ' Each case maps exactly one form type to its own field. For example, a closed
            ' CTE.Form_DB_HE clears Formulario_DB_HE and leaves Formulario_DB_SI and
            ' Formulario_DB_SU untouched.
            Case "CTE.Form_Codigo_Tecnico_DB_SI"
                Formulario_DB_SI = Nothing
                Exit Sub
            Case "CTE.Form_Codigo_Tecnico_DB_SU"
                Formulario_DB_SU = Nothing
                Exit Sub
            Case "CTE.Form_DB_HE"
                Formulario_DB_HE = Nothing
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' This handler works like DBS_Closed, but for the building-book forms. The type name and the
    ''' field name differ, for example frm_LE_Certificacion_Proyecto clears form_LE_Eficiencia_Proy.
    ''' When renaming either side, keep this mapping in step.
    ''' </summary>
    Private Sub LE_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Tipo_obj As String = sender.GetType().ToString
        Select Case Tipo_obj
            Case "Libro_Edificio.frm_LE_Certificacion_Proyecto"
                form_LE_Eficiencia_Proy = Nothing
                Exit Sub
            Case "Libro_Edificio.frm_LE_Certificacion_Edificio_Terminado"
                form_LE_Eficiencia_Edif_Terminado = Nothing
                Exit Sub
            ' A closed frm_LE_Xestion_Residuos clears form_xestion_residuos. Any other sender type
            ' falls through the Select and changes nothing.
            Case "Libro_Edificio.frm_LE_Xestion_Residuos"
                form_xestion_residuos = Nothing
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' This method maps a chapter number to a link label name in the execution-project menu and
    ''' passes that name to selecciona_etiqueta. For example, numero = 2 selects
    ''' "Lkl_EE_certificado". Only 1, 2 and 3 have their own labels; any other value, including 0 or
    ''' a negative number, selects the general "Lkl_Eficiencia_energetica". The strings must match
    ''' control names inside that menu form.
    ''' </summary>
    Private Sub EE_labelCapitulo(ByVal numero As Integer)
        Select Case numero
            Case 1
                ofrm_menu_proyecto_ejec.selecciona_etiqueta("Lkl_EE_certificacion")
            Case 2
                ofrm_menu_proyecto_ejec.selecciona_etiqueta("Lkl_EE_certificado")
            Case 3
                ofrm_menu_proyecto_ejec.selecciona_etiqueta("Lkl_EE_etiqueta")
            Case Else
                ofrm_menu_proyecto_ejec.selecciona_etiqueta("Lkl_Eficiencia_energetica")
        End Select
    End Sub

End Class
