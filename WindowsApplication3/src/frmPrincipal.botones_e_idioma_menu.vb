' Handles the main form's menu and toolbar events and the interface language. Each toolbar label
' click passes its index to borde_boton, which marks that label, and then opens the matching
' section. The shared field idioma holds the language. cargar_idioma_del_proyecto reads it from
' the open project's Idioma_Proyecto table, actualizar_idioma_del_proyecto writes it back there,
' and guardar_idioma stores it in the general database and the user settings when the form closes.
' cambiar_idioma_menu relabels the menus from a .resx file, and several handlers open a page or
' PDF through the shell, showing a message if that fails.
Option Strict Off
Option Explicit On
Imports formulario_resx.form_resx
Imports funciones.funciones
Imports funciones.FuncionesProyecto
Imports var_global
Imports Acceso_datos.Acceso_datos
Imports Base_datos.Base_datos
Imports forms_comunes
Imports Idiomas.IdiomasUtilidades


Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx


#Region "MenuItems"


#Region "Menu UTILIDADES"


    ''' <summary>
    ''' Opens the fees page through the shell's default handler. If Process.Start throws, the catch
    ''' shows message key editor_web and passes the same address as the message's extra text.
    ''' </summary>
    Private Sub MenuItemUtilidadesCalculoHonorarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCalculoHonorarios.Click
        Try
            System.Diagnostics.Process.Start("http://www.gremio.example/guiapractica/utilidadesedocumentos/calculos.asp")
        Catch ex As Exception
            mostrar_mensaxe("editor_web", idiomaToInt(), MsgBoxStyle.Exclamation, "http://www.gremio.example/guiapractica/utilidadesedocumentos/calculos.asp", False)
        End Try
    End Sub

#End Region


#Region "NAVEGADOR WEB"


#End Region

