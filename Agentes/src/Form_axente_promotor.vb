' Edits the list of promoter agents for a form, saves it and produces an RTF document from it.
' Loading fills Control_lista_axentes1 from the principal connection and then hooks change
' handlers that set the modificado flag. Saving (button, finish, closing, close label) writes a
' form state code, stores the agents, looks up the output file and directory, then runs
' generar_rtf. The fields ruta_proyecto, directorio and fichero are shared: montar_xml writes the
' XML file that genera_rtf later reads from the same path, so the two must run in that order.
Imports OleDb
Imports System.Data
Imports formularios.Form_gen.idiomas
Imports System.Xml
Imports System.Xml.Xsl
Imports System.Text
Imports System.IO

Partial Public Class Form_axente_promotor
    ''' <summary>
    ''' Raised with "memoria" after each state write so the host can refresh.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    Public oConn_G As OleDbConnection
    Public oConn_P As OleDbConnection
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Paths are built as ruta_proyecto + directorio + separator + fichero + extension;
    ''' ruta_proyecto is not assigned in this class.
    ''' </summary>
    Public ruta_proyecto, fichero, directorio As String
    ''' <summary>
    ''' Set True by any hooked change handler and cleared after a save, so closing only saves when
    ''' something changed since.
    ''' </summary>
    Private modificado As Boolean = False

    'Constructor
    Public Sub New(ByVal oConexion_P As OleDbConnection, ByVal oConexion_G As OleDbConnection)
        MyBase.New()
        Me.InitializeComponent()
        Me.oConn_P = oConexion_P
        Me.oConn_G = oConexion_G
        Control_lista_axentes1.ConexionPrincipal = oConn_P
    End Sub

    Private Sub Form_axente_promotor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nombre_form As String

        nombre_form = "Form_axente_promotor_TPromotor"
        Clase_estructuras_axente.Cargar_datos_axentes(nombre_form, Control_lista_axentes1, oConn_P)
        ' Handlers are attached only after the data load, so text or check changes made while
        ' loading do not set modificado.
        asigna_eventos(Me.Controls)

    End Sub

    Public Overrides Sub recargar_formulario()
    End Sub

    ''' <summary>
    ''' Writes state code 1 for this form and language; grabar_estado_finalizado writes code 2
    ''' through the same call.
    ''' </summary>
    Private Sub grabar_estado()
        'Tengo que insertar o actualizar el estado del formulario dependendo do que teña 
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizado()
        'Tengo que insertar o actualizar el estado ó formulario ó finalizado 

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Order: record the state, store the agents, resolve the RTF file and directory, regenerate.
    ''' Both flags are then cleared so the Closing handler does not save again.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_estado()
        Clase_estructuras_axente.Gardar_datos_axentes(Me.Name + "_Tpromotor", Control_lista_axentes1.Elementos, oConn_P)
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)

        modificado = False
        Control_lista_axentes1.Modificado = False
    End Sub
    ''' <summary>
    ''' Copies the arguments into the shared fields because montar_xml and genera_rtf read the
    ''' fields, not parameters.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        Dim ruta_xml As String
        ruta_xml = System.IO.Directory.GetCurrentDirectory().ToString
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()

    End Sub

    Private Sub montar_xml()


        Dim i, num As Integer
        Dim strXML As String
        Dim dsRegistros As DataSet
        Dim miAgente As Agente

        ' False overwrites any previous file. Example: ruta_proyecto "C:\p\", directorio "docs",
        ' fichero "f" gives "C:\p\docs\f.xml" on Windows.
        Dim fs_xml As New StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        strXML = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        strXML = strXML & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>"
        ' The internal entity lets names carry "&" as &simbAmpersand;, which the XML parser
        ' expands back to an ampersand.
        strXML = strXML & "<!DOCTYPE informe [ <!ENTITY simbAmpersand ""&amp;"" > ]> <informe>"

        num = 0

        strXML = strXML & "<nombre_promotor>"

        ' With no list, the output holds only an empty nombre_promotor element.
        If Not (Control_lista_axentes1.Elementos Is Nothing) Then
            For i = 0 To Control_lista_axentes1.Elementos.Length - 1
                ' Agents are separated by RTF paragraph marks. With two agents the text reads "D.
                ' A B \par Con N.I.F: ..., ... (province) \par D. C D \par ...".
                If i > 0 Then
                    strXML = strXML & " \par "
                End If
                miAgente = Control_lista_axentes1.Elementos(i).axente
                ' Name and surname are escaped by hand for "&" and "<" only; the other fields go
                ' through pasar_texto_a_texto_xml.
                strXML = strXML & Replace(Replace("D. " + funciones.funciones.FixNull(miAgente.nombre) + " ", "&", "&simbAmpersand;"), "<", "&lt;")
                strXML = strXML & Replace(Replace(funciones.funciones.FixNull(miAgente.apellidos) + " \par ", "&", "&simbAmpersand;"), "<", "&lt;")
                strXML = strXML & "Con N.I.F: " + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(miAgente.dni_nif)) + ", "
                strXML = strXML & mostrar_mensaje(171, False) & " domicilio en :" + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(miAgente.direccion))
                strXML = strXML & ", " + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(miAgente.cp))
                strXML = strXML & ", " + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(miAgente.municipio))
                strXML = strXML & " (" + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(miAgente.provincia)) + ")"

                miAgente = Nothing
            Next
        End If
        strXML = strXML & "</nombre_promotor>"
        ' The whole string, declaration included, goes through the accent conversion before it is
        ' written.
        strXML = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(strXML)
        fs_xml.WriteLine(strXML)
        fs_xml.WriteLine("</informe>")
        fs_xml.Close()


    End Sub

    Private Sub genera_rtf()
        Dim tf As New funciones.funciones
        Dim ruta_xml As String
        ruta_xml = System.IO.Directory.GetCurrentDirectory().ToString
        ' Creates the .xslt stylesheet that is loaded below from the same folder.
        tf.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, ruta_xml)
        Dim oXmlDoc As New System.Xml.XmlDocument()

        ruta_xml = System.IO.Directory.GetCurrentDirectory().ToString


        ' A load failure is only reported; the method continues and still attempts the transform.
        Try
            oXmlDoc.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml")

        Catch x As Exception
            mostrar_mensaje(x.Message, MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation)

        End Try

        Dim t1 As New System.Xml.Xsl.XslTransform()
        Try
            Dim fs As XmlTextWriter
            ' The result goes to fichero + "_gen.rtf" in the system default encoding, while the
            ' source XML is UTF-8.
            fs = New XmlTextWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)
            Dim t As XslTransform

            t = New XslTransform()

            t.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xslt")
            t.Transform(oXmlDoc, Nothing, fs, Nothing)

            fs.Close()
            ' The post-processing runs only after the writer is closed, so the file is complete
            ' when it is read.
            funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf")
        Catch x As Exception
            mostrar_mensaje(x.Message, MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation)
            MsgBox(x.Message)
        End Try
    End Sub




    ''' <summary>
    ''' Runs the same steps as the save button, but only when modificado is set, and it does not
    ''' reset the list control's own flag.
    ''' </summary>
    Private Sub Form_axente_promotor_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        If modificado Then
            grabar_estado()
            Clase_estructuras_axente.Gardar_datos_axentes(Me.Name + "_Tpromotor", Control_lista_axentes1.Elementos, oConn_P)

            fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
            directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
            generar_rtf(fichero, directorio)
            modificado = False
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as btn_grabar_datos_Click, but records state code 2 instead of 1.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_estado_finalizado()
        Clase_estructuras_axente.Gardar_datos_axentes(Me.Name + "_Tpromotor", Control_lista_axentes1.Elementos, oConn_P)
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
        modificado = False
        Control_lista_axentes1.Modificado = False
    End Sub

