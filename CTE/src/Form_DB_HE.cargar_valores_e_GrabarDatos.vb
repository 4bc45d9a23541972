' Loads and saves the state of this form against an OleDb database. Each loader points acceso_bd
' at oconn_P, runs a select and copies row values into controls, but only when error_txt comes
' back empty. asignar_controles fills fixed index tables of radios and checks, and
' cargar_valores_radio uses them to restore stored state by id and name. Saving goes through
' GrabarDatos, which is called from the Sub_ worker routines; these also produce the RTF, record a
' state number and then close F. error_txt is shared by every query and update, so it must be
' tested right after the call that set it.
Imports Idiomas.IdiomasUtilidades
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Pantalla general"
    ''' <summary>
    ''' Reads only the first row of DB_HE1_porcentaxe_ocos into twelve combos, six alta and six
    ''' baixa. grabar_porcentaxe_ocos always leaves exactly one row, so that row is the saved one.
    ''' If the query fails or the table is empty, the combos keep their current text.
    ''' </summary>
    Private Sub cargar_porcentaxe_ocos()
        Dim ds_ocos As DataSet
        Dim strsql As String = ""
        acceso_bd.conexion = oconn_P
        strsql = "select * from DB_HE1_porcentaxe_ocos"
        ds_ocos = acceso_bd.ejecuta_consulta(strsql, error_txt)
        If error_txt = "" Then
            If ds_ocos.Tables(0).Rows.Count > 0 Then
                Dim dr As DataRow
                dr = ds_ocos.Tables(0).Rows(0)

                ' Each column value passes through FixNull before it is assigned to Text, so a
                ' null cell still yields a value the combo can take.
                Me.ccf_PorcentaxeOcos_alta_N.Text = funciones.funciones.FixNull(dr("N_alta"))
                Me.ccf_PorcentaxeOcos_alta_E.Text = funciones.funciones.FixNull(dr("E_alta"))
                Me.ccf_PorcentaxeOcos_alta_O.Text = funciones.funciones.FixNull(dr("O_alta"))
                Me.ccf_PorcentaxeOcos_alta_S.Text = funciones.funciones.FixNull(dr("S_alta"))
                Me.ccf_PorcentaxeOcos_alta_SE.Text = funciones.funciones.FixNull(dr("SE_alta"))
                Me.ccf_PorcentaxeOcos_alta_SO.Text = funciones.funciones.FixNull(dr("SO_alta"))

                Me.ccf_PorcentaxeOcos_baixa_N.Text = funciones.funciones.FixNull(dr("N_baja"))
                Me.ccf_PorcentaxeOcos_baixa_E.Text = funciones.funciones.FixNull(dr("E_baja"))
                Me.ccf_PorcentaxeOcos_baixa_O.Text = funciones.funciones.FixNull(dr("O_baja"))
                Me.ccf_PorcentaxeOcos_baixa_S.Text = funciones.funciones.FixNull(dr("S_baja"))
                Me.ccf_PorcentaxeOcos_baixa_SE.Text = funciones.funciones.FixNull(dr("SE_baja"))
                Me.ccf_PorcentaxeOcos_baixa_SO.Text = funciones.funciones.FixNull(dr("SO_baja"))
                dr = Nothing
            End If
        End If

    End Sub
#End Region
#Region "Variables"
    ''' <summary>
    ''' GrabarDatos sets this to False only as its last step, after every save call has returned
    ''' without throwing.
    ''' </summary>
    Friend bool_cambio As Boolean
    ''' <summary>
    ''' Holds 28 slots, indexed 0 to 27. The index is the id stored in DB_HE_Controles rows of type
    ''' "R", so asignar_controles must fill it before cargar_valores_radio reads .radio.
    ''' </summary>
    Private Controles_radio(27) As ControlRadioFlat
    ''' <summary>
    ''' Holds 20 slots, indexed 0 to 19. These are the ids for rows of type "C".
    ''' </summary>
    Private Controles_check(19) As System.Windows.Forms.CheckBox
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Public oconn_P As OleDb.OleDbConnection
    Public Arquivo As String
    Public Directorio As String
    ''' <summary>
    ''' A bound of (-1) makes these arrays empty, with Length 0. While they stay that size, the
    ''' bounds test in cargar_valores_radio rejects every R4, T, RT, CB, TN and C4 row.
    ''' </summary>
    Private array_radios_paneis(-1) As controles.control_radio_flat
    Private array_checks_paneis(-1) As System.Windows.Forms.CheckBox
    Private array_textbox_paneis(-1) As System.Windows.Forms.TextBox
    Private array_textbox_num_paneis(-1) As controles.Textbox_num
    Private array_RichTb_paneis(-1) As System.Windows.Forms.RichTextBox
    Private array_combos_paneis(-1) As controles.control_combo_flat

    Friend WithEvents ck_ficha2_baixa1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ficha2_baixa2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ficha2_baixa6 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ficha2_baixa3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ficha2_baixa4 As System.Windows.Forms.CheckBox
    Friend WithEvents ccf_PorcentaxeOcos_baixa_SO As controles.control_combo_flat

