' Runs the main form's utility and help menu entries and applies the project's association licence
' to the menu forms. Link and document entries hand a web address or a relative PDF path to the
' operating-system shell; if that throws, they show a localized message naming the target. The
' licence code reads the colexio column of the project's Datos_Proyecto row, either to get an
' association number or to check it against _Permisos_COAS. aplica_cambios_licencia_proyecto then
' writes a chosen association into licencia_colexio on six menu forms and the help form, and sets
' whether the two visado menu items are visible.
Imports formularios
Imports formularios.utilidades
Imports formulario_resx
Imports funciones
Imports var_global
Imports Menus
Imports Memorias
Imports Tipos_de_datos

Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx
#Region " instanciacion de clases "
#End Region

#Region " menu "

#End Region

#Region " permisos de usuario "
    ''' <summary>
    ''' Holds the permission string that Colexio_proxecto_comprobar passes, together with the
    ''' project's stored association, to ComprobaPermisoProxecto.
    ''' </summary>
    Private _Permisos_COAS As String
#End Region

#Region " ayuda "

    Private Sub MenuItemUtilidadesCodigoTecnico12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesCodigoTecnico12.Click
        ' Passes the CodigoTecnico12 member of the technical-code enumeration to
        ' MostraCodigoTecnico.
        MostraCodigoTecnico(Actualizaciones.codigo_tecnico_tipo.CodigoTecnico12)
    End Sub

    Private Sub MenuItemAxudaVersionMemorias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAxudaAcercaVersionMemorias.Click
        ' Shows message 173 with the Version value appended after a single space.
        mostrar_mensaje(173, True, MsgBoxStyle.Information, " " & Version)
    End Sub

    Private Sub MenuItemUtilidadesSixpac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesSixpac.Click
        Try
            ' Process.Start passes the address to the shell, which opens it in the default
            ' handler. Any exception is caught and turned into the "editor_web" message, in the
            ' language given by idiomaToInt, quoting the same address. Every other web menu item
            ' below follows the same pattern.
            System.Diagnostics.Process.Start("http://www.xunta.es/visor")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://www.xunta.es/visor", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesGoolZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesGoolZoom.Click
        Try
            System.Diagnostics.Process.Start("http://www.goolzoom.com")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://www.goolzoom.com", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesMapslive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesMapslive.Click
        Try
            System.Diagnostics.Process.Start("http://maps.live.com")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://maps.live.com", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesDiccionarioVisualConstruccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesDiccionarioVisualConstruccion.Click
        Try
            ' The relative path is resolved against the process's current working directory, not
            ' the executable's folder, so the PDF opens only when the working directory holds a
            ' documentacion subfolder.
            System.Diagnostics.Process.Start(".\documentacion\DICCIONARIO VISUAL DE LA CONSTRUCCION.pdf")
        Catch ex As Exception
            ' The error message shows the absolute path built from GetCurrentDirectory, so the
            ' user sees exactly where the file was expected.
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_doc", idiomaToInt, MsgBoxStyle.Exclamation, System.IO.Directory.GetCurrentDirectory & "\documentacion\DICCIONARIO VISUAL DE LA CONSTRUCCION.pdf", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesBusquedaNormativa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesBusquedaNormativa.Click
        Try
            System.Diagnostics.Process.Start("http://www.normativa.example")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://www.normativa.example", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesInformacionUrbanistica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesInformacionUrbanistica.Click
        Try
            System.Diagnostics.Process.Start("http://www.urbanismo.example")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://www.urbanismo.example", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesInformacionCatastral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesInformacionCatastral.Click
        Try
            System.Diagnostics.Process.Start("http://www.catastro.example")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://www.catastro.example", False)
        End Try
    End Sub
    Private Sub MenuItemUtilidadesFollaValoracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesFollaValoracion.Click
        Try
            ' Same pattern as the visual dictionary item: a relative path under documentacion,
            ' with the "editor_doc" message showing the absolute path if the shell call fails.
            System.Diagnostics.Process.Start(".\documentacion\FOLLA DE VALORACION.pdf")
        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_doc", idiomaToInt, MsgBoxStyle.Exclamation, System.IO.Directory.GetCurrentDirectory & "\documentacion\FOLLA DE VALORACION.pdf", False)
        End Try
    End Sub