#Region "rutinas para controlar el modificado del formulario"



    ''' <summary>
    ''' Walks the controls recursively, matching on the lower-cased full type name, so derived types
    ''' are not matched. Check boxes and text boxes get handlers, and panels are searched further.
    ''' Any other control, including the agent list, is left alone.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim i As Integer
        Dim cb As CheckBox
        Dim tx As TextBox
        Dim st As String

        For i = 0 To coleccion_controles.Count - 1
            st = LCase(coleccion_controles(i).GetType().ToString())
            Select Case st
                Case "system.windows.forms.checkbox"
                    cb = coleccion_controles(i)
                    AddHandler cb.CheckedChanged, AddressOf Me.evento_ckmodificado
                Case "system.windows.forms.textbox"
                    tx = coleccion_controles(i)
                    AddHandler tx.TextChanged, AddressOf Me.evento_tbmodificado
                Case "system.windows.forms.panel", "controles.panelredondeado"
                    asigna_eventos(coleccion_controles(i).Controls)
                Case "system.windows.forms.radiobutton"
                    ' RadioButton genera 2 eventos, que pasan por dos veces a marcar el formulario como modificado
            End Select
        Next
    End Sub
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' The agent list reports its own edits here, since asigna_eventos does not hook into it.
    ''' </summary>
    Private Sub Control_lista_axentes1_Evento_modificouse(ByVal c As Control_lista_axentes) Handles Control_lista_axentes1.Evento_modificouse
        modificado = True
    End Sub

#End Region

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        ' modificado is not cleared here, so the Close call below raises Closing with the flag
        ' still set. That handler then stores the agents and regenerates the RTF again.
        If modificado Then
            grabar_estado()
            fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
            directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
            generar_rtf(fichero, directorio)
        End If
        Me.Close()
    End Sub

End Class
