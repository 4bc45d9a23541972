' A two-page wizard form for editing two rich texts, one under the "titulo_envolvinte" heading and
' one under "titulo_compartimentacion", with navigation by previous/next links or by clicking the
' progress bar. Load shows only the first panel, reloads the language texts, then restores control
' values from the project database and the two texts from files under the project's "07 BD/Textos"
' folder. Saving writes both back, looks up the report file name and folder in the catalogue
' connection, and builds the XML and RTF report through montar_xml. It then records a state and
' raises evento_estado("memoria"). Any text edit marks the form modified, and closing with unsaved
' edits saves automatically.
Imports formularios_comun_modificado = forms_comunes.Form_Comun1

Imports VisualizadorRTF

Imports Acceso_datos
Imports funciones.Clase_paneis_estaticos
Imports funciones
Imports forms_comunes.Funciones_idioma.Clase_fich_idioma
Imports forms_comunes.Funciones_idioma.Clase_rescursos_idioma
Imports controles
Imports forms_comunes

Imports clases_resx.Clases_base

Public Class Form_Proy_Ejecucion_envolvinte_compartimentacion

    ''' <summary>
    ''' Load and the save steps read oConn_P and oConn_Cat, so callers must set them before the form
    ''' is shown.
    ''' </summary>
    Public oConn_P, oConn_G, oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer

    Public error_txt As String = ""

    ''' <summary>
    ''' Set by the TextoModificado handlers, cleared at the end of Load and of grabar_datos, and
    ''' checked by the Closing handler to decide whether to autosave.
    ''' </summary>
    Private modificado As Boolean = False 'Indica se o formulario foi modificado

    ''' <summary>
    ''' Holds exactly two panels, filled in Load; until then both entries are Nothing and the
    ''' navigation handlers would fail. panel_actual is zero-based while the progress bar's
    ''' PosicionActual is one-based.
    ''' </summary>
    Private paneles(1) As Panel
    Private panel_actual As Integer

    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Concatenated directly with directorio in montar_xml and generar_rtf, with no separator added
    ''' between them.
    ''' </summary>
    Public ruta_proxecto As String


    ''' <summary>
    ''' fichero is the report's base name without extension; the XML gets ".xml" appended and the
    ''' viewer opens the "_gen.rtf" variant. montar_xml reads both fields, so they must be set
    ''' before it runs.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String

    Private func As funciones.funciones = New funciones.funciones
    Private acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos()

    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Public Sub New()
        MyBase.New()

        'Chamada requirida polo deseñador.
        InitializeComponent()

        ' Wired by AddHandler rather than a Handles clause; the handler saves unsaved edits on
        ' close.
        AddHandler MyBase.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        ' On the first panel nothing moves, but the progress bar and links are still refreshed.
        If (panel_actual > 0) Then
            panel_actual = panel_actual - 1

            ' Hiding every panel before showing one keeps exactly one panel visible.
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If

        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        ' The upper bound is paneles.Length - 1, which is 1 for the two panels.
        If (panel_actual < paneles.Length - 1) Then
            panel_actual = panel_actual + 1

            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If

        Me.progressCaracteristicas.PosicionActual = panel_actual + 1

        Me.comprobar_lb_siguiente_y_anterior()

    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim inicio As Integer = sender.location.x
        Dim fin As Integer = sender.size.width
        Dim totalpaso As Integer = progressCaracteristicas.PasosTotales

        ' Each step's width is 809 / 2 = 404.5, which Math.Round makes 404 with the
        ' designer size. The \ divisor must not round to zero, or it throws
        ' DivideByZeroException.
        Dim longitud As Double = Math.Round(CDbl(fin) / CDbl(totalpaso))
        Dim pos_clic As Double
        ' Integer division maps the click to a step. X = 500 gives step 1, the second panel. X =
        ' 808, the bar's last pixel, gives 2, which the range check then ignores.
        pos_clic = e.X \ longitud
        ' The range check uses PasosTotales rather than paneles.Length, so the two must match or
        ' paneles(panel_actual) goes out of range. The Double result is converted implicitly when
        ' assigned to the Integer panel_actual.
        If (pos_clic < progressCaracteristicas.PasosTotales And pos_clic >= 0) Then
            panel_actual = pos_clic
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        Me.comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' With two steps exactly one link shows: at position 1 only "siguiente" is visible, and at
    ''' position 2 only "anterior".
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Me.LinkLabel_siguiente.Visible = False
        Else
            Me.LinkLabel_siguiente.Visible = True
        End If

        If Me.progressCaracteristicas.PosicionActual = 1 Then
            Me.LinkLabel_anterior.Visible = False
        Else
            Me.LinkLabel_anterior.Visible = True
        End If
    End Sub

