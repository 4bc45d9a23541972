' Edits the list of plans for one project chapter, chosen by capitulo, stored in one OleDb table
' per chapter and written out as an RTF report. On load the chapter's table is read into
' Control_lista_planos, where the first num_planos_fixos rows only refresh the links of entries
' already added through Engadir_plano_a_lista. An embedded, language-specific RTF help text is
' shown beside the list. Saving, from either button or on closing with unsaved changes, rewrites
' the whole table, then writes an XML file of codes and names and transforms it with an XSLT into
' an RTF file. error_txt carries the last database error between these steps, and state changes
' are stored and announced through evento_estado.
Imports System.Text
Imports System.IO
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras
Imports Acceso_datos
Imports System.Xml.XPath
Imports System.Xml
Imports System.Xml.Xsl
Imports funciones.funciones
Imports controles
Imports Idiomas.IdiomasUtilidades

Public Class Form_planos : Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Raised with "planos" after each state write, from saving (state 1) or finishing (state 2).
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

#Region "Variables"
    ''' <summary>
    ''' Last error text from a database call; each call overwrites it, and save, finish and close go
    ''' on to the next step only while it is empty.
    ''' </summary>
    Public error_txt As String
    Public ruta_proyecto_actual As String
    Public id_proyecto As Integer

    Public iNum_planos As Integer
    Public imagen2 As Bitmap
    ''' <summary>
    ''' Chapter key; load and save match it lowercased against five known values, while
    ''' Cargar_Informacion matches it as given. It picks the table, e.g. "proyecto_basico" reads and
    ''' writes Planos_Basico.
    ''' </summary>
    Public capitulo As String
    ''' <summary>
    ''' Connection for the plans tables and for the state writes.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Connection used only to look up the report file name and folder.
    ''' </summary>
    Public oConn_CAT As OleDb.OleDbConnection

    ''' <summary>
    ''' One data-access object shared by every query, so each caller sets its conexion first.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim funciones As New funciones.funciones

    ''' <summary>
    ''' Report base name and folder, set by xeraRTF and read by montar_xml and genera_rtf.
    ''' </summary>
    Dim fichero As String
    Dim directorio As String
    ''' <summary>
    ''' Prefix of every report path; the folder name is appended to it with no separator in between.
    ''' </summary>
    Public ruta_proyecto As String = ""

    ''' <summary>
    ''' Count of Engadir_plano_a_lista calls; carga_lista treats this many leading stored rows as
    ''' belonging to entries already in the list.
    ''' </summary>
    Dim num_planos_fixos As Integer = 0
