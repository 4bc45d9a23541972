' Asks the user for a name for a peche and lists the modified materials before closing. The
' constructor fills the text box from the peche's name. Load adds one line for each modified
' material. The accept button writes the typed name back into the peche, where the caller reads it
' through the property after an OK result.
Imports Tipos_de_datos.Estructuras
Partial Public Class frm_guardarCerr
	Inherits formulario_resx.form_resx

	Private _peche As peche
	Public Property peche() As Tipos_de_datos.Estructuras.peche
		Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
			_peche = Value
		End Set
		Get
			Return _peche
		End Get
	End Property

	Public Sub New(ByVal peche As peche)
		MyBase.New()

		'El Diseñador de Windows Forms requiere esta llamada.
		InitializeComponent()

		'Inicializuo o peche
		Me.peche = peche
		Me.WinTextBox1.Text = Me.peche.nome

		'Agregue cualquier inicialización después de la llamada a InitializeComponent()

	End Sub

	Dim tipo_mensage As Integer = -1

	Private Sub frm_guardarCerr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim texto_mensaxe As String = mostrar_mensaje(3, False, MsgBoxStyle.Information, "")
		Dim i As Integer
		' With num_materiais at zero, the loop never runs and the label keeps its designer text.
		For i = 0 To Me.peche.num_materiais - 1
			If peche.materiais(i).modificado Then
				' Materials are shown 1-based, so index 0 appears as "1".
				Me.WinLabel4.Text &= texto_mensaxe & CStr(i + 1) & vbNewLine
			End If
		Next
	End Sub

	Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
		If Me.WinTextBox1.Text = "" Then
			mostrar_mensaje(4, True, MsgBoxStyle.Exclamation, "")
			Me.WinTextBox1.Focus()
		Else
			' The name is written back only once it is non-empty.
			_peche.nome = Me.WinTextBox1.Text
			Me.DialogResult = DialogResult.OK
		End If
	End Sub

	Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
		Me.DialogResult = DialogResult.Cancel
		Me.Close()
	End Sub

End Class