#Region "eventos_form"

    '''DESCRIPCION
    '''se llama cuando el padre lanza el evento recargar_idioma
    Public Overrides Sub recargar_formulario()
        Me.recargar_idioma()
    End Sub

    ''' <summary>
    ''' Each title and body is fetched by key through mostrar_mensaje and loaded into the matching
    ''' information control, with the title passed as both the caption and the heading.
    ''' </summary>
    Private Sub recargar_idioma()
        Dim str_titulo As String

        str_titulo = Me.mostrar_mensaje("titulo_envolvinte", False, MsgBoxStyle.Information, "")

        Me.Control_informacion_envolvinte.Cargar_Texto(Me.mostrar_mensaje("info_envolvinte", False, MsgBoxStyle.Information, ""), _
                                                       str_titulo, "", str_titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        str_titulo = Me.mostrar_mensaje("titulo_compartimentacion", False, MsgBoxStyle.Information, "")
        Me.Control_informacion_compartimentacion.Cargar_Texto(Me.mostrar_mensaje("info_compartimentacion", False, MsgBoxStyle.Information, ""), _
                                          str_titulo, "", str_titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' Data is written before the state, so if grabar_datos throws, no state is recorded and no
        ' event is raised.
        Me.grabar_datos()
        Me.grabar_estado()
    End Sub

    Private Sub grabar_datos()

        Dim textos(1) As controles.TextControl_01
        textos(0) = Me.TextControl_011
        textos(1) = Me.TextControl_012

        ' The same folder path is used by Load, so saved texts are read back from the form's own
        ' file named after Me.Name.
        funciones.funciones.Gardar_TextControis(textos, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' Control values go to the project table named after the form plus "_controis", the same
        ' table Load reads.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        ' fichero and directorio are refreshed from the catalogue here because montar_xml builds
        ' its paths from them.
        Me.fichero = funciones.funciones.get_fichero_rtf(Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        Me.montar_xml()

        ' Cleared only after every save step above has completed without throwing.
        Me.modificado = False
    End Sub

    Private Sub grabar_estado()
        ' grabar_estado passes 1 and grabar_estado_finalizar passes 2; the two are otherwise
        ' identical.
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.paneles(0) = Pnl_01
        Me.paneles(1) = Pnl_02

        For i As Integer = 0 To paneles.Length - 1
            paneles(i).Visible = False
        Next
        paneles(0).Visible = True
        paneles(0).BringToFront()

        ' Language texts are loaded before the stored values.
        Me.recargar_idioma()


        Dim textos(1) As controles.TextControl_01
        textos(0) = Me.TextControl_011
        textos(1) = Me.TextControl_012

        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        funciones.funciones.Cargar_TextControis(textos, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' Reset after loading so the form starts unmodified, whatever the loaders triggered.
        Me.modificado = False
    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        ' Finishing performs the same save, then records state 2 instead of 1.
        Me.grabar_datos()
        Me.grabar_estado_finalizar()
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        ' Nulling the reference here means generar_rtf's own close check finds nothing to close.
        If Not Me.form_visualizador Is Nothing Then
            Me.form_visualizador.Close()
            Me.form_visualizador = Nothing
        End If

        Me.fichero = funciones.funciones.get_fichero_rtf(Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        Me.generar_rtf(Me.fichero, Me.directorio)
    End Sub

#End Region

#Region "xerar_informe"

    ''' <summary>
    ''' The whole report is built as one string and written to an XML that references an XSLT
    ''' stylesheet. It contains a title and two sections, and each section's content comes from a
    ''' resx resource. gen_rtf then turns the XML into an RTF, and Insertar_textos_TXTextControl
    ''' places the two controls' texts into it under parameter names.
    ''' </summary>
    Private Sub montar_xml()

        Dim clase_xml As funciones.clase_xml
        Dim str As String = ""

        ' The second argument, False, makes the writer overwrite any existing XML rather than
        ' append to it.
        Dim saida As New System.IO.StreamWriter(Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml", False, System.Text.Encoding.UTF8)
        clase_xml = New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, Me.ruta_proxecto, Me.idioma, Nothing)

        str = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        str = str & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        str = str & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("titulo_envolvinte", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        'Sistema envolvente
        If Not Me.TextControl_011.TextControl.Text = "" Then
            str = str & "<sistema_envolvinte>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Proy_ejec_envolvinte", CType(Me.idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</sistema_envolvinte>"
        Else
            str = str & "<sistema_envolvinte> </sistema_envolvinte>"
        End If

        If Not Me.TextControl_012.TextControl.Text = "" Then
            str = str & "<sistema_compartimentacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Proy_ejec_compartimentacion", CType(Me.idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml", False) & "</sistema_compartimentacion>"
        Else
            str = str & "<sistema_compartimentacion> </sistema_compartimentacion>"
        End If

        ' The accent conversion runs over the whole string, markup included, before it is written
        ' and before the closing tag is added.
        str = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(str)
        'Cerramos os tag do xml
        saida.WriteLine(str)

        'Cerramos o nodo o tag final e pechamos o ficheiro
        saida.WriteLine("</informe>")
        saida.Close()
        ' Runs only after Close, so the XML file is fully written to disk before gen_rtf reads it.
        clase_xml.gen_rtf(Me.fichero, Me.directorio, True, True, False, False, False, False, "", True)

        Dim rtf_orix As String = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero
        Dim parametros_proyecto(1) As String
        Dim TExt_Control(1) As TextControl_01

        ' parametros_proyecto and TExt_Control are paired by index: entry 0 is the first text
        ' control and entry 1 is the second.
        parametros_proyecto(0) = "mem_texto_envolvinte_mem"
        TExt_Control(0) = Me.TextControl_011

        parametros_proyecto(1) = "mem_texto_compartimentacion_mem"
        TExt_Control(1) = Me.TextControl_012

        ' Produces the "_gen.rtf" file that generar_rtf hands to the viewer.
        funciones.funciones.Insertar_textos_TXTextControl(parametros_proyecto, TExt_Control, rtf_orix, Me.TextControl_08_invisible.TextControl, "_gen.rtf")

    End Sub


#End Region

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    '--------------------------------------------------------------------------------- 
#Region "modificado"

    Private Sub Txt_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.modificado = True
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Both text controls set the modified flag, which the Closing handler uses to autosave.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True
    End Sub

    Private Sub TextControl_012_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_012.TextoModificado
        Me.modificado = True
    End Sub

#End Region

    ''' <summary>
    ''' Regenerates the report before opening it, so the viewer shows the current texts even when
    ''' they are unsaved.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        ' Only one viewer is kept; any previous one is closed before the reference is replaced.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' Sharing this form's MdiParent opens the viewer as a sibling MDI child.
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Cancel is never set, so the close always proceeds. Unsaved edits are saved and state 1 is
    ''' recorded, even if the form was finished earlier.
    ''' </summary>
    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
