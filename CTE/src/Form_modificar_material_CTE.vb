' Shows a material's properties for editing and, once accepted, returns that material through
' getMaterialGuardado with the typed name written into it. The caller builds the dialog with a
' material, shows it, and reads the result when DialogResult is OK.
Imports Tipos_de_datos.Estructuras
Public Class Form_modificar_material_CTE
	Inherits formulario_resx.form_resx
	''' <summary>
	''' Set by the constructor; the Load handler reads from it, and accepting writes only its name
	''' back.
	''' </summary>
	Private material_a_guardar As material
	Public Sub New(ByVal material As material)
		MyBase.New()
		InitializeComponent()
		material_a_guardar = material
	End Sub
	Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
		Me.Close()
	End Sub
	Private Sub frmguardar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		txt_valor_conductividad.Text = material_a_guardar.conductividade
		txt_valor_resistividad.Text = material_a_guardar.resistividade
		txt_nombre_material.Text = material_a_guardar.nome
		tx_valor_tipo_material.Text = material_a_guardar.tipo_material
		pnl_color.BackColor = material_a_guardar.cor
		cbx_en_norma.Checked = material_a_guardar.en_norma
	End Sub

	Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
		' An empty name keeps the dialog open, shows message 4 and puts focus back on the name
		' box.
		If txt_nombre_material.Text = "" Then
			Me.mostrar_mensaje(4, True, MsgBoxStyle.Information, "")
			txt_nombre_material.Focus()
        Else
			' Only the name is taken from the form, so every other field stays as it was received.
			material_a_guardar.nome = txt_nombre_material.Text
			Me.DialogResult = DialogResult.OK
		End If
	End Sub
	''' <summary>
	''' Meaningful after DialogResult is OK; otherwise the name is still the one passed in.
	''' </summary>
	Public Function getMaterialGuardado() As material
		Return material_a_guardar
	End Function
End Class