#End Region
#Region "Pantallas"
#Region "Funcions de inicialización, carga, e retirar de cambios"
    ''' <summary>
    ''' The index given to each control is the id saved with it in the database. Reordering these
    ''' lines would make saved rows restore into different controls. Each question keeps its no and
    ''' si options at adjacent indices.
    ''' </summary>
    Private Sub asignar_controles()
        Controles_radio(0).radio = Me.radio_apartado5_no
        Controles_radio(1).radio = Me.radio_apartado5_si
        Controles_radio(2).radio = Me.radio_apendice_terminologia_HE1_no
        Controles_radio(3).radio = Me.radio_apendice_terminologia_HE1_si
        Controles_radio(4).radio = Me.radio_apendice_terminologia_HE3_no
        Controles_radio(5).radio = Me.radio_apendice_terminologia_HE3_si
        Controles_radio(6).radio = Me.radio_aplicacion_limitacion_demanda_energetica_no
        Controles_radio(7).radio = Me.radio_aplicacion_limitacion_demanda_energetica_si
        Controles_radio(8).radio = Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no
        Controles_radio(9).radio = Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si
        Controles_radio(10).radio = Me.radio_caracteristicas_productos_construccion_no
        Controles_radio(11).radio = Me.radio_caracteristicas_productos_construccion_si
        Controles_radio(12).radio = Me.radio_comprobacion_general
        Controles_radio(13).radio = Me.radio_comprobacion_simplificada
        Controles_radio(14).radio = Me.radio_comprobacion_simplificada_no
        Controles_radio(15).radio = Me.radio_comprobacion_simplificada_si
        Controles_radio(16).radio = Me.radio_condensaciones_intersticiales_no
        Controles_radio(17).radio = Me.radio_condensaciones_intersticiales_si
        Controles_radio(18).radio = Me.radio_condensaciones_superficiales_no
        Controles_radio(19).radio = Me.radio_condensaciones_superficiales_si
        Controles_radio(20).radio = Me.radio_permeabilidad_aire_no
        Controles_radio(21).radio = Me.radio_permeabilidad_aire_si
        Controles_radio(22).radio = Me.radio_productos_construccion_no
        Controles_radio(23).radio = Me.radio_productos_construccion_si
        Controles_radio(24).radio = Me.radio_zona_climatica_registros_climaticos
        Controles_radio(25).radio = Me.radio_zona_climatica_valores_tabulados
        Controles_radio(26).radio = Me.radio_ZonaNoRepresentacion
        Controles_radio(27).radio = Me.radio_ZonaRepresentacion

        ' Some numbers are skipped in the check names: the ficha2 alta and baixa sets use 1 to 4
        ' and then 6. The array indices themselves run without gaps from 0 to 19.
        Controles_check(0) = Me.ck_espacio_habitable_alta_carga
        Controles_check(1) = Me.ck_espacio_habitable_baja_carga
        Controles_check(2) = Me.ck_espacio_no_habitable
        Controles_check(3) = Me.ck_espacio_higrometria3
        Controles_check(4) = Me.ck_espacio_higrometria4
        Controles_check(5) = Me.ck_espacio_higrometria5
        Controles_check(6) = Me.ck_ficha2_alta1
        Controles_check(7) = Me.ck_ficha2_alta2
        Controles_check(8) = Me.ck_ficha2_alta3
        Controles_check(9) = Me.ck_ficha2_alta4
        Controles_check(10) = Me.ck_ficha2_alta6
        Controles_check(11) = Me.ck_ficha2_baixa1
        Controles_check(12) = Me.ck_ficha2_baixa2
        Controles_check(13) = Me.ck_ficha2_baixa3
        Controles_check(14) = Me.ck_ficha2_baixa4
        Controles_check(15) = Me.ck_ficha2_baixa6
        Controles_check(16) = Me.ck_SistemaControl_luz_1
        Controles_check(17) = Me.ck_SistemaControl_luz_2
        Controles_check(18) = Me.ck_SistemaControl_luz_3
        Controles_check(19) = Me.ck_SistemaControl_luz_4

    End Sub
    ''' <summary>
    ''' cargar_valores_radio must run before cargar_valores_xerais, because cargar_valores_xerais
    ''' reads the checked state of radio_zona_climatica_registros_climaticos to decide whether to fill
    ''' the climate-record combo.
    ''' </summary>
    Private Sub cargar_valores()
        cargar_valores_radio()
        cargar_valores_xerais()
        carga_estructura_ficha1()
        cargar_estructura_locales()
        cargar_mantenimiento_iluminacion()
        carga_tb_ficha2()
        cargar_condensaciones()
    End Sub
    ''' <summary>
    ''' For each row of DB_HE_Controles, Tipo picks one of seven control arrays. A row is applied
    ''' only when its id is within that array's bounds and its Nome equals the control's Name, so a
    ''' row whose name no longer matches is ignored. R, R4, C4 and C rows only ever set Checked to
    ''' True; controls with no row keep their current state. T, RT, CB and TN rows copy Descripcion
    ''' into Text.
    ''' </summary>
    Private Sub cargar_valores_radio()
        Dim ds As DataSet
        acceso_bd.conexion = oconn_P
        ds = acceso_bd.ejecuta_consulta("Select * from DB_HE_Controles ", error_txt) 'nombre, descripcion, tipo, id, valor
        If error_txt = "" Then
            Dim i As Integer
            With ds.Tables(0)
                For i = 0 To .Rows.Count - 1
                    Dim t As Object = .Rows(i)("Tipo")
                    If t = "R" Then
                        ' Plain And evaluates both comparisons, which is harmless here because the
                        ' array is indexed only inside the nested If. Example: id 27 passes
                        ' against Length 28, and id 28 is skipped.
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < Controles_radio.Length Then
                            If Controles_radio(.Rows(i)("id")).radio.Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                Controles_radio(.Rows(i)("id")).radio.Checked = True
                            End If
                        End If
                    ElseIf t = "R4" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < array_radios_paneis.Length Then
                            If array_radios_paneis(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                array_radios_paneis(.Rows(i)("id")).Checked = True
                            End If
                        End If
                    ElseIf t = "T" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < array_textbox_paneis.Length Then
                            If array_textbox_paneis(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                array_textbox_paneis(.Rows(i)("id")).Text = funciones.funciones.FixNull(.Rows(i).Item("Descripcion"))
                            End If
                        End If
                    ElseIf t = "RT" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < array_RichTb_paneis.Length Then
                            If array_RichTb_paneis(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                array_RichTb_paneis(.Rows(i)("id")).Text = funciones.funciones.FixNull(.Rows(i).Item("Descripcion"))
                            End If
                        End If
                    ElseIf t = "CB" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < array_combos_paneis.Length Then
                            If array_combos_paneis(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                array_combos_paneis(.Rows(i)("id")).Text = funciones.funciones.FixNull(.Rows(i).Item("Descripcion"))
                            End If
                        End If
                    ElseIf t = "TN" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < array_textbox_num_paneis.Length Then
                            If array_textbox_num_paneis(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                array_textbox_num_paneis(.Rows(i)("id")).Text = funciones.funciones.FixNull(.Rows(i).Item("Descripcion"))
                            End If
                        End If

                    ElseIf t = "C4" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < array_checks_paneis.Length Then
                            If array_checks_paneis(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                array_checks_paneis(.Rows(i)("id")).Checked = True
                            End If
                        End If
                    ElseIf t = "C" Then
                        If .Rows(i)("id") >= 0 And .Rows(i)("id") < Controles_check.Length Then
                            If Controles_check(.Rows(i)("id")).Name = ds.Tables(0).Rows(i).Item("Nome") Then
                                Controles_check(.Rows(i)("id")).Checked = True
                            End If
                        End If

                    End If
                Next
            End With

        End If

    End Sub
    ''' <summary>
    ''' This is shared state. Loaders hand it to ejecuta_consulta and then test it for empty. Savers
    ''' receive it from ejecuta_multiples_actualizaciones and throw when it is not empty.
    ''' </summary>
    Public error_txt As String
    ''' <summary>
    ''' Reads the first row of DB_HE_Values. The altura_localidade column passes through
    ''' obten_entero into tb_altura_localidad. The registros_climaticos text reaches its combo only
    ''' when the matching radio is checked.
    ''' </summary>
    Private Sub cargar_valores_xerais()
        Dim strsql As String = ""
        Dim ds As DataSet
        Dim localidade As String = ""
        Dim registros_climaticos As String = ""
        Dim valores_tabulados As String = ""
        acceso_bd.conexion = oconn_P
        strsql = "select * from DB_HE_Valores"
        ds = acceso_bd.ejecuta_consulta(strsql, error_txt)
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                localidade = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("zona_climatica"))
                valores_tabulados = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("valores_tabulados"))
                registros_climaticos = funciones.funciones.FixNull(ds.Tables(0).Rows(0)("registros_climaticos"))
                Me.tb_altura_localidad.Text = funciones.funciones.obten_entero(ds.Tables(0).Rows(0)("altura_localidade"))
            End If
        End If

        ' This test runs even when the query failed or returned no rows. In that case
        ' registros_climaticos is still empty, so the combo is set to an empty string whenever the
        ' radio is checked.
        If radio_zona_climatica_registros_climaticos.Checked Then
            ccf_zona_climatica_registros_climaticos.Text = registros_climaticos
        End If

    End Sub
