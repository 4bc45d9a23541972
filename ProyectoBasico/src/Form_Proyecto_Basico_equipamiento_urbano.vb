''' <summary>
''' Edits a project's urban-services record, made of six service checkboxes and a free-text "otros"
''' control, and turns it into an RTF report. On load, the first row of Equipamiento_urbano fills
''' the checkboxes, and the text control is filled from a per-form text store under the project
''' folder. Saving writes the checkbox flags to the table and the text to that store. It then writes
''' an XML file of the checked services and applies an XSLT to it to produce
''' "&lt;fichero&gt;_gen.rtf". The shared fields fichero and directorio must be set before
''' montar_xml and genera_rtf run. The modificado flag decides whether closing the form saves again.
''' </summary>
Public Class Form_Proyecto_Basico_equipamiento_urbano
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Project database; it is used for the table reads and writes and for the state record.
    ''' oConn_Cat is the connection the document name and folder are looked up through.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    Friend fichero As String
    Friend directorio As String
    Public id_proyecto As Integer
    Public promotor As String
    Public ubicacion As String
    Public ruta_proyecto As String
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Holds the last error text from the data layer. Callers test it after grabar_datos to decide
    ''' whether to go on.
    ''' </summary>
    Private error_txt As String
    Private func As New funciones.funciones
    Private form_visualizador As VisualizadorRTF.visualizadorRTF


    ''' <summary>
    ''' Raised with "memoria" after each state write so the host can refresh its menu.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_equipamiento_urbano_Closing
        ' Btn_visualizar has no Handles clause, so its handler is attached here.
        AddHandler Btn_visualizar.Click, AddressOf Button3_Click
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        If Not String.IsNullOrEmpty(error_txt) Then Exit Sub

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)

        grabar_estado()
        modificado = False
    End Sub
    ''' <summary>
    ''' Keeps a single table row. If any row exists, the UPDATE has no WHERE clause and so rewrites
    ''' every row; otherwise one row is inserted.
    ''' </summary>
    Private Sub grabar_datos()
        Dim cons As String
        Dim dataset As DataSet

        acceso_bd.conexion = oConn_P
        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM Equipamiento_urbano", error_txt)

        If dataset.Tables(0).Rows.Count > 0 Then
            ' Checked.ToString puts the literal words True or False into the SQL text. The "otros"
            ' column is always blanked because its text is saved to file further down.
            cons = "update Equipamiento_urbano set " & _
                   "agua_potable=" & ck_1.Checked.ToString & _
                   " ,evacuacion_aguas=" & ck_2.Checked.ToString & _
                   " ,energia_electrica=" & ck_3.Checked.ToString & _
                   " ,gas=" & ck_4.Checked.ToString & _
                   " ,telefonia=" & ck_5.Checked.ToString & _
                   " ,acceso_rodado=" & ck_6.Checked.ToString & _
                   ",otros=''"
            ' This overwrites any error text left by the query, so only the update's result is
            ' tested below.
            error_txt = acceso_bd.ejecuta_actualizacion(cons)

        Else

            cons = "insert into Equipamiento_urbano (agua_potable,evacuacion_aguas,energia_electrica,gas,telefonia,acceso_rodado,otros) " & _
                    "values (" & ck_1.Checked.ToString & "," & ck_2.Checked.ToString & "," & ck_3.Checked.ToString & "," & ck_4.Checked.ToString & "," & ck_5.Checked.ToString & "," & ck_6.Checked.ToString & ",'')"
            error_txt = acceso_bd.ejecuta_actualizacion(cons)
        End If
        dataset = Nothing
        If Not String.IsNullOrEmpty(error_txt) Then
            mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'Grabamos todos los Texcontrols de la actuacion
        Dim list_TC(0) As controles.TextControl_01
        list_TC(0) = Me.TextControl_011

        ' The text store path is ruta_proyecto\07 BD\Textos\<form name>, the same path Load reads
        ' from.
        funciones.funciones.Gardar_TextControis(list_TC, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        ' Regenerates the XML and RTF from the values just saved, so the document always follows
        ' the stored data.
        montar_xml()
        genera_rtf()
        modificado = False
    End Sub

    Private Sub Form_Proyecto_Basico_equipamiento_urbano_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dataset As DataSet

        acceso_bd.conexion = oConn_P
        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM Equipamiento_urbano", error_txt)
        If dataset.Tables(0).Rows.Count > 0 Then

            ' A database null in these columns cannot become a Boolean. Only "otros" goes through
            ' FixNull.
            ck_1.Checked = dataset.Tables(0).Rows(0).Item("agua_potable")
            ck_2.Checked = dataset.Tables(0).Rows(0).Item("evacuacion_aguas")
            ck_3.Checked = dataset.Tables(0).Rows(0).Item("energia_electrica")
            ck_4.Checked = dataset.Tables(0).Rows(0).Item("gas")
            ck_5.Checked = dataset.Tables(0).Rows(0).Item("telefonia")
            ck_6.Checked = dataset.Tables(0).Rows(0).Item("acceso_rodado")
            ' The column value is set first, and Cargar_TextControis below then loads the saved
            ' text for the same control.
            Me.TextControl_011.TextControl.Text = funciones.funciones.FixNull(dataset.Tables(0).Rows(0).Item("otros"))
        End If
        dataset = Nothing

        'Cargamos todos los TextControis de la actuacion
        Dim list_TC(0) As controles.TextControl_01
        list_TC(0) = TextControl_011

        funciones.funciones.Cargar_TextControis(list_TC, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        ' Setting the checkboxes above fires CheckedChanged, which sets modificado. Resetting it
        ' here stops a simple open-and-close from saving.
        modificado = False
    End Sub

    Private Sub ck_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_1.CheckedChanged, ck_5.CheckedChanged, ck_4.CheckedChanged, ck_3.CheckedChanged, ck_2.CheckedChanged, ck_6.CheckedChanged
        modificado = True
    End Sub

    ''' <summary>
    ''' State 1 is written on a normal save and on close. grabar_estado_finalizar writes state 2
    ''' instead.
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
    ''' The local ruta is never used; only fichero and directorio, which later steps read, matter.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        Dim ruta As String
        ruta = System.IO.Directory.GetCurrentDirectory.ToString

        fichero = fich
        directorio = dir

        montar_xml()
        genera_rtf()
    End Sub
    Private Sub montar_xml()
        ' No separator is inserted between ruta_proyecto and directorio, so the path is only well
        ' formed if directorio supplies its own. The file is overwritten each time.
        Dim objWriter As New System.IO.StreamWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim texto As String
        ' Marks whether a service has been written yet, so that " \par " goes only between items.
        ' For example, with only ck_1 and ck_3 checked the element holds "<ck_1 text> \par <ck_3
        ' text>". With none checked it is empty.
        Dim sw_primero As Boolean

        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto = texto + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" + "<informe>"

        sw_primero = False

        texto += "<titulo_rtf>" & Label1.Text & "</titulo_rtf>"
        texto += "<servicios>"
        If ck_1.Checked = True Then
            If sw_primero = False Then
                texto += ck_1.Text
                sw_primero = True
            Else
                texto = texto + " \par " + ck_1.Text
            End If
        End If

        If ck_2.Checked = True Then
            If sw_primero = False Then
                texto += ck_2.Text
                sw_primero = True
            Else
                texto = texto + " \par " + ck_2.Text

            End If
        End If

        If ck_3.Checked = True Then
            If sw_primero = False Then
                texto += ck_3.Text
                sw_primero = True
            Else
                texto = texto + " \par " + ck_3.Text    'En lugar de salto de linea pongo salto de parrafo par que entre en la tabla
            End If
        End If

        If ck_4.Checked = True Then
            If sw_primero = False Then
                texto += ck_4.Text
                sw_primero = True
            Else
                texto = texto + " \par " + ck_4.Text
            End If
        End If

        If ck_5.Checked = True Then
            If sw_primero = False Then
                texto += ck_5.Text
                sw_primero = True
            Else
                texto = texto + " \par " + ck_5.Text
            End If
        End If

        If ck_6.Checked = True Then
            If sw_primero = False Then
                texto += ck_6.Text
                sw_primero = True
            Else
                texto = texto + " \par " + ck_6.Text
            End If
        End If

        texto += "</servicios>"

        ' The conversion runs over the whole string, declaration and tags included, before it is
        ' written. The closing </informe> is written separately after it.
        texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)
        objWriter.WriteLine(texto)

        objWriter.WriteLine("</informe>")

        objWriter.Close()
    End Sub
    ''' <summary>
    ''' Builds or refreshes the stylesheet, loads the XML written by montar_xml, transforms it into
    ''' "&lt;fichero&gt;_gen.rtf", and then puts the text control's content into that file.
    ''' </summary>
    Private Sub genera_rtf()
        Dim ruta As String
        Dim LO_Mem() As String
        Dim LO_texco() As controles.TextControl_01

        ruta = System.IO.Directory.GetCurrentDirectory.ToString
        'paso cosas del campo memo a TextControl para poder imprimirlas

        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, ruta)

        Dim miXML As New System.Xml.XmlDocument()
        Dim miXSLT As System.Xml.Xsl.XslTransform

        ruta = System.IO.Directory.GetCurrentDirectory.ToString

        ' If the XML is missing or malformed, a message is shown and no RTF is produced.
        Try
            miXML.Load(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch eec As Exception
            mostrar_mensaje(eec.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        miXSLT = New System.Xml.Xsl.XslTransform
        Dim miXMLwrite As Xml.XmlTextWriter = Nothing
        Try
            ' Encoding.Default writes the RTF in the system ANSI code page instead of UTF-8.
            miXMLwrite = New Xml.XmlTextWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            miXSLT.Load(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            miXSLT.Transform(miXML, Nothing, miXMLwrite, Nothing)
            miXMLwrite.Close()

        Catch ee As Exception
            ' The writer is closed on the error path too, so the partially written file is not
            ' left locked.
            If miXMLwrite IsNot Nothing Then miXMLwrite.Close()
            mostrar_mensaje(ee.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Entries at the same index pair a marker name in the document with the control whose text
        ' goes there. There is one pair here.
        ReDim LO_Mem(0)
        ReDim LO_texco(0)
        LO_Mem(0) = "mem_texto_otros_mem"
        LO_texco(0) = Me.TextControl_011
        'En el nombre del documento no se debe poner extension
        funciones.funciones.Insertar_textos_TXTextControl(LO_Mem, LO_texco, ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero, Me.TextControl_invisible.TextControl, "_gen.rtf")

    End Sub

    ''' <summary>
    ''' "Rematar" saves and then marks the section finished with state 2, but only if the save
    ''' reported no error.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        grabar_datos()
        If Not String.IsNullOrEmpty(error_txt) Then Exit Sub

        grabar_estado_finalizar()
    End Sub

    Private Sub lb_cierra_form_Click(sender As System.Object, e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub TextControl_011_TextoModificado(sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True

    End Sub

    ''' <summary>
    ''' Saves only when something changed. It does not check error_txt and never cancels the close,
    ''' so state 1 is written even if the save failed.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_equipamiento_urbano_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the RTF from the on-screen values without saving them. Any open viewer is
    ''' closed, and a new MDI viewer is opened at this form's position on the fresh "_gen.rtf".
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub
End Class