#End Region

#Region "Licencias de uso colexios"

    ''' <summary>
    ''' Maps an association to the text that mostrar_mensaje returns for that association's key,
    ''' passing False and an empty extra text. An enumeration value not listed in the Select Case
    ''' matches no branch, so the function ends without a Return and yields Nothing.
    ''' </summary>
    Private Function ObtenNomeColexio(ByVal colexio As Tipos_de_datos.Enumerados.Colegios_arquitectos) As String

        Select Case colexio
            Case Enumerados.Colegios_arquitectos.Galicia
                Return mostrar_mensaje("A00_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_GALICIA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Cscae
                Return mostrar_mensaje("A01_CSCAE", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Andalucia
                Return mostrar_mensaje("A02_CONSEJO_ANDALUZ_DE_COLEGIOS_OFICIALES_DE_ARQUITECTOS", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Aragon
                Return mostrar_mensaje("A03_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ARAGON", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Asturias
                Return mostrar_mensaje("A04_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ASTURIAS", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Baleares
                Return mostrar_mensaje("A05_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_ISLAS_BALEARES", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Canarias
                Return mostrar_mensaje("A06_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CANARIAS", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Cantabria
                Return mostrar_mensaje("A07_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CANTABRIA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Castilla_la_mancha
                Return mostrar_mensaje("A08_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CASTILLA_LA_MANCHA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Castilla_leon_este
                Return mostrar_mensaje("A09_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CASTILLA_y_LEON_ESTE", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Cataluña
                Return mostrar_mensaje("A10_COLEGIO_DE_ARQUITECTOS_DE_CATALUNHA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Ceuta
                Return mostrar_mensaje("A11_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CEUTA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Extremadura
                Return mostrar_mensaje("A12_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_EXTREMADURA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Leon
                Return mostrar_mensaje("A13_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_LEON", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Madrid
                Return mostrar_mensaje("A14_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_MADRID", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Melilla
                Return mostrar_mensaje("A15_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_CIUDAD_AUTONOMA_DE_MELILLA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.Murcia
                Return mostrar_mensaje("A16_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_MURCIA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.La_rioja
                Return mostrar_mensaje("A17_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_LA_RIOJA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.ComunidadValencia
                Return mostrar_mensaje("A18_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_COMUNIDAD_VALENCIANA", False, MsgBoxStyle.Information, "")
            Case Enumerados.Colegios_arquitectos.VascoNavarro
                Return mostrar_mensaje("A19_COLEGIO_OFICIAL_DE_ARQUITECTOS_DE_VASCO_NAVARRO", False, MsgBoxStyle.Information, "")
        End Select
    End Function

    ''' <summary>
    ''' Returns the association number stored for the open project. Any lookup error, a missing row
    ''' or a stored 0 all give 1. For example, a stored colexio of 5 returns 5, while a project with
    ''' no Datos_Proyecto row returns 1.
    ''' </summary>
    Private Function ObtenColexiodoProxecto() As Integer
        Dim func As New funciones.funciones
        Dim resultado As Integer = 0
        ' Called with the table, column and type names before the query, so the colexio column
        ' named in the SELECT is handled before it is read.
        func.modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", var_global.oConexion_Proyecto, "")
        acceso_datos.conexion = var_global.oConexion_Proyecto
        ' The project path is embedded as a double-quoted literal, with each inner quote doubled.
        ' A path such as C:\a"b becomes ruta_proyecto = "C:\a""b".
        Dim conjuntodedatos As DataSet = acceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto WHERE ruta_proyecto = """ & Replace(ruta_proyectos, """", """""") & """", error_txt)
        ' The connection is closed straight after the query; the returned DataSet is disconnected,
        ' so its rows can still be read below.
        acceso_datos.cerrar_conexion()
        ' error_txt is filled by ejecuta_consulta; any non-empty text skips reading and leaves
        ' resultado at 0.
        If error_txt = "" Then
            If conjuntodedatos.Tables(0).Rows.Count > 0 Then
                ' Only the first matching row is used; other rows with the same ruta_proyecto are
                ' ignored.
                resultado = funciones.funciones.obten_entero(conjuntodedatos.Tables(0).Rows(0).Item("colexio"))
            End If
        End If
        ' Turns the "nothing found" value 0 into the default association number 1.
        If resultado = 0 Then resultado = 1

        Return resultado
    End Function

    ''' <summary>
    ''' Reports whether the stored association is allowed by _Permisos_COAS. It runs the same query
    ''' as ObtenColexiodoProxecto but has no default: an error or a missing row returns False. A
    ''' stored 0 is cast to the enumeration unchanged and checked as it is.
    ''' </summary>
    Private Function Colexio_proxecto_comprobar() As Boolean
        Dim func As New funciones.funciones
        Dim resultado As Boolean = False
        Dim colex As Integer
        func.modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", var_global.oConexion_Proyecto, "")
        acceso_datos.conexion = var_global.oConexion_Proyecto
        Dim conjuntodedatos As DataSet = acceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto WHERE ruta_proyecto = """ & Replace(ruta_proyectos, """", """""") & """", error_txt)
        acceso_datos.cerrar_conexion()
        If error_txt = "" Then
            If conjuntodedatos.Tables(0).Rows.Count > 0 Then
                colex = funciones.funciones.obten_entero(conjuntodedatos.Tables(0).Rows(0).Item("colexio"))
                ' The integer read from the database is cast directly to Colegios_arquitectos, so
                ' whatever number is stored goes to ComprobaPermisoProxecto without a range check.
                resultado = funciones.funciones.ComprobaPermisoProxecto(_Permisos_COAS, CType(colex, Enumerados.Colegios_arquitectos))
            End If
        End If
        Return resultado
    End Function


    ''' <summary>
    ''' Galicia, Cscae, ComunidadValencia and VascoNavarro each have their own routine. Every other
    ''' association, including values outside the named members, goes to opcion_outros_colexios,
    ''' which receives the value itself.
    ''' </summary>
    Private Sub aplica_cambios_licencia_proyecto(ByVal opcion_licencia As Tipos_de_datos.Enumerados.Colegios_arquitectos)
        Select Case opcion_licencia
            Case Enumerados.Colegios_arquitectos.Galicia
                opcion_colexio_galiza()
            Case Enumerados.Colegios_arquitectos.Cscae
                opcion_CSCAE()
            Case Enumerados.Colegios_arquitectos.ComunidadValencia
                opcion_colexio_valencia()
            Case Enumerados.Colegios_arquitectos.VascoNavarro
                opcion_colexio_euskadi()
            Case Else
                opcion_outros_colexios(opcion_licencia)


        End Select
    End Sub

    ''' <summary>
    ''' Galicia is the only branch that makes the two visado menu items visible; every other routine
    ''' hides them.
    ''' </summary>
    Private Sub opcion_colexio_galiza()
        ofrm_menu_documentacion.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
        ofrm_menu_estudio_previo.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
        ofrm_menu_anteproyecto.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
        ofrm_menu_Proy_Bas.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
        ofrm_menu_obra.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
        ofrm_menu_proyecto_ejec.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
        MenuItemUtilidadesVisadoA.Visible = True
        MenuItemUtilidadesVisadoB.Visible = True

        ofrmayuda_ppal.licencia_colexio = Enumerados.Colegios_arquitectos.Galicia
    End Sub
    ''' <summary>
    ''' Gives all six menu forms and the help form the Cscae licence and hides both visado items.
    ''' </summary>
    Private Sub opcion_CSCAE()
        ofrm_menu_documentacion.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_estudio_previo.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_anteproyecto.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_Proy_Bas.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_obra.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_proyecto_ejec.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        MenuItemUtilidadesVisadoA.Visible = False
        MenuItemUtilidadesVisadoB.Visible = False

        ofrmayuda_ppal.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
    End Sub


    ''' <summary>
    ''' Same assignments as opcion_CSCAE, but with ComunidadValencia on every form.
    ''' </summary>
    Private Sub opcion_colexio_valencia()
        ofrm_menu_documentacion.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
        ofrm_menu_estudio_previo.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
        ofrm_menu_anteproyecto.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
        ofrm_menu_Proy_Bas.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
        ofrm_menu_obra.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
        ofrm_menu_proyecto_ejec.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
        MenuItemUtilidadesVisadoA.Visible = False
        MenuItemUtilidadesVisadoB.Visible = False
        ofrmayuda_ppal.licencia_colexio = Enumerados.Colegios_arquitectos.ComunidadValencia
    End Sub

    ''' <summary>
    ''' Same assignments as opcion_CSCAE, but with VascoNavarro on every form.
    ''' </summary>
    Private Sub opcion_colexio_euskadi()
        ofrm_menu_documentacion.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
        ofrm_menu_estudio_previo.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
        ofrm_menu_anteproyecto.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
        ofrm_menu_Proy_Bas.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
        ofrm_menu_obra.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
        ofrm_menu_proyecto_ejec.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
        MenuItemUtilidadesVisadoA.Visible = False
        MenuItemUtilidadesVisadoB.Visible = False
        ofrmayuda_ppal.licencia_colexio = Enumerados.Colegios_arquitectos.VascoNavarro
    End Sub


    ''' <summary>
    ''' Unlike the named routines, this one splits the licence. For example, with Aragon the
    ''' documentacion, estudio_previo, anteproyecto, proyecto_ejec and help forms get Aragon, while
    ''' Proy_Bas and obra get Cscae.
    ''' </summary>
    Private Sub opcion_outros_colexios(ByVal colexio As Enumerados.Colegios_arquitectos)
        ofrm_menu_documentacion.licencia_colexio = colexio
        ofrm_menu_estudio_previo.licencia_colexio = colexio
        ofrm_menu_anteproyecto.licencia_colexio = colexio
        ' These two forms are pinned to Cscae whatever association was passed in.
        ofrm_menu_Proy_Bas.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_obra.licencia_colexio = Enumerados.Colegios_arquitectos.Cscae
        ofrm_menu_proyecto_ejec.licencia_colexio = colexio

        MenuItemUtilidadesVisadoA.Visible = False
        MenuItemUtilidadesVisadoB.Visible = False
        ofrmayuda_ppal.licencia_colexio = colexio
    End Sub


