' Backs the budget form's data handling: it loads and saves the budget fields, switches between
' entering amounts and entering percentages, and rebuilds and shows the generated RTF document.
' Saving runs in a fixed order: XML fields, the Presupuesto_basico row, the radio choice, then the
' document build. The shared PEM value links the amount textboxes (array_textbox) to the
' percentage textboxes (arrayTxtPorcentaxe), which are addressed by the same index. The modificado
' flag is set by PEM adjustments and cleared by grabar_estado, and closing the form saves again
' only while it is set.
Imports System.ComponentModel
Imports System.io
Imports funciones.funciones
Imports Acceso_datos
Imports OleDb
Imports Idiomas

Partial Public Class Form_Proy_Bas_orzamento
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Signature for the status event; grabar_estado and grabar_estado_finalizar raise it with
    ''' "presupuesto" as the menu.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)

    ''' <summary>
    ''' Pairs an editable textbox with the description and chapter text and their labels, so the
    ''' form can treat a field and its captions as one unit.
    ''' </summary>
    Structure ctrls
        Public textbox As TextBox
        Public descripcion As String
        Public capitulo As String 'en que capitulo/apartado del documento se escribe el contenido de la variable
        Public descripcion_lb As Label
        Public capitulo_lb As Label
    End Structure

    ''' <summary>
    ''' Fills the form from the first row of the first table in datos.xml under the project's
    ''' document folder for this form and language. It also leaves directorio set as a side effect.
    ''' </summary>
    Private Sub leer_xml_datos()
        Dim fichero_xml As String = "datos"
        Dim num_campos As Integer
        'obteño o directorio 
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        'compruebo que existe o ficheiro fisico
        Dim ds As New DataSet
        ' When the file is missing, num_campos stays 0 and the final branch clears every field.
        If File.Exists(ruta_proyecto & directorio & "\" & fichero_xml & ".xml") Then
            'obtengo a cantidade de campos do rexistro
            ds.ReadXml(ruta_proyecto & directorio & "\" & fichero_xml & ".xml")
            num_campos = ds.Tables(0).Rows(0).ItemArray.Length
        End If


        ' A row of 67 fields maps items 0–63 straight onto textboxes 0–63. Any other width maps
        ' items 0–60 one-to-one and items 61 and 62 onto textboxes 62 and 63, leaving textbox 61
        ' unchanged.
        If num_campos > 0 Then
            'hago un bucle por todos los campos... los primeros corresponden a los controles array_textbox
            If num_campos = 67 Then
                For i As Integer = 0 To 63
                    ' A failed read on one item blanks only that textbox, so the loop keeps going
                    ' through the rest.
                    Try
                        array_textbox(i).textbox.Text = ds.Tables(0).Rows(0).Item(i).ToString
                    Catch ex As Exception
                        array_textbox(i).textbox.Text = ""
                    End Try
                Next
            Else
                For i As Integer = 0 To 60
                    Try
                        array_textbox(i).textbox.Text = ds.Tables(0).Rows(0).Item(i).ToString
                    Catch ex As Exception
                        array_textbox(i).textbox.Text = ""
                    End Try
                Next
                Try
                    array_textbox(62).textbox.Text = ds.Tables(0).Rows(0).Item(61).ToString
                    array_textbox(63).textbox.Text = ds.Tables(0).Rows(0).Item(62).ToString
                Catch ex As Exception
                    array_textbox(62).textbox.Text = ""
                    array_textbox(63).textbox.Text = ""
                End Try
            End If

            ' The three rates are read by column name inside one Try, so a missing "iva" column
            ' also skips gg and bi, and the error is swallowed.
            Try
                tb_iva.Text = ds.Tables(0).Rows(0).Item("iva").ToString
                tb_gg.Text = ds.Tables(0).Rows(0).Item("gg").ToString
                tb_bi.Text = ds.Tables(0).Rows(0).Item("bi").ToString
            Catch ex As Exception
            End Try


        Else
            For i As Integer = 0 To array_textbox.Length - 1
                array_textbox(i).textbox.Text = ""
            Next
            tb_iva.Text = ""
            tb_gg.Text = ""
            tb_bi.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Saves everything, then records the form's state as 1 and raises the status event.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub

    ''' <summary>
    ''' The order matters: XML fields and database values are written first, and fichero and
    ''' directorio are refreshed just before montar_xml and genera_rtf build the document.
    ''' </summary>
    Private Sub grabar_datos()
        'revisar textbox 
        grabar_xml_campos()
        grabaValoresBD()
        grabar_radio()
        fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Keeps Presupuesto_basico to a single row by deleting all rows before inserting. PEM and PEC
    ''' are taken from the labels as displayed, and the three rates from their textboxes via
    ''' obten_doble.
    ''' </summary>
    Private Sub grabaValoresBD()
        Dim Ivacontratada, Importe_gastos_generales, Importe_beneficio_industrial As Double
        Ivacontratada = 0
        Importe_gastos_generales = 0
        Importe_beneficio_industrial = 0
        oAcceso_datos.conexion = conexion_p
        Ivacontratada = obten_doble(tb_iva.Text)
        Importe_beneficio_industrial = obten_doble(tb_bi.Text)
        Importe_gastos_generales = obten_doble(tb_gg.Text)
        'primeiro limpio os valore que podan existir
        oAcceso_datos.ejecuta_actualizacion("delete from Presupuesto_basico")
        'logo engado novo rexistro
        oAcceso_datos.ejecuta_actualizacion("insert into Presupuesto_basico (pem,pec,iva,gastos_gen,beneficio_ind) values ('" & Me.lb_pem.Text & "','" & Me.lb_Pec.Text & "','" & Ivacontratada.ToString & "','" & Importe_gastos_generales.ToString & "','" & Importe_beneficio_industrial.ToString & "')")

    End Sub
    ''' <summary>
    ''' Rebuilds the document and opens it in the viewer without saving the form's fields.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        generar_rtf()
    End Sub

    ''' <summary>
    ''' Clearing modificado here means a later close does not save a second time.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, conexion_p)
        modificado = False

        RaiseEvent evento_estado("presupuesto")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado but records state 2; Button3 uses it after a full save.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, conexion_p)
        modificado = False
        RaiseEvent evento_estado("presupuesto")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Closing runs Form_Closing, which saves first if modificado is set.
    ''' </summary>
    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label56.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the radio being checked and the one being cleared, so only the
    ''' checked one acts. Amount boxes become editable and white, while percentage boxes are locked
    ''' and tinted.
    ''' </summary>
    Private Sub Radio_orzamento_valores_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_orzamento_valores.CheckedChanged
        If sender.checked Then
            'hai que ver cales se poden teclear e que permitan rematar de encher un proyecto
            'activamos todos excepto os que dependen unha sobre outra
            For i As Integer = 0 To array_textbox.Length - 1
                array_textbox(i).textbox.ReadOnly = False
                array_textbox(i).textbox.BackColor = Color.White
            Next
            For i As Integer = 0 To arrayTxtPorcentaxe.Length - 1
                arrayTxtPorcentaxe(i).textbox.ReadOnly = True
                arrayTxtPorcentaxe(i).textbox.BackColor = Color.FromArgb(226, 236, 242)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The reverse of values mode: percentage boxes become editable and amounts are locked. The
    ''' remaining-percentage panel is shown and recomputed from the stored percentages, for example
    ''' 30 + 45 gives 25 remaining.
    ''' </summary>
    Private Sub Radio_orzamento_porcentaxes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_orzamento_porcentaxes.CheckedChanged
        If sender.checked Then
            'hai que ver cales se poden teclear e que permitan rematar de encher un proyecto
            'activamos todos excepto os que dependen unha sobre outra
            For i As Integer = 0 To arrayTxtPorcentaxe.Length - 1
                arrayTxtPorcentaxe(i).textbox.ReadOnly = False
                arrayTxtPorcentaxe(i).textbox.BackColor = Color.White
            Next
            For i As Integer = 0 To array_textbox.Length - 1
                array_textbox(i).textbox.ReadOnly = True
                array_textbox(i).textbox.BackColor = Color.FromArgb(226, 236, 242)
            Next
            Me.pnl_porcentaxe_restante.Visible = True

            Dim total_pocentajes As Double = 0
            For i As Integer = 0 To arrayValoresPorcentajes.Length - 1
                total_pocentajes = total_pocentajes + arrayValoresPorcentajes(i)
            Next
            PorcentaxeRestante = 100 - total_pocentajes
        Else
            ' Hides the panel when this radio is cleared by the other one being checked.
            Me.pnl_porcentaxe_restante.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Locks both sets of textboxes and gives them the same tint as the mode handlers.
    ''' </summary>
    Private Sub deshabilita_todo()
        For i As Integer = 0 To arrayTxtPorcentaxe.Length - 1
            arrayTxtPorcentaxe(i).textbox.ReadOnly = True
            arrayTxtPorcentaxe(i).textbox.BackColor = Color.FromArgb(226, 236, 242)
        Next
        For i As Integer = 0 To array_textbox.Length - 1
            array_textbox(i).textbox.ReadOnly = True
            array_textbox(i).textbox.BackColor = Color.FromArgb(226, 236, 242)
        Next
    End Sub
    ''' <summary>
    ''' Works only in percentage mode. The sender's Tag is an index into arrayValoresPorcentajes and
    ''' array_textbox, and members such as sender.text are resolved late because sender is Object.
    ''' </summary>
    Private Sub TxtPorcentaxe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If CType(Me.Radio_orzamento_porcentaxes, RadioButton).Checked = True Then
            'hai que calcular os valore para os outros cando a suma de porcentaxes chegue a 100 parar cando 
            'i se deja de teclear no campo sumar os posibles valores que la pudera hber e 
            '< 100 comprobamos se acado di pec y si i non si está a cumprir colcar un 0
            Dim valor_textbox, valor_porcentaxe_actual, Total_porcentajes_obtenidos As Double
            Dim valor_final_textbox As Integer


            valor_porcentaxe_actual = obten_doble(sender.text)
            ' The old percentage is kept so an entry that pushes the total past 100 can be undone.
            valor_textbox = arrayValoresPorcentajes(obten_entero(sender.tag))
            Total_porcentajes_obtenidos = 0

            arrayValoresPorcentajes(obten_entero(sender.tag)) = valor_porcentaxe_actual


            For i As Integer = 0 To arrayValoresPorcentajes.Length - 1
                Total_porcentajes_obtenidos += arrayValoresPorcentajes(i)
            Next
            PorcentaxeRestante = 100 - Total_porcentajes_obtenidos
            'ahora:
            'revisamos si la suma de los porcentajes <= que 100
            'si lo es calculamos su porcentaje y colocamos cual es el importe que asigna a cada uno
            'sino volvemos a su valor anterior
            If Total_porcentajes_obtenidos > 100 Then
                arrayValoresPorcentajes(obten_entero(sender.tag)) = valor_textbox
                sender.Text = valor_textbox.ToString
                sender.SelectionStart = sender.TextLength
                sender.SelectionLength = 0
            Else
                valor_final_textbox = obten_entero(sender.tag)
                ' Within 100, the matching amount becomes PEM times the percentage; for example,
                ' PEM 10000 at 12.345 gives 1234.5.
                array_textbox(valor_final_textbox).textbox.Text = Format(PEM * (valor_porcentaxe_actual / 100), "#.##")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The inverse of the percentage entry: each amount becomes a share of PEM, for example 2500 of
    ''' 10000 gives 25. The loop runs over array_textbox, so the other two arrays must be at least
    ''' as long. Nothing changes when PEM is 0 or less, which also avoids dividing by zero.
    ''' </summary>
    Private Sub CalculaPorcentaxesParticulares()
        If PEM > 0 Then
            'se PEM+>0 calculamos a partires del os porcentaxe cales son os valores
            Dim Total_porcentajes_obtenidos As Double = 0
            For i As Integer = 0 To array_textbox.Length - 1
                arrayValoresPorcentajes(i) = (get_valor(array_textbox(i).textbox) * 100) / PEM
                arrayTxtPorcentaxe(i).textbox.Text = Format(arrayValoresPorcentajes(i), "#.##")
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each radio's index here becomes the id that grabar_radio stores for it.
    ''' </summary>
    Private Sub asignar_controles()
        Controles_radio(0) = Me.Radio_orzamento_valores
        Controles_radio(1) = Me.Radio_orzamento_porcentaxes
        ' The table name comes from the form's Name, so the table must exist before
        ' cargar_valores_radio or grabar_radio run against it.
        compruebaExisteTabla(Me.Name & "_Controles", conexion_p, "(id integer, Nome text(255) NULL, Tipo text(3) NULL ,Descripcion text NULL)")
    End Sub

    ''' <summary>
    ''' Re-checks the radio whose Name matches a saved row of Tipo "R". Checking it fires its
    ''' CheckedChanged handler, which restores the matching edit mode.
    ''' </summary>
    Private Sub cargar_valores_radio()
        Dim ds As DataSet
        oAcceso_datos.conexion = conexion_p
        ds = oAcceso_datos.ejecuta_consulta("Select * from " & Me.Name & "_Controles", error_txt)
        ' A failed query leaves error_txt set and the radios untouched.
        If error_txt = "" Then
            With ds.Tables(0)
                Dim temp_tipo As Object
                For i As Integer = 0 To .Rows.Count - 1
                    temp_tipo = .Rows(i)("Tipo")
                    If temp_tipo = "R" Then
                        For j As Integer = 0 To Controles_radio.Length - 1
                            If CType(Controles_radio(j), Control).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                CType(Controles_radio(j), RadioButton).Checked = True
                            End If
                        Next
                    End If
                Next
            End With
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the radio table as one delete followed by an insert for the checked radio.
    ''' </summary>
    Private Sub grabar_radio()
        Dim tam As Integer = Controles_radio.Length
        ' Dim SQL(tam) gives tam + 1 slots: slot 0 holds the delete and slot i + 1 holds radio i's
        ' insert, or an empty string when that radio is unchecked.
        Dim SQL(tam) As String
        Dim i As Integer


        oAcceso_datos.conexion = conexion_p

        SQL(0) = "delete from " & Me.Name & "_Controles"

        For i = 0 To Controles_radio.Length - 1
            If CType(Controles_radio(i), RadioButton).Checked = True Then
                SQL(i + 1) = " insert into " & Me.Name & "_Controles (id,Nome,Tipo) values (" & CStr(i) & ",'" & CType(Controles_radio(i), Control).Name & "','R')"
            Else
                SQL(i + 1) = ""
            End If
        Next

        ' The result is kept in error_txt, the same field cargar_valores_radio checks.
        error_txt = oAcceso_datos.ejecuta_multiples_actualizaciones(SQL)
    End Sub

    ''' <summary>
    ''' Hooks tb24 to tb43 to cambiaTextbox for edits and to TextBox1_KeyPress for keystrokes. The
    ''' percentage boxes get only the keystroke handler.
    ''' </summary>
    Private Sub engade_evento()
        AddHandler tb24.TextChanged, AddressOf cambiaTextbox
        AddHandler tb25.TextChanged, AddressOf cambiaTextbox
        AddHandler tb26.TextChanged, AddressOf cambiaTextbox
        AddHandler tb27.TextChanged, AddressOf cambiaTextbox
        AddHandler tb28.TextChanged, AddressOf cambiaTextbox
        AddHandler tb29.TextChanged, AddressOf cambiaTextbox
        AddHandler tb30.TextChanged, AddressOf cambiaTextbox
        AddHandler tb31.TextChanged, AddressOf cambiaTextbox
        AddHandler tb32.TextChanged, AddressOf cambiaTextbox
        AddHandler tb33.TextChanged, AddressOf cambiaTextbox
        AddHandler tb34.TextChanged, AddressOf cambiaTextbox
        AddHandler tb35.TextChanged, AddressOf cambiaTextbox
        AddHandler tb36.TextChanged, AddressOf cambiaTextbox
        AddHandler tb37.TextChanged, AddressOf cambiaTextbox
        AddHandler tb38.TextChanged, AddressOf cambiaTextbox
        AddHandler tb39.TextChanged, AddressOf cambiaTextbox
        AddHandler tb40.TextChanged, AddressOf cambiaTextbox
        AddHandler tb41.TextChanged, AddressOf cambiaTextbox
        AddHandler tb42.TextChanged, AddressOf cambiaTextbox
        AddHandler tb43.TextChanged, AddressOf cambiaTextbox

        AddHandler tb43.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb24.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb25.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb26.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb27.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb28.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb29.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb30.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb31.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb32.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb33.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb34.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb35.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb36.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb37.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb38.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb39.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb40.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb41.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb42.KeyPress, AddressOf TextBox1_KeyPress
        AddHandler tb43.KeyPress, AddressOf TextBox1_KeyPress

        For i As Integer = 0 To arrayTxtPorcentaxe.Length - 1
            AddHandler arrayTxtPorcentaxe(i).textbox.KeyPress, AddressOf TextBox1_KeyPress
        Next
    End Sub


    ''' <summary>
    ''' Closes any viewer this form opened earlier, so each run shows only the newest file. The
    ''' viewer opens as an MDI child of this form's parent, at this form's position, on fichero
    ''' &amp; "_gen.rtf".
    ''' </summary>
    Private Sub generar_rtf()
        fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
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

    ''' <summary>
    ''' Saves on close only when modificado is set; the save buttons clear it through grabar_estado.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub linkAjustarPEM_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkAjustarPEM.LinkClicked
        ' The dialog is prefilled with the current PEM label. A value of zero or less, including a
        ' cancelled dialog if obten_doble returns 0 for it, changes nothing.
        Dim valor As Double = obten_doble(InputBox(linkAjustarPEM.Text, Me.Text, lb_pem.Text))
        If valor > 0 Then ajustar_a_pem(valor)
    End Sub

    Private Sub linkAjustarPEC_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkAjustarPEC.LinkClicked
        Dim valor As Double = obten_doble(InputBox(linkAjustarPEC.Text, Me.Text, lb_Pec.Text))
        ' Turns a target PEC back into PEM. With gg 13, bi 6 and iva 21, the factor is 1.19 × 1.21
        ' = 1.4399, so a PEC of 14399 gives a PEM of 10000.
        Dim factor As Double = (1 + (obten_doble(tb_gg.Text) + obten_doble(tb_bi.Text)) / 100) * (1 + obten_doble(tb_iva.Text) / 100)
        If valor > 0 Then ajustar_a_pem(valor / factor)
    End Sub

    ''' <summary>
    ''' In percentage mode, ajusta_pem gets a factor of 1 because the percentages stay fixed while
    ''' PEM changes. In values mode, it gets the ratio of new to old PEM, for example 12000 / 10000
    ''' = 1.2.
    ''' </summary>
    Private Sub ajustar_a_pem(ByVal valor As Double)
        Dim anterior As Double = PEM
        PEM = valor
        If Radio_orzamento_porcentaxes.Checked Then
            ajusta_pem(1)
        ElseIf anterior > 0 Then
            ajusta_pem(valor / anterior)
        End If
        modificado = True
    End Sub
End Class
