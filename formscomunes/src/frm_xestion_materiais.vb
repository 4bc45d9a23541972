' Lets the user browse, create, edit, delete and save rows of the Material table through one OleDb
' connection picked in the constructor. Picking a name in lst_materiales runs
' activar_caracteristicas and then cargar_datos_material, which fill the detail boxes and list the
' enclosures in Cerramientos_Materiales that use the material. cargar_materiales rebuilds the name
' list after a delete or a save. The text and colour handlers set material_modificado, and the
' loading and saving paths clear it. The previous text of each coefficient box is kept so a bad
' entry can be reverted on losing focus, and opening an enclosure shows a modal form and then
' reloads the material.
Imports funciones.Mensaxes.NET
Imports funciones.Multiidioma

Imports System.Data.SqlClient
Imports OleDb
Imports Acceso_datos.Acceso_datos
Imports Tipos_de_datos
Imports funciones


''' <summary>
''' Formulario para gestionar los materiales
''' </summary>
''' <remarks></remarks>
Public Class frm_xestion_materiais
    Inherits formulario_resx.form_resx

#Region "Declaracion de variables"


    ''' <summary>
    ''' Shared by every query in the form and overwritten by each one.
    ''' </summary>
    Private SQL As String
    ''' <summary>
    ''' The query, delete and lookup paths treat an empty string as success and any other text as
    ''' failure.
    ''' </summary>
    Private error_txt As String = ""
    Private ds As DataSet
    Private conexionG As OleDbConnection
    Private conexionP As OleDbConnection

    ''' <summary>
    ''' The connection chosen in the constructor from conexionG or conexionP. It is Nothing when
    ''' tipo_conexion is neither Global nor Proxecto.
    ''' </summary>
    Private conexion As OleDbConnection
    Private tipo_conexion As Enumerados.tipo_conexion
    Private acceso_bd As Acceso_datos.Acceso_datos
    Private array_materiales As Estructuras.material()

    Private array_cerramientos As String()()
    Private nombre_material_anterior_en_lista_seleccionado As String
    Private nombre_material_en_lista_seleccionado As String
    Private nombre_material_seleccionado As String
    ''' <summary>
    ''' Index of the material shown now, with -1 meaning none. Each selection change copies it into
    ''' pos_material_anterior_seleccionado before it is replaced.
    ''' </summary>
    Private pos_material_seleccionado As Integer = -1
    Private pos_material_anterior_seleccionado As Integer = -1
    Private material_modificado As Boolean = False
    ''' <summary>
    ''' The last accepted text of the conductivity box. It is set when a material is loaded and when
    ''' a valid value is accepted, and it is restored when the entry cannot be parsed.
    ''' </summary>
    Private valor_anterior_de_txt_conductividad As String
    Private valor_anterior_de_txt_resistividad As String
    ''' <summary>
    ''' Set when a coefficient changes while enclosures use the material, and cleared when the new
    ''' value is accepted or is invalid.
    ''' </summary>
    Private mostrar_aviso_conductividad As Boolean = False
    Private mostrar_aviso_resistividad As Boolean = False
    Private mouseOffset As Point
    Private isMouseDown As Boolean = False
    Private selectedBit As Boolean = False
#End Region

#Region "constructor"
    ''' <summary>
    ''' Picks the working connection from tipo_conexion and gives it to acceso_bd. The controls are
    ''' built only when such a connection exists.
    ''' </summary>
    Public Sub New(ByVal conexionG As OleDbConnection, ByVal conexionP As OleDbConnection, _
                   ByVal tipo_conexion As Enumerados.tipo_conexion)


        Me.tipo_conexion = tipo_conexion
        Me.conexionG = conexionG
        Me.conexionP = conexionP

        Select Case Me.tipo_conexion

            Case Enumerados.tipo_conexion.Global
                conexion = Me.conexionG

            Case Enumerados.tipo_conexion.Proxecto
                conexion = conexionP

            Case Else
                conexion = Nothing
        End Select

        acceso_bd = New Acceso_datos.Acceso_datos

        ' With no connection, the form is closed and disposed before InitializeComponent, so none
        ' of its controls are created.
        If conexion Is Nothing Then
            Me.Close()
            Me.Dispose(True)
        Else
            acceso_bd.conexion = Me.conexion
            ' Llamada necesaria para el Diseñador.
            InitializeComponent()
            ' These three controls have no Handles clause, so they are wired here, only after
            ' InitializeComponent has created them.
            AddHandler btn_guardar.Click, AddressOf btn_guardar_Click
            AddHandler lst_materiales.SelectedIndexChanged, AddressOf lst_materiais_SelectedIndexChanged
            AddHandler Lbl_axuda.Click, AddressOf Lbl_axuda_Click
        End If

        ' Attached on both paths, so the Closing handler runs even when the form was built without
        ' a connection.
        AddHandler MyBase.Closing, AddressOf frm_xestion_materiais_Closing

    End Sub

#End Region


#Region "Funciones y procedimientos privados"
    ''' <summary>
    ''' Obtiene los datos de los materiales de la base de datos y los muestra en el listBox_materiales
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cargar_materiales()


        ' Ordered by name, so positions in lst_materiales follow alphabetical order, which the
        ' delete path relies on to select the neighbouring item.
        SQL = "SELECT * FROM  Material ORDER BY nombre"
        ds = acceso_bd.ejecuta_consulta(SQL, error_txt)


        ' The list is emptied before the result is checked, so a failed query leaves it empty.
        lst_materiales.Items.Clear()
        lst_materiales.Text = ""
        If error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim a As Integer


                For a = 0 To ds.Tables(0).Rows.Count - 1
                    lst_materiales.Items.Add(ds.Tables(0).Rows(a).Item("nombre"))

                Next a


            End If

        End If

    End Sub

    ''' <summary>
    ''' Función que se ejecuta al cargarse el formulario. Carga los materiales de la base de datos
    ''' y selecciona el primero del Listbox
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frm_xestion_materiais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        material_modificado = False
        cargar_materiales()
        If lst_materiales.Items.Count > 0 Then
            ' Reset so that the first selection change stores -1 as the previous position.
            pos_material_seleccionado = -1
            ' Setting the index raises SelectedIndexChanged, which loads the first material into
            ' the detail boxes.
            lst_materiales.SelectedIndex = 0

        End If
        selectedBit = True
        Me.ResizeRedraw = True
        Me.Refresh()
    End Sub
    Private Sub lb_cierra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        acceso_bd.cerrar_conexion()
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub btn_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_eliminar.Click

        ' Si hay datos seleccionados
        Dim pos_eliminar As Integer = lst_materiales.SelectedIndex
        ' A material that any listed enclosure uses cannot be deleted; message 127 is shown
        ' instead.
        If pos_eliminar > -1 Then
            ' eliminar el material seleccionado
            If lst_cerramientos.Items.Count > 0 Then
                mostrar_mensaje(127, True, MsgBoxStyle.Information, "")

            Else
                ' The name goes inside a double-quoted literal, so embedded double quotes are
                ' doubled.
                SQL = "DELETE  FROM  Material where nombre = """ & Replace(lst_materiales.Text, """", """""") & """ "
                error_txt = acceso_bd.ejecuta_actualizacion(SQL)
                ' Kept aside because cargar_materiales overwrites error_txt with the outcome of
                ' its own query.
                Dim error_eliminar As String = error_txt

                ' Actualizamos la lista
                cargar_materiales()
                error_txt = error_eliminar

                If error_txt = "" Then

                    If lst_materiales.Items.Count < 1 Then
                        activar_caracteristicas(False)
                        material_modificado = False
                    Else

                        ' Selects the item that came before the deleted one. For example, deleting
                        ' index 3 selects index 2. Deleting index 0 sets no selection here.
                        If (pos_eliminar > 0) Then
                            material_modificado = False
                            lst_materiales.SelectedIndex = pos_eliminar - 1
                        End If

                    End If
                End If ' No hay error


            End If


        End If

    End Sub

    ''' <summary>
    ''' Pasar a modo ver los datos
    ''' </summary>
    ''' <param name="activar"></param>
    ''' <remarks></remarks>
    Private Sub activar_caracteristicas(ByVal activar As Boolean)
        ' Every field and the enclosure list are cleared whatever the value of activar. The colour
        ' is left unchanged; Nuevo clears the standard-material checkbox.
        lbl_cerramientos.Enabled = activar
        lbl_coef_conductividad.Enabled = activar
        lbl_coef_resistividad.Enabled = activar
        lbl_color_material.Enabled = activar
        lbl_nombre_material.Enabled = activar
        lbl_tipo_material.Enabled = activar

        lst_cerramientos.Items.Clear()
        lst_cerramientos.Text = ""

        lst_cerramientos.Enabled = activar
        txt_coef_conductividad.Text = ""
        txt_coef_conductividad.Enabled = activar
        txt_coef_resistividad.Text = ""
        txt_coef_resistividad.Enabled = activar
        txt_nombre_material.Text = ""
        txt_nombre_material.Enabled = activar
        txt_tipo_material.Text = ""
        txt_tipo_material.Enabled = activar
        btn_color_material.Visible = activar


    End Sub

    Private Sub btn_nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuevo.Click
        material_modificado = False
        activar_caracteristicas(True)
        ' A new material is not a standard one, whatever the one shown before was.
        cbx_norma_material.Checked = False
        ' Unlocks the three boxes that cargar_datos_material makes read-only for standard
        ' materials. The resistivity box is never locked there.
        For Each caixa As TextBox In New TextBox() {txt_nombre_material, txt_coef_conductividad, txt_tipo_material}
            caixa.ReadOnly = False
            caixa.BackColor = Color.White
        Next

    End Sub

    Private Sub cargar_nuevo_material(ByVal nombre_material As String)
        Me.activar_caracteristicas(True)
        txt_nombre_material.Text = nombre_material
        ' CStr follows the current culture, so under a comma-decimal culture the box shows "0,1".
        txt_coef_conductividad.Text = CStr(0.1)
        txt_coef_resistividad.Text = ""
        cbx_norma_material.Checked = False
        btn_color_material.BackColor = Color.SteelBlue
        ' Cleared only after the boxes are filled, because each Text assignment raises TextChanged
        ' and sets the flag again.
        material_modificado = False
        mostrar_aviso_conductividad = False
        mostrar_aviso_resistividad = False
    End Sub

    Private Sub btn_color_material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_color_material.Click
        Dim x1 As New System.Drawing.Color
        Dim colorDialog1 As ColorDialog = New ColorDialog()
        colorDialog1.ShowDialog(Me)
        ' The dialog result is not checked, and the dialog starts at black, so cancelling and
        ' picking black both leave the colour unchanged.
        If Not colorDialog1.Color.Equals(Color.Black) Then
            btn_color_material.BackColor = colorDialog1.Color
            ' cambiar color
            material_modificado = True
        End If

    End Sub
    Private Sub lst_cerramientos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        btn_editar_cerramiento.Enabled = True

    End Sub

    Private Sub txt_coef_conductividad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_conductividad.TextChanged
        material_modificado = True

    End Sub

    Private Sub txt_coef_resistividad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_resistividad.TextChanged
        material_modificado = True

    End Sub

    Private Sub txt_nombre_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_nombre_material.TextChanged
        ' Keeps nombre_material_seleccionado equal to whatever the name box holds, including while
        ' a material is being loaded.
        nombre_material_seleccionado = txt_nombre_material.Text
        material_modificado = True
    End Sub

    Private Sub txt_tipo_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_tipo_material.TextChanged
        material_modificado = True
    End Sub

    Private Sub btn_editar_cerramiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_editar_cerramiento.Click

        cargar_cerramiento()


    End Sub


    Private Sub txt_coef_conductividad_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_conductividad.LostFocus
        ' Unparsable text brings up message 129, puts back the last accepted value and returns
        ' focus to the box.
        If Not isDouble(txt_coef_conductividad.Text) Then
            mostrar_aviso_conductividad = False
            mostrar_mensaje(129, True, MsgBoxStyle.Exclamation, "")
            txt_coef_conductividad.Text = valor_anterior_de_txt_conductividad
            txt_coef_conductividad.Focus()

        Else
            ' When enclosures use the material and the value changed, only the warning flag is
            ' raised. The previous value stays the one that was loaded, and the text is not
            ' normalised.
            If lst_cerramientos.Items.Count > 0 And valor_anterior_de_txt_conductividad <> txt_coef_conductividad.Text Then

                mostrar_aviso_conductividad = True
            Else
                mostrar_aviso_conductividad = False
                ' Dots become commas before the value is stored as accepted, so "0.04" becomes
                ' "0,04".
                valor_anterior_de_txt_conductividad = txt_coef_conductividad.Text.Replace(".", ",")
                txt_coef_conductividad.Text = valor_anterior_de_txt_conductividad
            End If
        End If
    End Sub


    Private Sub txt_coef_resistividad_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_coef_resistividad.LostFocus
        ' An empty resistivity is accepted, unlike the conductivity box, which must always parse.
        If Not isDouble(txt_coef_resistividad.Text) And txt_coef_resistividad.Text.Trim <> "" Then
            mostrar_aviso_resistividad = False
            mostrar_mensaje(130, True, MsgBoxStyle.Exclamation, "")
            txt_coef_resistividad.Text = valor_anterior_de_txt_resistividad
            txt_coef_resistividad.Focus()
        Else

            ' Same rule as for conductivity: a changed value with enclosures present only raises
            ' the warning flag.
            If lst_cerramientos.Items.Count > 0 And valor_anterior_de_txt_resistividad <> txt_coef_resistividad.Text Then
                mostrar_aviso_resistividad = True
            Else
                mostrar_aviso_resistividad = False
                valor_anterior_de_txt_resistividad = txt_coef_resistividad.Text.Replace(".", ",")
                txt_coef_resistividad.Text = valor_anterior_de_txt_resistividad

            End If

        End If
    End Sub

    Private Sub lst_cerramientos_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_cerramientos.DoubleClick

        cargar_cerramiento()
    End Sub



    Private Sub cargar_datos_material()
        ' cargar cerramientos, los datos del material
        Dim nombre_cerramiento As String = ""


        lst_cerramientos.Items.Clear()
        lst_cerramientos.Text = ""
        Dim ds_cerramientos As DataSet
        If lst_materiales.Items.Count > 0 Then
            If lst_materiales.Text <> "" Then
                ' The selected item's name is placed in a double-quoted literal with its double
                ' quotes doubled.
                SQL = "SELECT * FROM  Material where nombre = """ & Replace(CStr(lst_materiales.SelectedItem), """", """""") & """ "
                ds = acceso_bd.ejecuta_consulta(SQL, error_txt)

                If error_txt = "" Then
                    If ds.Tables(0).Rows.Count > 0 Then


                        With ds.Tables(0).Rows(0)
                            txt_nombre_material.Text = FixNull(.Item("nombre"))
                            txt_coef_conductividad.Text = FixNull(obten_doble(.Item("conductividad")))
                            ' Captured after loading, so the LostFocus handlers revert to the
                            ' stored value and not to something typed earlier.
                            valor_anterior_de_txt_conductividad = txt_coef_conductividad.Text
                            txt_coef_resistividad.Text = FixNull(.Item("resistividad"))
                            valor_anterior_de_txt_resistividad = txt_coef_resistividad.Text
                            txt_tipo_material.Text = FixNull(.Item("tipo_material"))
                            Try
                                ' Parses the stored value as a Boolean. A null or unparsable value
                                ' leaves the box unchecked.
                                cbx_norma_material.Checked = Boolean.Parse(.Item("en_norma"))
                            Catch ex As Exception
                                cbx_norma_material.Checked = False
                            End Try
                            Try
                                ' The colour is stored as a signed ARGB integer. For example,
                                ' -16777216 is 0xFF000000, which is opaque black. A missing or
                                ' unparsable value falls back to SteelBlue.
                                btn_color_material.BackColor = Color.FromArgb(Integer.Parse(FixNull(.Item("color"))))
                            Catch ex As Exception
                                btn_color_material.BackColor = Color.SteelBlue
                            End Try
                        End With

                        ' Single-quoted literal with apostrophes doubled, so ab'c is sent as
                        ' 'ab''c'. The name comes from the box just filled from the row.
                        SQL = "SELECT DISTINCT nombre_cerramiento FROM Cerramientos_Materiales WHERE nombre_material = '" & Replace(txt_nombre_material.Text, "'", "''") & "'"
                        ds_cerramientos = acceso_bd.ejecuta_consulta(SQL, error_txt)

                        If error_txt = "" Then

                            If ds_cerramientos.Tables(0).Rows.Count > 0 Then
                                For a As Integer = 0 To ds_cerramientos.Tables(0).Rows.Count - 1

                                    nombre_cerramiento = ds_cerramientos.Tables(0).Rows(a).Item("nombre_cerramiento")
                                    ' Skips any name already in the list, so each enclosure is
                                    ' listed once.
                                    If lst_cerramientos.Items.IndexOf(nombre_cerramiento) < 0 Then

                                        lst_cerramientos.Items.Add(nombre_cerramiento)

                                    End If
                                Next
                            End If
                        End If

                    End If ' If ds.Tables(0).Rows.Count > 0
                End If
            End If 'If lst_materiales.Text <> "" Then
        End If ' If lst_materiales.Items.Count > 0 Then


        ' A standard material has its name, conductivity and type locked and shaded. Resistivity
        ' stays editable either way.
        If cbx_norma_material.Checked() Then
            txt_coef_conductividad.ReadOnly = True
            txt_nombre_material.ReadOnly = True
            txt_tipo_material.ReadOnly = True
            txt_coef_conductividad.BackColor = Color.FromArgb(226, 236, 242)
            txt_nombre_material.BackColor = Color.FromArgb(226, 236, 242)
            txt_tipo_material.BackColor = Color.FromArgb(226, 236, 242)
        Else
            txt_coef_conductividad.ReadOnly = False
            txt_nombre_material.ReadOnly = False
            txt_tipo_material.ReadOnly = False

            txt_coef_conductividad.BackColor = Color.White
            txt_nombre_material.BackColor = Color.White
            txt_tipo_material.BackColor = Color.White
        End If

        ' Cleared after all the boxes are filled, because each assignment above raised a
        ' TextChanged handler that set it.
        material_modificado = False
        If lst_cerramientos.Items.Count > 0 Then

            btn_editar_cerramiento.Enabled = True
            ' Selecting the first enclosure gives lst_cerramientos a non-empty Text, which
            ' cargar_cerramiento needs before it opens anything.
            lst_cerramientos.SelectedIndex = 0
        Else
            btn_editar_cerramiento.Enabled = False
        End If


    End Sub


    ''' <summary>
    ''' Si el material seleccionado no está en la base de datos
    ''' quitarlo de la lista
    ''' </summary>
    ''' <param name="indice"></param>
    ''' <remarks></remarks>
    Private Sub comprobar_si_es_material_nuevo(ByVal indice As Integer)
        ' Looks up the name at indice. If no row matches, or the query fails, the list is reloaded
        ' from the table, which drops that name.
        SQL = "SELECT * FROM Material WHERE nombre = '" & Replace(CStr(lst_materiales.Items.Item(indice)), "'", "''") & "'"
        ds = acceso_bd.ejecuta_consulta(SQL, error_txt)

        If error_txt = "" Then

            If ds.Tables(0).Rows.Count < 1 Then
                material_modificado = False
                cargar_materiales()

            End If
        Else
            material_modificado = False
            cargar_materiales()
        End If
    End Sub


#End Region


    ''' <summary>
    ''' Saves the material shown: the row with its name is updated, or a new one is inserted.
    ''' </summary>
    Private Sub btn_guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A blank or all-space name makes the save do nothing.
        If txt_nombre_material.Text.Trim = "" Then Exit Sub
        Dim m As Estructuras.material
        m.nome = txt_nombre_material.Text
        m.tipo_material = txt_tipo_material.Text
        ' Conductivity is parsed with obten_doble, while resistivity is passed on as the text in
        ' the box.
        m.conductividade = obten_doble(txt_coef_conductividad.Text)
        m.resistividade = txt_coef_resistividad.Text
        m.en_norma = cbx_norma_material.Checked
        m.cor = btn_color_material.BackColor
        If guardar_material(m, conexion) Then
            cargar_materiales()
            ' Reselecting by name after the reload raises SelectedIndexChanged, so the boxes show
            ' the saved row as it now reads.
            lst_materiales.SelectedItem = m.nome
            material_modificado = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the data of the material picked in the list.
    ''' </summary>
    Private Sub lst_materiais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The index is -1 when cargar_materiales clears the list. Leaving at once keeps the detail
        ' boxes as they were.
        If lst_materiales.SelectedIndex < 0 Then Exit Sub
        pos_material_anterior_seleccionado = pos_material_seleccionado
        pos_material_seleccionado = lst_materiales.SelectedIndex
        ' Enables and empties the detail boxes before cargar_datos_material fills them from the
        ' database.
        activar_caracteristicas(True)
        cargar_datos_material()
    End Sub

    ''' <summary>
    ''' The help mark beside the resistivity note tells where the vapour resistivities come from.
    ''' </summary>
    Private Sub Lbl_axuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the text of the resistivity note label as an information message.
        mostrar_mensaje(Me.lb_info_rersistividad.Text, MsgBoxStyle.Information)
    End Sub

    Private Sub frm_xestion_materiais_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' The connection is closed only when the constructor found one.
        If Not conexion Is Nothing Then acceso_bd.cerrar_conexion()
    End Sub

    ''' <summary>
    ''' Opens the closure chosen among those that use the material, with that material's layer
    ''' selected, and shows the material again afterwards.
    ''' </summary>
    Private Sub cargar_cerramiento()
        ' Nothing happens unless an enclosure is selected in lst_cerramientos.
        If lst_cerramientos.Text = "" Then Exit Sub
        ' The enclosure form gets both connections and the same tipo_conexion, and it is opened in
        ' modify mode.
        Dim f As New Form_Calculo_Termico_Dos_Peches(conexionG, conexionP, tipo_conexion, Enumerados.tipo_acceso.modificar)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        ' The enclosure is named by the selected item, and the material name is passed so that the
        ' form can pick that material's layer.
        f.sNom_peche = lst_cerramientos.Text
        f.nome_material = txt_nombre_material.Text
        f.ShowDialog(Me)
        f.Dispose()
        ' Runs after the modal dialog closes, so the boxes and the enclosure list are read again
        ' from the database.
        cargar_datos_material()
    End Sub

End Class