#End Region

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Runs before any Engadir_plano_a_lista call can add entries.
        Control_lista_planos.Valeirar_control()
        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_planos_Closing
    End Sub

    ''' <summary>
    ''' Re-applies the current language to the list and reloads the help text; the stored plans are
    ''' not read again.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Control_lista_planos.Idioma = idiomaToInt()
        Cargar_Informacion()
    End Sub

    Private Sub Form_planos_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An unknown chapter loads no rows, but the help panel is still filled below.
        Select Case LCase(capitulo)
            Case "estudio_previo"
                carga_lista("Planos_Estudio_Previo")

            Case "anteproyecto"
                carga_lista("Planos_Anteproyecto")

            Case "proyecto_basico"
                carga_lista("Planos_Basico")

            Case "proyecto_ejecucion"
                carga_lista("Planos_Ejecucion")

            Case "libro_edificio"
                carga_lista("Planos_libro_edificio")

        End Select

        Cargar_Informacion()

        Control_lista_planos.Idioma = idiomaToInt()

    End Sub

    Private Sub grabar_tabla(ByVal tabla As String)
        ' The table is emptied and rebuilt from the whole list, fixed entries included, so
        ' the stored row order always follows the list order that carga_lista depends on.
        ' An empty list (_controis Nothing) leaves the table empty. Rows are inserted only when
        ' the delete succeeded.
        borra_lista_bd(tabla)
        If Me.error_txt = "" AndAlso Not (Control_lista_planos._controis Is Nothing) Then
            For n As Integer = 0 To Control_lista_planos._controis.Length - 1
                Dim consulta As String
                ' Single quotes are doubled so each value fits inside its SQL string literal, e.g.
                ' A'1 becomes A''1.
                Dim cod_plano As String = Replace(Control_lista_planos._controis(n).Codigo_plano, "'", "''")
                Dim desc_plano As String = Replace(Control_lista_planos._controis(n).Descripcion_plano, "'", "''")
                Dim enlac_plano As String = Replace(Control_lista_planos._controis(n).Enlace_plano, "'", "''")
                Dim texto() As String = New String() {"INSERT INTO ", tabla, _
                " (Codigo_plano,Descripcion,Enlace) VALUES ('", cod_plano, _
                 "', '", desc_plano, "', '", enlac_plano, "')"}
                consulta = String.Concat(texto)

                ' A failing insert ends the loop, its error left in error_txt for graba_datos.
                almacena_lista_bd(consulta)
                If Me.error_txt <> "" Then Exit For
            Next
        End If
    End Sub

    Private Sub almacena_lista_bd(ByVal consulta As String)
        ' Set each time because acceso_bd is shared with the other queries.
        acceso_bd.conexion = oConn_P
        Me.error_txt = acceso_bd.ejecuta_actualizacion(consulta)
    End Sub

    Private Sub borra_lista_bd(ByVal tabla As String)
        ' Clears every row of the chapter table; an error here stops grabar_tabla from inserting.
        Dim consulta As String = "DELETE FROM " & tabla
        acceso_bd.conexion = oConn_P
        Me.error_txt = acceso_bd.ejecuta_actualizacion(consulta)
    End Sub

    Private Sub carga_lista(ByVal tabla As String)
        acceso_bd.conexion = oConn_P
        Dim consulta As String = "SELECT * FROM " & tabla
        ' A failed query fills error_txt and the loop below is skipped, leaving the list as it
        ' was.
        Dim dSet As DataSet = Me.acceso_bd.ejecuta_consulta(consulta, Me.error_txt)
        Dim dato As Estructuras.Estructura_plano

        If Me.error_txt = "" Then

            Dim i As Int32
            Dim linhas As Int32

            linhas = dSet.Tables(0).Rows.Count

            For i = 0 To linhas - 1
                dato.codigo_plano = FixNull(dSet.Tables(0).Rows(i)("Codigo_plano"))
                dato.descripcion_plano = FixNull(dSet.Tables(0).Rows(i)("Descripcion"))
                dato.enlace_plano = FixNull(dSet.Tables(0).Rows(i)("Enlace"))
                ' Rows are matched to the list by position: with 3 fixed entries and 5 stored
                ' rows, rows 0 to 2 only set the link text of the fixed entries and rows 3 and 4
                ' are appended as non-fixed. With fewer rows than fixed entries, the remaining
                ' fixed entries keep their links.
                If i >= num_planos_fixos Then
                    Control_lista_planos.Engadir_elemento(dato, False)
                Else
                    Control_lista_planos._controis(i).Txt_enlace_plano.Text = dato.enlace_plano
                End If
            Next

        End If
    End Sub
    Private Sub graba_datos()
        ' Lowercased like the load path, so the table written is the one that was read.
        Select Case LCase(capitulo)
            Case "estudio_previo"
                grabar_tabla("Planos_Estudio_Previo")
            Case "anteproyecto"
                grabar_tabla("Planos_Anteproyecto")
            Case "proyecto_basico"
                grabar_tabla("Planos_Basico")
            Case "proyecto_ejecucion"
                grabar_tabla("Planos_Ejecucion")
            Case "libro_edificio"
                grabar_tabla("Planos_libro_edificio")
        End Select
        ' On a database error the message is shown and the report is not regenerated.
        If Me.error_txt <> "" Then
            mostrar_mensaje(Me.error_txt, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        xeraRTF()
    End Sub
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        graba_datos()
        ' Only a clean save records state 1, regenerates the report and clears the modified flag;
        ' on failure the flag stays set, so closing tries the save again.
        If Me.error_txt = "" Then
            grabar_estado()
            xeraRTF()
            Me.Control_lista_planos.Modificado = False
        End If
    End Sub

    ''' <summary>
    ''' Joined in New. Changes still unsaved in the list are saved, as the save button does, when
    ''' the form closes.
    ''' </summary>
    Private Sub Form_planos_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Me.Control_lista_planos.Modificado Then
            graba_datos()
            ' The close is not cancelled on failure and the flag is cleared either way, so a
            ' failed save is not retried.
            If Me.error_txt = "" Then grabar_estado()
            Me.Control_lista_planos.Modificado = False
        End If
    End Sub

    Private Sub grabar_estado()
        ' Stores state 1 for this form and language on the project connection.
        Global.funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("planos")
    End Sub

    Private Sub grabar_estado_finalizar()
        ' Same as grabar_estado, but stores state 2.
        Global.funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("planos")
    End Sub

    Private Sub Label188_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label188.Click
        ' Closing runs Form_planos_Closing, which saves pending changes.
        Me.Close()
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        ' Same sequence as the save button, but records state 2.
        graba_datos()
        If Me.error_txt = "" Then
            grabar_estado_finalizar()
            xeraRTF()
            Me.Control_lista_planos.Modificado = False
        End If
    End Sub

    Private Sub xeraRTF()
        ' Both names come from the catalogue connection for this form and language, and must be
        ' set before the two steps below build paths from them.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")
        montar_xml()
        genera_rtf()
    End Sub
    Private Sub montar_xml()
        ' Overwrites any earlier file, since append is False.
        Dim fichero_xml As StreamWriter = New StreamWriter(Me.ruta_proyecto & Me.directorio & Path.DirectorySeparatorChar & _
                                           Me.fichero & ".xml", False, System.Text.Encoding.UTF8)

        Dim texto_xml As String
        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The root element stays open until its closing tag is written after the body.
        texto_xml = texto_xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        If Not (Control_lista_planos._controis Is Nothing) Then
            For n As Integer = 0 To Control_lista_planos._controis.Length - 1
                texto_xml = texto_xml & "<planos>"
                ' Each entry gives one planos element with its code and description; links are not
                ' exported. Values are escaped one by one before the whole text gets the accent
                ' conversion below.
                texto_xml = texto_xml & "<codigo_plano>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_planos._controis(n).Codigo_plano) & "</codigo_plano>"
                texto_xml = texto_xml & "<nombre_plano>"
                texto_xml = texto_xml & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_planos._controis(n).Descripcion_plano)
                texto_xml = texto_xml & "</nombre_plano>"
                texto_xml = texto_xml & "</planos>"
            Next
        End If

        ' Applied to the whole text, header included; the closing tag written afterwards does not
        ' pass through it.
        texto_xml = pasar_texto_a_texto_xml_rtf_acentos(texto_xml)

        fichero_xml.WriteLine(texto_xml)

        fichero_xml.WriteLine("</informe>")

        fichero_xml.Close()
    End Sub
    Private Sub genera_rtf()
        Dim dir As String = Directory.GetCurrentDirectory.ToString

        Me.funciones.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, dir)

        ' cargar o XML cos datos do informe E o XSLT 
        Dim miXMLdoc As New XmlDocument
        ' With no resolver, external references in the XML are not fetched while loading.
        miXMLdoc.XmlResolver = Nothing
        dir = Directory.GetCurrentDirectory.ToString
        Try
            ' A load failure only shows its message; the transform below still runs on whatever
            ' was loaded.
            miXMLdoc.Load(Me.ruta_proyecto & Me.directorio & Path.DirectorySeparatorChar & _
                                           Me.fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        Dim generador_xsl As System.Xml.Xsl.XslTransform
        Dim xslDoc As System.Xml.Xsl.XslTransform
        generador_xsl = New Xsl.XslTransform
        xslDoc = New Xsl.XslTransform

        ' Aplicar XSLT ao XML de cara a xerar RTF 
        Try
            ' Output goes to a separate _gen.rtf file in the system's default ANSI encoding.
            Dim myXmlTextWriter As New XmlTextWriter(Me.ruta_proyecto & Me.directorio & Path.DirectorySeparatorChar & _
                                           Me.fichero & "_gen.rtf", System.Text.Encoding.Default)
            ' The stylesheet is read from the same folder under the same base name.
            xslDoc.Load(Me.ruta_proyecto & Me.directorio & Path.DirectorySeparatorChar & _
                                           Me.fichero & ".xslt")
            xslDoc.Transform(miXMLdoc, Nothing, myXmlTextWriter, Nothing)
            myXmlTextWriter.Close()
            ' The generated file is then passed by path to Quitar_marcas_en_RTF.
            Quitar_marcas_en_RTF(Me.ruta_proyecto & Me.directorio & Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")

        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub Engadir_plano_a_lista(ByVal cod_plano As String, ByVal desc_plano As String, ByVal enlac_plano As String, ByVal e_fixo As Boolean)
        Dim plano As Estructuras.Estructura_plano = New Estructuras.Estructura_plano
        plano.codigo_plano = cod_plano
        plano.descripcion_plano = desc_plano
        plano.enlace_plano = enlac_plano
        ' Counted whatever e_fixo is; the count only steers carga_lista if these calls come before
        ' the form loads.
        Me.num_planos_fixos = Me.num_planos_fixos + 1
        Control_lista_planos.Engadir_elemento(plano, e_fixo)
    End Sub


    Private Sub Cargar_Informacion()
        Dim Recurso As System.IO.Stream
        Dim nombre_ventana As String = ""
        Dim titulo_ventana As String = ""
        ' Each chapter picks an embedded RTF named for it plus the language's extension, and a
        ' localized title.
        Select Case capitulo
            Case "estudio_previo"
                Recurso = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("planos_estudo_previo" + get_extenxion_rtf_del_idioma(Me.idiomaToInt))
                nombre_ventana = "titulo_planos_estudo_previo"
                titulo_ventana = cargar_mensaxe(nombre_ventana, Me.idiomaToInt)


            Case "anteproyecto"
                Recurso = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("planos_anteproxecto" + get_extenxion_rtf_del_idioma(Me.idiomaToInt))
                nombre_ventana = "titulo_planos_anteproxecto"
                titulo_ventana = cargar_mensaxe(nombre_ventana, Me.idiomaToInt)

            Case "proyecto_ejecucion"
                Recurso = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("planos_proxecto_execucion" + get_extenxion_rtf_del_idioma(Me.idiomaToInt))
                nombre_ventana = "titulo_planos_proxecto_execucion"
                titulo_ventana = cargar_mensaxe(nombre_ventana, Me.idiomaToInt)

            Case "proyecto_basico"
                Recurso = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("planos_proxecto_basico" + get_extenxion_rtf_del_idioma(Me.idiomaToInt))
                nombre_ventana = "titulo_planos_proxecto_basico"
                titulo_ventana = cargar_mensaxe(nombre_ventana, Me.idiomaToInt)

            Case "libro_edificio"
                Recurso = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("planos_libro_edificio" + get_extenxion_rtf_del_idioma(Me.idiomaToInt))
                nombre_ventana = "titulo_planos_libro_edificio"
                titulo_ventana = cargar_mensaxe(nombre_ventana, Me.idiomaToInt)

        End Select

        Dim menu As String = titulo_ventana
        Dim imagen As String = ""

        ' The same title is passed as both window title and menu text, with no image.
        Control_informacion.Cargar_RTF(Recurso, RichTextBoxStreamType.RichText, titulo_ventana, imagen, menu, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub


End Class
