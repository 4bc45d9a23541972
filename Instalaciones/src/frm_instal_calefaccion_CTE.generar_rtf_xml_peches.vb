' Builds the heating report and loads the per-room heating data for this form. generar_rtf
' assembles one XML body. In text mode that body is only a title. In assistance mode it holds the
' panel data, room and enclosure tables, project location, promoters, surfaces and enclosure
' material descriptions. It writes the XML next to a stylesheet reference, has clase_xml render an
' RTF, and turns escaped angle brackets back into literal ones. In text mode it then loads the
' result into the text control and renames it to the catalogue name. cargar_locales fills
' array_locales and the room controls from the database, and the eventos_* walkers wire change
' events so that any edit sets modificado.
Partial Public Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Produces the report in one of two modes chosen by the radio buttons. It resolves the file
    ''' and folder names, builds the XML body, writes the .xml file, renders the RTF and
    ''' post-processes brackets. In text mode it also loads and renames the output.
    ''' </summary>
    Private Sub generar_rtf()
        Dim fich_rtf_2, fich_cat_rtf As String
        Dim dir_cat_rtf, dir_proy_rtf As String

        ' fich_rtf_2 is the catalogue document name and dir_cat_rtf the folder under
        ' ruta_proyecto; the .xml, the referenced .xslt and the rendered _gen.rtf all share that
        ' folder and base name.
        fich_rtf_2 = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        dir_cat_rtf = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Dim xml As New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, Nothing)

        Dim cad_xml As String
        If CType(Radio_01_texto, RadioButton).Checked = True Then
            ' In text mode the catalogue name is parked in fich_cat_rtf and the output is built
            ' under the Plantilla name; the rendered file is renamed back to the catalogue name at
            ' the end of this sub.
            fich_cat_rtf = fich_rtf_2
            fich_rtf_2 = Plantilla

            ' Only a title element is emitted in this mode, and its localized text goes through
            ' the RTF-escaping helper before wrapping.
            cad_xml &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_calefaccion_cte", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ElseIf CType(Radio_01_asistencia, RadioButton).Checked = True Then
            ' Each control panel and then each static panel adds its XML through xml_panel, so
            ' element order in the report follows array order: paneles_control first, then
            ' paneles_estaticos.
            For i As Integer = 0 To paneles_control.Length - 1
                cad_xml &= xml.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            Next
            For i As Integer = 0 To paneles_estaticos.Length - 1

                cad_xml &= xml.xml_panel(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
            Next
            'locales
            cad_xml &= XML_Locales2("Ins_Cal_Loc_Tab_CTE", "Locales")
            ' The same room table is emitted under three section names, "Locales", "Locales2" and,
            ' after the enclosures, "Locales_emisor".
            cad_xml &= XML_Locales2("Ins_Cal_Loc_Tab_CTE", "Locales2")
            'cerramientos
            cad_xml &= XML_Cerramientos("Ins_Cal_Cer_Tab_CTE", "Cerramientos")
            cad_xml &= XML_Locales2("Ins_Cal_Loc_Tab_CTE", "Locales_emisor")
            ' Location and promoter text are escaped with pasar_texto_a_texto_xml;
            ' cargar_promotores runs its database query each time the report is generated.
            cad_xml &= "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(ubicacion) & "</ubicacion_proyecto>" & "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cargar_promotores()) & "</promotor_proyecto>"

            ' Surfaces are taken exactly as the labels display them, so their number format is
            ' whatever those labels hold.
            cad_xml &= "<superficie_util>" & lb_sup_util.Text & "</superficie_util>" & "<superficie_construida>" & lb_sup_construida.Text & "</superficie_construida>"
            ' Appends one <peche> element per enclosure and, as a side effect, refills
            ' arrayImaxes_peches with drawing tags and image paths.
            cad_xml &= xml_desc_peches()
        End If

        ' The file is overwritten (append is False) and written as UTF-8, matching the encoding
        ' declared in the first line.
        Dim w As New System.IO.StreamWriter(ruta_proyecto & dir_cat_rtf & "\" & fich_rtf_2 & ".xml", False, System.Text.Encoding.UTF8)
        w.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' Links a stylesheet with the same base name as the XML file, in the same folder.
        w.WriteLine("      <?xml-stylesheet href=""" & fich_rtf_2 & ".xslt"" type=""text/xsl""?>")
        w.WriteLine(" <informe> ")
        ' Accent conversion runs once over the whole concatenated body just before writing, so
        ' every fragment above passes through it.
        cad_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cad_xml)
        w.WriteLine(cad_xml)

        w.WriteLine(" </informe> ")

        w.Close()

        ' Renders from fich_rtf_2 in dir_cat_rtf; the boolean flags are positional and their
        ' meaning belongs to clase_xml. The rendered file is the base name plus "_gen.rtf",
        ' checked next.
        xml.gen_rtf(fich_rtf_2, dir_cat_rtf, True, False, False, False, False, False, "", True)

        Dim sim_rest(), sim_rest_ant(), sRuta_nueva, sRuta_orig, simb_ant As String
        ReDim sim_rest(5)
        ReDim sim_rest_ant(5)


        ' The two arrays are parallel: each entry of sim_rest_ant pairs with the same index in
        ' sim_rest. Doubly escaped, singly escaped and plain entity forms of less-than and
        ' greater-than all map to literal brackets, e.g. "&amp;lt;" becomes "<".
        sim_rest_ant(0) = "&amp;amp;lt;"
        sim_rest(0) = "<"
        sim_rest_ant(1) = "&amp;lt;"
        sim_rest(1) = "<"
        sim_rest_ant(2) = "&lt;"
        sim_rest(2) = "<"
        sim_rest_ant(3) = "&amp;amp;gt;"
        sim_rest(3) = ">"
        sim_rest_ant(4) = "&amp;gt;"
        sim_rest(4) = ">"
        sim_rest_ant(5) = "&gt;"
        sim_rest(5) = ">"

        ' Bracket restoration happens only if the render produced the _gen.rtf file; otherwise it
        ' is skipped without notice.
        If IO.File.Exists(ruta_proyecto & dir_cat_rtf & "\" & fich_rtf_2 & "_gen.rtf") Then funciones.funciones.reemplaza_simbolo_rtf(ruta_proyecto & dir_cat_rtf & "\" & fich_rtf_2 & "_gen.rtf", sim_rest_ant, sim_rest)

        '//////////////////////////////////////////////
        '//se carga el informe llenos en el control TX//
        '//////////////////////////////////////////////
        If CType(Radio_01_texto, RadioButton).Checked = True Then
            ' sRuta_orig is the file rendered under the Plantilla name; sRuta_nueva is the same
            ' file under the catalogue name it is moved to.
            sRuta_nueva = ruta_proyecto & dir_cat_rtf & IO.Path.DirectorySeparatorChar & fich_cat_rtf & "_gen.rtf"
            sRuta_orig = ruta_proyecto & dir_cat_rtf & IO.Path.DirectorySeparatorChar & fich_rtf_2 & "_gen.rtf"
            Dim camino_txt As String
            camino_txt = ruta_proyecto & dir_cat_rtf & IO.Path.DirectorySeparatorChar & fich_rtf_2
            Dim vector_textos(0) As String
            Dim vector_controles(0) As controles.TextControl_01
            vector_textos(0) = "mem_texto_rtf_mem"
            vector_controles(0) = TextControl_011

            ' Fills TextControl_011 with the text stored under "mem_texto_rtf_mem", using the
            ' rendered file at camino_txt plus "_gen.rtf" and the invisible control as
            ' intermediary.
            funciones.funciones.Insertar_textos_TXTextControl(vector_textos, vector_controles, camino_txt, TextControl_08_invisible.TextControl, "_gen.rtf")
            'renombramos el fichero para que tenga el nombre bueno.
            If System.IO.File.Exists(sRuta_nueva) Then
                ' An existing target is removed first because File.Move throws when the
                ' destination exists; a failed delete is swallowed and then shows up as the Move
                ' error below.
                Try
                    System.IO.File.Delete(sRuta_nueva)
                Catch ex As Exception

                End Try
            End If
            Try
                ' A failed move is reported to the user and the sub still continues.
                System.IO.File.Move(sRuta_orig, sRuta_nueva)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            fich_rtf_2 = fich_cat_rtf
        End If

    End Sub

    ''' <summary>
    ''' Builds a readable list of agents with id_tipo 4 as "nombre apellido" joined by ", ", with
    ''' localized message 171 before the last one and nothing after it. With rows A, B, C: i=0 gets
    ''' ", ", i=1 gets " msg ", i=2 gets "". One row yields just its name; a query error or no rows
    ''' yields "".
    ''' </summary>
    Private Function cargar_promotores() As String
        'cargar promotores
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim Ds As DataSet
        Dim sSql As String
        Dim error_txt, txt_complemt_promot As String
        sSql = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        cargar_promotores = ""
        acceso_bd.conexion = oConn_P
        Ds = acceso_bd.ejecuta_consulta(sSql, error_txt)
        If error_txt = "" Then
            If Ds.Tables(0).Rows.Count > 0 Then
                txt_complemt_promot = " "
                For i As Integer = 0 To Ds.Tables(0).Rows.Count - 1
                    If i < Ds.Tables(0).Rows.Count - 2 Then
                        txt_complemt_promot = ", "
                    ElseIf i < Ds.Tables(0).Rows.Count - 1 Then
                        txt_complemt_promot = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else
                        txt_complemt_promot = ""
                    End If

                    cargar_promotores &= Ds.Tables(0).Rows(i).Item("nombre") & " " & Ds.Tables(0).Rows(i).Item("apellido") & txt_complemt_promot
                Next
            End If
        End If

    End Function

    ''' <summary>
    ''' Two-step lookup. It first collects the enclosure names stored in Ins_Cal_Cer_Tab_CTE, then
    ''' loads the matching Cerramiento_CTE rows and emits a &lt;peche&gt; element for each. Returns
    ''' "" when either query errors or finds no rows.
    ''' </summary>
    Private Function xml_desc_peches() As String
        Dim sSql As String
        Dim Ds, Ds2 As DataSet
        Dim cad_xml As String = ""
        Dim cerramientos_txt As String = ""
        Dim i, j As Integer
        sSql = " Select * from Ins_Cal_Cer_Tab_CTE"
        Ds = acceso_bd_P.ejecuta_consulta_con(sSql, error_txt)

        If error_txt = "" And Ds.Tables(0).Rows.Count > 0 Then
            For i = 0 To Ds.Tables(0).Rows.Count - 1
                If i = 0 Then
                    ' Names are double-quoted with embedded quotes doubled and joined by commas,
                    ' e.g. X and Y give ` "X" ,"Y" `; null names become empty strings through
                    ' FixNull.
                    cerramientos_txt = " """ & Replace(funciones.funciones.FixNull(Ds.Tables(0).Rows(i).Item("cerramiento")), """", """""") & """ "
                Else
                    cerramientos_txt &= ",""" & Replace(funciones.funciones.FixNull(Ds.Tables(0).Rows(i).Item("cerramiento")), """", """""") & """ "
                End If
            Next
            ' Repeated names in the list still match each Cerramiento_CTE row only once, so the
            ' output has one element per catalogue row.
            sSql = " Select * from Cerramiento_CTE where nombre IN (" & cerramientos_txt & ")"

            Ds = acceso_bd_P.ejecuta_consulta_con(sSql, error_txt)

            If error_txt = "" And Ds.Tables(0).Rows.Count > 0 Then
                ' One image slot per catalogue row, indexed like the loop below, so slot i belongs
                ' to row i; blank ruta and tag stay for enclosures without materials or image.
                ReDim arrayImaxes_peches(Ds.Tables(0).Rows.Count - 1)
                For i = 0 To arrayImaxes_peches.Length - 1
                    arrayImaxes_peches(i).ruta = ""
                    arrayImaxes_peches(i).tag = ""
                Next
                For i = 0 To Ds.Tables(0).Rows.Count - 1
                    sSql = "SELECT * FROM cerramientos_materiales_CTE WHERE nombre_cerramiento = '" & Replace(funciones.funciones.FixNull(Ds.Tables(0).Rows(i).Item("nombre")), "'", "''") & "'"
                    Ds2 = acceso_bd_P.ejecuta_consulta(sSql, error_txt)
                    ' If the materials query fails, the enclosure is omitted from the XML entirely
                    ' and its image slot stays blank.
                    If error_txt = "" Then
                        cad_xml &= "<peche>"
                        cad_xml &= "<nome>" & funciones.clase_xml.pasar_texto_a_texto_xml(CStr(Ds.Tables(0).Rows(i).Item("nombre"))) & "</nome>"
                        ' Kc is grouped in thousands with two to five decimals, e.g. 0.5 gives
                        ' "0.50" and 1234.56789 gives "1,234.56789"; the separators follow the
                        ' current culture.
                        cad_xml &= "<kc>" & Format(Ds.Tables(0).Rows(i).Item("Kc"), "##,##0.00###") & "</kc>"
                        If Ds2.Tables(0).Rows.Count > 0 Then
                            cad_xml &= "<materiales>"
                            For j = 0 To Ds2.Tables(0).Rows.Count - 1
                                cad_xml &= xml_material(funciones.funciones.FixNull(Ds2.Tables(0).Rows(j).Item("nombre_material")), CDbl(Ds2.Tables(0).Rows(j).Item("espesor")))
                            Next
                            cad_xml &= "</materiales>"
                            ' The placeholder and the slot tag use the row index, e.g. the third
                            ' enclosure gets "debuxo_caract_peche2"; both are set only when the
                            ' enclosure has materials.
                            cad_xml &= "<debuxo_peche>debuxo_caract_peche" & CStr(i) & "</debuxo_peche>"
                            arrayImaxes_peches(i).tag = "debuxo_caract_peche" & CStr(i)

                            If funciones.funciones.FixNull(Ds.Tables(0).Rows(i).Item("sRutaImaxe")) <> "" Then
                                ' The path is built from the enclosure name as
                                ' const_dir_imaxes_peches_obra, separator, name, ".Gif"
                                ' (ImageFormat.Gif.ToString gives "Gif"). The stored sRutaImaxe
                                ' only decides whether a path is set at all.
                                arrayImaxes_peches(i).ruta = const_dir_imaxes_peches_obra & IO.Path.DirectorySeparatorChar & Ds.Tables(0).Rows(i).Item("nombre") & "." & System.Drawing.Imaging.ImageFormat.Gif.ToString
                            End If


                        End If
                        cad_xml &= "</peche>"
                    End If
                Next
            End If
        End If
        Return cad_xml
    End Function
    ''' <summary>
    ''' Returns an RTF fragment that first closes the current group, then gives the material name in
    ''' bold and tab-aligned thickness and conductivity lines. Asterisks are stripped and the name
    ''' trimmed before lookup; an empty name or no match in materiales_nuevos gives "".
    ''' </summary>
    Private Function xml_material(ByVal sMat As String, ByVal grosor As Double) As String
        Dim sql2 As String
        Dim Ds2 As DataSet
        Dim cad_xml As String = ""
        Dim mat2 As String = ""
        If sMat <> "" Then
            sMat = Trim(Replace(sMat, "*", ""))
            sql2 = " Select * from materiales_nuevos where nombre=""" & Replace(sMat, """", """""") & """ "
            Ds2 = acceso_bd_P.ejecuta_consulta_con(sql2, error_txt)
            If error_txt = "" And Ds2.Tables(0).Rows.Count > 0 Then
                cad_xml &= " }{\b " & funciones.clase_xml.pasar_texto_a_texto_xml(sMat) & "}{\par "
                ' grosor uses the default Double-to-string conversion, so its digits and decimal
                ' separator are not fixed; conductivity comes from the first matching row only.
                cad_xml &= "\tab Espesor (cm): \tab " & grosor & "\par "
                cad_xml &= "\tab Cond. (W/mºK): \tab " & funciones.funciones.FixNull(Ds2.Tables(0).Rows(0).Item("conductividad")) & "\par "

            End If
        End If
        Return cad_xml
    End Function

    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        ' Data is saved before the state is recorded; WinButton3 follows the same order with the
        ' finishing state.
        graba_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' Rounds the current room's demand divided by emitted power up to a whole count, e.g. 1250/300
    ''' = 4.17 gives 5 and 1200/300 = 4 gives 4. A zero or negative quotient gives 0, and nothing is
    ''' computed when dW_emitido is not positive.
    ''' </summary>
    Private Sub calcular_num_elementos()
        Dim div_tmp As Double
        Dim resto_tmp As Integer
        If array_locales(iPosicion_local).dW_emitido > 0 Then
            div_tmp = array_locales(iPosicion_local).dDemanda / array_locales(iPosicion_local).dW_emitido
            If div_tmp - Fix(div_tmp) = 0 Then
                resto_tmp = CInt(Fix(div_tmp))
            Else
                resto_tmp = CInt(Fix(div_tmp) + 1)
            End If
            If div_tmp = 0 Or div_tmp < 0 Then
                resto_tmp = 0
            End If
        End If

    End Sub

    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click

        graba_datos()
        grabar_estado_finalizar()

    End Sub
    ''' <summary>
    ''' Closes the form; it has no Handles clause, so it runs only where attached with AddHandler.
    ''' </summary>
    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()
    End Sub

    ''' <summary>
    ''' Walks a container recursively, matching each child by its lower-cased full type name, and
    ''' attaches cambia_algo so that text or checked changes mark the form as modified. Controls
    ''' whose type name is not listed are skipped, together with their children.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        Dim c As Control

        For Each c In panel.Controls
            Select Case LCase(c.GetType.ToString)

                Case "gui.forms.wingroupbox", "system.windows.forms.groupbox"
                    eventos_groupbox(c)
                Case "System.Windows.Forms.Panel", "system.windows.forms.panel", "controles.transpanel", "controles.groupb"
                    eventos_paneles(c)
                Case "gui.forms.wintextbox", "system.windows.forms.textbox"
                    ' This implicit conversion throws InvalidCastException if a matched control
                    ' does not derive from TextBox; the same holds for the RadioButton and
                    ' CheckBox casts below.
                    Dim txt As System.Windows.Forms.TextBox = c
                    AddHandler txt.TextChanged, AddressOf cambia_algo

                Case "gui.forms.winradiobutton", "system.windows.forms.radiobutton", "controles.control_radio_flat"

                    Dim Rflat As System.Windows.Forms.RadioButton = c
                    AddHandler Rflat.CheckedChanged, AddressOf cambia_algo


                Case "gui.forms.wincheckbox", "system.windows.forms.checkbox"
                    Dim chk As System.Windows.Forms.CheckBox = c
                    AddHandler chk.CheckedChanged, AddressOf cambia_algo


                Case "controles.control_radio.flat"

                    Dim Rflt As controles.control_radio_flat = c
                    AddHandler Rflt.CheckedChanged, AddressOf cambia_algo


            End Select

        Next
    End Sub
    ''' <summary>
    ''' Same walk for group boxes, over a shorter type list. TextChanged is hooked directly on
    ''' Control, so no cast is needed there.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim c As Control
        Dim d As String
        For Each c In groupbox.Controls
            d = LCase(c.GetType.ToString)
            Select Case d
                Case "gui.forms.wingroupbox", "system.windows.forms.groupbox"
                    eventos_groupbox(c)
                Case "System.Windows.Forms.Panel", "system.windows.forms.panel"
                    eventos_paneles(c)
                Case "gui.forms.wintextbox", "system.windows.forms.textbox"
                    AddHandler c.TextChanged, AddressOf cambia_algo
                Case "gui.forms.winradiobutton", "system.windows.forms.radiobutton"

                    Dim Rb As System.Windows.Forms.RadioButton = c
                    AddHandler Rb.CheckedChanged, AddressOf cambia_algo
                Case "gui.forms.wincheckbox", "system.windows.forms.checkbox"
                    Dim chk As System.Windows.Forms.CheckBox = c
                    AddHandler chk.CheckedChanged, AddressOf cambia_algo

            End Select
        Next
    End Sub
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shared change handler; it only sets the flag and never clears it.
        modificado = True

    End Sub
    Private Sub cargar_temperaturas()
        ' These temperatures are fixed constants set here rather than read from project data.
        temp_ext = 0
        temp_int = 20
        temp_terreno = 8
        temp_no_calef = 10

    End Sub
    ''' <summary>
    ''' For each room in Pro_Nec_Niv_Loc_Tab, left-joined to stored heating data and ordered by
    ''' level then id, it creates a room row and a losses row. It appends an entry to array_locales
    ''' and wires its handlers. Rooms with no stored heating row get only their name, surface and
    ''' id.
    ''' </summary>
    Private Sub cargar_locales()
        Dim ds As DataSet
        Dim no_plantas, no_sotanos As Integer

        Dim sSql As String

        sSql = "select * from Datos_Proyecto"
        ds = acceso_bd_P.ejecuta_consulta_con(sSql, error_txt)
        ' When Datos_Proyecto is empty, the plant and basement counts fall back to 1 and 0.
        If ds.Tables(0).Rows.Count > 0 Then
            no_plantas = ds.Tables(0).Rows(0).Item("num_plantas")
            no_sotanos = ds.Tables(0).Rows(0).Item("num_sotanos")
        Else
            no_plantas = 1
            no_sotanos = 0
        End If
        'necesidades
        ds = acceso_bd_P.ejecuta_consulta_con("select  *  from Pro_Nec_Niv_Loc_Tab left JOIN  Ins_Cal_Loc_Tab_CTE ON Ins_Cal_Loc_Tab_CTE.Id_local=Pro_Nec_Niv_Loc_Tab.id order by id_nivel,Pro_Nec_Niv_Loc_Tab.id", error_txt)

        Dim c_local As controles.control_locales_calefaccion
        Dim c_perdidas As controles.control_perdidas_local

        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            c_local = New controles.control_locales_calefaccion

            panel_locales.Controls.Add(c_local)
            ' Row i sits at y = i * 28 in both panels (row 3 at 84), so room and loss rows line
            ' up.
            c_local.Location = New System.Drawing.Point(0, i * 28)

            c_local.lb_nombre.Text = ds.Tables(0).Rows(i).Item("nombre_local")
            c_local.lb_superficie.Text = ds.Tables(0).Rows(i).Item("superficie_local")


            c_perdidas = New controles.control_perdidas_local
            Panel_perdidas.Controls.Add(c_perdidas)
            c_perdidas.Location = New System.Drawing.Point(0, i * 28)


            c_perdidas.txt_nombre_local.Text = ds.Tables(0).Rows(i).Item("nombre_local")

            ' Each row grows the array by one slot, since the new upper bound equals the old
            ' Length. array_locales must already be a non-Nothing array here, because reading
            ' Length on Nothing throws.
            ReDim Preserve array_locales(array_locales.Length)
            array_locales(array_locales.Length - 1).control_local = c_local
            array_locales(array_locales.Length - 1).control_perdidas = c_perdidas

            c_local.ck.Checked = False
            ' carga_valores is set before the stored values are filled in and is cleared at the
            ' end of the Try or in the Catch.
            array_locales(array_locales.Length - 1).control_local.carga_valores = True
            ' Handlers are attached before the values are filled in, so setting ck.Checked and
            ' tb_volumen.Text below already raises CheckedChanged and modifica_volumen during the
            ' load.
            AddHandler c_local.ck.CheckedChanged, AddressOf CheckedChanged
            AddHandler c_local.tb_volumen.TextChanged, AddressOf modifica_volumen
            AddHandler c_perdidas.btn_perdida.Click, AddressOf perdidas_Click
            AddHandler c_perdidas.btn_ganancia.Click, AddressOf ganancias_Click
            AddHandler c_perdidas.btn_emisor.Click, AddressOf emisores_Click
            ' An exception here is reported and leaves this room's remaining fields unset;
            ' carga_valores is cleared and the loop goes on with the next row.
            Try
                Dim j As Integer = array_locales.Length - 1
                ' pos_local holds the dataset row index while control_local.id holds the array
                ' index; the two coincide only when array_locales starts empty.
                array_locales(j).control_perdidas.pos_local = i

                array_locales(j).control_local.id = array_locales.Length - 1
                array_locales(j).dSuperficie = ds.Tables(0).Rows(i).Item("superficie_local")
                array_locales(j).sNombre_local = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nombre_local"))
                ' The column name is qualified with its table because the join returns two id
                ' columns.
                array_locales(j).iId_local = ds.Tables(0).Rows(i).Item("Pro_Nec_Niv_Loc_Tab.id")

                'local

                If LCase(ds.Tables(0).Rows(i).Item("Id_Local").GetType.ToString) = "system.dbnull" Then
                    'en el caso de que no lo encuentre
                Else
                    ' Stored values are read only when the left join found a heating row, since
                    ' Id_Local is DBNull otherwise. A DBNull in any numeric column fails the
                    ' conversion and is handled by the Catch below.
                    array_locales(j).dVolumen = ds.Tables(0).Rows(i).Item("Volumen")
                    array_locales(j).dDemanda = ds.Tables(0).Rows(i).Item("Demanda")
                    array_locales(j).dPerdida = ds.Tables(0).Rows(i).Item("Perdida")
                    array_locales(j).dGanancia = ds.Tables(0).Rows(i).Item("Ganancia")
                    array_locales(j).dRenovaciones = ds.Tables(0).Rows(i).Item("Num_renov")
                    array_locales(j).iNum_Personas = ds.Tables(0).Rows(i).Item("Num_personas")
                    array_locales(j).sTipo_trabajo = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Tipo_trabajo"))
                    array_locales(j).sActividad = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Actividad"))
                    array_locales(j).sTipo_ilum = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Tipo_ilum"))
                    array_locales(j).sUso_local = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Uso_local"))
                    array_locales(j).dW_emitido = ds.Tables(0).Rows(i).Item("W_emitidos")
                    array_locales(j).sNom_Emisor = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("nombre_emisor"))
                    array_locales(j).iNum_elementos = ds.Tables(0).Rows(i).Item("num_elementos")
                    array_locales(j).iId_marca = ds.Tables(0).Rows(i).Item("id_marca")
                    array_locales(j).sNom_marca_emisor = ds.Tables(0).Rows(i).Item("nombre_marca_emisor")


                    ' The stored modif flag drives the check box, and the text boxes show the
                    ' stored values through their default ToString.
                    array_locales(j).control_local.ck.Checked = ds.Tables(0).Rows(i).Item("modif")
                    array_locales(j).control_perdidas.txt_perdidas.Text = array_locales(j).dPerdida.ToString
                    array_locales(j).control_perdidas.txt_ganancias.Text = array_locales(j).dGanancia.ToString
                    array_locales(j).control_perdidas.txt_emisores.Text = array_locales(j).sNom_Emisor.ToString
                    array_locales(j).control_perdidas.txt_num_elementos.Text = array_locales(j).iNum_elementos.ToString
                    array_locales(j).control_local.tb_volumen.Text = array_locales(j).dVolumen.ToString

                    ' Loads this room's enclosures from its database id, passing the dataset row
                    ' index as the position.
                    obtener_cerramientos_local(CInt(ds.Tables(0).Rows(i).Item("Id_Local")), i)


                End If
                array_locales(array_locales.Length - 1).control_local.carga_valores = False
            Catch ex As System.Exception
                array_locales(array_locales.Length - 1).control_local.carga_valores = False
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)


            End Try

        Next


        ' With no rooms, a localized hint label is placed at (200, 50) and the loss controls are
        ' not laid out.
        If ds.Tables(0).Rows.Count = 0 Then
            Dim lb As New System.Windows.Forms.Label
            panel_locales.Controls.Add(lb)
            lb.Location = New System.Drawing.Point(200, 50)
            lb.Width = 300
            lb.Width = 300
            lb.Name = "lb_defina_locais"
            lb.Text = mostrar_mensaje("defina_locais_programa_necesidades", False)
        Else
            coloca_controles_perdidas()
        End If

    End Sub


End Class
