' Maintains the materials of the Materiales_nuevos table in a Windows form. It lists materials by
' type and shows the selected one's name, conductivity, resistivity, standard flag, colour and the
' enclosures that use it, and it lets the user add, save or delete materials. The constructor
' chooses the working connection and wires the buttons and list, and Load fills the type combo and
' the material list. Picking a material reloads its fields through cargar_datos_material. Every
' query method shares and overwrites SQL, ds and error_txt, while the edit handlers set
' material_modificado and each load or save clears it.
Imports System.Drawing.Color
Imports OleDb

Public Class frm_xestion_materiais_CTE
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Text of the last statement built; every query method overwrites it before running.
    ''' </summary>
    Dim SQL As String


    ''' <summary>
    ''' Holds the error text from the last query; an empty value means success, and each method
    ''' checks it before reading ds.
    ''' </summary>
    Dim error_txt As String = ""

    ''' <summary>
    ''' Shared result of the last query, replaced by each call to ejecuta_consulta.
    ''' </summary>
    Private ds As Data.DataSet

    Private conexionCat As OleDbConnection 'conexión á  base de datos Catálogo
    Private conexionG As OleDbConnection 'conexión á  base de datos Horizonte Grupo
    Private conexionP As OleDbConnection 'conexión á  base de datos Horizonte 

    Private conexion As OleDbConnection 'conexión á  base na que traballa
    ''' <summary>
    ''' Decides which connection is used (ACC uses conexionP, MySql uses conexionG) and whether
    ''' texto_sql doubles backslashes.
    ''' </summary>
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion

    ''' <summary>
    ''' Runs every query and update on the working connection; the form's Closing handler closes it.
    ''' </summary>
    Private acceso_bd As Acceso_datos.Acceso_datos


    Private array_materiales() As Tipos_de_datos.Estructuras.material
    Private array_cerramientos()() As String
    Private nombre_material_anterior_en_lista_seleccionado As String
    Private nombre_material_en_lista_seleccionado As String
    Private nombre_material_seleccionado As String
    ''' <summary>
    ''' -1 means no material selected yet; lst_materiais_SelectedIndexChanged moves this value into
    ''' pos_material_anterior_seleccionado before storing the new index.
    ''' </summary>
    Private pos_material_seleccionado As Integer = -1
    Private pos_material_anterior_seleccionado As Integer = -1
    ''' <summary>
    ''' Set to True by text edits and by a colour choice, and cleared after each load, save or
    ''' delete, because filling the text boxes from code also raises TextChanged.
    ''' </summary>
    Private material_modificado As Boolean = False


    ''' <summary>
    ''' Last accepted text of the box; LostFocus restores it on invalid input and compares against
    ''' it to detect a change on a material used by enclosures.
    ''' </summary>
    Private valor_anterior_de_txt_conductividad As String
    Private valor_anterior_de_txt_resistividad As String
    ''' <summary>
    ''' Set by LostFocus when a coefficient changes on a material used by enclosures, and cleared on
    ''' invalid input or a new material.
    ''' </summary>
    Private mostrar_aviso_conductividad As Boolean = False
    Private mostrar_aviso_resistividad As Boolean = False

    Private mouseOffset As System.Drawing.Point
    Private isMouseDown As Boolean = False
    Private selectedBit As Boolean = False

    Sub New(ByVal conexionG As OleDbConnection, ByVal conexionP As OleDbConnection, ByVal conexion_cat As OleDbConnection, ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion)

        Me.tipo_conexion = tipo_conexion
        Me.conexionCat = conexion_cat
        Me.conexionG = conexionG
        Me.conexionP = conexionP

        ' Any connection type other than ACC or MySql leaves conexion as Nothing.
        Select Case tipo_conexion
            Case Tipos_de_datos.Enumerados.tipo_conexion.ACC
                conexion = Me.conexionP
            Case Tipos_de_datos.Enumerados.tipo_conexion.MySql
                conexion = Me.conexionG
            Case Else
                conexion = Nothing
        End Select

        acceso_bd = New Acceso_datos.Acceso_datos
        ' Without a connection the form closes and disposes itself before InitializeComponent, so
        ' none of its controls are created.
        If conexion Is Nothing Then
            Me.Close()
            Me.Dispose(True)
        Else
            acceso_bd.conexion = conexion
            InitializeComponent()
            ' These three handlers are attached only here, once the controls exist, instead of
            ' through Handles.
            AddHandler btn_nuevo.Click, AddressOf btn_nuevo_Click
            AddHandler btn_guardar.Click, AddressOf btn_guardar_Click
            AddHandler lst_materiales.SelectedIndexChanged, AddressOf lst_materiais_SelectedIndexChanged
        End If

        ' Attached in both branches; the handler itself tests conexion for Nothing before closing
        ' it.
        AddHandler MyBase.Closing, AddressOf frm_xestion_materiais_CTE_Closing
    End Sub

    ''' <summary>
    ''' With an empty tipo it lists every material; otherwise it lists only rows whose tipo_material
    ''' equals tipo, sorted by name. The list is cleared even when the query fails, so an error
    ''' leaves it empty.
    ''' </summary>
    Private Sub cargar_materiales(Optional ByVal tipo As String = "")

        If tipo = "" Then
            SQL = "SELECT * FROM  Materiales_nuevos ORDER BY nombre"
        Else
            SQL = "SELECT * FROM  Materiales_nuevos where tipo_material='" & texto_sql(tipo, "'") & "' ORDER BY nombre"
        End If
        ds = acceso_bd.ejecuta_consulta(SQL, error_txt)
        lst_materiales.Items.Clear()
        lst_materiales.Text = ""
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    lst_materiales.Items.Add(ds.Tables(0).Rows(i).Item("nombre"))
                Next

            End If
        End If

    End Sub

    ''' <summary>
    ''' Types load first so the combo can be set. Setting its index to 0 raises
    ''' ccf_tipo_material_SelectedIndexChanged, which reloads the list with only the first type's
    ''' materials and selects the first one.
    ''' </summary>
    Private Sub frm_xestion_materiais_CTE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargar_tipos_materiales()
        material_modificado = False
        cargar_materiales()
        If lst_materiales.Items.Count > 0 Then
            ' Reset so that the first selection records -1 as the previous position.
            pos_material_seleccionado = -1
            ccf_tipo_material.SelectedIndex = 0
            lst_materiales.SelectedIndex = 0
        End If
        selectedBit = True
        Me.ResizeRedraw = True
        Refresh()
    End Sub

    ''' <summary>
    ''' Closes the data connection before the form is disposed and closed.
    ''' </summary>
    Private Sub lb_cierra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.acceso_bd.cerrar_conexion()
        Me.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refuses deletion while any enclosure uses the material (message 127). Otherwise it deletes
    ''' by name, reloads the current type and selects the item above the deleted one. For example,
    ''' deleting index 3 selects index 2, and deleting index 0 leaves no selection.
    ''' </summary>
    Private Sub btn_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_eliminar.Click

        Dim pos_material As Integer = lst_materiales.SelectedIndex

        If pos_material > -1 Then
            If lst_cerramientos.Items.Count > 0 Then
                Me.mostrar_mensaje(127, True, MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' The name is enclosed in double quotes, so texto_sql is given the double-quote
            ' character to double.
            SQL = "DELETE  FROM  Materiales_nuevos where nombre = """ & texto_sql(lst_materiales.Text, """") & """ "
            error_txt = acceso_bd.ejecuta_actualizacion(SQL)
            cargar_materiales(funciones.funciones.FixNull(ccf_tipo_material.Text))
            If error_txt = "" Then
                ' An emptied list disables and blanks the fields.
                If lst_materiales.Items.Count < 1 Then
                    material_modificado = False
                    activar_caracteristicas(False)
                Else
                    If pos_material > 0 Then
                        material_modificado = False
                        lst_materiales.SelectedIndex = pos_material - 1
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables the labels and inputs together. The text boxes and enclosure list are
    ''' emptied in both cases, the colour button is hidden instead of disabled, and the standard
    ''' check box and type combo are left as they are.
    ''' </summary>
    Private Sub activar_caracteristicas(ByVal activar As Boolean)
        Me.lbl_cerramientos.Enabled = activar
        Me.lbl_coef_conductividad.Enabled = activar
        Me.lbl_coef_resistividad.Enabled = activar
        Me.lbl_color_material.Enabled = activar
        Me.lbl_nombre_material.Enabled = activar
        Me.lbl_tipo_material.Enabled = activar

        Me.lst_cerramientos.Items.Clear()
        Me.lst_cerramientos.Text = ""
        Me.lst_cerramientos.Enabled = activar

        Me.txt_coef_conductividad.Text = ""
        Me.txt_coef_conductividad.Enabled = activar
        Me.txt_coef_resistividad.Text = ""
        Me.txt_coef_resistividad.Enabled = activar
        Me.txt_nombre_material.Text = ""
        Me.txt_nombre_material.Enabled = activar

        Me.btn_color_material.Visible = activar

    End Sub

    ''' <summary>
    ''' Fills a new material with default coefficients of 0.1. Assigning the Double to Text converts
    ''' it with the current culture.
    ''' </summary>
    Private Sub cargar_nuevo_material(ByVal nombre_material As String, ByVal colorTipoMaterial As System.Drawing.Color)
        Me.activar_caracteristicas(True)
        Me.txt_nombre_material.Text = nombre_material
        Me.txt_coef_conductividad.Text = 0.1
        Me.txt_coef_resistividad.Text = 0.1
        Me.cbx_norma_material.Checked = False
        Me.btn_color_material.BackColor = colorTipoMaterial
        ' Cleared last because setting the texts above raised TextChanged, which set the flag.
        Me.material_modificado = False
        Me.mostrar_aviso_conductividad = False
        Me.mostrar_aviso_resistividad = False

    End Sub

    ''' <summary>
    ''' ColorDialog.Color starts as black and the dialog result isn't checked. Black is therefore
    ''' treated as "no choice", so cancelling keeps the current colour, and so does picking black
    ''' itself.
    ''' </summary>
    Private Sub btn_color_material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_color_material.Click
        Dim color_elegido As Drawing.Color
        color_elegido = Nothing
        Dim MiColorDialog As New Windows.Forms.ColorDialog
        MiColorDialog.ShowDialog(Me)
        If Not MiColorDialog.Color.Equals(Black) Then
            Me.btn_color_material.BackColor = MiColorDialog.Color
            material_modificado = True
        End If
    End Sub

    Private Sub lst_cerramientos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btn_editar_cerramiento.Enabled = True
    End Sub

    ''' <summary>
    ''' TextChanged also fires when code fills the box, which is why every loader clears
    ''' material_modificado afterwards.
    ''' </summary>
    Private Sub txt_coef_conductividad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_conductividad.TextChanged
        Me.material_modificado = True
    End Sub

    Private Sub txt_coef_resistividad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_resistividad.TextChanged
        Me.material_modificado = True
    End Sub

    Private Sub txt_nombre_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_nombre_material.TextChanged
        ' Tracks the edited name as it is typed.
        nombre_material_seleccionado = Me.txt_nombre_material.Text
        Me.material_modificado = True
    End Sub

    Private Sub btn_editar_cerramiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_editar_cerramiento.Click
        Me.cargar_cerramiento()
    End Sub

    ''' <summary>
    ''' Invalid text shows message 129, restores the last accepted value and keeps the focus in the
    ''' box. Valid text on a material used by enclosures that differs from the accepted value only
    ''' raises the warning flag and isn't stored as accepted. Otherwise it is stored with '.' turned
    ''' into ','; for example, "0.25" becomes "0,25".
    ''' </summary>
    Private Sub txt_coef_conductividad_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_conductividad.LostFocus

        If Not funciones.funciones.isDouble(Me.txt_coef_conductividad.Text) Then
            Me.mostrar_aviso_conductividad = False
            Me.mostrar_mensaje(129, True, MsgBoxStyle.Exclamation, "")
            Me.txt_coef_conductividad.Text = Me.valor_anterior_de_txt_conductividad
            Me.txt_coef_conductividad.Focus()
        Else
            If (Me.lst_cerramientos.Items.Count > 0) And (Me.valor_anterior_de_txt_conductividad <> Me.txt_coef_conductividad.Text) Then
                Me.mostrar_aviso_conductividad = True
            Else
                Me.mostrar_aviso_conductividad = False
                ' The stored and shown value uses a decimal comma.
                Me.valor_anterior_de_txt_conductividad = Me.txt_coef_conductividad.Text.Replace(".", ",")
                Me.txt_coef_conductividad.Text = Me.valor_anterior_de_txt_conductividad
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works like the conductivity check with message 130, except that the extra Trim test lets
    ''' blank text through, so it goes on to be flagged or accepted.
    ''' </summary>
    Private Sub txt_coef_resistividad_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_resistividad.LostFocus
        If Not funciones.funciones.isDouble(Me.txt_coef_resistividad.Text) And Me.txt_coef_resistividad.Text.Trim <> "" Then
            Me.mostrar_aviso_resistividad = False
            Me.mostrar_mensaje(130, True, MsgBoxStyle.Exclamation, "")
            Me.txt_coef_resistividad.Text = Me.valor_anterior_de_txt_resistividad
            Me.txt_coef_resistividad.Focus()
        Else
            If (Me.lst_cerramientos.Items.Count > 0) And (Me.valor_anterior_de_txt_resistividad <> Me.txt_coef_resistividad.Text) Then
                Me.mostrar_aviso_resistividad = True
            Else
                Me.mostrar_aviso_resistividad = False
                Me.valor_anterior_de_txt_resistividad = Me.txt_coef_resistividad.Text.Replace(".", ",")
                Me.txt_coef_resistividad.Text = Me.valor_anterior_de_txt_resistividad
            End If


        End If
    End Sub

    Private Sub lst_cerramientos_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_cerramientos.DoubleClick
        Me.cargar_cerramiento()
    End Sub

    ''' <summary>
    ''' Fills the combo with each distinct type sorted by the first column. The combo is cleared
    ''' only when the query succeeds, so on an error it keeps its old items.
    ''' </summary>
    Private Sub cargar_tipos_materiales()

        SQL = "select distinct tipo_material from materiales_nuevos order by 1"

        ds = acceso_bd.ejecuta_consulta(SQL, error_txt)
        If error_txt = "" Then
            Me.ccf_tipo_material.Items.Clear()
            If ds.Tables(0).Rows.Count > 0 Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    Me.ccf_tipo_material.Items.Add(funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("tipo_material")))
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the selected material's row by name and then lists the enclosures that use it. A
    ''' standard material locks its name and coefficients. The first enclosure is selected so the
    ''' edit button has a target.
    ''' </summary>
    Private Sub cargar_datos_material()
        Dim nombre_cerramiento As String = ""


        Me.lst_cerramientos.Items.Clear()
        Me.lst_cerramientos.Text = ""

        If Me.lst_materiales.Items.Count > 0 Then
            If Me.lst_materiales.Text <> "" Then
                SQL = "SELECT * FROM  Materiales_nuevos where nombre = """ & texto_sql(CStr(Me.lst_materiales.SelectedItem), """") & """ "
                ds = acceso_bd.ejecuta_consulta(SQL, error_txt)
                If error_txt = "" Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        With ds.Tables(0).Rows(0)
                            Me.txt_nombre_material.Text = funciones.funciones.FixNull(.Item("nombre"))
                            ' Conductivity goes through obten_doble, but resistivity below is
                            ' shown as stored. Each accepted value is captured right after filling
                            ' so LostFocus compares against the loaded text.
                            Me.txt_coef_conductividad.Text = funciones.funciones.FixNull(funciones.funciones.obten_doble(.Item("conductividad")))
                            valor_anterior_de_txt_conductividad = Me.txt_coef_conductividad.Text
                            Me.txt_coef_resistividad.Text = funciones.funciones.FixNull(.Item("resistividad"))
                            valor_anterior_de_txt_resistividad = Me.txt_coef_resistividad.Text
                            Me.ccf_tipo_material.SelectedItem = funciones.funciones.FixNull(.Item("tipo_material"))
                            Try
                                ' Values that Boolean.Parse rejects, such as "1" or a null, leave
                                ' the box unchecked.
                                Me.cbx_norma_material.Checked = Boolean.Parse(.Item("en_norma"))
                            Catch ex As Exception
                                Me.cbx_norma_material.Checked = False
                            End Try
                            Try
                                ' The colour is stored as a signed ARGB integer, so -1 gives
                                ' opaque white. An unparsable or empty value falls back to
                                ' SteelBlue.
                                Me.btn_color_material.BackColor = Drawing.Color.FromArgb(Integer.Parse(funciones.funciones.FixNull(.Item("color"))))
                            Catch ex As Exception
                                Me.btn_color_material.BackColor = Drawing.Color.SteelBlue
                            End Try
                        End With


                        ' This query encloses the name in single quotes, so texto_sql doubles
                        ' single quotes here.
                        SQL = "SELECT DISTINCT nombre_cerramiento FROM Cerramientos_Materiales_CTE WHERE nombre_material = '" & texto_sql(Me.txt_nombre_material.Text, "'") & "'"
                        Dim ds2 As Data.DataSet
                        ds2 = Me.acceso_bd.ejecuta_consulta(SQL, error_txt)
                        If error_txt = "" Then
                            If ds2.Tables(0).Rows.Count > 0 Then
                                For i As Integer = 0 To ds2.Tables(0).Rows.Count - 1
                                    nombre_cerramiento = ds2.Tables(0).Rows(i).Item("nombre_cerramiento")
                                    ' Skips names already in the list, so each enclosure appears
                                    ' once.
                                    If Me.lst_cerramientos.Items.IndexOf(nombre_cerramiento) < 0 Then
                                        Me.lst_cerramientos.Items.Add(nombre_cerramiento)
                                    End If

                                Next
                            End If
                        End If
                    End If
                End If
            End If

        End If

        ' Standard materials get their name and both coefficients read-only, on a pale blue
        ' background.
        If Me.cbx_norma_material.Checked Then
            Me.txt_coef_conductividad.ReadOnly = True
            Me.txt_nombre_material.ReadOnly = True
            Me.txt_coef_resistividad.ReadOnly = True
            Me.txt_coef_resistividad.BackColor = Drawing.Color.FromArgb(226, 236, 242)
            Me.txt_coef_conductividad.BackColor = Drawing.Color.FromArgb(226, 236, 242)
            Me.txt_nombre_material.BackColor = Drawing.Color.FromArgb(226, 236, 242)
        Else
            Me.txt_coef_resistividad.ReadOnly = False
            Me.txt_coef_conductividad.ReadOnly = False
            Me.txt_nombre_material.ReadOnly = False
            Me.txt_coef_resistividad.BackColor = Drawing.Color.White
            Me.txt_coef_conductividad.BackColor = Drawing.Color.White
            Me.txt_nombre_material.BackColor = Drawing.Color.White
        End If
        ' Cleared after filling because the text assignments above raised TextChanged.
        Me.material_modificado = False
        If Me.lst_cerramientos.Items.Count > 0 Then
            Me.btn_editar_cerramiento.Enabled = True
            Me.lst_cerramientos.SelectedIndex = 0
        Else
            Me.btn_editar_cerramiento.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' If the name at indice is no longer in the table, or the lookup fails, it clears the modified
    ''' flag and reloads the list for the current type. If the name exists, nothing changes.
    ''' </summary>
    Private Sub comprobar_si_es_material_nuevo(ByVal indice As Integer)
        If indice >= 0 Then
            SQL = "SELECT * FROM Materiales_nuevos WHERE nombre = '" & texto_sql(CStr(lst_materiales.Items.Item(indice)), "'") & "'"
            ds = Me.acceso_bd.ejecuta_consulta(SQL, error_txt)
            If error_txt = "" Then
                If ds.Tables(0).Rows.Count < 1 Then
                    material_modificado = False
                    cargar_materiales(funciones.funciones.FixNull(Me.ccf_tipo_material.Text))
                End If
            Else
                material_modificado = False
                cargar_materiales(funciones.funciones.FixNull(Me.ccf_tipo_material.Text))
            End If
        End If
    End Sub

    Private Sub txt_nombre_material_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_nombre_material.MouseHover
        ' Shows the full current name as the box's tooltip.
        Me.ToolTip1.SetToolTip(Me.txt_nombre_material, Me.txt_nombre_material.Text)
    End Sub

    ''' <summary>
    ''' A type whose materials were all deleted lists none and clears the fields, as Eliminar does.
    ''' </summary>
    Private Sub ccf_tipo_material_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_tipo_material.SelectedIndexChanged
        ' Reloading the list clears it; selecting index 0 then raises
        ' lst_materiais_SelectedIndexChanged, which fills the fields.
        Me.cargaMaterialesTipo()
        If lst_materiales.Items.Count > 0 Then Me.lst_materiales.SelectedIndex = 0 Else activar_caracteristicas(False)
    End Sub

    ''' <summary>
    ''' A Nothing value gives "". Under MySql each backslash is doubled first, and then the given
    ''' quote character is doubled; for example, O'Brien with "'" becomes O''Brien.
    ''' </summary>
    Private Function texto_sql(ByVal valor As String, ByVal comilla As String) As String
        If valor Is Nothing Then Return ""
        If Me.tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.MySql Then valor = valor.Replace("\", "\\")
        Return valor.Replace(comilla, comilla & comilla)
    End Function
    ''' <summary>
    ''' The flag is cleared before the fields are emptied, so emptying a filled box sets it back to
    ''' True through TextChanged. The colour and type of the previous material stay as they were.
    ''' </summary>
    Private Sub btn_nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        material_modificado = False
        activar_caracteristicas(True)
        ' A new material is not a standard one, whatever the one shown before was.
        cbx_norma_material.Checked = False
        ' Unlocks the three boxes, because the previous material may have been a locked standard
        ' one.
        For Each caixa As TextBox In New TextBox() {txt_nombre_material, txt_coef_conductividad, txt_coef_resistividad}
            caixa.ReadOnly = False
            caixa.BackColor = Drawing.Color.White
        Next
    End Sub

    ''' <summary>
    ''' Saves the material shown in Materiales_nuevos: the row with its name is updated, or a new one is inserted.
    ''' </summary>
    Private Sub btn_guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A blank name stops the save with message 146.
        If txt_nombre_material.Text.Trim = "" Then
            Me.mostrar_mensaje(146, True, MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        Dim m As Tipos_de_datos.Estructuras.material
        m.nome = txt_nombre_material.Text
        m.tipo_material = ccf_tipo_material.Text
        ' Conductivity is converted with obten_doble, while resistivity is passed as typed.
        m.conductividade = funciones.funciones.obten_doble(txt_coef_conductividad.Text)
        m.resistividade = txt_coef_resistividad.Text
        m.en_norma = cbx_norma_material.Checked
        m.cor = btn_color_material.BackColor
        ' On success the current type's list is reloaded and the saved name reselected, which
        ' raises the selection handler and reloads the fields from the table.
        If funciones.funciones.guardar_material(m, conexion, True) Then
            cargaMaterialesTipo()
            lst_materiales.SelectedItem = m.nome
            material_modificado = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the data of the material picked in the list.
    ''' </summary>
    Private Sub lst_materiais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Index -1 occurs while cargar_materiales clears the list or when nothing is selected;
        ' returning keeps the fields as they are.
        If lst_materiales.SelectedIndex < 0 Then Exit Sub
        pos_material_anterior_seleccionado = pos_material_seleccionado
        pos_material_seleccionado = lst_materiales.SelectedIndex
        ' Clears and enables the fields before cargar_datos_material fills them.
        activar_caracteristicas(True)
        cargar_datos_material()
    End Sub

    Private Sub frm_xestion_materiais_CTE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Skipped when the constructor found no connection.
        If Not conexion Is Nothing Then acceso_bd.cerrar_conexion()
    End Sub

    ''' <summary>
    ''' Lists the materials of the type chosen in the combo.
    ''' </summary>
    Private Sub cargaMaterialesTipo()
        cargar_materiales(funciones.funciones.FixNull(ccf_tipo_material.Text))
    End Sub

    ''' <summary>
    ''' Opens the enclosure chosen among those that use the material, with that material selected,
    ''' and shows the material again afterwards.
    ''' </summary>
    Private Sub cargar_cerramiento()
        ' Does nothing when no enclosure is selected.
        If lst_cerramientos.Text = "" Then Exit Sub
        ' Opens the enclosure form in modify mode with all three connections, the connection type
        ' and this form's language, naming the enclosure and the material to select.
        Dim f As New Form_Calculo_Termico_Dos_Peches_CTE(conexionG, conexionP, conexionCat, tipo_conexion, Tipos_de_datos.Enumerados.tipo_acceso.modificar)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        f.sNom_peche = lst_cerramientos.Text
        f.nome_material = txt_nombre_material.Text
        f.ShowDialog(Me)
        f.Dispose()
        ' Reloads the material after the modal dialog closes so its fields and enclosure list show
        ' what is stored.
        cargar_datos_material()
    End Sub

End Class