#End Region
#Region "Pantallas de grabado"
    ''' <summary>
    ''' The Save button hands off to Grabando_datos.
    ''' </summary>
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        Grabando_datos()
    End Sub
    ''' <summary>
    ''' F is shared by the three Sub_ routines. Each one closes F if it is set, after its Try block
    ''' has finished. Because every Catch shows the message and swallows the exception, F is closed
    ''' whether the work succeeded or failed.
    ''' </summary>
    Dim F As controles.Form_Mensaxe_Estado
    ''' <summary>
    ''' Regenerates the RTF from Arquivo and Directorio only. Nothing is written to the database and
    ''' no state is recorded.
    ''' </summary>
    Private Sub Sub_Xerando_datos()
        Try
            xerar_rtf(Arquivo, Directorio)
        Catch ex As Exception
            mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, True)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
    ''' <summary>
    ''' Order matters: GrabarDatos, then xerar_rtf, then grabar_estado(1). A throw from any step
    ''' skips the steps after it. State 1 is therefore recorded only when both saving and RTF
    ''' generation succeed.
    ''' </summary>
    Private Sub Sub_Grabando_datos()
        Try
            GrabarDatos()
            xerar_rtf(Arquivo, Directorio)
            grabar_estado(1)
        Catch ex As Exception
            mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, True)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
    ''' <summary>
    ''' Follows the same sequence as Sub_Grabando_datos, but records state 2 instead of 1. It too
    ''' runs only if the save and the RTF both succeed.
    ''' </summary>
    Private Sub Sub_Rematando_datos()
        Try
            GrabarDatos()
            xerar_rtf(Arquivo, Directorio)
            grabar_estado(2)
        Catch ex As Exception
            mostrar_mensaxe(ex.Message, MsgBoxStyle.Exclamation, True)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub
    ''' <summary>
    ''' Replaces the whole table with a single row. The delete and the insert go together to
    ''' ejecuta_multiples_actualizaciones. Every text has its single quotes doubled so that it fits
    ''' inside a quoted SQL literal; for example, 1'5 is written as '1''5'.
    ''' </summary>
    Private Sub grabar_porcentaxe_ocos()

        Dim sqlstr(1) As String
        acceso_bd.conexion = oconn_P
        sqlstr(0) = "delete from DB_HE1_porcentaxe_ocos"
        Dim n_alta As String = Replace(Me.ccf_PorcentaxeOcos_alta_N.Text, "'", "''")
        Dim s_alta As String = Replace(Me.ccf_PorcentaxeOcos_alta_S.Text, "'", "''")
        Dim e_alta As String = Replace(Me.ccf_PorcentaxeOcos_alta_E.Text, "'", "''")
        Dim o_alta As String = Replace(Me.ccf_PorcentaxeOcos_alta_O.Text, "'", "''")
        Dim se_alta As String = Replace(Me.ccf_PorcentaxeOcos_alta_SE.Text, "'", "''")
        Dim so_alta As String = Replace(Me.ccf_PorcentaxeOcos_alta_SO.Text, "'", "''")

        Dim n_baja As String = Replace(Me.ccf_PorcentaxeOcos_baixa_N.Text, "'", "''")
        Dim s_baja As String = Replace(Me.ccf_PorcentaxeOcos_baixa_S.Text, "'", "''")
        Dim e_baja As String = Replace(Me.ccf_PorcentaxeOcos_baixa_E.Text, "'", "''")

        Dim o_baja As String = Replace(Me.ccf_PorcentaxeOcos_baixa_O.Text, "'", "''")
        Dim se_baja As String = Replace(Me.ccf_PorcentaxeOcos_baixa_SE.Text, "'", "''")
        Dim so_baja As String = Replace(Me.ccf_PorcentaxeOcos_baixa_SO.Text, "'", "''")
        ' The columns are listed as N, S, E, O, SE, SO, which is not the order
        ' cargar_porcentaxe_ocos reads them in. Values are matched to this list by position, so
        ' the values clause must follow the same order.
        sqlstr(1) = "insert into DB_HE1_porcentaxe_ocos (N_alta,S_alta,E_alta,O_alta,SE_alta,SO_alta,N_baja,S_baja,E_baja,O_baja,SE_baja,SO_baja) "
        sqlstr(1) = sqlstr(1) + " values ('" + n_alta + "','" + s_alta + "','" + e_alta + "','" + o_alta + "','" + se_alta + "','" + so_alta + "','"
        sqlstr(1) = sqlstr(1) + n_baja + "','" + s_baja + "','" + e_baja + "','" + o_baja + "','" + se_baja + "','" + so_baja + "')"
        ' A non-empty result is raised as an exception. It leaves GrabarDatos and is caught by the
        ' calling Sub_ routine, which skips every save step after this one.
        error_txt = acceso_bd.ejecuta_multiples_actualizaciones(sqlstr)
        If error_txt <> "" Then
            Throw New Exception(error_txt)
        End If
    End Sub
    ''' <summary>
    ''' The save steps run in a fixed sequence, and each can stop the rest by throwing. Room
    ''' structure and lighting maintenance are saved only when the lighting-efficiency "si" radio is
    ''' checked. Otherwise their tables are left as they were.
    ''' </summary>
    Private Sub GrabarDatos()
        grabar_valores_xerais()
        grabar_radio()
        grabar_porcentaxe_ocos()
        grabar_estructuras_ficha1()
        grabar_condensaciones()
        graba_tb_ficha2()
        If radio_aplicacion_limitacion_eficiencia_iluminacion_si.Checked Then
            grabar_estructura_locales()
            grabar_mantenimiento_iluminacion()
        End If
        grabar_textcontrol_HE3()
        grabar_peches_cto_terreo()
        grabar_peches_suelo()
        grabar_peches_huecos()

        grabar_peches_muros_nohab()
        grabar_criterios()
        ' Because this line comes last, a failure in any earlier step leaves bool_cambio
        ' unchanged.
        bool_cambio = False

    End Sub

#End Region
#End Region
End Class
