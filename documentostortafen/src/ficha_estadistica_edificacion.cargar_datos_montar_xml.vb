' Loads a building statistics questionnaire into its form from the project database, links the
' form's numbered text boxes and check boxes into indexed row arrays, and writes the form's
' answers out as an XML report. Each database step points the shared oAcceso_datos at oConexionP,
' runs one query and then closes the connection, ignoring any error from the close.
' cargar_presupuesto and cargar_datos_generales push stored values into controls. montar_xml later
' reads those same controls back, so the budget, date and work-type choices in the report are
' whatever the form shows at that moment. The cargar_* binders only fill arrays and read no data.
Imports System.Data.SqlClient
Imports System.Data.sql
Imports OleDb
Imports funciones.funciones
Imports funciones
Imports System.Drawing.Printing
Imports TXTextControl
Imports VB = Microsoft.VisualBasic
Imports System.Text
Imports System.IO
Imports System.Xml

Partial Public Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Shows the stored execution budget (column pem of the first Presupuesto_basico row) in
    ''' lb_presupuesto, which montar_xml later emits as the pem element. With no rows the label
    ''' keeps its current text.
    ''' </summary>
    Private Sub cargar_presupuesto()

        ' Each query first points the shared oAcceso_datos at the project connection oConexionP.
        oAcceso_datos.conexion = oConexionP
        Dim presupuesto As DataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM Presupuesto_basico", error_txt)
        If presupuesto.Tables(0).Rows.Count > 0 Then
            ' ToString turns a DBNull pem into an empty string instead of failing.
            lb_presupuesto.Text = presupuesto.Tables(0).Rows(0).Item("pem").ToString

        End If


        ' The close is wrapped so a failure there cannot interrupt the form; the label is already
        ' set by this point.
        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Maps Checks1 to Checks35 onto array_checks by position: slot n−1 holds Checks n, so slot 34
    ''' holds Checks35 and the array needs at least 35 slots. Checks36 onward go to
    ''' caracteristicas_viviendas_nueva instead.
    ''' </summary>
    Private Sub cargar_checks()

        array_checks(0) = Checks1
        array_checks(1) = Checks2
        array_checks(2) = Checks3
        array_checks(3) = Checks4
        array_checks(4) = Checks5
        array_checks(5) = Checks6
        array_checks(6) = Checks7
        array_checks(7) = Checks8
        array_checks(8) = Checks9
        array_checks(9) = Checks10
        array_checks(10) = Checks11
        array_checks(11) = Checks12
        array_checks(12) = Checks13
        array_checks(13) = Checks14
        array_checks(14) = Checks15
        array_checks(15) = Checks16
        array_checks(16) = Checks17
        array_checks(17) = Checks18
        array_checks(18) = Checks19
        array_checks(19) = Checks20
        array_checks(20) = Checks21
        array_checks(21) = Checks22
        array_checks(22) = Checks23
        array_checks(23) = Checks24
        array_checks(24) = Checks25
        array_checks(25) = Checks26
        array_checks(26) = Checks27
        array_checks(27) = Checks28
        array_checks(28) = Checks29
        array_checks(29) = Checks30
        array_checks(30) = Checks31
        array_checks(31) = Checks32
        array_checks(32) = Checks33
        array_checks(33) = Checks34
        array_checks(34) = Checks35

    End Sub

    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        ' The agent lists are checked before generar_rtf(True) runs, so whatever that check does
        ' to them is finished before the document is produced.
        comprobar_as_listas_de_axentes()
        generar_rtf(True)
    End Sub


    ''' <summary>
    ''' Binds eight building-type rows, each to five consecutive text boxes in g to k order. Row n
    ''' takes Textbox_num(21+5n) through Textbox_num(25+5n), so row 3 gets 36, 37, 38, 39 and 40.
    ''' The target array needs indices 0 to 7.
    ''' </summary>
    Private Sub cargar_tipo_edificio()

        nueva_tipo_edif(0).tb_g = Textbox_num21
        nueva_tipo_edif(0).tb_h = Textbox_num22
        nueva_tipo_edif(0).tb_i = Textbox_num23
        nueva_tipo_edif(0).tb_j = Textbox_num24
        nueva_tipo_edif(0).tb_k = Textbox_num25

        nueva_tipo_edif(1).tb_g = Textbox_num26
        nueva_tipo_edif(1).tb_h = Textbox_num27
        nueva_tipo_edif(1).tb_i = Textbox_num28
        nueva_tipo_edif(1).tb_j = Textbox_num29
        nueva_tipo_edif(1).tb_k = Textbox_num30

        nueva_tipo_edif(2).tb_g = Textbox_num31
        nueva_tipo_edif(2).tb_h = Textbox_num32
        nueva_tipo_edif(2).tb_i = Textbox_num33
        nueva_tipo_edif(2).tb_j = Textbox_num34
        nueva_tipo_edif(2).tb_k = Textbox_num35

        nueva_tipo_edif(3).tb_g = Textbox_num36
        nueva_tipo_edif(3).tb_h = Textbox_num37
        nueva_tipo_edif(3).tb_i = Textbox_num38
        nueva_tipo_edif(3).tb_j = Textbox_num39
        nueva_tipo_edif(3).tb_k = Textbox_num40

        nueva_tipo_edif(4).tb_g = Textbox_num41
        nueva_tipo_edif(4).tb_h = Textbox_num42
        nueva_tipo_edif(4).tb_i = Textbox_num43
        nueva_tipo_edif(4).tb_j = Textbox_num44
        nueva_tipo_edif(4).tb_k = Textbox_num45

        nueva_tipo_edif(5).tb_g = Textbox_num46
        nueva_tipo_edif(5).tb_h = Textbox_num47
        nueva_tipo_edif(5).tb_i = Textbox_num48
        nueva_tipo_edif(5).tb_j = Textbox_num49
        nueva_tipo_edif(5).tb_k = Textbox_num50


        nueva_tipo_edif(6).tb_g = Textbox_num51
        nueva_tipo_edif(6).tb_h = Textbox_num52
        nueva_tipo_edif(6).tb_i = Textbox_num53
        nueva_tipo_edif(6).tb_j = Textbox_num54
        nueva_tipo_edif(6).tb_k = Textbox_num55


        nueva_tipo_edif(7).tb_g = Textbox_num56
        nueva_tipo_edif(7).tb_h = Textbox_num57
        nueva_tipo_edif(7).tb_i = Textbox_num58
        nueva_tipo_edif(7).tb_j = Textbox_num59
        nueva_tipo_edif(7).tb_k = Textbox_num60


    End Sub

    ''' <summary>
    ''' Binds ten rehabilitated-dwelling rows. Numbering runs down columns, not across rows: row i
    ''' takes surface 179+i, rooms 169+i, bathrooms 159+i and dwelling count 149+i, so row 4 gets
    ''' 183, 173, 163 and 153. These rows get no check box.
    ''' </summary>
    Private Sub cargar_car_rehab()

        caracteristicas_viviendas_rehab(0).tb_superficie = Textbox_num179
        caracteristicas_viviendas_rehab(0).tb_habitaciones = Textbox_num169
        caracteristicas_viviendas_rehab(0).tb_baños = Textbox_num159
        caracteristicas_viviendas_rehab(0).tb_num_viviendas = Textbox_num149

        caracteristicas_viviendas_rehab(1).tb_superficie = Textbox_num180
        caracteristicas_viviendas_rehab(1).tb_habitaciones = Textbox_num170
        caracteristicas_viviendas_rehab(1).tb_baños = Textbox_num160
        caracteristicas_viviendas_rehab(1).tb_num_viviendas = Textbox_num150

        caracteristicas_viviendas_rehab(2).tb_superficie = Textbox_num181
        caracteristicas_viviendas_rehab(2).tb_habitaciones = Textbox_num171
        caracteristicas_viviendas_rehab(2).tb_baños = Textbox_num161
        caracteristicas_viviendas_rehab(2).tb_num_viviendas = Textbox_num151


        caracteristicas_viviendas_rehab(3).tb_superficie = Textbox_num182
        caracteristicas_viviendas_rehab(3).tb_habitaciones = Textbox_num172
        caracteristicas_viviendas_rehab(3).tb_baños = Textbox_num162
        caracteristicas_viviendas_rehab(3).tb_num_viviendas = Textbox_num152

        caracteristicas_viviendas_rehab(4).tb_superficie = Textbox_num183
        caracteristicas_viviendas_rehab(4).tb_habitaciones = Textbox_num173
        caracteristicas_viviendas_rehab(4).tb_baños = Textbox_num163
        caracteristicas_viviendas_rehab(4).tb_num_viviendas = Textbox_num153


        caracteristicas_viviendas_rehab(5).tb_superficie = Textbox_num184
        caracteristicas_viviendas_rehab(5).tb_habitaciones = Textbox_num174
        caracteristicas_viviendas_rehab(5).tb_baños = Textbox_num164
        caracteristicas_viviendas_rehab(5).tb_num_viviendas = Textbox_num154


        caracteristicas_viviendas_rehab(6).tb_superficie = Textbox_num185
        caracteristicas_viviendas_rehab(6).tb_habitaciones = Textbox_num175
        caracteristicas_viviendas_rehab(6).tb_baños = Textbox_num165
        caracteristicas_viviendas_rehab(6).tb_num_viviendas = Textbox_num155


        caracteristicas_viviendas_rehab(7).tb_superficie = Textbox_num186
        caracteristicas_viviendas_rehab(7).tb_habitaciones = Textbox_num176
        caracteristicas_viviendas_rehab(7).tb_baños = Textbox_num166
        caracteristicas_viviendas_rehab(7).tb_num_viviendas = Textbox_num156


        caracteristicas_viviendas_rehab(8).tb_superficie = Textbox_num187
        caracteristicas_viviendas_rehab(8).tb_habitaciones = Textbox_num177
        caracteristicas_viviendas_rehab(8).tb_baños = Textbox_num167
        caracteristicas_viviendas_rehab(8).tb_num_viviendas = Textbox_num157


        caracteristicas_viviendas_rehab(9).tb_superficie = Textbox_num188
        caracteristicas_viviendas_rehab(9).tb_habitaciones = Textbox_num178
        caracteristicas_viviendas_rehab(9).tb_baños = Textbox_num168
        caracteristicas_viviendas_rehab(9).tb_num_viviendas = Textbox_num158
    End Sub

    ''' <summary>
    ''' Binds twenty new-build dwelling rows, also numbered by column. Row i takes surface 61+i,
    ''' rooms 81+i, bathrooms 101+i, dwelling count 121+i and check box Checks(36+i), so row 12 gets
    ''' 73, 93, 113, 133 and Checks48.
    ''' </summary>
    Private Sub cargar_car_nueva()

        caracteristicas_viviendas_nueva(0).tb_superficie = Textbox_num61
        caracteristicas_viviendas_nueva(0).tb_habitaciones = Textbox_num81
        caracteristicas_viviendas_nueva(0).tb_baños = Textbox_num101
        caracteristicas_viviendas_nueva(0).tb_num_viviendas = Textbox_num121
        caracteristicas_viviendas_nueva(0).check = Checks36
        caracteristicas_viviendas_nueva(1).tb_superficie = Textbox_num62
        caracteristicas_viviendas_nueva(1).tb_habitaciones = Textbox_num82
        caracteristicas_viviendas_nueva(1).tb_baños = Textbox_num102
        caracteristicas_viviendas_nueva(1).tb_num_viviendas = Textbox_num122
        caracteristicas_viviendas_nueva(1).check = Checks37
        caracteristicas_viviendas_nueva(2).tb_superficie = Textbox_num63
        caracteristicas_viviendas_nueva(2).tb_habitaciones = Textbox_num83
        caracteristicas_viviendas_nueva(2).tb_baños = Textbox_num103
        caracteristicas_viviendas_nueva(2).tb_num_viviendas = Textbox_num123
        caracteristicas_viviendas_nueva(2).check = Checks38
        caracteristicas_viviendas_nueva(3).tb_superficie = Textbox_num64
        caracteristicas_viviendas_nueva(3).tb_habitaciones = Textbox_num84
        caracteristicas_viviendas_nueva(3).tb_baños = Textbox_num104
        caracteristicas_viviendas_nueva(3).tb_num_viviendas = Textbox_num124
        caracteristicas_viviendas_nueva(3).check = Checks39
        caracteristicas_viviendas_nueva(4).tb_superficie = Textbox_num65
        caracteristicas_viviendas_nueva(4).tb_habitaciones = Textbox_num85
        caracteristicas_viviendas_nueva(4).tb_baños = Textbox_num105
        caracteristicas_viviendas_nueva(4).tb_num_viviendas = Textbox_num125
        caracteristicas_viviendas_nueva(4).check = Checks40
        caracteristicas_viviendas_nueva(5).tb_superficie = Textbox_num66
        caracteristicas_viviendas_nueva(5).tb_habitaciones = Textbox_num86
        caracteristicas_viviendas_nueva(5).tb_baños = Textbox_num106
        caracteristicas_viviendas_nueva(5).tb_num_viviendas = Textbox_num126
        caracteristicas_viviendas_nueva(5).check = Checks41
        caracteristicas_viviendas_nueva(6).tb_superficie = Textbox_num67
        caracteristicas_viviendas_nueva(6).tb_habitaciones = Textbox_num87
        caracteristicas_viviendas_nueva(6).tb_baños = Textbox_num107
        caracteristicas_viviendas_nueva(6).tb_num_viviendas = Textbox_num127
        caracteristicas_viviendas_nueva(6).check = Checks42
        caracteristicas_viviendas_nueva(7).tb_superficie = Textbox_num68
        caracteristicas_viviendas_nueva(7).tb_habitaciones = Textbox_num88
        caracteristicas_viviendas_nueva(7).tb_baños = Textbox_num108
        caracteristicas_viviendas_nueva(7).tb_num_viviendas = Textbox_num128
        caracteristicas_viviendas_nueva(7).check = Checks43
        caracteristicas_viviendas_nueva(8).tb_superficie = Textbox_num69
        caracteristicas_viviendas_nueva(8).tb_habitaciones = Textbox_num89
        caracteristicas_viviendas_nueva(8).tb_baños = Textbox_num109
        caracteristicas_viviendas_nueva(8).tb_num_viviendas = Textbox_num129
        caracteristicas_viviendas_nueva(8).check = Checks44
        caracteristicas_viviendas_nueva(9).tb_superficie = Textbox_num70
        caracteristicas_viviendas_nueva(9).tb_habitaciones = Textbox_num90
        caracteristicas_viviendas_nueva(9).tb_baños = Textbox_num110
        caracteristicas_viviendas_nueva(9).tb_num_viviendas = Textbox_num130
        caracteristicas_viviendas_nueva(9).check = Checks45
        caracteristicas_viviendas_nueva(10).tb_superficie = Textbox_num71
        caracteristicas_viviendas_nueva(10).tb_habitaciones = Textbox_num91
        caracteristicas_viviendas_nueva(10).tb_baños = Textbox_num111
        caracteristicas_viviendas_nueva(10).tb_num_viviendas = Textbox_num131
        caracteristicas_viviendas_nueva(10).check = Checks46
        caracteristicas_viviendas_nueva(11).tb_superficie = Textbox_num72
        caracteristicas_viviendas_nueva(11).tb_habitaciones = Textbox_num92
        caracteristicas_viviendas_nueva(11).tb_baños = Textbox_num112
        caracteristicas_viviendas_nueva(11).tb_num_viviendas = Textbox_num132
        caracteristicas_viviendas_nueva(11).check = Checks47
        caracteristicas_viviendas_nueva(12).tb_superficie = Textbox_num73
        caracteristicas_viviendas_nueva(12).tb_habitaciones = Textbox_num93
        caracteristicas_viviendas_nueva(12).tb_baños = Textbox_num113
        caracteristicas_viviendas_nueva(12).tb_num_viviendas = Textbox_num133
        caracteristicas_viviendas_nueva(12).check = Checks48
        caracteristicas_viviendas_nueva(13).tb_superficie = Textbox_num74
        caracteristicas_viviendas_nueva(13).tb_habitaciones = Textbox_num94
        caracteristicas_viviendas_nueva(13).tb_baños = Textbox_num114
        caracteristicas_viviendas_nueva(13).tb_num_viviendas = Textbox_num134
        caracteristicas_viviendas_nueva(13).check = Checks49
        caracteristicas_viviendas_nueva(14).tb_superficie = Textbox_num75
        caracteristicas_viviendas_nueva(14).tb_habitaciones = Textbox_num95
        caracteristicas_viviendas_nueva(14).tb_baños = Textbox_num115
        caracteristicas_viviendas_nueva(14).tb_num_viviendas = Textbox_num135
        caracteristicas_viviendas_nueva(14).check = Checks50
        caracteristicas_viviendas_nueva(15).tb_superficie = Textbox_num76
        caracteristicas_viviendas_nueva(15).tb_habitaciones = Textbox_num96
        caracteristicas_viviendas_nueva(15).tb_baños = Textbox_num116
        caracteristicas_viviendas_nueva(15).tb_num_viviendas = Textbox_num136
        caracteristicas_viviendas_nueva(15).check = Checks51
        caracteristicas_viviendas_nueva(16).tb_superficie = Textbox_num77
        caracteristicas_viviendas_nueva(16).tb_habitaciones = Textbox_num97
        caracteristicas_viviendas_nueva(16).tb_baños = Textbox_num117
        caracteristicas_viviendas_nueva(16).tb_num_viviendas = Textbox_num137
        caracteristicas_viviendas_nueva(16).check = Checks52
        caracteristicas_viviendas_nueva(17).tb_superficie = Textbox_num78
        caracteristicas_viviendas_nueva(17).tb_habitaciones = Textbox_num98
        caracteristicas_viviendas_nueva(17).tb_baños = Textbox_num118
        caracteristicas_viviendas_nueva(17).tb_num_viviendas = Textbox_num138
        caracteristicas_viviendas_nueva(17).check = Checks53
        caracteristicas_viviendas_nueva(18).tb_superficie = Textbox_num79
        caracteristicas_viviendas_nueva(18).tb_habitaciones = Textbox_num99
        caracteristicas_viviendas_nueva(18).tb_baños = Textbox_num119
        caracteristicas_viviendas_nueva(18).tb_num_viviendas = Textbox_num139
        caracteristicas_viviendas_nueva(18).check = Checks54
        caracteristicas_viviendas_nueva(19).tb_superficie = Textbox_num80
        caracteristicas_viviendas_nueva(19).tb_habitaciones = Textbox_num100
        caracteristicas_viviendas_nueva(19).tb_baños = Textbox_num120
        caracteristicas_viviendas_nueva(19).tb_num_viviendas = Textbox_num140
        caracteristicas_viviendas_nueva(19).check = Checks55


    End Sub


    ''' <summary>
    ''' Restores the saved answers from the first cuestionario_estadistica row into the form. With
    ''' no row, every control keeps its current state. The result stays in the shared
    ''' oData_set_proy, whose table is read by the name tabla.
    ''' </summary>
    Private Sub cargar_datos_generales()
        oAcceso_datos.conexion = oConexionP


        oData_set_proy = oAcceso_datos.ejecuta_consulta(("SELECT * FROM cuestionario_estadistica"), error_txt)
        If oData_set_proy.Tables("tabla").Rows.Count > 0 Then

            ' A stored null date falls back to today's date.
            If oData_set_proy.Tables("tabla").Rows(0).Item("fecha") Is System.DBNull.Value Then
                DateTimePicker1.Value = Today.Date.ToShortDateString
            Else
                DateTimePicker1.Value = oData_set_proy.Tables("tabla").Rows(0).Item("fecha")
            End If


            ' Each flag column sets one radio button. Land class goes to radio_20 to radio_22,
            ' official protection yes/no to radio_24/radio_23, and the protection kind to
            ' radio_25/radio_26.
            radio_20.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("urbano")
            radio_21.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("urbanizable")
            radio_22.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("no_urbanizable")
            radio_24.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("PO")
            radio_23.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("no_PO")
            radio_25.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("VPO")
            radio_26.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("otra_VPO")

            ' tb60 holds a single dwelling count. montar_xml writes it under either the VPO tag or
            ' the other-protection tag.
            tb60.Text = FixNull(oData_set_proy.Tables("tabla").Rows(0).Item("num_VPO"))


            ' The start and duration times are shown as stored. montar_xml writes them back as
            ' tiempo_comienzo_obra and duracion_obra.
            tb61.Text = CType(oData_set_proy.Tables("tabla").Rows(0).Item("tiempo_comienzo_obra"), String)
            tb62.Text = CType(oData_set_proy.Tables("tabla").Rows(0).Item("tiempo_duracion_obra"), String)

            TextBox195.Text = CType(oData_set_proy.Tables("tabla").Rows(0).Item("telef_tecnico"), String)
            TextBox196.Text = FixNull(oData_set_proy.Tables("tabla").Rows(0).Item("telef_promotor"))


            ' These two check boxes come back out of montar_xml as obras_edif and obras_locais.
            CheckBox1.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("obras_edificios")
            CheckBox2.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("obras_locales")


            ' The work type has to be set before the test below, because it decides which radio
            ' pair receives the demolition flags.
            radio_27.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("nueva_planta")
            radio_28.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("rehabilitacion")
            radio_29.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("demolicion_exclusivamente")


            ' The same columns con_demolicion and sin_demolicion serve both work types. New build
            ' puts them in radio_30/radio_31, and rehabilitation puts them in radio_32/radio_33.
            ' For demolition only (radio_29), neither pair is touched.
            If radio_27.Checked Then

                radio_30.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("con_demolicion")
                radio_31.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("sin_demolicion")


            Else

                If radio_28.Checked Then
                    radio_32.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("con_demolicion")
                    radio_33.Checked = oData_set_proy.Tables("tabla").Rows(0).Item("sin_demolicion")
                End If
            End If

        End If
        ' As in cargar_presupuesto, an error while closing is ignored once the values are in the
        ' form.
        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Serializes the form to fichero plus .xml inside ruta_proyecto and directorio, building the
    ''' whole document as one string and writing it at the end. Element order follows the code:
    ''' clients, date, project location and description, protection, values by building layout and
    ''' use, budget, land class, times, phones, and then the work-type blocks.
    ''' </summary>
    Sub montar_xml()

        Dim xml As String


        Dim archivo As StreamWriter

        ' False overwrites any existing file, and Encoding.UTF8 matches the UTF-8 declaration
        ' below. Any separator between ruta_proyecto and directorio has to come from those values
        ' themselves.
        archivo = New StreamWriter(ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & ".xml", False, Encoding.UTF8)

        xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The xml-stylesheet instruction names the XSLT by a relative path, so a viewer resolves
        ' it beside the written XML.
        xml = xml + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>"
        ' The root element opens here but is closed only after the final conversion.
        xml = xml + "<informe>"


        ' When Elementos is Nothing, no client elements are written. Each client adds its own five
        ' sibling elements with no wrapper, so two clients give two nombre_cliente elements, two
        ' domicilio_cliente elements and so on.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then

            For i As Integer = 0 To Control_lista_axentes_cliente.Elementos.Length - 1
                ' Given name and surnames are joined with one space and escaped together. Every
                ' field passes through pasar_texto_a_texto_xml before it is placed between tags.
                xml = xml + "<nombre_cliente>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre + " " + Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + "</nombre_cliente>"
                xml = xml + "<domicilio_cliente>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.direccion) + "</domicilio_cliente>"
                xml = xml + "<municipio_cliente>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.municipio) + "</municipio_cliente>"
                xml = xml + "<codigo_postal_cliente>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.cp) + "</codigo_postal_cliente>"
                xml = xml + "<provincia_cliente>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.provincia) + "</provincia_cliente>"


            Next

        End If


        ' Month runs 1 to 12, so meses must hold twelve names with January at index 0. The Spanish
        ' document takes the Spanish months and " de " the part's other writings use ("5 de Marzo de
        ' 2024"); the Galician one keeps meses and " do " ("5 de Marzo do 2024").
        Dim meses_idioma As String() = If(idiomaToInt() = 0, New String() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}, meses)
        xml = xml + "<fecha>" + DateTimePicker1.Value.Day.ToString + " de " + meses_idioma(DateTimePicker1.Value.Month - 1) + If(idiomaToInt() = 0, " de ", " do ") + DateTimePicker1.Value.Year.ToString + "</fecha>"

        ' The work's address and description are the project's own (Datos_Proyecto's first row).
        oAcceso_datos.conexion = oConexionP
        ' Rows(0) is read without a count check, so Datos_Proyecto is expected to hold a row.
        Dim proxecto As DataRow = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt).Tables(0).Rows(0)
        ' The connection closes as soon as the row is fetched. The DataRow stays readable because
        ' it belongs to the returned DataSet, not to the connection.
        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception
        End Try
        ' FixNull is applied to each column, and the joined string is escaped once. With direccion
        ' "Rúa A", numero_direccion "3", municipio "B" and provincia "C", the element holds "Rúa A
        ' 3, B, C".
        xml = xml + "<ubicacion_proyecto>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(FixNull(proxecto("direccion")) + " " + FixNull(proxecto("numero_direccion")) + ", " + FixNull(proxecto("municipio")) + ", " + FixNull(proxecto("provincia"))) + "</ubicacion_proyecto>"
        xml = xml + "<descripcion_obra>" + Global.funciones.clase_xml.pasar_texto_a_texto_xml(FixNull(proxecto("descripcion"))) + "</descripcion_obra>"


        ' Both protection answers are always emitted; xml_checked turns each control into a
        ' fragment under the given tag.
        xml = xml + xml_checked(radio_23, "protecc_oficial_non")
        xml = xml + xml_checked(radio_24, "protecc_oficial_si")

        ' Protection kind and dwelling count follow only a yes answer.
        If radio_24.Checked Then

            xml = xml + xml_checked(radio_25, "vpo_protecc")
            xml = xml + xml_checked(radio_26, "otros_protecc")

            ' The protection kind decides the tag for tb60's single count: numero_viviendas_vpo
            ' for VPO (radio_25), numero_viviendas_otros for the other kind (radio_26).
            If radio_25.Checked Then
                xml = xml + xml_textbox(tb60, "numero_viviendas_vpo")
            End If

            If radio_26.Checked Then
                xml = xml + xml_textbox(tb60, "numero_viviendas_otros")
            End If


        End If
        ' From here to the budget and phones, fragments are appended unconditionally, so these
        ' tags appear in every report.
        xml = xml + xml_checked(CheckBox1, "obras_edif")
        xml = xml + xml_checked(CheckBox2, "obras_locais")
        ' TextBox2 to TextBox5 carry the values by building layout; TextBox6 to TextBox18 carry
        ' the values by use.
        xml = xml + xml_textbox(TextBox2, "aislados")
        xml = xml + xml_textbox(TextBox3, "adosados")
        xml = xml + xml_textbox(TextBox4, "pareados")
        xml = xml + xml_textbox(TextBox5, "varias_viviendas")

        xml = xml + xml_textbox(TextBox6, "permanente")
        xml = xml + xml_textbox(TextBox7, "eventual")
        xml = xml + xml_textbox(TextBox8, "agrarias")
        xml = xml + xml_textbox(TextBox9, "industrias")
        xml = xml + xml_textbox(TextBox10, "transportes")
        xml = xml + xml_textbox(TextBox11, "almacen")
        xml = xml + xml_textbox(TextBox12, "oficinas")
        xml = xml + xml_textbox(TextBox13, "comerciais")
        xml = xml + xml_textbox(TextBox14, "sanitarios")
        xml = xml + xml_textbox(TextBox15, "culturais")
        xml = xml + xml_textbox(TextBox16, "educativos")
        xml = xml + xml_textbox(TextBox17, "igrexas")
        xml = xml + xml_textbox(TextBox18, "outros")

        ' pem is taken from the label that cargar_presupuesto fills, not from a text box.
        xml = xml + xml_textbox(lb_presupuesto, "pem")
        xml = xml + xml_checked(radio_20, "urbano")
        xml = xml + xml_checked(radio_21, "urbanizable")
        xml = xml + xml_checked(radio_22, "no_urbanizable")

        ' The duration tag is duracion_obra, while its database column is tiempo_duracion_obra.
        xml = xml + xml_textbox(tb61, "tiempo_comienzo_obra")
        xml = xml + xml_textbox(tb62, "duracion_obra")

        xml = xml + xml_textbox(TextBox196, "telef_promotor")
        xml = xml + xml_textbox(TextBox195, "telef_tecnico")


        ' Work-type blocks come last. Demolition only writes just the demolition block.
        If radio_29.Checked Then
            xml = xml + xml_demolicion()

        End If

        ' Rehabilitation with demolition (radio_32) writes the rehabilitation block before the
        ' demolition block. And evaluates both sides, which is harmless here because both sides
        ' are plain Checked reads.
        If radio_28.Checked And radio_32.Checked = True Then

            xml = xml + xml_rehabilitacion_dem()
            xml = xml + xml_demolicion()
        End If


        ' Rehabilitation without demolition (radio_33) writes only the rehabilitation block.
        If radio_28.Checked And radio_33.Checked = True Then
            xml = xml + xml_rehabilitacion_dem()
        End If


        ' New build with total demolition (radio_30) emits the new-build block, then the demolition one.
        If radio_27.Checked And radio_30.Checked = True Then
            xml = xml + xml_nueva_dem()
            xml = xml + xml_demolicion()
        End If


        ' New build without demolition (radio_31) writes only the new-build block. If no work-type
        ' radio is checked, none of the five cases match and the report has no work block.
        If radio_27.Checked And radio_31.Checked = True Then
            xml = xml + xml_nueva_dem()
        End If

        ' The conversion runs over the entire accumulated text, declaration and tags included,
        ' after the per-field escaping. The closing tag is written afterwards, so it does not pass
        ' through this conversion.
        xml = pasar_texto_a_texto_xml_rtf_acentos(xml)
        ' WriteLine adds a line break after the body, so the closing tag sits on its own line.
        archivo.WriteLine(xml)
        archivo.WriteLine("</informe>")

        ' Close flushes the buffered text to the file; until then the file may be empty or only
        ' partly written.
        archivo.Close()

    End Sub


End Class
