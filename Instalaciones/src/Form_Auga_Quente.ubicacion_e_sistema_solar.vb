' Binds the hot-water form's designer controls into the shared arrays radio_estaticos,
' ccf_estaticos, tex_box_estaticos and paneles_estaticos. Each entry pairs a control with a column
' name and a table prefix. The file also creates the value tables on the oConn_P connection, and
' shows or hides "other" text boxes as their radio buttons change. The solar-system radio buttons
' reveal the solar generator panel and fill the ccb_modelo_8_ACS combo from the catalogue on
' tipos_vaillant.oConexion_Vaillant through cargaModelosCombo. The arrays must be sized before
' cargar_controles_estaticos and cargar_paneles_estaticos write into them.
Imports tipos_vaillant

Partial Public Class Form_Auga_Quente
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Binds each designer control into the static arrays with a column name ("nombre") and a table
    ''' prefix ("tabla"). Indices 0 to 42 for radio, 0 to 7 for ccf and 0 to 7 for textboxes are
    ''' written here, so each collection must already hold that many slots.
    ''' </summary>
    Private Sub cargar_controles_estaticos()

        ' Assigning radio.Name replaces the designer name, so after this method several controls
        ' share one Name (here three share "combustible"). Any lookup by designer name, such as
        ' Controls.Find("radio_combustible_butano1", ...), will no longer find them.
        radio_estaticos(0).radio = radio_combustible_butano1
        radio_estaticos(0).radio.Name = "combustible"
        radio_estaticos(0).nombre = "combustible"
        radio_estaticos(0).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(1).radio = radio_combustible_propano1
        radio_estaticos(1).radio.Name = "combustible"
        radio_estaticos(1).nombre = "combustible"
        radio_estaticos(1).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(2).radio = radio_combustible_gasnatural1
        radio_estaticos(2).radio.Name = "combustible"
        radio_estaticos(2).nombre = "combustible"
        radio_estaticos(2).tabla = "Ins_Agu_Cal_Vaillant_1_"

        ' Each location group is a "local" and an "otros" pair; the "otros" button at index 4 is
        ' the one whose handler shows tb_otros_ubicacion_1.
        radio_estaticos(3).radio = radio_ubicacion_local_1
        radio_estaticos(3).radio.Name = "ubicacion"
        radio_estaticos(3).nombre = "ubicacion"
        radio_estaticos(3).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(4).radio = radio_ubicacion_otros_1
        radio_estaticos(4).radio.Name = "ubicacion"
        radio_estaticos(4).nombre = "ubicacion"
        radio_estaticos(4).tabla = "Ins_Agu_Cal_Vaillant_1_"

        ' Prefix "Ins_Agu_Cal_Vaillant_2_" holds only this copper/steel pair, with no fuel or
        ' location entries.
        radio_estaticos(5).radio = radio_acumulador_indirecto_cobre
        radio_estaticos(5).radio.Name = "acumulador_indirecto"
        radio_estaticos(5).nombre = "acumulador_indirecto"
        radio_estaticos(5).tabla = "Ins_Agu_Cal_Vaillant_2_"

        radio_estaticos(6).radio = radio_acumulador_indirecto_acero
        radio_estaticos(6).radio.Name = "acumulador_indirecto"
        radio_estaticos(6).nombre = "acumulador_indirecto"
        radio_estaticos(6).tabla = "Ins_Agu_Cal_Vaillant_2_"

        radio_estaticos(7).radio = radio_ubicacion_local_3
        radio_estaticos(7).radio.Name = "ubicacion"
        radio_estaticos(7).nombre = "ubicacion"
        radio_estaticos(7).tabla = "Ins_Agu_Cal_Vaillant_3_"

        radio_estaticos(8).radio = radio_ubicacion_otros_3
        radio_estaticos(8).radio.Name = "ubicacion"
        radio_estaticos(8).nombre = "ubicacion"
        radio_estaticos(8).tabla = "Ins_Agu_Cal_Vaillant_3_"

        ' Prefix "_4_" has two fuel options (GLP and natural gas), while prefixes "_1_", "_6_" and
        ' "_7_" have three (butane, propane and natural gas).
        radio_estaticos(9).radio = radio_combustible_GLP_4
        radio_estaticos(9).radio.Name = "combustible"
        radio_estaticos(9).nombre = "combustible"
        radio_estaticos(9).tabla = "Ins_Agu_Cal_Vaillant_4_"

        radio_estaticos(10).radio = radio_combustible_gasnatural_4
        radio_estaticos(10).radio.Name = "combustible"
        radio_estaticos(10).nombre = "combustible"
        radio_estaticos(10).tabla = "Ins_Agu_Cal_Vaillant_4_"

        radio_estaticos(11).radio = radio_ubicacion_local_4
        radio_estaticos(11).radio.Name = "ubicacion"
        radio_estaticos(11).nombre = "ubicacion"
        radio_estaticos(11).tabla = "Ins_Agu_Cal_Vaillant_4_"

        radio_estaticos(12).radio = radio_ubicacion_otros_4
        radio_estaticos(12).radio.Name = "ubicacion"
        radio_estaticos(12).nombre = "ubicacion"
        radio_estaticos(12).tabla = "Ins_Agu_Cal_Vaillant_4_"

        radio_estaticos(13).radio = radio_ubicacion_local_5
        radio_estaticos(13).radio.Name = "ubicacion"
        radio_estaticos(13).nombre = "ubicacion"
        radio_estaticos(13).tabla = "Ins_Agu_Cal_Vaillant_5_"

        radio_estaticos(14).radio = radio_ubicacion_otros_5
        radio_estaticos(14).radio.Name = "ubicacion"
        radio_estaticos(14).nombre = "ubicacion"
        radio_estaticos(14).tabla = "Ins_Agu_Cal_Vaillant_5_"

        radio_estaticos(15).radio = radio_combustible_butano_6
        radio_estaticos(15).radio.Name = "combustible"
        radio_estaticos(15).nombre = "combustible"
        radio_estaticos(15).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(16).radio = radio_combustible_propano_6
        radio_estaticos(16).radio.Name = "combustible"
        radio_estaticos(16).nombre = "combustible"
        radio_estaticos(16).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(17).radio = radio_combustible_gasnatural_6
        radio_estaticos(17).radio.Name = "combustible"
        radio_estaticos(17).nombre = "combustible"
        radio_estaticos(17).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(18).radio = radio_ubicacion_local_6
        radio_estaticos(18).radio.Name = "ubicacion"
        radio_estaticos(18).nombre = "ubicacion"
        radio_estaticos(18).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(19).radio = radio_ubicacion_otros_6
        radio_estaticos(19).radio.Name = "ubicacion"
        radio_estaticos(19).nombre = "ubicacion"
        radio_estaticos(19).tabla = "Ins_Agu_Cal_Vaillant_6_"

        ' The five ventilation options for table 6 share the name "ventilacion". Option 5 also
        ' shows a free-text box (see radio_otra_ubicacion_local2_5_CheckedChanged).
        radio_estaticos(20).radio = radio_otra_ubicacion_local2_1
        radio_estaticos(20).radio.Name = "ventilacion"
        radio_estaticos(20).nombre = "ventilacion"
        radio_estaticos(20).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(21).radio = radio_otra_ubicacion_local2_2
        radio_estaticos(21).radio.Name = "ventilacion"
        radio_estaticos(21).nombre = "ventilacion"
        radio_estaticos(21).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(22).radio = radio_otra_ubicacion_local2_3
        radio_estaticos(22).radio.Name = "ventilacion"
        radio_estaticos(22).nombre = "ventilacion"
        radio_estaticos(22).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(23).radio = radio_otra_ubicacion_local2_4
        radio_estaticos(23).radio.Name = "ventilacion"
        radio_estaticos(23).nombre = "ventilacion"
        radio_estaticos(23).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(24).radio = radio_otra_ubicacion_local2_5
        radio_estaticos(24).radio.Name = "ventilacion"
        radio_estaticos(24).nombre = "ventilacion"
        radio_estaticos(24).tabla = "Ins_Agu_Cal_Vaillant_6_"

        radio_estaticos(25).radio = radio_combustible_butano_7
        radio_estaticos(25).radio.Name = "combustible"
        radio_estaticos(25).nombre = "combustible"
        radio_estaticos(25).tabla = "Ins_Agu_Cal_Vaillant_7_"

        radio_estaticos(26).radio = radio_combustible_propano_7
        radio_estaticos(26).radio.Name = "combustible"
        radio_estaticos(26).nombre = "combustible"
        radio_estaticos(26).tabla = "Ins_Agu_Cal_Vaillant_7_"

        radio_estaticos(27).radio = radio_combustible_gasnatural_7
        radio_estaticos(27).radio.Name = "combustible"
        radio_estaticos(27).nombre = "combustible"
        radio_estaticos(27).tabla = "Ins_Agu_Cal_Vaillant_7_"

        radio_estaticos(28).radio = radio_ubicacion_local_7
        radio_estaticos(28).radio.Name = "ubicacion"
        radio_estaticos(28).nombre = "ubicacion"
        radio_estaticos(28).tabla = "Ins_Agu_Cal_Vaillant_7_"

        radio_estaticos(29).radio = radio_ubicacion_otros_7
        radio_estaticos(29).radio.Name = "ubicacion"
        radio_estaticos(29).nombre = "ubicacion"
        radio_estaticos(29).tabla = "Ins_Agu_Cal_Vaillant_7_"

        ' Indices 30 to 37 all share the column "desc_parte" and the unnumbered prefix
        ' "Ins_Agu_Cal_Vaillant_", which is also the prefix of paneles_estaticos(0) for
        ' pnl_tipo_xerador.
        radio_estaticos(30).radio = radio_calentadores_agua_a_gas
        radio_estaticos(30).radio.Name = "desc_parte"
        radio_estaticos(30).nombre = "desc_parte"
        radio_estaticos(30).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(31).radio = radio_Acumulador_de_ACS_indirecto
        radio_estaticos(31).radio.Name = "desc_parte"
        radio_estaticos(31).nombre = "desc_parte"
        radio_estaticos(31).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(32).radio = radio_caldeira_gas_elec_condensacion
        radio_estaticos(32).radio.Name = "desc_parte"
        radio_estaticos(32).nombre = "desc_parte"
        radio_estaticos(32).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(33).radio = radio_caldeira_gas_elec_mixta_acumulacion
        radio_estaticos(33).radio.Name = "desc_parte"
        radio_estaticos(33).nombre = "desc_parte"
        radio_estaticos(33).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(34).radio = radio_caldeira_gas_elec_mixta
        radio_estaticos(34).radio.Name = "desc_parte"
        radio_estaticos(34).nombre = "desc_parte"
        radio_estaticos(34).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(35).radio = radio_caldeira_pe_quemador_atmosferico
        radio_estaticos(35).radio.Name = "desc_parte"
        radio_estaticos(35).nombre = "desc_parte"
        radio_estaticos(35).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(36).radio = radio_acumulador_agua_gas
        radio_estaticos(36).radio.Name = "desc_parte"
        radio_estaticos(36).nombre = "desc_parte"
        radio_estaticos(36).tabla = "Ins_Agu_Cal_Vaillant_"

        radio_estaticos(37).radio = radio_sistema_solar
        radio_estaticos(37).radio.Name = "desc_parte"
        radio_estaticos(37).nombre = "desc_parte"
        radio_estaticos(37).tabla = "Ins_Agu_Cal_Vaillant_"

        ' These controls end in "_8", but their prefix is "Ins_Agu_Cal_Vaillant_1_", so indices 38
        ' to 42 carry the same column names and prefix as indices 0 to 4.
        radio_estaticos(38).radio = radio_combustible_butano_8
        radio_estaticos(38).radio.Name = "combustible"
        radio_estaticos(38).nombre = "combustible"
        radio_estaticos(38).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(39).radio = radio_combustible_propano_8
        radio_estaticos(39).radio.Name = "combustible"
        radio_estaticos(39).nombre = "combustible"
        radio_estaticos(39).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(40).radio = radio_combustible_gas_natural_8
        radio_estaticos(40).radio.Name = "combustible"
        radio_estaticos(40).nombre = "combustible"
        radio_estaticos(40).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(41).radio = radio_ubicacion_local_8
        radio_estaticos(41).radio.Name = "ubicacion"
        radio_estaticos(41).nombre = "ubicacion"
        radio_estaticos(41).tabla = "Ins_Agu_Cal_Vaillant_1_"

        radio_estaticos(42).radio = radio_ubicacion_otros_8
        radio_estaticos(42).radio.Name = "ubicacion"
        radio_estaticos(42).nombre = "ubicacion"
        radio_estaticos(42).tabla = "Ins_Agu_Cal_Vaillant_1_"

        ' All eight combos get the same Name "modelo_vaillant", the same nombre "modelo 1" and the
        ' same prefix. Index 7 is ccb_modelo_8_ACS, the combo that the solar handlers below refill
        ' through cargaModelosCombo.
        ccf_estaticos(0).ccf = ccf_modelo_1
        ccf_estaticos(0).ccf.Name = "modelo_vaillant"
        ccf_estaticos(0).nombre = "modelo 1"
        ccf_estaticos(0).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(1).ccf = ccf_modelo_2
        ccf_estaticos(1).ccf.Name = "modelo_vaillant"
        ccf_estaticos(1).nombre = "modelo 1"
        ccf_estaticos(1).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(2).ccf = ccb_modelo_3
        ccf_estaticos(2).ccf.Name = "modelo_vaillant"
        ccf_estaticos(2).nombre = "modelo 1"
        ccf_estaticos(2).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(3).ccf = ccb_modelo_4
        ccf_estaticos(3).ccf.Name = "modelo_vaillant"
        ccf_estaticos(3).nombre = "modelo 1"
        ccf_estaticos(3).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(4).ccf = ccb_modelo_5
        ccf_estaticos(4).ccf.Name = "modelo_vaillant"
        ccf_estaticos(4).nombre = "modelo 1"
        ccf_estaticos(4).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(5).ccf = ccb_modelo_6
        ccf_estaticos(5).ccf.Name = "modelo_vaillant"
        ccf_estaticos(5).nombre = "modelo 1"
        ccf_estaticos(5).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(6).ccf = ccb_modelo_7
        ccf_estaticos(6).ccf.Name = "modelo_vaillant"
        ccf_estaticos(6).nombre = "modelo 1"
        ccf_estaticos(6).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ccf_estaticos(7).ccf = ccb_modelo_8_ACS
        ccf_estaticos(7).ccf.Name = "modelo_vaillant"
        ccf_estaticos(7).nombre = "modelo 1"
        ccf_estaticos(7).tabla = "Ins_Agu_Cal_Vaillant_mod1_"

        ' All text-box entries have an empty tabla and the nombre "ubicacion_otros". Unlike the
        ' radio and combo entries, they carry no table prefix.
        tex_box_estaticos(0).textbox = tb_otros_ubicacion_1
        tex_box_estaticos(0).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(0).nombre = "ubicacion_otros"
        tex_box_estaticos(0).tabla = ""

        tex_box_estaticos(1).textbox = tb_otros_ubicacion_3
        tex_box_estaticos(1).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(1).nombre = "ubicacion_otros"
        tex_box_estaticos(1).tabla = ""

        tex_box_estaticos(2).textbox = tb_otros_ubicacion_4
        tex_box_estaticos(2).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(2).nombre = "ubicacion_otros"
        tex_box_estaticos(2).tabla = ""

        tex_box_estaticos(3).textbox = tb_otros_ubicacion_5
        tex_box_estaticos(3).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(3).nombre = "ubicacion_otros"
        tex_box_estaticos(3).tabla = ""

        tex_box_estaticos(4).textbox = tb_otros_ubicacion_6
        tex_box_estaticos(4).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(4).nombre = "ubicacion_otros"
        tex_box_estaticos(4).tabla = ""

        ' Index 5 is the ventilation free-text box. Its control Name "otros_ventilacion" differs
        ' from the others, but its nombre is the same "ubicacion_otros".
        tex_box_estaticos(5).textbox = tb_otros_ventilacion_6
        tex_box_estaticos(5).textbox.Name = "otros_ventilacion"
        tex_box_estaticos(5).nombre = "ubicacion_otros"
        tex_box_estaticos(5).tabla = ""

        tex_box_estaticos(6).textbox = tb_otros_ubicacion_7
        tex_box_estaticos(6).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(6).nombre = "ubicacion_otros"
        tex_box_estaticos(6).tabla = ""

        tex_box_estaticos(7).textbox = tb_otros_ubicacion_8
        tex_box_estaticos(7).textbox.Name = "otros_ubicacion"
        tex_box_estaticos(7).nombre = "ubicacion_otros"
        tex_box_estaticos(7).tabla = ""
    End Sub

    ''' <summary>
    ''' Fills two panel slots with no subpanel. Appending "Val" to each prefix gives a table name
    ''' that crea_tablas_Vaillant passes on: "Ins_Agu_Cal_Vaillant_" becomes
    ''' "Ins_Agu_Cal_Vaillant_Val" and "Ins_Agu_Cal_Marca_Xerador_" becomes
    ''' "Ins_Agu_Cal_Marca_Xerador_Val".
    ''' </summary>
    Private Sub cargar_paneles_estaticos()
        paneles_estaticos(0).panel = pnl_tipo_xerador
        paneles_estaticos(0).subpanel = Nothing
        paneles_estaticos(0).tabla = "Ins_Agu_Cal_Vaillant_"

        paneles_estaticos(1).panel = pnl_opcion_xeracion
        paneles_estaticos(1).subpanel = Nothing
        paneles_estaticos(1).tabla = "Ins_Agu_Cal_Marca_Xerador_"
    End Sub
    ''' <summary>
    ''' Makes eleven calls, each passing a table name, the project connection oConn_P and an
    ''' identical column list. In Access/Jet SQL, "counter" declares an auto-numbering ID column.
    ''' Every table has the same shape: a project id, a related id and one text value that may be
    ''' null.
    ''' </summary>
    Private Sub crea_tablas_Vaillant()
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_1_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_2_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_3_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_4_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_5_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_6_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_7_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_8_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        ' Besides the numbered prefixes used by the controls above, this also covers "_8_" and
        ' "_8_Solar_", which no entry in this file uses as a tabla.
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_8_Solar_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Marca_Xerador_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
    End Sub


    ''' <summary>
    ''' sender is typed Object, so sender.checked is resolved late at run time and needs the sender
    ''' to expose a Checked property. CheckedChanged fires on both check and uncheck, so the text
    ''' box's visibility always follows the button's state.
    ''' </summary>
    Private Sub radio_ubicacion_otros_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_6.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_6.Visible = True
        Else
            tb_otros_ubicacion_6.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' Same visibility rule for the fifth ventilation option (radio_estaticos index 24), which
    ''' drives tb_otros_ventilacion_6 (tex_box_estaticos index 5).
    ''' </summary>
    Private Sub radio_otra_ubicacion_local2_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_otra_ubicacion_local2_5.CheckedChanged

        If sender.checked Then
            tb_otros_ventilacion_6.Visible = True
        Else
            tb_otros_ventilacion_6.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Drives tb_otros_ubicacion_1 (text index 0) from the "otros" location button of prefix "_1_"
    ''' (radio index 4).
    ''' </summary>
    Private Sub radio_ubicacion_otros_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_1.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_1.Visible = True
        Else
            tb_otros_ubicacion_1.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Drives tb_otros_ubicacion_3 (text index 1) from radio index 8.
    ''' </summary>
    Private Sub radio_ubicacion_otros_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_3.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_3.Visible = True
        Else
            tb_otros_ubicacion_3.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Drives tb_otros_ubicacion_4 (text index 2) from radio index 12.
    ''' </summary>
    Private Sub radio_ubicacion_otros_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_4.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_4.Visible = True
        Else
            tb_otros_ubicacion_4.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Drives tb_otros_ubicacion_5 (text index 3) from radio index 14.
    ''' </summary>
    Private Sub radio_ubicacion_otros_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_5.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_5.Visible = True
        Else
            tb_otros_ubicacion_5.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Drives tb_otros_ubicacion_7 (text index 6) from radio index 29.
    ''' </summary>
    Private Sub radio_ubicacion_otros_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_7.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_7.Visible = True
        Else
            tb_otros_ubicacion_7.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Drives tb_otros_ubicacion_8 (text index 7) from radio index 42, whose prefix is "_1_" even
    ''' though the controls end in "_8".
    ''' </summary>
    Private Sub radio_ubicacion_otros_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_ubicacion_otros_8.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_8.Visible = True
        Else
            tb_otros_ubicacion_8.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' On check, the solar panel is made visible, mostrar_des is called on it, and ccb_modelo_8_ACS
    ''' is refilled. On uncheck, only ocultar_des is called and Visible is not set back to False.
    ''' Options 1 and 2 load the same model query, as do options 3 and 4; options 5 and 6 have no
    ''' handler in this file.
    ''' </summary>
    Private Sub radio_sistema_solar_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_sistema_solar_1.CheckedChanged
        Dim consulta As String
        If sender.checked Then
            pnl_tipo_xerador_8_solar.Visible = True
            pnl_tipo_xerador_8_solar.mostrar_des()
            ' AND binds tighter than OR, so the parentheses only make the grouping explicit. A row
            ' with Definicion 'MAG' and Gama 'mini' is listed, a 'MAG' row with any other Gama is
            ' not, and every 'VMW' row is listed whatever its Gama.
            consulta = "SELECT * FROM Xeradores_de_calor_Vaillant WHERE " & _
                        "(Definicion = 'MAG' AND Gama = 'mini') OR " & _
                        "Definicion = 'VMW'"
            cargaModelosCombo(consulta, ccb_modelo_8_ACS)
        Else
            pnl_tipo_xerador_8_solar.ocultar_des()
        End If
    End Sub
    Private Sub radio_sistema_solar_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_sistema_solar_2.CheckedChanged
        Dim consulta As String
        If sender.checked Then
            pnl_tipo_xerador_8_solar.Visible = True
            pnl_tipo_xerador_8_solar.mostrar_des()
            consulta = "SELECT * FROM Xeradores_de_calor_Vaillant WHERE " & _
                           "(Definicion = 'MAG' AND Gama = 'mini') OR " & _
                           "Definicion = 'VMW'"
            cargaModelosCombo(consulta, ccb_modelo_8_ACS)
        Else
            pnl_tipo_xerador_8_solar.ocultar_des()
        End If
    End Sub
    Private Sub radio_sistema_solar_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_sistema_solar_3.CheckedChanged
        Dim consulta As String
        If sender.checked Then
            pnl_tipo_xerador_8_solar.Visible = True
            pnl_tipo_xerador_8_solar.mostrar_des()
            ' Unlike options 1 and 2, this query filters on generator type and purpose rather than
            ' on Definicion, listing only rows where Tipo_xerador is 'Caldeira' and Destinado_a is
            ' 'Calefaccion'.
            consulta = "SELECT * FROM Xeradores_de_calor_Vaillant WHERE " & _
                        "Tipo_xerador = 'Caldeira' AND " & _
                        "Destinado_a = 'Calefaccion'"
            cargaModelosCombo(consulta, ccb_modelo_8_ACS)
        Else
            pnl_tipo_xerador_8_solar.ocultar_des()
        End If
    End Sub
    Private Sub radio_sistema_solar_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_sistema_solar_4.CheckedChanged
        Dim consulta As String
        If sender.checked Then
            pnl_tipo_xerador_8_solar.Visible = True
            pnl_tipo_xerador_8_solar.mostrar_des()
            consulta = "SELECT * FROM Xeradores_de_calor_Vaillant WHERE " & _
                       "Tipo_xerador = 'Caldeira' AND " & _
                       "Destinado_a = 'Calefaccion'"
            cargaModelosCombo(consulta, ccb_modelo_8_ACS)
        Else
            pnl_tipo_xerador_8_solar.ocultar_des()
        End If
    End Sub
    ''' <summary>
    ''' Registers the solar panel as a child of pnl_tipo_xerador_8 through add_PanelFillo. It then
    ''' gives all six solar radio buttons the same Name, so they share one column name, as in
    ''' cargar_controles_estaticos. These buttons are not added to radio_estaticos here.
    ''' </summary>
    Private Sub inicializaSistemaSolar()
        pnl_tipo_xerador_8.add_PanelFillo(pnl_tipo_xerador_8_solar)
        radio_sistema_solar_1.Name = "sistema_solar_prefabricado"
        radio_sistema_solar_2.Name = "sistema_solar_prefabricado"
        radio_sistema_solar_3.Name = "sistema_solar_prefabricado"
        radio_sistema_solar_4.Name = "sistema_solar_prefabricado"
        radio_sistema_solar_5.Name = "sistema_solar_prefabricado"
        radio_sistema_solar_6.Name = "sistema_solar_prefabricado"
    End Sub

    'Cargamos los combos segun el panel anterior o el sistema solar

    Private Sub cargaModelosCombo(ByVal sql As String, ByVal combo As controles.control_combo_flat)
        ' Fills combo with the "Modelo" column of each row that sql returns from the Vaillant
        ' catalogue connection rather than from oConn_P. It then selects the first item when there
        ' is at least one row.
        Dim i As Integer
        Dim mientras As Boolean
        Dim ds As DataSet
        Dim Acceso_datos As Acceso_datos.Acceso_datos
        Acceso_datos = New Acceso_datos.Acceso_datos
        Acceso_datos.conexion = tipos_vaillant.oConexion_Vaillant

        ' The combo is cleared before the query runs, so on an error it is left empty rather than
        ' holding the previous list.
        combo.Items.Clear()
        ' error_txt is a field outside this method and is read straight after the call. Only an
        ' empty string counts as success, and only then is ds.Tables(0) touched.
        ds = Acceso_datos.ejecuta_consulta(sql, error_txt)
        If error_txt = "" Then
            mientras = True
            i = 0
            ' The flag-driven loop walks every row in order. With three rows, i takes 0, 1 and 2
            ' and adds three models, then i = 3 meets Rows.Count and the loop ends. With zero rows
            ' it ends on the first pass.
            While mientras
                If i >= ds.Tables(0).Rows.Count Then
                    mientras = False
                Else
                    combo.Items.Add(ds.Tables(0).Rows(i).Item("Modelo"))
                    i = i + 1
                End If
            End While
            ' With no rows nothing is selected, because setting SelectedIndex to 0 on an empty
            ' list would be out of range.
            If ds.Tables(0).Rows.Count > 0 Then

                combo.SelectedIndex = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the characteristics viewer modally on a fixed image. The path is built from the
    ''' process's current working directory, not from the executable's folder, so if the working
    ''' directory is C:\app it becomes C:\app\documentacion\vaillant\Calentadores.png.
    ''' </summary>
    Private Sub Pict_modelo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo1.Click
        Dim documentos As New Form_visor_caracteristicas_Vaillant
        documentos.StartPosition = FormStartPosition.CenterScreen
        With documentos
            .rutaImagen = IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "vaillant" & IO.Path.DirectorySeparatorChar & "Calentadores.png"
        End With
        documentos.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so Dispose is called once
        ' the dialog returns.
        documentos.Dispose()
    End Sub

End Class