#End Region

    ''' <summary>
    ''' Reads the project row whose ruta_proyecto equals ruta_proyectos and fills the shared fields
    ''' ubicacion, descripcion_proy and tipo_obra. If the query reports an error or finds no row,
    ''' all three fields keep their previous values.
    ''' </summary>
    Private Sub obtener_ubicacion()
        Dim ua, ub, a, b As String

        Dim _funciones As New funciones.funciones
        ' Applied to Datos_Proyecto on the project connection before the table is queried below.
        ' The arguments are passed with their surrounding spaces as they stand.
        Call modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", oConexion_Proyecto)
        acceso_datos.conexion = oConexion_Proyecto
        Dim DS As DataSet
        ' Double quotes inside the path are doubled so the path stays inside the quoted literal.
        ' The query's error goes into the shared error_txt, which is tested below.
        DS = acceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto WHERE ruta_proyecto = """ & Replace(ruta_proyectos, """", """""") & """", error_txt)
        ' The connection is closed before the result is read, so everything after this works only
        ' on the in-memory DataSet.
        acceso_datos.cerrar_conexion()
        If error_txt = "" Then
            ' When several rows share the same path, only the first one is used.
            If DS.Tables(0).Rows.Count > 0 Then
                With DS.Tables(0).Rows(0)
                    ua = _funciones.FixNull(.Item("direccion"))
                    a = ua
                    b = _funciones.FixNull(.Item("numero_direccion"))
                    ' Each part passes through FixNull before it is joined. For example, direccion
                    ' "Main St", numero_direccion "5" and municipio "Town" end as "Main St número
                    ' 5, Town".
                    ua = a & " número " & b
                    b = _funciones.FixNull(.Item("municipio"))
                    a = ua
                    ua = a & ", " & b
                    ubicacion = ua
                    descripcion_proy = _funciones.FixNull(DS.Tables(0).Rows(0).Item("descripcion"))
                    tipo_obra = _funciones.FixNull(DS.Tables(0).Rows(0).Item("tipo_edificio"))
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws a 2-pixel frame starting 8 px from the left and 12 px from the top. Subtracting 34 and
    ''' 24 leaves 26 px on the right and 12 px at the bottom. For example, a 400×300 panel gets a
    ''' rectangle at (8,12) sized 366×276. The pen and the Graphics are created for each paint
    ''' rather than taken from e, so both are disposed here.
    ''' </summary>
    Private Sub Panel_inicio_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_inicio.Paint
        Dim myPen As New System.Drawing.Pen(Color.FromArgb(92, 120, 143), 2)

        Dim formGraphics As System.Drawing.Graphics
        formGraphics = Panel_inicio.CreateGraphics()
        formGraphics.DrawRectangle(myPen, 8, 12, Panel_inicio.Width - 34, Panel_inicio.Height - 24)
        myPen.Dispose()
        formGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the whole toolbar surface red on every paint, using a Graphics created from the
    ''' control instead of e.Graphics. The brush and the Graphics are disposed afterwards.
    ''' </summary>
    Private Sub WinToolbar1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles WinToolbar1.Paint

        Dim formGraphics As System.Drawing.Graphics = WinToolbar1.CreateGraphics
        Dim brush As New System.Drawing.SolidBrush(Color.Red)
        formGraphics.FillRectangle(brush, 0, 0, WinToolbar1.Size.Width, WinToolbar1.Size.Height)
        brush.Dispose()
        formGraphics.Dispose()

    End Sub

#Region "botones"
    ''' <summary>
    ''' Each label handler passes its own slot in array_botones_toolbar to borde_boton before
    ''' opening its section. The number here must match the label's position in that array, or the
    ''' wrong label gets the border.
    ''' </summary>
    Private Sub lb_agentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_agentes.Click
        borde_boton(0)
        boton_agentes()
    End Sub

    Private Sub lb_documentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_documentacion.Click
        borde_boton(1)
        boton_documentacion()
    End Sub
    Private Sub lb_estudio_previo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_estudio_previo.Click
        borde_boton(2)
        boton_estudio_previo()
    End Sub
    Private Sub lb_anteproyecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_anteproyecto.Click
        borde_boton(3)
        boton_anteproyecto()
    End Sub
    Private Sub lb_proyecto_basico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_proyecto_basico.Click
        borde_boton(4)
        boton_proyecto_basico()
    End Sub
    Private Sub lb_proyecto_ejecucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_proyecto_ejecucion.Click
        borde_boton(5)
        boton_proyecto_ejecucion()
    End Sub
    Private Sub lb_obra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_direccion_obra.Click
        borde_boton(6)
        boton_obra()
    End Sub
    ''' <summary>
    ''' Index 7 marks this label, and the section it opens is boton_libro_edificio.
    ''' </summary>
    Private Sub lb_final_obra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_final_obra.Click
        borde_boton(7)
        boton_libro_edificio()
    End Sub
    Private Sub lb_navegador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_navegador.Click
        borde_boton(8)
        boton_navegador()
    End Sub
    Private Sub lb_composicion_memorias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_composicion_memorias.Click
        borde_boton(9)
        boton_composicion_memorias()
    End Sub



    ''' <summary>
    ''' First clears the border of every label in array_botones_toolbar, then gives only the one at
    ''' numero a single-line border, so one label looks selected at a time. numero must lie between
    ''' 0 and Length-1. For example, numero 9 needs at least ten entries, otherwise the indexing
    ''' throws.
    ''' </summary>
    Private Sub borde_boton(ByVal numero As Integer)
        For i As Integer = 0 To array_botones_toolbar.Length - 1
            array_botones_toolbar(i).BorderStyle = BorderStyle.None
        Next
        array_botones_toolbar(numero).BorderStyle = BorderStyle.FixedSingle
    End Sub
    ''' <summary>
    ''' Sets tipo_frmayuda to NAVEGADOR and shows the document viewer as a subform. The viewer
    ''' points at the project's "05 Documentos asociados" folder.
    ''' </summary>
    Private Sub boton_navegador()
        tipo_frmayuda = "NAVEGADOR"

        ' The folder is created if absent, so the viewer is always handed an existing directory
        ' under ruta_proyectos.
        If Not System.IO.Directory.Exists(ruta_proyectos & "\05 Documentos asociados") Then
            System.IO.Directory.CreateDirectory(ruta_proyectos & "\05 Documentos asociados")
        End If

        Dim form As Direccion_de_obra.Form_visor
        form = New Direccion_de_obra.Form_visor
        form.Id_Form = 1002
        form.id_proyecto = id_proyecto
        form.ruta_proyecto = ruta_proyectos
        form.nombre_proy = nombre_proy
        ' This later assignment replaces the project root set just above, so the viewer keeps the
        ' subfolder path.
        form.ruta_proyecto = ruta_proyectos & "\05 Documentos asociados"
        poner_subformulario(form, "Documentos asociados", True)

        ' Once the viewer is placed, the side menu is switched to ofrm_menu_vacio.
        Call Mostrar_menu("ofrm_menu_vacio")

    End Sub
#End Region

#Region "menu AXUDA"

    ''' <summary>
    ''' Passes True to Comprobar_se_hai_actualizacion_off_line when the update menu item is chosen.
    ''' </summary>
    Private Sub MenuItemFerramentasActualizacionEnLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemFerramentasActualizacionEnLinea.Click
        Call Comprobar_se_hai_actualizacion_off_line(True)
    End Sub


