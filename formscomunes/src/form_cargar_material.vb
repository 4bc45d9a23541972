''' <summary>
''' Lets the user pick a material from the material table and view its stored properties before
''' accepting. On load, names are read through acceso_bd on conexionG into the combo, and selecting
''' the first one runs the selection handler. That handler queries the chosen name, fills the shared
''' material_a_cargar field with per-field fallbacks and copies it into the text boxes, colour panel
''' and check box. The caller checks for an OK result and then reads the material through
''' getMaterialCargado. Only tipo_conexion values 0, 1 and 3 query the database, and conexionP is
''' stored but not read here.
''' </summary>
Public Class form_cargar_material
    Inherits formulario_resx.form_resx

    Private material_a_cargar As Tipos_de_datos.Estructuras.material
    Private acceso_bd As New Acceso_datos.Acceso_datos()
    ''' <summary>
    ''' Handed to every ejecuta_consulta call in this form.
    ''' </summary>
    Public error_txt As String


    Private conexionG As OleDb.OleDbConnection

    Private conexionP As OleDb.OleDbConnection

    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' The default of 1 selects the query path in both handlers.
    ''' </summary>
    Public Sub New(ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, Optional ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion = 1)

        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.tipo_conexion = tipo_conexion


        InitializeComponent()
    End Sub

    Private Sub Form_cargar_material_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str_nombre_elemento As String
        Dim str_sql As String
        Dim ds_datos As DataSet
        Dim i As Integer
        ' Any other tipo_conexion leaves the combo empty, so nothing is selected or loaded.
        Select Case tipo_conexion
            Case 0, 1, 3
                acceso_bd.conexion = conexionG
                str_sql = "Select * from material "
                ds_datos = acceso_bd.ejecuta_consulta(str_sql, Me.error_txt)
                For i = 0 To ds_datos.Tables(0).Rows.Count - 1
                    str_nombre_elemento = ds_datos.Tables(0).Rows(i).Item("nombre")
                    ' The dropdown width only grows, ending at the pixel width of the widest name
                    ' in the combo's font.
                    Dim ancho_nombre As Integer = Windows.Forms.TextRenderer.MeasureText(str_nombre_elemento, combo_materiales.Font).Width
                    If combo_materiales.DropDownWidth < ancho_nombre Then
                        combo_materiales.DropDownWidth = ancho_nombre
                    End If
                    combo_materiales.Items.Add(str_nombre_elemento)
                Next
        End Select
        If combo_materiales.Items.Count > 0 Then
            ' Setting the index raises SelectedIndexChanged, so the first material's details show
            ' as soon as the form opens.
            combo_materiales.SelectedIndex = 0
        End If
    End Sub

    Private Sub WinButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click
        ' With empty text Accept does nothing; on a form shown with ShowDialog, setting
        ' DialogResult closes it.
        If (Not combo_materiales.Text = "") Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub combo_materiales_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_materiales.SelectedIndexChanged
        Dim nome_material As String = combo_materiales.Text
        'Si se ha seleccionado algo del combo de materials
        If Not (nome_material = "") Then

            Dim ds_datos As DataSet
            Dim str_sql As String

            ' Doubling single quotes keeps a name such as a'b inside the literal as 'a''b'.
            str_sql = "SELECT * FROM material WHERE nombre = '" & nome_material.Replace("'", "''") & "'"
            Select Case tipo_conexion
                Case 0, 1, 3
                    acceso_bd.conexion = conexionG
                    ds_datos = acceso_bd.ejecuta_consulta(str_sql, Me.error_txt)
                    ' Cleared on every reload from the database.
                    material_a_cargar.modificado = False
            End Select


            ' When no row matches, material_a_cargar and the controls keep their earlier values.
            If ds_datos.Tables(0).Rows.Count > 0 Then
                Try
                    ' The colour column is read as a packed ARGB integer, and any read or parse
                    ' failure falls back to orange.
                    material_a_cargar.cor = Drawing.Color.FromArgb(Integer.Parse(ds_datos.Tables(0).Rows(0).Item("color")))
                Catch ex As Exception

                    material_a_cargar.cor = Drawing.Color.Orange

                End Try

                material_a_cargar.nome = ds_datos.Tables(0).Rows(0).Item("nombre")
                Try
                    ' Boolean.Parse accepts only text like "True" or "False", so a stored 1 ends
                    ' up False.
                    material_a_cargar.en_norma = Boolean.Parse(ds_datos.Tables(0).Rows(0).Item("en_norma"))
                Catch ex As Exception
                    material_a_cargar.en_norma = False
                End Try
                Try
                    material_a_cargar.tipo_material = ds_datos.Tables(0).Rows(0).Item("tipo_material")
                Catch ex As Exception
                    material_a_cargar.tipo_material = ""
                End Try

                Try
                    material_a_cargar.conductividade = Double.Parse(ds_datos.Tables(0).Rows(0).Item("conductividad"))
                Catch ex As Exception
                    ' A missing or non-numeric conductivity becomes 0.1.
                    material_a_cargar.conductividade = 0.1
                End Try
                Try
                    material_a_cargar.resistividade = funciones.FixNull(ds_datos.Tables(0).Rows(0).Item("resistividad"))
                Catch ex As Exception
                    material_a_cargar.resistividade = ""
                End Try

                txt_valor_conductividad.Text = material_a_cargar.conductividade
                txt_valor_resistividad.Text = material_a_cargar.resistividade
                tx_valor_tipo_material.Text = material_a_cargar.tipo_material
                pnl_color.BackColor = material_a_cargar.cor
                cbx_en_norma.Checked = material_a_cargar.en_norma
            End If
        End If
    End Sub

    Private Sub WinButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
        ' Closing a modal form this way leaves DialogResult as Cancel.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the field as the last selection left it.
    ''' </summary>
    Public Function getMaterialCargado() As Tipos_de_datos.Estructuras.material
        Return material_a_cargar
    End Function
End Class
