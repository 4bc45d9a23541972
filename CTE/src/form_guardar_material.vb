''' <summary>
''' Lets the user save a material: the form's fields are filled from the material passed to the
''' constructor, a name is required, and the material is written through funciones.guardar_material.
''' The constructor stores both connections and the connection type before the form loads, and the
''' load handler copies the material's values into the controls. Accepting requires a non-empty
''' name, copies it back into the material, saves it, then sets DialogResult to OK. Callers read the
''' stored material afterwards through getMaterialGuardado.
''' </summary>
Public Class form_guardar_material
    Inherits formulario_resx.form_resx

    Private material_a_guardar As Tipos_de_datos.Estructuras.material
    Private conexionG As OleDb.OleDbConnection
    Private conexionP As OleDb.OleDbConnection
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion

    Public Sub New(ByVal material As Tipos_de_datos.Estructuras.material, _
                   ByVal conexion_G As OleDb.OleDbConnection, _
                   ByVal conexion_P As OleDb.OleDbConnection, _
                   Optional ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.Express)
        conexionG = conexion_G
        conexionP = conexion_P
        Me.tipo_conexion = tipo_conexion

        InitializeComponent()

        material_a_guardar = material
        ' Every material passed in is marked as not belonging to a standard before it is shown or
        ' saved.
        material_a_guardar.en_norma = False
    End Sub


    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.Close()
    End Sub

    Private Sub frmguardar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_valor_conductividad.Text = CStr(material_a_guardar.conductividade)
        txt_valor_resistividad.Text = material_a_guardar.resistividade
        txt_nombre_material.Text = material_a_guardar.nome
        tx_valor_tipo_material.Text = material_a_guardar.tipo_material
        Me.pnl_color.BackColor = material_a_guardar.cor
        material_a_guardar.en_norma = material_a_guardar.en_norma
    End Sub


    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        ' An empty name stops the save and leaves the dialog open with focus on the name box.
        If (txt_nombre_material.Text = "") Then
            mostrar_mensaje(4, True, MsgBoxStyle.Information, "")
            Me.txt_nombre_material.Focus()
            Exit Sub
        End If
        material_a_guardar.nome = txt_nombre_material.Text
        insertar_bd()

        ' This is set only after the save call returns, so a dialog shown modally closes with OK
        ' only on this path.
        Me.DialogResult = DialogResult.OK
    End Sub

    Public Function getMaterialGuardado() As Tipos_de_datos.Estructuras.material
        Return material_a_guardar
    End Function

    ''' <summary>
    ''' Saves the material in the CTE materials of the study or of the project, after tipo_conexion.
    ''' </summary>
    Private Sub insertar_bd()
        Dim conexion As OleDb.OleDbConnection = conexionG
        ' Only Proyecto selects conexionP; Express, the constructor default, and any other value
        ' use conexionG.
        If tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.Proyecto Then conexion = conexionP
        funciones.funciones.guardar_material(material_a_guardar, conexion, True)
    End Sub


End Class
