' Lets the user pick a material from the materiales_nuevos table in two steps, first a material
' type and then a material of that type, and keeps the chosen record in material_a_cargar. Loading
' the form fills the type list. Selecting a type reloads the material list and selects its first
' entry, and that selection reads the full row and shows its properties. Callers should set
' aislantes and call setMaterialCargado before showing the form so the filter and preselection
' apply. After the dialog closes they read the result back with getMaterialCargado.
Imports Acceso_datos.Acceso_datos
Imports formulario_resx.form_resx
Imports Tipos_de_datos.Estructuras
Imports Tipos_de_datos.Enumerados
Imports funciones

Public Class form_cargar_material
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Holds the material being edited or chosen; it is filled by setMaterialCargado and
    ''' overwritten field by field whenever combo_materiales changes selection.
    ''' </summary>
    Private material_a_cargar As material
    Private acceso_bd As New Acceso_datos.Acceso_datos()
    ''' <summary>
    ''' Passed to every query call on acceso_bd, so it holds whatever error text the last query
    ''' produced.
    ''' </summary>
    Public error_txt As String


    Private conexionG As OleDb.OleDbConnection
    Private conexionP As OleDb.OleDbConnection
    Private tipo_conexion As tipo_conexion

    Private funciones As New funciones.funciones()
    ''' <summary>
    ''' When True, the type list is limited to 'AISLANTES' and the insulation thickness controls are
    ''' shown; it is read during Load, so it must be set before the form is displayed.
    ''' </summary>
    Public aislantes As Boolean = False

    ''' <summary>
    ''' Stores both connections and the database kind; every query in this form goes through
    ''' conexionG.
    ''' </summary>
    Public Sub New(ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, Optional ByVal tipo_conexion As tipo_conexion = tipo_conexion.access)
        MyBase.New()

        'obtemos as conexiones
        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.tipo_conexion = tipo_conexion
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Form_cargar_material_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'cargamos los tipos de material 
        cargar_tipo_materiales()
    End Sub

    Private Sub cargar_tipo_materiales()
        Dim DS As System.Data.DataSet
        Dim tipo_material As String
        Dim consulta As String
        Dim i As Integer
        Dim textoMaterial As String

        Select Case tipo_conexion
            Case tipo_conexion.access, tipo_conexion.firebird, tipo_conexion.mysql
                acceso_bd.conexion = conexionG
                If Not aislantes Then  'SE AGREGO PARA EVITAR QUE SE MUESTREN TODOS LOS MATERIALES EN LA LISTA EN CTE 2.0.11.1 EN UPDATE 1.0.4.5
                    consulta = "select  tipo_material  from materiales_nuevos group by tipo_material"
                Else
                    consulta = "select  tipo_material  from materiales_nuevos where tipo_material = 'AISLANTES'  group by tipo_material"
                End If
                DS = acceso_bd.ejecuta_consulta(consulta, error_txt)


                ' Each type is added to the combo, and the drop-down is widened to the widest
                ' measured text so long names are not cut off.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    tipo_material = CType(DS.Tables(0).Rows(i)("tipo_material"), String)
                    If combo_tipo_materiales.DropDownWidth < System.Windows.Forms.TextRenderer.MeasureText(tipo_material, combo_tipo_materiales.Font).Width Then
                        combo_tipo_materiales.DropDownWidth = System.Windows.Forms.TextRenderer.MeasureText(tipo_material, combo_tipo_materiales.Font).Width
                    End If
                    combo_tipo_materiales.Items.Add(tipo_material)
                Next
                If Not aislantes Then 'SE AGREGO PARA EVITAR QUE SE MUESTREN TODOS LOS MATERIALES EN LA LISTA EN CTE 2.0.11.1 EN UPDATE 1.0.4.5
                    'SOLO SE CARGAN LOS DATOS SI NO ES EL FROMULARIO DE LISTA DE AISLANTES EN CABLES SUBTERRANEOS
                Else
                    tb_espesor_aislante.Visible = True
                    lb_espesor_aislante.Visible = True
                End If
                ' With a preset material, its type is written into the type combo, which loads
                ' that type's materials; otherwise the first type is selected, which loads its
                ' materials and selects the first one.
                If combo_tipo_materiales.Items.Count > 0 Then
                    If material_a_cargar.nome <> "" Then
                        ' The name is copied first because loading the material list selects its
                        ' first entry, and that selection handler overwrites
                        ' material_a_cargar.nome.
                        textoMaterial = material_a_cargar.nome
                        combo_tipo_materiales.Text = material_a_cargar.tipo_material
                        combo_materiales.Text = textoMaterial
                        ' Writing the thickness fires tb_espesor_aislante_TextChanged, which
                        ' stores it back into grosor unless the text is empty or "0".
                        tb_espesor_aislante.Text = CStr(material_a_cargar.grosor)
                    Else
                        combo_tipo_materiales.SelectedIndex = 0
                    End If
                End If

        End Select
    End Sub

    Private Sub cargar_materiales(ByVal tipo_material As String)
        Dim DS As System.Data.DataSet
        Dim nombre As String
        Dim consulta As String


        ' Cleared first so switching types never mixes materials from two types.
        combo_materiales.Items.Clear()

        Dim i As Integer
        Select Case tipo_conexion

            Case tipo_conexion.access, tipo_conexion.firebird, tipo_conexion.mysql
                acceso_bd.conexion = conexionG
                ' Single quotes are doubled so names containing an apostrophe stay inside the SQL
                ' string literal.
                consulta = "Select * from materiales_nuevos where tipo_material='" & Replace(tipo_material, "'", "''") & "'"
                DS = acceso_bd.ejecuta_consulta(consulta, error_txt)
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    nombre = CType(DS.Tables(0).Rows(i)("nombre"), String)
                    If combo_materiales.DropDownWidth < System.Windows.Forms.TextRenderer.MeasureText(nombre, combo_materiales.Font).Width Then
                        combo_materiales.DropDownWidth = System.Windows.Forms.TextRenderer.MeasureText(nombre, combo_materiales.Font).Width
                    End If
                    combo_materiales.Items.Add(nombre)
                Next
        End Select
        ' Selecting index 0 raises combo_materiales_SelectedIndexChanged, so the property fields
        ' always show the first material of a newly chosen type.
        If combo_materiales.Items.Count > 0 Then
            combo_materiales.SelectedIndex = 0
        End If
    End Sub

    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click

        ' The dialog returns OK only when a material name is present; otherwise the click does
        ' nothing and the form stays open.
        If combo_materiales.Text <> "" Then
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub combo_materiales_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_materiales.SelectedIndexChanged
        Dim material, consulta As String
        Dim DS As System.Data.DataSet = Nothing
        material = combo_materiales.Text

        If material <> "" Then
            consulta = "SELECT * FROM materiales_nuevos WHERE nombre = '" & Replace(material, "'", "''") & "'"
            Select Case tipo_conexion
                Case tipo_conexion.access, tipo_conexion.firebird, tipo_conexion.mysql
                    acceso_bd.conexion = conexionG
                    DS = acceso_bd.ejecuta_consulta(consulta, error_txt)
                    ' Reset because the record is now freshly read from the database.
                    material_a_cargar.modificado = False
            End Select

            ' Looks up the material by exact name and uses the first matching row; each field
            ' falls back to a default when missing or unparsable: a light blue-grey colour, not in
            ' the standard, empty type, conductivity 0.1, and empty resistivity.
            If DS.Tables(0).Rows.Count > 0 Then
                Try
                    ' The colour column holds a packed ARGB integer as text, which Color.FromArgb
                    ' unpacks.
                    material_a_cargar.cor = Color.FromArgb(Integer.Parse(CStr(DS.Tables(0).Rows(0)("color"))))
                Catch ex As Exception
                    material_a_cargar.cor = Color.FromArgb(226, 236, 242)
                End Try
                material_a_cargar.nome = CType(DS.Tables(0).Rows(0)("nombre"), String)
                Try
                    material_a_cargar.en_norma = Boolean.Parse(CStr(DS.Tables(0).Rows(0)("en_norma")))
                Catch ex As Exception
                    material_a_cargar.en_norma = False
                End Try
                Try
                    material_a_cargar.tipo_material = CStr(DS.Tables(0).Rows(0)("tipo_material"))
                Catch ex As Exception
                    material_a_cargar.tipo_material = ""
                End Try
                Try
                    material_a_cargar.conductividade = Double.Parse(CStr(DS.Tables(0).Rows(0)("conductividad")))
                Catch ex As Exception
                    material_a_cargar.conductividade = 0.1
                End Try
                Try
                    material_a_cargar.resistividade = Global.funciones.funciones.FixNull(DS.Tables(0).Rows(0)("resistividad"))
                Catch ex As Exception
                    material_a_cargar.resistividade = ""
                End Try
                ' Copies the loaded values into the read-only display controls and the colour
                ' swatch.
                txt_valor_conductividad.Text = CStr(material_a_cargar.conductividade)
                txt_valor_resistividad.Text = material_a_cargar.resistividade
                tx_valor_tipo_material.Text = material_a_cargar.tipo_material
                pnl_color.BackColor = material_a_cargar.cor
                cbx_en_norma.Checked = material_a_cargar.en_norma

            End If
        End If
    End Sub

    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
        ' Closing a modal form without setting DialogResult returns Cancel to the caller.
        Me.Close()
    End Sub

    Public Function getMaterialCargado() As material
        Return material_a_cargar
    End Function

    ''' <summary>
    ''' Must be called before the form loads for the material's type, name and thickness to be
    ''' preselected.
    ''' </summary>
    Public Sub setMaterialCargado(ByVal material As material)
        material_a_cargar = material
    End Sub

    Private Sub tb_espesor_aislante_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_espesor_aislante.TextChanged
        'caso se tiene definido el tipo de cable, entonces seteamos el grosor del aislante
        If sender.text <> "" And sender.text <> "0" Then
            material_a_cargar.grosor = Global.funciones.funciones.obten_doble(sender.text)
        End If
    End Sub

    Private Sub combo_tipo_materiales_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_tipo_materiales.SelectedIndexChanged
        ' Passes the selected type's text so the material list is rebuilt for that type.
        cargar_materiales(sender.text)
    End Sub
End Class
