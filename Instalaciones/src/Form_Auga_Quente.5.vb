Imports tipos_vaillant

Partial Public Class Form_Auga_Quente
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Binds each designer control into the static arrays with a column name ("nombre") and a table
    ''' prefix ("tabla"). Indices 0 to 42 for quavirix, 0 to 7 for ccf and 0 to 7 for textboxes are
    ''' written here, so each collection must already hold that many slots.
    ''' </summary>
    Private Sub cargar_controles_estaticos()

        ' Options that answer the same question share one Name and one nombre, e.g. butane,
        ' propane and natural gas under "combustible", so entries are grouped by name plus table,
        ' not by control.
        quavirix_estaticos(0).quavirix = quavirix_combustible_butano1
        ' Setting Name overwrites the designer name of the control. The Handles clauses below are
        ' bound to the fields, not to Name, so they keep working.
        quavirix_estaticos(0).quavirix.Name = "combustible"
        quavirix_estaticos(0).nombre = "combustible"
        quavirix_estaticos(0).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(1).quavirix = quavirix_combustible_propano1
        quavirix_estaticos(1).quavirix.Name = "combustible"
        quavirix_estaticos(1).nombre = "combustible"
        quavirix_estaticos(1).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(2).quavirix = quavirix_combustible_gasnatural1
        quavirix_estaticos(2).quavirix.Name = "combustible"
        quavirix_estaticos(2).nombre = "combustible"
        quavirix_estaticos(2).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(3).quavirix = quavirix_ubicacion_local_1
        quavirix_estaticos(3).quavirix.Name = "ubicacion"
        quavirix_estaticos(3).nombre = "ubicacion"
        quavirix_estaticos(3).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(4).quavirix = quavirix_ubicacion_otros_1
        quavirix_estaticos(4).quavirix.Name = "ubicacion"
        quavirix_estaticos(4).nombre = "ubicacion"
        quavirix_estaticos(4).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(5).quavirix = quavirix_acumulador_indirecto_cobre
        quavirix_estaticos(5).quavirix.Name = "acumulador_indirecto"
        quavirix_estaticos(5).nombre = "acumulador_indirecto"
        quavirix_estaticos(5).tabla = "Ins_Agu_Cal_Vaillant_2_"

        quavirix_estaticos(6).quavirix = quavirix_acumulador_indirecto_acero
        quavirix_estaticos(6).quavirix.Name = "acumulador_indirecto"
        quavirix_estaticos(6).nombre = "acumulador_indirecto"
        quavirix_estaticos(6).tabla = "Ins_Agu_Cal_Vaillant_2_"

        quavirix_estaticos(7).quavirix = quavirix_ubicacion_local_3
        quavirix_estaticos(7).quavirix.Name = "ubicacion"
        quavirix_estaticos(7).nombre = "ubicacion"
        quavirix_estaticos(7).tabla = "Ins_Agu_Cal_Vaillant_3_"

        quavirix_estaticos(8).quavirix = quavirix_ubicacion_otros_3
        quavirix_estaticos(8).quavirix.Name = "ubicacion"
        quavirix_estaticos(8).nombre = "ubicacion"
        quavirix_estaticos(8).tabla = "Ins_Agu_Cal_Vaillant_3_"

        quavirix_estaticos(9).quavirix = quavirix_combustible_GLP_4
        quavirix_estaticos(9).quavirix.Name = "combustible"
        quavirix_estaticos(9).nombre = "combustible"
        quavirix_estaticos(9).tabla = "Ins_Agu_Cal_Vaillant_4_"

        quavirix_estaticos(10).quavirix = quavirix_combustible_gasnatural_4
        quavirix_estaticos(10).quavirix.Name = "combustible"
        quavirix_estaticos(10).nombre = "combustible"
        quavirix_estaticos(10).tabla = "Ins_Agu_Cal_Vaillant_4_"

        quavirix_estaticos(11).quavirix = quavirix_ubicacion_local_4
        quavirix_estaticos(11).quavirix.Name = "ubicacion"
        quavirix_estaticos(11).nombre = "ubicacion"
        quavirix_estaticos(11).tabla = "Ins_Agu_Cal_Vaillant_4_"

        quavirix_estaticos(12).quavirix = quavirix_ubicacion_otros_4
        quavirix_estaticos(12).quavirix.Name = "ubicacion"
        quavirix_estaticos(12).nombre = "ubicacion"
        quavirix_estaticos(12).tabla = "Ins_Agu_Cal_Vaillant_4_"

        quavirix_estaticos(13).quavirix = quavirix_ubicacion_local_5
        quavirix_estaticos(13).quavirix.Name = "ubicacion"
        quavirix_estaticos(13).nombre = "ubicacion"
        quavirix_estaticos(13).tabla = "Ins_Agu_Cal_Vaillant_5_"

        quavirix_estaticos(14).quavirix = quavirix_ubicacion_otros_5
        quavirix_estaticos(14).quavirix.Name = "ubicacion"
        quavirix_estaticos(14).nombre = "ubicacion"
        quavirix_estaticos(14).tabla = "Ins_Agu_Cal_Vaillant_5_"

        quavirix_estaticos(15).quavirix = quavirix_combustible_butano_6
        quavirix_estaticos(15).quavirix.Name = "combustible"
        quavirix_estaticos(15).nombre = "combustible"
        quavirix_estaticos(15).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(16).quavirix = quavirix_combustible_propano_6
        quavirix_estaticos(16).quavirix.Name = "combustible"
        quavirix_estaticos(16).nombre = "combustible"
        quavirix_estaticos(16).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(17).quavirix = quavirix_combustible_gasnatural_6
        quavirix_estaticos(17).quavirix.Name = "combustible"
        quavirix_estaticos(17).nombre = "combustible"
        quavirix_estaticos(17).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(18).quavirix = quavirix_ubicacion_local_6
        quavirix_estaticos(18).quavirix.Name = "ubicacion"
        quavirix_estaticos(18).nombre = "ubicacion"
        quavirix_estaticos(18).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(19).quavirix = quavirix_ubicacion_otros_6
        quavirix_estaticos(19).quavirix.Name = "ubicacion"
        quavirix_estaticos(19).nombre = "ubicacion"
        quavirix_estaticos(19).tabla = "Ins_Agu_Cal_Vaillant_6_"

        ' The five ventilation options for table 6 share the name "ventilacion". Option 5 also
        ' shows a free-text box (see quavirix_otra_ubicacion_local2_5_CheckedChanged).
        quavirix_estaticos(20).quavirix = quavirix_otra_ubicacion_local2_1
        quavirix_estaticos(20).quavirix.Name = "ventilacion"
        quavirix_estaticos(20).nombre = "ventilacion"
        quavirix_estaticos(20).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(21).quavirix = quavirix_otra_ubicacion_local2_2
        quavirix_estaticos(21).quavirix.Name = "ventilacion"
        quavirix_estaticos(21).nombre = "ventilacion"
        quavirix_estaticos(21).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(22).quavirix = quavirix_otra_ubicacion_local2_3
        quavirix_estaticos(22).quavirix.Name = "ventilacion"
        quavirix_estaticos(22).nombre = "ventilacion"
        quavirix_estaticos(22).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(23).quavirix = quavirix_otra_ubicacion_local2_4
        quavirix_estaticos(23).quavirix.Name = "ventilacion"
        quavirix_estaticos(23).nombre = "ventilacion"
        quavirix_estaticos(23).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(24).quavirix = quavirix_otra_ubicacion_local2_5
        quavirix_estaticos(24).quavirix.Name = "ventilacion"
        quavirix_estaticos(24).nombre = "ventilacion"
        quavirix_estaticos(24).tabla = "Ins_Agu_Cal_Vaillant_6_"

        quavirix_estaticos(25).quavirix = quavirix_combustible_butano_7
        quavirix_estaticos(25).quavirix.Name = "combustible"
        quavirix_estaticos(25).nombre = "combustible"
        quavirix_estaticos(25).tabla = "Ins_Agu_Cal_Vaillant_7_"

        quavirix_estaticos(26).quavirix = quavirix_combustible_propano_7
        quavirix_estaticos(26).quavirix.Name = "combustible"
        quavirix_estaticos(26).nombre = "combustible"
        quavirix_estaticos(26).tabla = "Ins_Agu_Cal_Vaillant_7_"

        quavirix_estaticos(27).quavirix = quavirix_combustible_gasnatural_7
        quavirix_estaticos(27).quavirix.Name = "combustible"
        quavirix_estaticos(27).nombre = "combustible"
        quavirix_estaticos(27).tabla = "Ins_Agu_Cal_Vaillant_7_"

        quavirix_estaticos(28).quavirix = quavirix_ubicacion_local_7
        quavirix_estaticos(28).quavirix.Name = "ubicacion"
        quavirix_estaticos(28).nombre = "ubicacion"
        quavirix_estaticos(28).tabla = "Ins_Agu_Cal_Vaillant_7_"

        quavirix_estaticos(29).quavirix = quavirix_ubicacion_otros_7
        quavirix_estaticos(29).quavirix.Name = "ubicacion"
        quavirix_estaticos(29).nombre = "ubicacion"
        quavirix_estaticos(29).tabla = "Ins_Agu_Cal_Vaillant_7_"

        ' The equipment-type options (indices 30 to 37) all write "desc_parte" to the base table
        ' prefix, which the first static panel also uses.
        quavirix_estaticos(30).quavirix = quavirix_calentadores_agua_a_gas
        quavirix_estaticos(30).quavirix.Name = "desc_parte"
        quavirix_estaticos(30).nombre = "desc_parte"
        quavirix_estaticos(30).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(31).quavirix = quavirix_Acumulador_de_ACS_indirecto
        quavirix_estaticos(31).quavirix.Name = "desc_parte"
        quavirix_estaticos(31).nombre = "desc_parte"
        quavirix_estaticos(31).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(32).quavirix = quavirix_caldeira_gas_elec_condensacion
        quavirix_estaticos(32).quavirix.Name = "desc_parte"
        quavirix_estaticos(32).nombre = "desc_parte"
        quavirix_estaticos(32).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(33).quavirix = quavirix_caldeira_gas_elec_mixta_acumulacion
        quavirix_estaticos(33).quavirix.Name = "desc_parte"
        quavirix_estaticos(33).nombre = "desc_parte"
        quavirix_estaticos(33).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(34).quavirix = quavirix_caldeira_gas_elec_mixta
        quavirix_estaticos(34).quavirix.Name = "desc_parte"
        quavirix_estaticos(34).nombre = "desc_parte"
        quavirix_estaticos(34).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(35).quavirix = quavirix_caldeira_pe_quemador_atmosferico
        quavirix_estaticos(35).quavirix.Name = "desc_parte"
        quavirix_estaticos(35).nombre = "desc_parte"
        quavirix_estaticos(35).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(36).quavirix = quavirix_acumulador_agua_gas
        quavirix_estaticos(36).quavirix.Name = "desc_parte"
        quavirix_estaticos(36).nombre = "desc_parte"
        quavirix_estaticos(36).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(37).quavirix = quavirix_sistema_solar
        quavirix_estaticos(37).quavirix.Name = "desc_parte"
        quavirix_estaticos(37).nombre = "desc_parte"
        quavirix_estaticos(37).tabla = "Ins_Agu_Cal_Vaillant_"

        quavirix_estaticos(38).quavirix = quavirix_combustible_butano_8
        quavirix_estaticos(38).quavirix.Name = "combustible"
        quavirix_estaticos(38).nombre = "combustible"
        quavirix_estaticos(38).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(39).quavirix = quavirix_combustible_propano_8
        quavirix_estaticos(39).quavirix.Name = "combustible"
        quavirix_estaticos(39).nombre = "combustible"
        quavirix_estaticos(39).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(40).quavirix = quavirix_combustible_gas_natural_8
        quavirix_estaticos(40).quavirix.Name = "combustible"
        quavirix_estaticos(40).nombre = "combustible"
        quavirix_estaticos(40).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(41).quavirix = quavirix_ubicacion_local_8
        quavirix_estaticos(41).quavirix.Name = "ubicacion"
        quavirix_estaticos(41).nombre = "ubicacion"
        quavirix_estaticos(41).tabla = "Ins_Agu_Cal_Vaillant_1_"

        quavirix_estaticos(42).quavirix = quavirix_ubicacion_otros_8
        quavirix_estaticos(42).quavirix.Name = "ubicacion"
        quavirix_estaticos(42).nombre = "ubicacion"
        quavirix_estaticos(42).tabla = "Ins_Agu_Cal_Vaillant_1_"

        ' The eight model combos share the Name "modelo_vaillant" and a single table prefix, so
        ' each is told apart only by its index here.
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

        ' These are the free-text boxes for "other" answers. Each one is shown only while its
        ' matching "otros" option is checked.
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
    ''' A Nothing subpanel means the panel has no nested panel to handle along with it.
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
    ''' Every table gets the same four columns: a "counter" ID (an autonumber in Jet/Access SQL),
    ''' the project id, the related id and a nullable text value. The names are the "tabla" prefixes
    ''' used in cargar_controles_estaticos with "Val" added, e.g. "Ins_Agu_Cal_Vaillant_1_" + "Val".
    ''' Adding a new prefix there means adding its table here too.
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
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Vaillant_8_Solar_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
        Global.funciones.funciones.compruebaExisteTabla("Ins_Agu_Cal_Marca_Xerador_Val", oConn_P, "( ID counter , Id_Proyecto int , Id_Relacionado int , Valor text NULL)")
    End Sub


    Private Sub quavirix_ubicacion_otros_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_6.CheckedChanged

        ' "sender.checked" is resolved by late binding on an Object, so this file relies on Option
        ' Strict being off.
        If sender.checked Then
            tb_otros_ubicacion_6.Visible = True
        Else
            ' Hiding the box keeps any text already typed in it.
            tb_otros_ubicacion_6.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' Ventilation option 5 drives the ventilation text box, not a location one, even though the
    ''' handler follows the same pattern as the location handlers.
    ''' </summary>
    Private Sub quavirix_otra_ubicacion_local2_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_otra_ubicacion_local2_5.CheckedChanged

        If sender.checked Then
            tb_otros_ventilacion_6.Visible = True
        Else
            tb_otros_ventilacion_6.Visible = False

        End If
    End Sub
    Private Sub quavirix_ubicacion_otros_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_1.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_1.Visible = True
        Else
            tb_otros_ubicacion_1.Visible = False

        End If
    End Sub
    Private Sub quavirix_ubicacion_otros_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_3.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_3.Visible = True
        Else
            tb_otros_ubicacion_3.Visible = False

        End If
    End Sub
    Private Sub quavirix_ubicacion_otros_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_4.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_4.Visible = True
        Else
            tb_otros_ubicacion_4.Visible = False

        End If
    End Sub
    Private Sub quavirix_ubicacion_otros_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_5.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_5.Visible = True
        Else
            tb_otros_ubicacion_5.Visible = False

        End If
    End Sub
    Private Sub quavirix_ubicacion_otros_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_7.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_7.Visible = True
        Else
            tb_otros_ubicacion_7.Visible = False

        End If
    End Sub
    Private Sub quavirix_ubicacion_otros_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_ubicacion_otros_8.CheckedChanged

        If sender.checked Then
            tb_otros_ubicacion_8.Visible = True
        Else
            tb_otros_ubicacion_8.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Solar options 1 and 2 offer the MAG "mini" range or any VMW unit. Options 3 and 4 offer
    ''' boilers meant for heating. Each check re-runs the query, so the combo always reflects the
    ''' option checked last.
    ''' </summary>
    Private Sub quavirix_sistema_solar_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_sistema_solar_1.CheckedChanged
        Dim consulta As String
        ' CheckedChanged fires both for the option that becomes checked and for the one that loses
        ' its check. Switching options therefore runs one handler's Else branch and another's If
        ' branch.
        If sender.checked Then
            pnl_tipo_xerador_8_solar.Visible = True
            pnl_tipo_xerador_8_solar.mostrar_des()
            consulta = "SELECT * FROM Xeradores_de_calor_Vaillant WHERE " & _
                        "(Definicion = 'MAG' AND Gama = 'mini') OR " & _
                        "Definicion = 'VMW'"
            cargaModelosCombo(consulta, ccb_modelo_8_ACS)
        Else
            ' Unchecking only calls ocultar_des. It leaves Visible and the loaded model list
            ' untouched.
            pnl_tipo_xerador_8_solar.ocultar_des()
        End If
    End Sub
    Private Sub quavirix_sistema_solar_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_sistema_solar_2.CheckedChanged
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
    Private Sub quavirix_sistema_solar_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_sistema_solar_3.CheckedChanged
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
    Private Sub quavirix_sistema_solar_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quavirix_sistema_solar_4.CheckedChanged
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
    ''' Adds the solar panel to pnl_tipo_xerador_8's PanelFillo. The solar handlers show and hide
    ''' pnl_tipo_xerador_8_solar on their own.
    ''' </summary>
    Private Sub inicializaSistemaSolar()
        pnl_tipo_xerador_8.add_PanelFillo(pnl_tipo_xerador_8_solar)
        ' All six solar options share one Name, so they are treated as answers to a single
        ' question.
        quavirix_sistema_solar_1.Name = "sistema_solar_prefabricado"
        quavirix_sistema_solar_2.Name = "sistema_solar_prefabricado"
        quavirix_sistema_solar_3.Name = "sistema_solar_prefabricado"
        quavirix_sistema_solar_4.Name = "sistema_solar_prefabricado"
        quavirix_sistema_solar_5.Name = "sistema_solar_prefabricado"
        quavirix_sistema_solar_6.Name = "sistema_solar_prefabricado"
    End Sub

    'Cargamos los combos segun el panel anterior o el sistema solar

    Private Sub cargaModelosCombo(ByVal sql As String, ByVal combo As controles.control_combo_flat)
        ' Fills a model combo from the product catalogue connection (oConexion_Vaillant), not the
        ' project connection oConn_P. The query must return a "Modelo" column, because each row's
        ' "Modelo" value becomes one item.
        Dim i As Integer
        Dim mientras As Boolean
        Dim ds As DataSet
        Dim Acceso_datos As Acceso_datos.Acceso_datos
        Acceso_datos = New Acceso_datos.Acceso_datos
        Acceso_datos.conexion = tipos_vaillant.oConexion_Vaillant

        ' The combo is cleared before the query runs. A failed query therefore leaves it empty
        ' instead of showing the previous list.
        combo.Items.Clear()
        ds = Acceso_datos.ejecuta_consulta(sql, error_txt)
        ' An empty error_txt is the only success signal checked. On any other value nothing is
        ' added.
        If error_txt = "" Then
            mientras = True
            i = 0
            ' Loops until every row has been added. For example, 3 rows add items 0, 1 and 2 and
            ' then stop when i = 3.
            While mientras
                If i >= ds.Tables(0).Rows.Count Then
                    mientras = False
                Else
                    combo.Items.Add(ds.Tables(0).Rows(i).Item("Modelo"))
                    i = i + 1
                End If
            End While
            ' The first model is preselected only when at least one row came back. With zero rows
            ' the combo stays empty.
            If ds.Tables(0).Rows.Count > 0 Then

                combo.SelectedIndex = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the product sheet image in a modal viewer centred on screen.
    ''' </summary>
    Private Sub Pict_modelo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo1.Click
        Dim documentos As New Form_visor_caracteristicas_Vaillant
        documentos.StartPosition = FormStartPosition.CenterScreen
        With documentos
            ' The path is built from the process's current directory, which can differ from the
            ' program folder, for example <current dir>\documentacion\vaillant\Calentadores.png.
            ' DirectorySeparatorChar keeps the separator right for the platform.
            .rutaImagen = IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "documentacion" & IO.Path.DirectorySeparatorChar & "vaillant" & IO.Path.DirectorySeparatorChar & "Calentadores.png"
        End With
        documentos.ShowDialog()
        documentos.Dispose()
    End Sub

End Class