#End Region

#Region " visados "

    Private Sub MenuItemUtilidadesVisadoA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesVisadoA.Click

        Try
            ' The building annex PDF opens from the working directory's documentacion folder.
            ' These handlers can only be reached while opcion_colexio_galiza has made their menu
            ' items visible.
            System.Diagnostics.Process.Start(".\documentacion\VISADO - ANEXO EDIFICACION.pdf")
        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_doc", idiomaToInt, MsgBoxStyle.Exclamation, System.IO.Directory.GetCurrentDirectory & "\documentacion\VISADO - ANEXO EDIFICACION.pdf", False)
        End Try
    End Sub

    Private Sub MenuItemUtilidadesVisadoB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemUtilidadesVisadoB.Click
        Try
            System.Diagnostics.Process.Start(".\documentacion\VISADO - ANEXO URBANISMO.pdf")
        Catch ex As Exception
            ' The error message quotes the absolute path of the urban-planning annex so the user
            ' can see where it was looked for.
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_doc", idiomaToInt, MsgBoxStyle.Exclamation, System.IO.Directory.GetCurrentDirectory & "\documentacion\VISADO - ANEXO URBANISMO.pdf", False)
        End Try
    End Sub
#End Region

    Private Sub MenuItemForoMemorias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemForoMemorias.Click
        Try
            ' Same shell-open pattern as the other web items, with the "editor_web" message on
            ' failure.
            System.Diagnostics.Process.Start("http://forum.example")

        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("editor_web", idiomaToInt, MsgBoxStyle.Exclamation, "http://forum.example", False)
        End Try
    End Sub

    ''' <summary>
    ''' Calls Refresh on seven menu forms. This includes ofrm_menu_libro_edificio, which none of the
    ''' licence routines above assign.
    ''' </summary>
    Private Sub Actualizar_menus()

        ofrm_menu_documentacion.Refresh()
        ofrm_menu_estudio_previo.Refresh()
        ofrm_menu_anteproyecto.Refresh()
        ofrm_menu_Proy_Bas.Refresh()
        ofrm_menu_proyecto_ejec.Refresh()
        ofrm_menu_libro_edificio.Refresh()
        ofrm_menu_obra.Refresh()

    End Sub

End Class
