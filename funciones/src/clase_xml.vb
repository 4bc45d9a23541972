' Turns the state of WinForms panels into an XML fragment, and renders an XML file into an RTF
' document through repeated XSLT passes. xml_panel walks a panel's controls. For each checked
' radio button or check box, and for each text box, it looks up the control's Tag as an Id in the
' table named tabla & "idioma", filtered by the language index and, when set, the work type. It
' then writes an element named by the row's Texto_xml column. When a row's Tabla column names a
' subpanel, get_subpanel finds that sibling control and xml_subpanel recurses into it with a
' longer table prefix. gen_rtf is independent of that walk and works only on files under
' ruta_proyecto.
Imports Microsoft.VisualBasic
Imports Acceso_datos
Imports OleDb
Imports System.Data
Imports System.Windows.Forms
Imports System.Xml
Imports formulario_resx
Imports VisualizadorRTF
Public Class clase_xml

    ''' <summary>
    ''' Path prefix joined directly to directorio in gen_rtf with no separator added, so it must end
    ''' in one or directorio must start with one.
    ''' </summary>
    Private ruta_proyecto As String
    ''' <summary>
    ''' Query helper; both constructors point its conexion at the catalogue connection, and
    ''' xml_panel and xml_radio point it there again.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private oConn_P As OleDbConnection
    Private oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Passed as the error argument to every ejecuta_consulta call made by the XML walk.
    ''' </summary>
    Public error_txt As String
    ''' <summary>
    ''' Language index written verbatim into every lookup query: 0 or 1 from the String constructor,
    ''' any integer from the other one.
    ''' </summary>
    Private idioma As Integer
    ''' <summary>
    ''' When not Nothing, lookups skip rows whose tipo_obra column contains this value; Nothing
    ''' disables that filter.
    ''' </summary>
    Private tipo_obra As String
    ''' <summary>
    ''' Opens the RTF viewer as a child of the form's MDI parent, with the same Left and Top as the
    ''' form. It shows the viewer non-modally and returns it so the caller can keep a reference.
    ''' </summary>
    Public Shared Function visualizar_rtf(ByVal formulario As form_resx, ByVal arquivo_rtf As String) As VisualizadorRTF.visualizadorRTF

        Dim f_RTF As New VisualizadorRTF.visualizadorRTF
        f_RTF.fichero = arquivo_rtf
        f_RTF.MdiParent = formulario.ParentForm
        f_RTF.Left = formulario.Left
        f_RTF.Top = formulario.Top
        f_RTF.Show()
        Return f_RTF

    End Function
    ''' <summary>
    ''' Maps a language name to the query index: "espanol" gives 0, "galego" 1, and anything else
    ''' falls back to 0, matched case-sensitively. A String argument binds to this overload and an
    ''' Integer to the next one.
    ''' </summary>
    Public Sub New(ByVal oConn_P As OleDbConnection, ByVal oConn_Cat As OleDbConnection, ByVal ruta_proyecto As String, ByVal idioma As String, Optional ByVal tipo_obra As String = Nothing)
        Me.oConn_P = oConn_P
        Me.oConn_Cat = oConn_Cat
        Me.acceso_bd.conexion = oConn_Cat
        Me.ruta_proyecto = ruta_proyecto
        Select Case idioma
            Case "espanol"
                Me.idioma = 0
            Case "galego"
                Me.idioma = 1
            Case Else
                Me.idioma = 0
        End Select
        Me.tipo_obra = tipo_obra
    End Sub
    ''' <summary>
    ''' Takes the language index as given, with no range check; the default 0 matches what "espanol"
    ''' maps to.
    ''' </summary>
    Public Sub New(ByVal oConn_P As OleDbConnection, ByVal oConn_Cat As OleDbConnection, ByVal ruta_proyecto As String, Optional ByVal idioma As Integer = 0, Optional ByVal tipo_obra As String = Nothing)
        Me.oConn_P = oConn_P
        Me.oConn_Cat = oConn_Cat
        Me.acceso_bd.conexion = oConn_Cat
        Me.ruta_proyecto = ruta_proyecto
        Me.idioma = idioma
        Me.tipo_obra = tipo_obra
    End Sub


    ''' <summary>
    ''' Output elements follow the order of panel.Controls. Group boxes are looked into one level
    ''' only: their radio and text or combo children go through xml_radio and xml_text, and check
    ''' boxes inside a group box add nothing. Controls of any other type contribute nothing.
    ''' </summary>
    Public Function xml_panel(ByVal panel As Control, ByVal tabla As String) As String
        Dim texto_xml As String = ""
        Dim rd As RadioButton
        Dim tag As String = ""
        Dim tabla_subpanel As String = ""
        Dim dt As DataSet
        Dim nombre_subpanel As String = ""
        Dim tb As Control
        Dim subpanel As String = ""
        Dim sql As String
        ' Reassigns conexion so every lookup in this walk, including the recursive ones, runs on
        ' oConn_Cat.
        acceso_bd.conexion = Me.oConn_Cat
        For a As Integer = 0 To panel.Controls.Count - 1

            ' Full type name as a string; the group box test lowercases it, but the
            ' "controles.Groupb" comparison and the direct-child tests below are case-sensitive.
            Dim tipo As String = panel.Controls(a).GetType.ToString

            If LCase(tipo) = "system.windows.forms.groupbox" OrElse tipo = "controles.Groupb" Then
                For b As Integer = 0 To panel.Controls(a).Controls.Count - 1

                    ' Inside a group box the type names are compared in lower case.
                    If LCase(panel.Controls(a).Controls(b).GetType.ToString) = "system.windows.forms.radiobutton" Or LCase(panel.Controls(a).Controls(b).GetType.ToString) = "controles.control_radio_flat" Then
                        texto_xml &= Me.xml_radio(panel.Controls(a).Controls(b), panel, tabla)
                    End If
                    If LCase(panel.Controls(a).Controls(b).GetType.ToString) = "system.windows.forms.textbox" Or LCase(panel.Controls(a).Controls(b).GetType.ToString) = "controles.control_combo_flat" Then
                        texto_xml &= Me.xml_text(panel.Controls(a).Controls(b), panel, tabla)
                    End If
                    tb = Nothing
                Next b
            Else

                If tipo = "System.Windows.Forms.RadioButton" OrElse tipo = "controles.control_radio_flat" Then

                    ' The implicit conversion to RadioButton requires control_radio_flat to derive
                    ' from RadioButton; otherwise it throws InvalidCastException.
                    rd = panel.Controls(a)

                    texto_xml &= Me.xml_radio(rd, panel, tabla)

                End If

                ' Only a control of exactly this type is handled, and an unchecked one adds
                ' nothing.
                If tipo = "System.Windows.Forms.CheckBox" Then
                    Dim cb_txt As String = ""
                    Dim cb As CheckBox = panel.Controls(a)
                    If cb.Checked Then
                        If tipo_obra Is Nothing Then
                            ' The Tag is concatenated unquoted, so it must hold a numeric Id; only
                            ' the first matching row is used.
                            sql = " Select * from " & tabla & "idioma where  Id=" & cb.Tag & " and idioma = " & Me.idioma
                        Else
                            ' Keeps rows whose tipo_obra column does not contain the current work
                            ' type, or is null or empty. Example: with tipo_obra "B", a row
                            ' holding "A;B" is dropped, while "A" or null is kept. Embedded double
                            ' quotes are doubled so the value stays inside the quoted LIKE
                            ' pattern.
                            sql = " Select * from " & tabla & "idioma where  Id=" & cb.Tag & " and ( (tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')) and idioma = " & Me.idioma
                        End If
                        dt = Me.acceso_bd.ejecuta_consulta(sql, error_txt)
                        If dt.Tables(0).Rows.Count > 0 Then
                            ' For Texto_xml "muro" and Texto_Doc "Muro de carga" this writes
                            ' <muro><nombre_muro>Muro de carga</nombre_muro></muro>. Texto_Doc is
                            ' written unescaped, so it must already be valid XML text.
                            cb_txt = dt.Tables(0).Rows(0).Item("Texto_xml")
                            texto_xml &= "<" & cb_txt & ">"
                            texto_xml &= "<nombre_" & cb_txt & ">"
                            texto_xml &= dt.Tables(0).Rows(0).Item("Texto_Doc")
                            ' Reading Tabla inside Try means a null or missing column, which fails
                            ' the String conversion, counts as no subpanel, the same as the value
                            ' "No".
                            Try
                                tabla_subpanel = dt.Tables(0).Rows(0).Item("Tabla")
                                If tabla_subpanel = "No" Then
                                    tabla_subpanel = ""
                                Else
                                    nombre_subpanel = tabla_subpanel
                                    ' Example: tabla "obra_" and Tabla "Muros" give the prefix
                                    ' "obra_Muros_", so the subpanel's lookups read the table
                                    ' obra_Muros_idioma.
                                    tabla_subpanel = tabla & tabla_subpanel & "_"
                                End If
                            Catch Ex As Exception
                                tabla_subpanel = ""
                            End Try
                        Else
                            MsgBox(nombre_subpanel)
                        End If
                        texto_xml &= "</nombre_" & cb_txt & ">"
                        texto_xml &= "</" & cb_txt & ">"
                        ' The subpanel XML is appended after the closing tags, so it becomes a
                        ' sibling of the check box element rather than a child.
                        If tabla_subpanel <> "" Then
                            tb = get_subpanel(panel, nombre_subpanel)
                            texto_xml &= xml_subpanel(tb, tabla_subpanel)
                        End If
                    End If

                End If

                If tipo = "System.Windows.Forms.TextBox" OrElse tipo = "controles.control_combo_flat" Then

                    ' Holds the subpanel XML until the text box element is closed, so the subpanel
                    ' again ends up as a following sibling.
                    Dim texto_con_tabla As Object = ""
                    Dim texto_txt As String = ""
                    tb = panel.Controls(a)

                    If tipo_obra Is Nothing Then
                        sql = " SELECT * FROM " & tabla & "idioma WHERE  Id=" & tb.Tag & " and idioma = " & Me.idioma
                    Else
                        sql = " SELECT * FROM " & tabla & "idioma WHERE  Id=" & tb.Tag & " and ( (tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')) and idioma = " & Me.idioma
                    End If
                    dt = Me.acceso_bd.ejecuta_consulta(sql, error_txt)

                    If dt.Tables(0).Rows.Count > 0 Then
                        texto_txt = dt.Tables(0).Rows(0).Item("Texto_xml")
                        texto_xml &= "<" & texto_txt & ">"
                        ' Text box content is escaped, unlike the Texto_Doc values written for
                        ' check boxes and radio buttons.
                        texto_xml &= pasar_texto_a_texto_xml(tb.Text)
                        Try
                            tabla_subpanel = dt.Tables(0).Rows(0).Item("Tabla")
                            If tabla_subpanel = "No" Then
                                tabla_subpanel = ""
                            Else
                                nombre_subpanel = tabla_subpanel
                                tabla_subpanel = tabla & tabla_subpanel & "_"
                            End If
                        Catch ex As Exception
                            tabla_subpanel = ""

                        End Try
                        If tabla_subpanel <> "" Then

                            ' Reuses tb for the subpanel control, since the text box itself is no
                            ' longer needed at this point.
                            tb = get_subpanel(panel, nombre_subpanel)
                            texto_con_tabla = Me.xml_subpanel(tb, tabla_subpanel)

                        End If
                    Else
                        MsgBox(nombre_subpanel)
                    End If
                    ' Opening and closing tags are both written only when a row was found, so a
                    ' missing row leaves no element for this text box.
                    If texto_txt <> "" Then texto_xml &= "</" & texto_txt & ">"
                    texto_xml &= texto_con_tabla
                End If
            End If

        Next
        Return texto_xml
    End Function
    ''' <summary>
    ''' Same lookup and output as the text box branch of xml_panel, used for text boxes inside group
    ''' boxes. Here panel is the group box's container, so subpanel names are resolved against it.
    ''' </summary>
    Private Function xml_text(ByVal tb As Control, ByVal panel As Control, ByVal tabla As String) As String
        Dim texto_xml As String = ""
        Dim nombre_tabla As String = ""
        Dim sql As String = ""
        Dim dt As DataSet
        Dim tabla_subpanel As String = ""
        Dim nombre_subpanel As String = ""
        ' Starts as "" so it concatenates as empty when there is no subpanel.
        Dim subpanel_txt As Object = ""
        Dim texto_Txt As String = ""
        If tipo_obra Is Nothing Then
            sql = "SELECT * FROM " & tabla & "idioma WHERE  Id=" & tb.Tag & " and idioma = " & Me.idioma
        Else
            sql = " SELECT * FROM " & tabla & "idioma WHERE  Id=" & tb.Tag & " and ( (tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')) and idioma = " & Me.idioma
        End If
        dt = Me.acceso_bd.ejecuta_consulta(sql, error_txt)
        If dt.Tables(0).Rows.Count > 0 Then
            texto_Txt = dt.Tables(0).Rows(0).Item("Texto_xml")
            texto_xml &= "<" & texto_Txt & ">"
            texto_xml &= pasar_texto_a_texto_xml(tb.Text)
            Try
                tabla_subpanel = dt.Tables(0).Rows(0).Item("Tabla")
                If tabla_subpanel = "No" Then
                    tabla_subpanel = ""
                Else
                    nombre_subpanel = tabla_subpanel
                    tabla_subpanel = tabla & tabla_subpanel & "_"
                End If
            Catch ex As Exception
                tabla_subpanel = ""

            End Try
            If tabla_subpanel <> "" Then
                Dim pl As Control = get_subpanel(panel, nombre_subpanel)
                subpanel_txt = xml_subpanel(pl, tabla_subpanel)
            End If
        End If
        If texto_Txt <> "" Then texto_xml &= "</" & texto_Txt & ">"
        texto_xml &= subpanel_txt
        Return texto_xml


    End Function

    ''' <summary>
    ''' Radio buttons write only &lt;Texto_xml&gt;Texto_Doc&lt;/Texto_xml&gt;, with no nombre_
    ''' wrapper. An unchecked button returns Nothing, which the callers' &amp;= treats as an empty
    ''' string.
    ''' </summary>
    Private Function xml_radio(ByVal rd As RadioButton, ByVal panel As Control, ByVal tabla As String) As String
        Dim tag As String = ""
        Dim texto_xml As String
        Dim dt As DataSet
        Me.acceso_bd.conexion = Me.oConn_Cat
        Dim subpanel As String
        Dim tabla_subpanel As String
        Dim nombre_txt As String = ""
        Dim nombre_subpanel As String
        Dim sql As String
        If rd.Checked Then

            If tipo_obra Is Nothing Then
                sql = " Select * from " & tabla & "idioma where  Id=" & rd.Tag & " and idioma = " & Me.idioma
            Else
                sql = " Select * from " & tabla & "idioma where  Id=" & rd.Tag & " and ( (tipo_obra  not like ""%" & Replace(tipo_obra, """", """""") & "%"") or (tipo_obra is null) or (tipo_obra='')) and idioma = " & Me.idioma
            End If
            dt = Me.acceso_bd.ejecuta_consulta(sql, error_txt)
            If dt.Tables(0).Rows.Count > 0 Then
                nombre_txt = dt.Tables(0).Rows(0).Item("Texto_xml")
                ' texto_xml is Nothing before this line; the & operator treats Nothing as an empty
                ' string.
                texto_xml &= "<" & nombre_txt & ">"
                texto_xml &= dt.Tables(0).Rows(0).Item("Texto_Doc")
                Try
                    ' Here the two locals swap roles compared with xml_text: nombre_subpanel ends
                    ' up with the table prefix and tabla_subpanel with the raw subpanel name.
                    nombre_subpanel = dt.Tables(0).Rows(0).Item("Tabla")
                    If nombre_subpanel = "No" Then
                        nombre_subpanel = ""
                    Else
                        tabla_subpanel = nombre_subpanel
                        nombre_subpanel = tabla & nombre_subpanel & "_"
                    End If
                Catch ex As Exception
                    nombre_subpanel = ""
                End Try
            Else
                MsgBox(tabla_subpanel)
            End If
            If nombre_txt <> "" Then texto_xml &= "</" & nombre_txt & ">"
            ' When no row was found, nombre_subpanel is still Nothing, and VB compares Nothing as
            ' equal to "", so no subpanel is walked.
            If nombre_subpanel <> "" Then
                Dim pa As Control = get_subpanel(panel, tabla_subpanel)
                texto_xml &= Me.xml_subpanel(pa, nombre_subpanel)
            End If
        End If
        Return texto_xml
    End Function
    ''' <summary>
    ''' Searches panel's siblings in panel.Parent.Controls, not its children, for the name
    ''' panel.Name &amp; "_" &amp; nombre, ignoring case. Example: panel "pnl_obra" with nombre
    ''' "Muros" matches a sibling named "PNL_OBRA_muros". Returns Nothing when nothing matches, and
    ''' panel must have a parent.
    ''' </summary>
    Private Function get_subpanel(ByVal panel As Control, ByVal nombre As String) As Control
        For a As Integer = 0 To panel.Parent.Controls.Count - 1

            If LCase(panel.Parent.Controls(a).Name) = LCase(panel.Name & "_" & nombre) Then

                get_subpanel = panel.Parent.Controls(a)
                Exit For

            End If
        Next
    End Function
    ''' <summary>
    ''' Recursion point: a subpanel is walked exactly like a top-level panel with the extended table
    ''' prefix, so nesting depth is limited only by the Tabla values in the data.
    ''' </summary>
    Private Function xml_subpanel(ByVal panel As Control, ByVal tabla As String) As String
        Dim texto_xml As String
        texto_xml = ""
        texto_xml &= Me.xml_panel(panel, tabla)
        Return texto_xml

    End Function
    ''' <summary>
    ''' Renders fichero.xml through fichero.xslt into fichero_gen.rtf, all under ruta_proyecto &amp;
    ''' directorio. Two passes always run, and each true level flag adds one more, checked
    ''' independently: tercer_nivel False with cuarto_nivel True gives three passes. Each pass calls
    ''' gen_xslt, reloads the XML and XSLT from disk and overwrites fichero_gen.rtf.
    ''' </summary>
    Public Sub gen_rtf(ByVal fichero As String, ByVal directorio As String, Optional ByVal tercer_nivel As Boolean = False, Optional ByVal cuarto_nivel As Boolean = False, Optional ByVal quinto_nivel As Boolean = False, Optional ByVal sexto_nivel As Boolean = False, Optional ByVal septimo_nivel As Boolean = False, Optional ByVal octavo_nivel As Boolean = False, Optional ByVal Ruta_programa As String = "", Optional ByVal quitar_marcas As Boolean = True)
        Dim directorio_actual As String
        Dim func As New funciones
        directorio_actual = Ruta_programa
        Dim nombre As String
        nombre = fichero
        ' With no Ruta_programa, the first gen_xslt call gets fichero.rtf and the current
        ' directory; otherwise it gets fichero_gen.rtf and Ruta_programa.
        If Ruta_programa = "" Then
            directorio_actual = System.IO.Directory.GetCurrentDirectory().ToString
        Else
            nombre = nombre & "_gen"
        End If
        func.gen_xslt(nombre & ".rtf", directorio, fichero, ruta_proyecto, directorio_actual)
        Dim docu As New System.Xml.XmlDocument
        ' A null resolver stops external DTDs and entities from being fetched while the XML loads.
        docu.XmlResolver = Nothing
        Try
            docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' A load failure returns before this pass writes its RTF and before marks are
            ' stripped.
            Return

        End Try
        Dim xt As New System.Xml.Xsl.XslTransform
        ' Encoding.Default is the system's ANSI code page.
        Dim XmlFich As New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        Try
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")

            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
        Catch ex As Exception
            ' Errors in the first transform are only shown, and execution carries on to the second
            ' pass.
            MsgBox(ex.Message)
        End Try
        ' From here on, each pass gives gen_xslt the fichero_gen.rtf in ruta_proyecto, the file
        ' the previous pass just wrote.
        func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)

        Try
            docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return

        End Try
        XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        ' Unlike the first pass, this load and transform are not inside a Try, so a failure here
        ' propagates to the caller.
        xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")

        xt.Transform(docu, Nothing, XmlFich, Nothing)
        XmlFich.Close()
        XmlFich = Nothing

        ' Each level block repeats the second pass exactly; only its flag decides whether it runs.
        If tercer_nivel Then
            func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)
            Try
                docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return

            End Try
            XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
            XmlFich = Nothing
        End If

        If cuarto_nivel Then
            func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)
            Try
                docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return

            End Try
            XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
            XmlFich = Nothing
        End If

        If quinto_nivel Then
            func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)
            Try
                docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return

            End Try
            XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
            XmlFich = Nothing
        End If

        If sexto_nivel Then
            func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)
            Try
                docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return

            End Try
            XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
            XmlFich = Nothing
        End If

        If septimo_nivel Then
            func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)
            Try
                docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return

            End Try
            XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
            XmlFich = Nothing
        End If

        If octavo_nivel Then
            func.gen_xslt(fichero & "_gen.rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)
            Try
                docu.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return
            End Try
            XmlFich = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            xt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xt.Transform(docu, Nothing, XmlFich, Nothing)
            XmlFich.Close()
            XmlFich = Nothing
        End If
        ' Runs once on the final output, after all passes; quitar_marcas defaults to True.
        If quitar_marcas Then
            funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        End If
    End Sub

    ''' <summary>
    ''' Escapes text for XML element content. Double quotes are left unchanged, and Nothing yields
    ''' an empty string.
    ''' </summary>
    Public Shared Function pasar_texto_a_texto_xml(ByVal texto As String) As String
        pasar_texto_a_texto_xml = texto
        If Not texto Is Nothing Then
            pasar_texto_a_texto_xml = pasar_texto_a_texto_xml.Replace(">", "&gt;")
            pasar_texto_a_texto_xml = pasar_texto_a_texto_xml.Replace("<", "&lt;")
            ' Escaping "&" after "<" and ">" turns the "&gt;" and "&lt;" just written into
            ' "&amp;gt;" and "&amp;lt;", and the next two replacements restore them. The net
            ' result for "a<b & c" is "a&lt;b &amp; c".
            pasar_texto_a_texto_xml = pasar_texto_a_texto_xml.Replace("&", "&amp;")
            ' A "&gt;", "&lt;" or "&apos;" already in the input also comes out unchanged, because
            ' it goes through the same double escape and restore.
            pasar_texto_a_texto_xml = pasar_texto_a_texto_xml.Replace("&amp;gt;", "&gt;")
            pasar_texto_a_texto_xml = pasar_texto_a_texto_xml.Replace("&amp;lt;", "&lt;")
            pasar_texto_a_texto_xml = pasar_texto_a_texto_xml.Replace("&amp;apos;", "&apos;")
        Else
            pasar_texto_a_texto_xml = ""
        End If
    End Function
End Class