#End Region

    ''' <summary>
    ''' Closes each connection that is still open. oConexion_Proyecto is tested for Nothing first,
    ''' while the other three are read directly and must exist. It then backs up General.mdb and
    ''' finally saves the language.
    ''' </summary>
    Private Sub frmPrincipal_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If oConexion_CAT.State = ConnectionState.Open Then
            oConexion_CAT.Close()
        End If
        If oConexion_G.State = ConnectionState.Open Then
            oConexion_G.Close()
        End If
        If oConexion_P.State = ConnectionState.Open Then
            oConexion_P.Close()
        End If
        If oConexion_Proyecto Is Nothing Then


        ElseIf oConexion_Proyecto.State = ConnectionState.Open Then
            oConexion_Proyecto.Close()
        End If


        ' The path is built from the current working directory, not from the executable's folder.
        ' The copy overwrites any earlier General_bak.mdb. It runs before guardar_idioma updates
        ' idioma_memoria, so the backup holds the database as it was before that update.
        If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory & "\General.mdb") Then
            System.IO.File.Copy(System.IO.Directory.GetCurrentDirectory & "\General.mdb", System.IO.Directory.GetCurrentDirectory & "\General_bak.mdb", True)
        End If

        ' Runs last, after the connections have been closed and the backup has been taken.
        Call guardar_idioma()

    End Sub
    ''' <summary>
    ''' Opens the PDF through the shell, using a path relative to the current directory. On failure,
    ''' message 203 is shown with empty extra text.
    ''' </summary>
    Private Sub MenuItemAxudaCodigoDeontoloxico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaCodigoDeontoloxico.Click
        Try
            System.Diagnostics.Process.Start(".\documentacion\Normas Deontologicas de los Arquitectos.pdf")
        Catch ex As Exception
            mostrar_mensaxe("203", idiomaToInt(), MsgBoxStyle.Exclamation, "", False)
        End Try
    End Sub


    ''' <summary>
    ''' Loads the .resx file at ruta &amp; nom_fich and sets each menu item's Text from the string
    ''' stored under that item's own name. The two parts are joined directly, so ruta must end with
    ''' its separator. If the file cannot be opened or read, message 65 is shown and every menu
    ''' keeps its current text. A key missing from the file makes GetString return Nothing for that
    ''' item.
    ''' </summary>
    Private Sub cambiar_idioma_menu(ByVal ruta As String, ByVal nom_fich As String)
        Dim rs As Resources.ResXResourceSet

        Try
            rs = New Resources.ResXResourceSet(ruta & nom_fich)
        Catch ex As Exception
            mostrar_mensaje(65, True, MsgBoxStyle.Exclamation, "")
            Exit Sub
        End Try

        With rs
            MenuItemArquivo.Text = .GetString("MenuItemArquivo")
            MenuItemArquivoAbrir.Text = .GetString("MenuItemArquivoAbrir")
            MenuItemArquivoGardar.Text = .GetString("MenuItemArquivoGardar")
            MenuItemArquivoGardarComo.Text = .GetString("MenuItemArquivoGardarComo")
            MenuItemArquivoExportar.Text = .GetString("MenuItemArquivoExportar")
            MenuItemArquivoInicio.Text = .GetString("MenuItemArquivoInicio")
            MenuItem15.Text = .GetString("MenuItem15")
            MenuItemArquivoSair.Text = .GetString("MenuItemArquivoSair")

            MenuItemEstudoAxentes.Text = .GetString("MenuItemEstudoAxentes")
            MenuItemEstudoAxentesXestion.Text = .GetString("MenuItemEstudoAxentesXestion")

            MenuItemObraDatos.Text = .GetString("MenuItemObraDatos")


            MenuItemAxudaCodigoDeontoloxico.Text = .GetString("MenuItemAxudaCodigoDeontoloxico")
            MenuItemObraDatosNome.Text = .GetString("MenuItemObraDatosNome")
            MenuItemObraDatosDescripcion.Text = .GetString("MenuItemObraDatosDescripcion")
            MenuItemObraDatosLocalizacion.Text = .GetString("MenuItemObraDatosLocalizacion")
            MenuItemObraDatosNumeroPlantas.Text = .GetString("MenuItemObraDatosNumeroPlantas")
            MenuItemAxudaPaxinaWeb.Text = .GetString("MenuItemAxudaPaxinaWeb")
            MenuItemUtilidadesConversionUnidades.Text = .GetString("MenuItemUtilidadesConversionUnidades")

            MenuItemEstudoPechesCalculoAcusticoEngadir.Text = .GetString("MenuItemEstudoPechesCalculoAcusticoEngadir")
            MenuItemObraPechesCalculoAcusticoEngadir.Text = .GetString("MenuItemObraPechesCalculoAcusticoEngadir")
            MenuItemUtilidades.Text = .GetString("MenuItemUtilidades")
            MenuItemUtilidadesBusquedaNormativa.Text = .GetString("MenuItemUtilidadesBusquedaNormativa")
            MenuItemUtilidadesInformacionUrbanistica.Text = .GetString("MenuItemUtilidadesInformacionUrbanistica")
            MenuItemUtilidadesInformacionCatastral.Text = .GetString("MenuItemUtilidadesInformacionCatastral")
            MenuItemUtilidadesDiccionarioVisualConstruccion.Text = .GetString("MenuItemUtilidadesDiccionarioVisualConstruccion")

            MenuItemUtilidadesFollaValoracion.Text = .GetString("MenuItemUtilidadesFollaValoracion")
            MenuItemUtilidadesCalculoHonorarios.Text = .GetString("MenuItemUtilidadesCalculoHonorarios")

            MenuItemFerramentasActualizacionEnLinea.Text = .GetString("MenuItemFerramentasActualizacionEnLinea")

            MenuItemFerramentas.Text = .GetString("MenuItemFerramentas")

            MenuItemFerramentasIdiomas.Text = .GetString("MenuItemFerramentasIdiomas")
            MenuItemFerramentasCambiardirectorio.Text = .GetString("MenuItemFerramentasCambiardirectorio")
            MenuItemAxudaAcercaVersionMemorias.Text = .GetString("MenuItemAxudaAcercaVersionMemorias")
            MenuItemFerramentasIdiomaEspanol.Text = .GetString("MenuItemFerramentasIdiomaEspanol")
            MenuItemFerramentasIdiomaGalego.Text = .GetString("MenuItemFerramentasIdiomaGalego")

            MenuItemAxuda.Text = .GetString("MenuItemAxuda")
            MenuItemAxudaAcercaMemorias.Text = .GetString("MenuItemAxudaAcercaMemorias")
            MenuItemAxudaAcercaMemoriasDesenvolvemento.Text = .GetString("MenuItemAxudaAcercaMemoriasDesenvolvemento")
            MenuItemAxudaAcercaMemoriasXuntaGoberno.Text = .GetString("MenuItemAxudaAcercaMemoriasXuntaGoberno")
            MenuItemAxudaAcercaMemoriasCAT.Text = .GetString("MenuItemAxudaAcercaMemoriasCAT")
            MenuItemAxudaAxuda.Text = .GetString("MenuItemAxudaAxuda")
            MenuItemAxudaCondicionsUso.Text = .GetString("MenuItemAxudaCondicionsUso")


            MenuItemObraPeches.Text = .GetString("MenuItemObraPeches")

            MenuItemEstudoPeches.Text = .GetString("MenuItemEstudoPeches")

            MenuItemEstudoPechesXestionPeches.Text = .GetString("MenuItemEstudoPechesXestionPeches")
            MenuItemEstudoPechesCalculoAcustico.Text = .GetString("MenuItemEstudoPechesCalculoAcustico")
            MenuItemObraPechesCalculoAcustico.Text = .GetString("MenuItemObraPechesCalculoAcustico")


            MenuItemEstudoPechesCalculoAcusticoEngadir.Text = .GetString("MenuItemEstudoPechesCalculoAcusticoEngadir")
            MenuItemObraPechesCalculoAcusticoEngadir.Text = .GetString("MenuItemObraPechesCalculoAcusticoEngadir")


            MenuItemEstudoPechesCalculoAcusticoEliminar.Text = .GetString("MenuItemEstudoPechesCalculoAcusticoEliminar")
            MenuItemObraPechesCalculoAcusticoEliminar.Text = .GetString("MenuItemObraPechesCalculoAcusticoEliminar")
            MenuItemArquivoImportar.Text = .GetString("MenuItemArquivoImportar")
            MenuItemEstudoPechesCalculoTermico.Text = .GetString("MenuItemEstudoPechesCalculoTermico")
            MenuItemEstudoPechesCalculoCondensacion.Text = .GetString("MenuItemEstudoPechesCalculoCondensacion")

            MenuItemElementosObra.Text = .GetString("MenuItemElementosObra")
            MenuItemElementosEstudo.Text = .GetString("MenuItemElementosEstudo")

            MenuItemObraPechesCalculoCondensacion.Text = .GetString("MenuItemObraPechesCalculoCondensacion")
            MenuItemObraPechesImportarPeches.Text = .GetString("MenuItemObraPechesImportarPeches")

            MenuItemEstudoPechesXestionMateriais.Text = .GetString("MenuItemEstudoPechesXestionMateriais")
            MenuItemEstudoPechesImportarPeches.Text = .GetString("MenuItemEstudoPechesImportarPeches")
            MenuItemEstudoPechesImportarMateriais.Text = .GetString("MenuItemEstudoPechesImportarMateriais")
            MenuItemObraPechesXestionPeches.Text = .GetString("MenuItemObraPechesXestionPeches")


            MenuItemUtilidadesSixpac.Text = .GetString("MenuItemUtilidadesSixpac")
            MenuItemUtilidadesGoolZoom.Text = .GetString("MenuItemUtilidadesGoolZoom")
            MenuItemEstudoPeches_CTE.Text = .GetString("MenuItemEstudoPeches_CTE")
            MenuItemEstudoPechesImportarPeches_CTE.Text = .GetString("MenuItemEstudoPechesImportarPeches_CTE")

            MenuItemEstudoPechesXestionMateriais_CTE.Text = .GetString("MenuItemEstudoPechesXestionMateriais_CTE")
            MenuItemEstudoPechesXestionPeches_CTE.Text = .GetString("MenuItemEstudoPechesXestionPeches_CTE")
            MenuItemObraPeches_CTE.Text = .GetString("MenuItemObraPeches_CTE")

            MenuItemObraPechesXestionPeches_CTE.Text = .GetString("MenuItemObraPechesXestionPeches_CTE")
            MenuItemUtilidadesVisadoA.Text = .GetString("MenuItemUtilidadesVisadoA")
            MenuItemUtilidadesVisadoB.Text = .GetString("MenuItemUtilidadesVisadoB")
            MenuItemInformacionTecOrdenMam.Text = .GetString("MenuItemInformacionTecOrdenMam")
            MenuItemInformacionTecOrdenMamCorrecciones.Text = .GetString("MenuItemInformacionTecOrdenMamCorrecciones")

            MenuItemUtilidadesCodigoTecnico.Text = .GetString("MenuItemUtilidadesCodigoTecnico")
            MenuItemUtilidadesCodigoTecnico1.Text = .GetString("MenuItemUtilidadesCodigoTecnico1")
            MenuItemUtilidadesCodigoTecnico2.Text = .GetString("MenuItemUtilidadesCodigoTecnico2")
            MenuItemUtilidadesCodigoTecnico3.Text = .GetString("MenuItemUtilidadesCodigoTecnico3")
            MenuItemUtilidadesCodigoTecnico4.Text = .GetString("MenuItemUtilidadesCodigoTecnico4")
            MenuItemUtilidadesCodigoTecnico5.Text = .GetString("MenuItemUtilidadesCodigoTecnico5")
            MenuItemUtilidadesCodigoTecnico6.Text = .GetString("MenuItemUtilidadesCodigoTecnico6")
            MenuItemUtilidadesCodigoTecnico7.Text = .GetString("MenuItemUtilidadesCodigoTecnico7")
            MenuItemUtilidadesCodigoTecnico8.Text = .GetString("MenuItemUtilidadesCodigoTecnico8")
            MenuItemUtilidadesCodigoTecnico9.Text = .GetString("MenuItemUtilidadesCodigoTecnico9")
            MenuItemUtilidadesCodigoTecnico10.Text = .GetString("MenuItemUtilidadesCodigoTecnico10")
            MenuItemUtilidadesCodigoTecnico11.Text = .GetString("MenuItemUtilidadesCodigoTecnico11")
            MenuItemUtilidadesCodigoTecnico12.Text = .GetString("MenuItemUtilidadesCodigoTecnico12")
            MenuItemInformacionTec.Text = .GetString("MenuItemInformacionTec")
            MenuItemInformacionTecNormativa.Text = .GetString("MenuItemInformacionTecNormativa")
            MenuItemInformacionTecNormativaCTE2007.Text = .GetString("MenuItemInformacionTecNormativaCTE2007")
            MenuItemInformacionTecNormativaCTE2007HR.Text = .GetString("MenuItemInformacionTecNormativaCTE2007HR")
            MenuItemInformacionTecNormativaCTE2007SIm.Text = .GetString("MenuItemInformacionTecNormativaCTE2007SIm")
            MenuItemInformacionTecNormativaCTE2007SUm.Text = .GetString("MenuItemInformacionTecNormativaCTE2007SUm")
            MenuItemInformacionTecNormativaLeyRuido.Text = .GetString("MenuItemInformacionTecNormativaLeyRuido")
            MenuItemInformacionTecNormativaEficiencia.Text = .GetString("MenuItemInformacionTecNormativaEficiencia")
            MenuItemInformacionTecNormativaEficienciaSimplificada.Text = .GetString("MenuItemInformacionTecNormativaEficienciaSimplificada")
            MenuItemInformacionTecNormativaMateriales.Text = .GetString("MenuItemInformacionTecNormativaMateriales")
            MenuItemInformacionTecNormativaMaterialesMortero.Text = .GetString("MenuItemInformacionTecNormativaMaterialesMortero")
            MenuItemInformacionTecResi.Text = .GetString("MenuItemInformacionTecResi")
            MenuItemInformacionTecEficEner.Text = .GetString("MenuItemInformacionTecEficEner")
            MenuItemInformacionTecCaliVivi.Text = .GetString("MenuItemInformacionTecCaliVivi")
            MenuItemInformacionTecNormativaCTE2007_02.Text = .GetString("MenuItemInformacionTecNormativaCTE2007_02")

            MenuItemUtilidadesCalcGrpPresion.Text = .GetString("MenuItemUtilidadesCalcGrpPresion")
            MenuItemUtilidadesCalcGrpPresion_01.Text = .GetString("MenuItemUtilidadesCalcGrpPresion_01")
            MenuItemUtilidadesCalcGrpPresion_02.Text = .GetString("MenuItemUtilidadesCalcGrpPresion_02")


            ' Closes the resource set once every item has been read, which releases the file.
            .Close()
        End With

    End Sub

    ''' <summary>
    ''' Writes the current idioma into every idioma_memoria row whose value differs, with quotes
    ''' doubled inside the literal, and stores the result in error_txt. Rows that already hold the
    ''' value are left alone. When the table has zero rows, nothing is inserted.
    ''' </summary>
    Private Sub guardar_idioma()
        'Actualizamos el idioma de la memoria
        Dim acc_G As New Acceso_datos.Acceso_datos
        acc_G.conexion = oConexion_G
        error_txt = acc_G.ejecuta_actualizacion("update idioma_memoria SET Idioma = """ & Replace(idioma, """", """""") & """ where idioma <> """ & Replace(idioma, """", """""") & """")
        acc_G.cerrar_conexion()

        Try
            ' Stores the three-character language code in the user's Visual Basic settings under
            ' idioma / id_idioma / id_idioma. Any exception here is swallowed so that closing
            ' continues.
            SaveSetting("idioma", "id_idioma", "id_idioma", Get_idioma_en_tres_caracteres)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Saves idioma into the open project's Idioma_Proyecto table. It returns at once when
    ''' ruta_proyectos is empty. If the table exists but has no rows, the update succeeds on zero
    ''' rows and no row is added.
    ''' </summary>
    Private Sub actualizar_idioma_del_proyecto()
        Dim error_p As String
        If ruta_proyectos = "" Then
            Exit Sub
        End If
        Dim acc_P As New Acceso_datos.Acceso_datos
        'Actualizamos el idioma para el proyecto actual
        acc_P.conexion = oConexion_Proyecto
        error_p = acc_P.ejecuta_actualizacion("UPDATE Idioma_Proyecto SET Idioma = """ & Replace(idioma, """", """""") & """")
        ' Any error from the update is treated as the table being absent. The table is then
        ' created with one 50-character text column and seeded with a single row. The result of
        ' CREATE TABLE is not checked; only the insert's result is kept in error_p.
        If error_p <> "" Then
            ' no existe la tabla
            acc_P.ejecuta_actualizacion("CREATE TABLE Idioma_Proyecto (Idioma TEXT (50))")
            error_p = acc_P.ejecuta_actualizacion("INSERT INTO Idioma_Proyecto (idioma) VALUES (""" & Replace(idioma, """", """""") & """)")
        End If
        acc_P.cerrar_conexion()

    End Sub
    ''' <summary>
    ''' Reads the language stored with the project being opened, using the shared error_txt. If the
    ''' table exists but is empty, the current idioma is inserted first, so the re-read below
    ''' returns it. If the first query fails, the table is created and seeded with the current
    ''' idioma, and nothing is applied to the interface.
    ''' </summary>
    Private Sub cargar_idioma_del_proyecto()
        'Cargamos el idioma del proyecto que se esta abriendo
        Dim acc_P As New Acceso_datos.Acceso_datos
        Dim DS As DataSet
        acc_P.conexion = oConexion_Proyecto
        DS = acc_P.ejecuta_consulta("SELECT * FROM Idioma_Proyecto", error_txt)
        If error_txt = "" Then
            If DS.Tables(0).Rows.Count <= 0 Then
                ' no hay ninguna fila
                error_txt = acc_P.ejecuta_actualizacion("INSERT INTO Idioma_Proyecto (idioma) VALUES (""" & Replace(idioma, """", """""") & """)")
            End If
            ' Queries again so that a row inserted just above is included. The value is applied
            ' only if this second read succeeds and returns a row.
            DS = acc_P.ejecuta_consulta("SELECT * FROM Idioma_Proyecto", error_txt)
            If error_txt = "" AndAlso DS.Tables(0).Rows.Count > 0 Then
                ' Takes the first row's value. It is applied with poner_idioma first, then the
                ' language checkmarks are set, then actualizar_idioma_frm_menus runs; the
                ' checkmarks read the field that poner_idioma has just set.
                poner_idioma(DS.Tables(0).Rows(0).Item("Idioma"))
                modificar_menuitem_idioma(idioma)
                actualizar_idioma_frm_menus()
            End If
        Else
            acc_P.ejecuta_actualizacion("CREATE TABLE Idioma_Proyecto (Idioma TEXT (50))")
            error_txt = acc_P.ejecuta_actualizacion("INSERT INTO Idioma_Proyecto (idioma) VALUES (""" & Replace(idioma, """", """""") & """)")
        End If
        acc_P.cerrar_conexion()
    End Sub

    ''' <summary>
    ''' Reads the form's field Me.idioma rather than the parameter. "espanol" checks Español and
    ''' clears Galego, and "galego" does the reverse. Any other value leaves both checkmarks as they
    ''' were.
    ''' </summary>
    Private Sub modificar_menuitem_idioma(ByVal idioma As String)
        Select Case Me.idioma
            Case "espanol"
                MenuItemFerramentasIdiomaEspanol.Checked = True
                MenuItemFerramentasIdiomaGalego.Checked = False
            Case "galego"
                MenuItemFerramentasIdiomaGalego.Checked = True
                MenuItemFerramentasIdiomaEspanol.Checked = False
        End Select
    End Sub

    ''' <summary>
    ''' Opens the program's web page through the shell. If that throws, message key editor_web is
    ''' shown with the same address as its extra text.
    ''' </summary>
    Private Sub MenuItemAxudaPaxinaWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaPaxinaWeb.Click
        Try
            System.Diagnostics.Process.Start("http://www.gremio.example/memorias")
        Catch ex As Exception
            mostrar_mensaxe("editor_web", idiomaToInt(), MsgBoxStyle.Exclamation, "http://www.gremio.example/memorias", False)
        End Try
    End Sub

End Class
