' Builds the cold-water installation report for this form and manages its grid of appliance rows.
' In assistance mode, monta_xml gathers panel values, free-text boxes, the appliance rows, their
' summed flow with its supply letter, the location and the promoter names into an XML file that
' points to a same-named XSLT. generar_rtf then passes that file name to clase_xml.gen_rtf. In
' free-text mode a template is rendered instead, and its output is renamed to the base document.
' Each appliance control's Tag must equal its index in ArrayAparatos, because the focus, location
' and delete handlers index the array through it.
Imports System.IO
Imports OleDb
Imports System.Text

Imports funciones.clase_xml

Imports funciones.funciones

Imports Acceso_datos.Acceso_datos
Imports System.Xml.XPath

Imports System.Xml

Imports Mapas.Mapas

Imports funciones.clase_paneles_dinamicos

Imports formulario_resx

Partial Public Class frm_instal_aguaf
    Inherits form_resx

    'Controla los diferentes controles

    'Descripcion de aparatos

    'Aparato seleccionado

#Region "Funciones de base de datos"


    ''' <summary>
    ''' Empties the whole table on the project connection. Any failure is left in error_txt rather
    ''' than raised.
    ''' </summary>
    Private Sub borra_lista_bd(ByVal tabla As String)


        Me.acceso_bd.conexion = oConn_P
        Dim sql As String

        sql = "DELETE * FROM " & tabla

        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sql)


    End Sub

    ''' <summary>
    ''' Stores one named value in two steps. First the catalog table tabla &amp; "idioma" gives the
    ''' id of the row whose Texto_xml and language match. Then the project table tabla &amp; "Val"
    ''' is updated or inserted under that id, so each name keeps at most one value row.
    ''' </summary>
    Private Sub grabar_valor(ByVal nombre As String, ByVal valor As String, ByVal tabla As String)
        Dim sql As String
        Dim ds As DataSet
        Dim id As Integer
        Dim valor_sql As String

        ' The value goes inside a double-quoted SQL literal, so each " is doubled; a"b becomes
        ' a""b.
        valor_sql = Replace(valor, """", """""")

        Me.acceso_bd.conexion = Me.oConn_Cat
        sql = " Select id from " & tabla & "idioma where Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt()

        ds = Me.acceso_bd.ejecuta_consulta(sql, Me.error_txt)

        ' If no catalog row matches, id keeps its default 0 and the value is stored under
        ' Id_Relacionado 0.
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0).Item("id")
        End If

        Me.acceso_bd.conexion = Me.oConn_P
        sql = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = Me.acceso_bd.ejecuta_consulta(sql, Me.error_txt)

        ' An existing row for the id is overwritten; otherwise a new one is inserted.
        If ds.Tables(0).Rows.Count > 0 Then
            'update
            sql = "update  " & tabla & "Val  SET  Valor=""" & valor_sql & """ where Id_Relacionado=" & id.ToString

            Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sql)
        Else
            'insert
            sql = "INSERT INTO " & tabla & "Val (Id_Relacionado,Valor) VALUES (" & id.ToString & ",""" & valor_sql & """)"

            Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sql)
        End If


    End Sub

#End Region

#Region "Funciones de documento RTF y XML"

    ''' <summary>
    ''' Produces the form's RTF. The document name and folder come from the catalog for this form
    ''' and language. In free-text mode Me.fichero is temporarily switched to the template, so the
    ''' XML and the generated output carry the template's name; after the rename Me.fichero is
    ''' restored to the base name.
    ''' </summary>
    Private Sub generar_rtf()
        Dim Munt_XML As funciones.clase_xml
        Dim documento_base As String

        Munt_XML = New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, Me.ruta_proyecto, idioma, Nothing)

        Me.fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt(), Me.oConn_Cat, "documentos")
        Me.directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt(), Me.oConn_Cat, "documentos")

        If (Me.Radio_01_texto.Checked) Then

            ' Keeps the base name so the template output can be renamed to it and Me.fichero
            ' restored at the end.
            documento_base = Me.fichero

            Me.fichero = Me.Plantilla

        End If

        ' monta_xml must run after the swap, because it names the XML after Me.fichero, which is
        ' the same name gen_rtf receives below.
        Me.monta_xml()

        Munt_XML.gen_rtf(Me.fichero, Me.directorio, False, False, False, False, False, False, "", True)

        If (Me.Radio_01_texto.Checked) Then

            Dim documento_old As String
            Dim documento_new As String


            ' The target path is the base document's "_gen.rtf"; the source is the template's
            ' "_gen.rtf" just produced.
            documento_old = ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & documento_base & "_gen.rtf"
            documento_new = ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf"

            Dim ruta_fich_text_base As String

            ruta_fich_text_base = ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero

            Dim nom_text_cont(0) As String
            Dim text_cont(0) As controles.TextControl_01

            nom_text_cont(0) = "mem_texto_rtf_mem"
            text_cont(0) = Me.TextControl_011

            ' Inserts the rich text typed in TextControl_011 into the template's generated file,
            ' under the field mem_texto_rtf_mem, before that file is moved.
            Insertar_textos_TXTextControl(nom_text_cont, text_cont, ruta_fich_text_base, Me.TextControl_08_invisible.TextControl, "_gen.rtf")

            ' File.Move throws when the destination exists, so the old base "_gen.rtf" is deleted
            ' first. A locked file leaves the previous document in place, and the move that then
            ' fails is shown.
            If (IO.File.Exists(documento_old)) Then

                Try

                    IO.File.Delete(documento_old)

                Catch ex As Exception

                End Try

            End If

            Try

                IO.File.Move(documento_new, documento_old)

            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            Me.fichero = documento_base

        End If

    End Sub

    ''' <summary>
    ''' Writes &lt;directory&gt;/&lt;fichero&gt;.xml as UTF-8 and overwrites any earlier file. The
    ''' root is &lt;informe&gt;, and an xml-stylesheet instruction points to &lt;fichero&gt;.xslt.
    ''' The content depends on the mode: in assistance mode it is the full data set, in free-text
    ''' mode it is only the title, and if neither radio is checked the root is left empty.
    ''' </summary>
    Private Sub monta_xml()
        Dim Munt_XML As funciones.clase_xml
        Munt_XML = New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, Me.ruta_proyecto, idioma, Nothing)

        Dim fichero As String
        Dim sw As StreamWriter
        Dim str_xml As String

        Dim contador As Integer
        Dim contador_2 As Integer
        Dim contador_3 As Integer

        Dim nombre_campo As String
        Dim texto_campo As String


        If Me.Radio_01_asistencia.Checked = True Then

            ' RECORRER Paneles para coger los comentarios

            For contador = 0 To Me.paneles_control.Length - 1

                ' Each dynamic panel contributes the XML clase_xml builds from its controls for
                ' its table; the static panels follow in the same way.
                str_xml = str_xml & Munt_XML.xml_panel(Me.paneles_control(contador).panel, Me.paneles_control(contador).tabla)

            Next

            For contador_2 = 0 To Me.paneles_estaticos.Length - 1

                str_xml = str_xml & Munt_XML.xml_panel(Me.paneles_estaticos(contador_2).panel, Me.paneles_estaticos(contador_2).tabla)


            Next


            For contador_3 = 0 To Me.tex_box_estaticos.Length - 1

                nombre_campo = Me.tex_box_estaticos(contador_3).nombre

                texto_campo = Me.tex_box_estaticos(contador_3).textbox.Text
                ' A box its answer hides (the handlers disable it too) prints nothing; its text stays saved.
                If Not Me.tex_box_estaticos(contador_3).textbox.Enabled Then texto_campo = ""

                ' Each static text box becomes an element named by its nombre field, with the text
                ' escaped for XML.
                str_xml = str_xml & "<" & nombre_campo & ">" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(texto_campo) & "</" & nombre_campo & ">"

            Next


            str_xml = str_xml & Me.xml_aparatos()

            ' Sums only the flows that isDouble accepts. For rows "0.2", "" and "0.15", the blank
            ' is skipped and the sum is 0.35, which calcular_tipo_suministro turns into "A".
            Dim suma_caudales As Double
            suma_caudales = 0
            For contador = 0 To Me.ArrayAparatos.Length - 1

                Dim caudal As controles.Textbox_num
                caudal = Me.ArrayAparatos(contador).caudal

                If isDouble(caudal.Text) = True Then

                    suma_caudales = suma_caudales + Double.Parse(Me.ArrayAparatos(contador).caudal.Text)
                End If


            Next


            str_xml = str_xml & "<tipo_suministro_vivienda>" & Me.calcular_tipo_suministro(suma_caudales) & "</tipo_suministro_vivienda>"

            str_xml = str_xml & "<suma_caudales_vivienda>" & suma_caudales.ToString & "</suma_caudales_vivienda>"

            ' The location and the promoter list, built by cargar_promotores, are escaped for XML
            ' like the other free text.
            str_xml = str_xml & "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ubicacion) & "</ubicacion_proyecto><promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.cargar_promotores) & "</promotor_proyecto>"

            str_xml = str_xml & "<caudal_aparato>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.TextBoxCaudal_aparato.Text) & "</caudal_aparato>"

            str_xml = str_xml & "<nombre_aparato>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.ubicacion) & "</nombre_aparato>"


        ElseIf (Me.Radio_01_texto.Checked) Then

            ' The title is the localized message text for titulo_auga_fria; the False argument
            ' asks mostrar_mensaje only for the text, not to show it.
            str_xml = str_xml & "<titulo_rtf>" & pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_auga_fria", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        End If

        fichero = ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & ".xml"

        sw = New StreamWriter(fichero, False, System.Text.Encoding.UTF8)

        sw.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        sw.WriteLine("      <?xml-stylesheet href=""" & Me.fichero & ".xslt"" type=""text/xsl""?>")

        sw.WriteLine(" <informe> ")

        ' The accent conversion is applied once to the whole assembled body, after every fragment
        ' has been built.
        str_xml = pasar_texto_a_texto_xml_rtf_acentos(str_xml)

        sw.WriteLine(str_xml)


        sw.WriteLine(" </informe> ")

        sw.Close()

    End Sub

    ''' <summary>
    ''' Returns the names of the agents with id_tipo 4 as one phrase. Rows are separated by ", "
    ''' except the last two, which are joined by message 171 between spaces. Three rows give "A a, B
    ''' b &lt;171&gt; C c"; one row gives just "A a"; a query error or no rows gives "".
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim error_txt As String
        Dim Sql As String

        Dim cadena_resultante As String

        Sql = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        cadena_resultante = ""

        acceso_bd = New Acceso_datos.Acceso_datos
        acceso_bd.conexion = Me.oConn_P
        ds = acceso_bd.ejecuta_consulta(Sql, error_txt)

        If error_txt = "" Then

            Dim registros As Integer
            Dim contador As Integer
            Dim separador As String

            registros = ds.Tables(0).Rows.Count()
            If registros > 0 Then

                separador = " "

                For contador = 0 To registros - 1
                    ' contador < registros - 2 holds for every row but the last two; the next test
                    ' catches only the second-to-last row.
                    If contador < registros - 2 Then

                        separador = ", "

                    ElseIf contador < registros - 1 Then

                        separador = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "

                    Else

                        separador = ""

                    End If

                    cadena_resultante = cadena_resultante & ds.Tables(0).Rows(contador).Item("nombre") & " " & ds.Tables(0).Rows(contador).Item("apellido") & separador

                Next
            End If

        End If

        Return cadena_resultante

    End Function

    ''' <summary>
    ''' Returns every row of the table as XML without the DataSet wrapper, leaving one element per
    ''' row named after the table. All three wrapper forms are removed, including the self-closing
    ''' one an empty result produces.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String
        Dim sql As String
        Dim ds As DataSet

        Me.acceso_bd.conexion = Me.oConn_P

        sql = " Select * from " & tabla


        ds = Me.acceso_bd.ejecuta_consulta(sql, Me.error_txt)

        Dim str_xml As String

        str_xml = ds.GetXml

        str_xml = str_xml.Replace("<NewDataSet>", "")
        str_xml = str_xml.Replace("</NewDataSet>", "")
        str_xml = str_xml.Replace("<NewDataSet/>", "")

        Return str_xml


    End Function

    ''' <summary>
    ''' Reads back a value stored by grabar_valor using the same two-step id lookup and returns it
    ''' as &lt;nombre&gt;value&lt;/nombre&gt;, escaped for XML. If no value row exists, cadena_valor
    ''' stays unset.
    ''' </summary>
    Private Function xml_valores(ByVal nombre As String, ByVal valor As String, ByVal tabla As String) As String
        Dim sql As String
        Dim ds As DataSet
        Dim id As Integer
        Dim salida As String

        Dim cadena_valor As String

        Me.acceso_bd.conexion = Me.oConn_Cat


        sql = "SELECT id from " & tabla & "idioma WHERE Texto_xml=""" & nombre & """ and idioma = " & idiomaToInt()


        ds = Me.acceso_bd.ejecuta_consulta(sql, Me.error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0).Rows(0).Item("id")
        End If


        Me.acceso_bd.conexion = Me.oConn_P
        sql = " Select * from " & tabla & "Val where Id_Relacionado=" & id.ToString
        ds = Me.acceso_bd.ejecuta_consulta(sql, Me.error_txt)

        If ds.Tables(0).Rows.Count > 0 Then
            cadena_valor = ds.Tables(0).Rows(0).Item("valor")
        End If

        salida = "<" & nombre & ">" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cadena_valor) & "</" & nombre & ">"

        Return salida


    End Function
#End Region

#Region "Eventos Formulario"
    ''' <summary>
    ''' Saves the form's data and then records state 2, which is the value grabar_estado_finalizar
    ''' writes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        grabar_datos()

        Me.grabar_estado_finalizar()

    End Sub

    ''' <summary>
    ''' Records state 1 for this form and language in the project database, then raises
    ''' evento_estado with "memoria" so listeners can refresh.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt(), 1, Me.oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt(), 2, Me.oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()

    End Sub

#End Region

#Region "especifico_Ins_Agu_Fri"

    ''' <summary>
    ''' Maps total flow to a supply letter: below 0.6 is A, below 1 is B, below 1.5 is C, below 2 is
    ''' D, below 3 is E, and 3 or more returns "". For example, 0.8 gives B, exactly 1 gives C, 2.5
    ''' gives E, and 0.595 gives A because the first test already catches it.
    ''' </summary>
    Private Function calcular_tipo_suministro(ByVal caudal As Double) As String
        Dim tipo_suministro As String

        tipo_suministro = ""

        If caudal < 0.6 Then

            tipo_suministro = "A"

        ElseIf (0.59 < caudal) And (caudal < 1) Then

            tipo_suministro = "B"

        ElseIf (0.99 < caudal) And (caudal < 1.5) Then

            tipo_suministro = "C"

        ElseIf (1.49 < caudal) And (caudal < 2) Then

            tipo_suministro = "D"

        ElseIf (1.99 < caudal) And (caudal < 3) Then

            tipo_suministro = "E"

        End If

        Return tipo_suministro

    End Function

    ''' <summary>
    ''' Appends one appliance row, but only when locals exist, because each row's location combo is
    ''' filled from them. Any exception is kept in error_txt instead of reaching the user.
    ''' </summary>
    Private Sub LinkLabel_Anhadir_Aparato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Anhadir_Aparato.LinkClicked
        Try

            If (Existen_locales() = True) Then

                Me.numero_aparatos(1, True)

                If Me.ArrayAparatos.Length > 0 Then
                    Me.ArrayAparatos(Me.ArrayAparatos.Length - 1).aparato.Focus()
                End If

                Me.modificado = True

            Else

                mostrar_mensaje("locales_adv_01", True, MsgBoxStyle.Information, "")

            End If

        Catch ex As Exception

            Me.error_txt = ex.Message

        End Try

    End Sub

    ''' <summary>
    ''' Builds one row of three controls per appliance. With engadir True, numero rows are appended
    ''' below the last existing row. Otherwise the array is replaced and rows start at the top.
    ''' antes is the array index of the first new row.
    ''' </summary>
    Private Sub numero_aparatos(ByVal numero As Integer, Optional ByVal engadir As Boolean = False)
        Dim contador As Integer

        ' When rows exist, desviacion_lleno is replaced by the last row's X, so it acts as the
        ' column start; desviacion_vacio is the top Y of the first row.
        Dim desviacion_lleno As Integer = 8
        Dim desviacion_vacio As Integer = 2

        Dim posicion_y As Integer
        Dim antes As Integer


        If engadir = True Then

            antes = Me.ArrayAparatos.Length
            If antes = 0 Then
                ReDim ArrayAparatos(numero - 1)
                posicion_y = desviacion_vacio
            Else

                desviacion_lleno = Me.ArrayAparatos(antes - 1).aparato.Location.X

                ' The new row starts 2 pixels below the last one. A last row at Y 50 with height
                ' 24 puts the next at 76.
                posicion_y = Me.ArrayAparatos(antes - 1).aparato.Location.Y + Me.ArrayAparatos(antes - 1).aparato.Height + 2

                ' ReDim Preserve keeps the existing rows and their controls and adds numero empty
                ' slots after them.
                ReDim Preserve ArrayAparatos(Me.ArrayAparatos.Length + numero - 1)

            End If

        Else

            antes = 0

            posicion_y = desviacion_vacio
            ReDim ArrayAparatos(numero - 1)

        End If

        For contador = 0 To numero - 1

            ' Solo se actualizaran los X primeros, los que se añadieran nuevos
            Dim aux_textBox As New TextBox
            ' The three columns start at X, X+344 and X+648; with widths 336, 296 and 112 this
            ' leaves 8-pixel gaps.
            aux_textBox.Size = New Size(336, 24)
            aux_textBox.Location = New Point(desviacion_lleno, posicion_y)
            aux_textBox.BorderStyle = BorderStyle.FixedSingle
            Me.Panel_aparatos.Controls.Add(aux_textBox)
            Me.ArrayAparatos(contador + antes).aparato = aux_textBox
            ' The Tag holds the array index. ActualizaAparatoActual, cambio_local and the delete
            ' handler read it, so it must stay equal to the row's position.
            Me.ArrayAparatos(contador + antes).aparato.Tag = contador + antes
            AddHandler Me.ArrayAparatos(contador + antes).aparato.Enter, AddressOf ActualizaAparatoActual

            Dim auxiliar As New controles.control_combo_flat
            auxiliar.BorderColor = Color.FromArgb(226, 236, 242)
            auxiliar.Size = New Size(296, 24)
            auxiliar.Location = New Point(desviacion_lleno + 344, posicion_y)
            Me.ArrayAparatos(contador + antes).ubicacion = auxiliar
            Me.ArrayAparatos(contador + antes).ubicacion.Tag = contador + antes
            ' Handlers are attached before the items are added, so setting SelectedIndex to 0
            ' below already runs cambio_local and cambia_algo and gives the row the first local's
            ' id.
            AddHandler Me.ArrayAparatos(contador + antes).ubicacion.SelectedIndexChanged, AddressOf cambio_local
            AddHandler Me.ArrayAparatos(contador + antes).ubicacion.SelectedIndexChanged, AddressOf cambia_algo
            AddHandler Me.ArrayAparatos(contador + antes).ubicacion.Enter, AddressOf ActualizaAparatoActual
            Me.Panel_aparatos.Controls.Add(Me.ArrayAparatos(contador + antes).ubicacion)

            If Not Me.ds_locales Is Nothing Then

                Dim id_planta As Integer
                Dim sPlanta As String

                Dim nombre As String

                For i As Integer = 0 To Me.ArrayLocales.Length - 1

                    id_planta = Me.ArrayLocales(i).id_planta

                    ' The floor prefix follows the sign of id_planta: 2 gives "(P 2)", 0 gives
                    ' "(PB)" and -1 gives "(S 1)".
                    If (id_planta > 0) Then

                        sPlanta = "(P " & id_planta & ")"

                    Else

                        If (id_planta = 0) Then
                            sPlanta = "(PB)"
                        Else
                            sPlanta = "(S " & id_planta * -1 & ")"

                        End If


                    End If


                    nombre = Me.ArrayLocales(i).sNombre

                    ' Items are added in ArrayLocales order, so a combo index is also an
                    ' ArrayLocales index, which cambio_local relies on.
                    Me.ArrayAparatos(contador + antes).ubicacion.Items.Add(sPlanta & " " & nombre)


                Next

                If Me.ArrayAparatos(contador + antes).ubicacion.Items.Count > 0 Then
                    Me.ArrayAparatos(contador + antes).ubicacion.SelectedIndex = 0
                End If

            End If

            Dim aux_caudal As New controles.Textbox_num
            aux_caudal.Size = New Size(112, 24)
            aux_caudal.Location = New Point(desviacion_lleno + 648, posicion_y)
            aux_caudal.BorderStyle = BorderStyle.FixedSingle
            Me.Panel_aparatos.Controls.Add(aux_caudal)
            Me.ArrayAparatos(contador + antes).caudal = aux_caudal
            Me.ArrayAparatos(contador + antes).caudal.Tag = contador + antes
            AddHandler Me.ArrayAparatos(contador + antes).caudal.Enter, AddressOf ActualizaAparatoActual
            AddHandler Me.ArrayAparatos(contador + antes).caudal.TextChanged, AddressOf cambia_algo

            ' Moves the next row down by the height of this row's text box plus 2 pixels.
            posicion_y = Me.ArrayAparatos(contador + antes).aparato.Location.Y + Me.ArrayAparatos(antes + contador).aparato.Height + 2


        Next

        ' Focus goes to the last row when appending and to the first row when rebuilding; delete
        ' is enabled once any row exists.
        If Me.ArrayAparatos.Length > 0 Then

            If engadir = True Then

                Me.ArrayAparatos(Me.ArrayAparatos.Length - 1).aparato.Focus()

            Else

                Me.ArrayAparatos(0).aparato.Focus()

            End If

            With Me
                .LinkLabel_Eliminar_aparato.Enabled = True
            End With

        End If

    End Sub

    ''' <summary>
    ''' Runs when any control of a row gets focus. It records that row as aparato_seleccionado for
    ''' the delete handler and highlights it: bold text and a darker combo border, with every other
    ''' row reset to normal.
    ''' </summary>
    Private Sub ActualizaAparatoActual(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim contador As Integer
        Dim valor As Integer

        If Not sender.tag Is Nothing Then

            valor = sender.tag
            Me.aparato_seleccionado = valor

            ' Static keeps the two fonts between calls, so repeated Enter events do not create new
            ' Font objects.
            Static font_normal As New Font("Tahoma", 9)
            Static font_negrita As New Font("Tahoma", 9, FontStyle.Bold)

            For contador = 0 To Me.ArrayAparatos.Length - 1

                Me.ArrayAparatos(contador).aparato.Font = font_normal
                Me.ArrayAparatos(contador).caudal.Font = font_normal
                Me.ArrayAparatos(contador).ubicacion.BorderColor = Color.FromArgb(226, 236, 242)

            Next

            Me.ArrayAparatos(valor).ubicacion.BorderColor = Color.FromArgb(92, 120, 143)
            Me.ArrayAparatos(valor).aparato.Font = font_negrita
            Me.ArrayAparatos(valor).caudal.Font = font_negrita


        End If

    End Sub

    ' cambio de local
    Private Sub cambio_local(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Records the chosen local's id for the row identified by the combo's Tag; no selection
        ' stores -1.
        Dim valor As Integer

        If Not sender.tag Is Nothing Then

            valor = sender.tag

            If sender.selectedindex = (-1) Then

                Me.ArrayAparatos(valor).id_local = (-1)

            Else

                Me.ArrayAparatos(valor).id_local = Me.ArrayLocales(sender.SelectedIndex).id

            End If


        End If

    End Sub

    ''' <summary>
    ''' Removes and disposes the selected row's three controls. Each later row then shifts up one
    ''' slot and takes the previous row's screen positions and the new index as its Tag, and the
    ''' array shrinks by one. Deleting row 1 of four moves row 2 to row 1's old place and row 3 just
    ''' below it.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_aparato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_aparato.LinkClicked
        Dim contador As Integer
        Dim size_array As Integer

        size_array = Me.ArrayAparatos.Length
        If Me.aparato_seleccionado >= 0 And Me.aparato_seleccionado < size_array Then

            ' Eliminamos del formulario el aparato seleccionado
            Dim punto_control_aparato As Point
            Dim punto_control_ubicacion As Point
            Dim punto_control_caudal As Point

            punto_control_aparato = Me.ArrayAparatos(Me.aparato_seleccionado).aparato.Location
            punto_control_ubicacion = Me.ArrayAparatos(Me.aparato_seleccionado).ubicacion.Location
            punto_control_caudal = Me.ArrayAparatos(Me.aparato_seleccionado).caudal.Location

            Me.Panel_aparatos.Controls.Remove(Me.ArrayAparatos(Me.aparato_seleccionado).aparato)
            Me.Panel_aparatos.Controls.Remove(Me.ArrayAparatos(Me.aparato_seleccionado).caudal)
            Me.Panel_aparatos.Controls.Remove(Me.ArrayAparatos(Me.aparato_seleccionado).ubicacion)
            Me.ArrayAparatos(Me.aparato_seleccionado).aparato.Dispose()
            Me.ArrayAparatos(Me.aparato_seleccionado).caudal.Dispose()
            Me.ArrayAparatos(Me.aparato_seleccionado).ubicacion.Dispose()


            For contador = Me.aparato_seleccionado To size_array - 2
                'Movemos los superiores una posicion arriba
                Me.ArrayAparatos(contador) = Me.ArrayAparatos(contador + 1)

                Me.ArrayAparatos(contador).aparato.Location = punto_control_aparato
                Me.ArrayAparatos(contador).aparato.Tag = contador
                Me.ArrayAparatos(contador).caudal.Location = punto_control_caudal
                Me.ArrayAparatos(contador).caudal.Tag = contador
                Me.ArrayAparatos(contador).ubicacion.Location = punto_control_ubicacion
                Me.ArrayAparatos(contador).ubicacion.Tag = contador

                ' All three columns advance by the text box's height plus 2, the same step
                ' numero_aparatos uses.
                punto_control_aparato = New Point(punto_control_aparato.X, punto_control_aparato.Y + 2 + Me.ArrayAparatos(contador).aparato.Height)
                punto_control_ubicacion = New Point(punto_control_ubicacion.X, punto_control_ubicacion.Y + 2 + Me.ArrayAparatos(contador).aparato.Height)
                punto_control_caudal = New Point(punto_control_caudal.X, punto_control_caudal.Y + 2 + Me.ArrayAparatos(contador).aparato.Height)


            Next
            ' After the shift the last slot duplicates the one before it and is dropped; with a
            ' single row, ReDim to -1 leaves an empty array.
            ReDim Preserve Me.ArrayAparatos(size_array - 2)

            If Me.aparato_seleccionado >= 0 And Me.aparato_seleccionado < Me.ArrayAparatos.Length - 1 Then

                Me.ArrayAparatos(Me.aparato_seleccionado).aparato.Focus()

            Else
                If Me.ArrayAparatos.Length > 0 Then

                    Me.ArrayAparatos(Me.ArrayAparatos.Length - 1).aparato.Focus()

                Else

                    ' With no rows left there is nothing to delete, so the link is disabled.
                    Me.LinkLabel_Eliminar_aparato.Enabled = False

                End If

            End If

            Me.modificado = True

        End If

    End Sub

    ''' <summary>
    ''' Loads the project's locals ordered by id_nivel into ds_locales and copies them into
    ''' ArrayLocales. That order decides the combo lists and the index mapping in cambio_local. On a
    ''' query error or an empty table ArrayLocales is left as it was.
    ''' </summary>
    Private Sub carga_locales()
        Dim sql As String
        Dim contador_1 As Integer


        Me.acceso_bd.conexion = Me.oConn_P
        Me.ds_locales = Me.acceso_bd.ejecuta_consulta("select * from Pro_Nec_Niv_Loc_Tab order by id_nivel", Me.error_txt)

        If Me.error_txt = "" Then

            If Me.ds_locales.Tables(0).Rows.Count > 0 Then

                With ds_locales.Tables(0)

                    ReDim Me.ArrayLocales(.Rows.Count - 1)

                    For contador_1 = 0 To .Rows.Count - 1

                        Me.ArrayLocales(contador_1).id = .Rows(contador_1).Item("id")
                        Me.ArrayLocales(contador_1).id_planta = .Rows(contador_1).Item("id_nivel")
                        ' FixNull handles null names, so a null nombre_local does not fail the
                        ' assignment.
                        Me.ArrayLocales(contador_1).sNombre = FixNull(.Rows(contador_1).Item("nombre_local"))

                    Next

                End With

            End If

        End If

    End Sub

    ''' <summary>
    ''' Emits one &lt;Aparatos&gt; element per row in grid order, with the appliance text, the flow
    ''' and the location combo's text including its floor prefix. The appliance and location text
    ''' are escaped for XML; the flow is written as typed.
    ''' </summary>
    Private Function xml_aparatos() As String
        'Recorrer Array de aparatos y devolver xml

        Dim cadena As String
        Dim contador As Integer
        Dim caudal As String


        cadena = ""


        For contador = 0 To Me.ArrayAparatos.Length - 1


            Dim caudal_aux As controles.Textbox_num
            caudal_aux = Me.ArrayAparatos(contador).caudal
            caudal = caudal_aux.Text

            isDouble(caudal)

            caudal_aux.Text = caudal


            cadena = cadena & "<Aparatos>"

            cadena = cadena & "<Aparato>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.ArrayAparatos(contador).aparato.Text) & "</Aparato>"
            cadena = cadena & "<Caudal>" & Me.ArrayAparatos(contador).caudal.Text & "</Caudal>"
            cadena = cadena & "<Ubicacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.ArrayAparatos(contador).ubicacion.Text) & "</Ubicacion>"

            cadena = cadena & "</Aparatos>"

        Next

        Return cadena

    End Function


#Region "Para la lista de caudales"

    ''' <summary>
    ''' Checking this option shows the flow-location panel and also checks radio_pre_ins, whose
    ''' handler checks this one back. A RadioButton raises CheckedChanged only when its value
    ''' changes, so the two handlers stop after one round.
    ''' </summary>
    Private Sub radio_cau_ins_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_cau_ins.CheckedChanged


        ' Checking this option also checks radio_pre_ins, whose handler checks this one back, so the
        ' flow and pressure choices move together.
        If Me.radio_cau_ins.Checked = True Then


            funciones.funciones.Visualizar_Controls(Ins_Agu_Fri_Red_Cau_Ubi, True)
            ' The panel is shrunk to 0x0 just before mostrar_des, which then runs on the shown
            ' panel.
            Ins_Agu_Fri_Red_Cau_Ubi.Size = New Size(0, 0)

            Ins_Agu_Fri_Red_Cau_Ubi.mostrar_des()

            Me.radio_pre_ins.Checked = True

        End If


    End Sub

    ''' <summary>
    ''' Hides the flow-location panel and moves the pressure choice to its sufficient option as
    ''' well.
    ''' </summary>
    Private Sub radio_cau_suf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_cau_suf.CheckedChanged

        If Me.radio_cau_suf.Checked = True Then

            funciones.funciones.Visualizar_Controls(Ins_Agu_Fri_Red_Cau_Ubi, False)

            Me.radio_pre_suf.Checked = True

        End If

    End Sub


#End Region


#Region "para los presostatos"

    ''' <summary>
    ''' This is paired with radio_cau_suf. Hiding both pressure panels goes with the sufficient-flow
    ''' choice.
    ''' </summary>
    Private Sub radio_pre_suf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_pre_suf.CheckedChanged

        If Me.radio_pre_suf.Checked = True Then

            funciones.funciones.Visualizar_Controls(Ins_Agu_Fri_Cal_Pre_Gru, False)
            funciones.funciones.Visualizar_Controls(Ins_Agu_Fri_Cal_Pre_Otr, False)

            Me.radio_cau_suf.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Shows the pressure-group panel while keeping the other pressure panel hidden, then sets the
    ''' matching insufficient-flow option.
    ''' </summary>
    Private Sub radio_pre_ins_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_pre_ins.CheckedChanged

        If Me.radio_pre_ins.Checked = True Then


            funciones.funciones.Visualizar_Controls(Ins_Agu_Fri_Cal_Pre_Gru, True)
            funciones.funciones.Visualizar_Controls(Ins_Agu_Fri_Cal_Pre_Otr, False)

            Ins_Agu_Fri_Cal_Pre_Gru.Size = New Size(0, 0)

            Ins_Agu_Fri_Cal_Pre_Gru.mostrar_des()

            Me.radio_cau_ins.Checked = True


        End If

    End Sub

#End Region


#End Region



End Class
