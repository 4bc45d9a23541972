Partial Public Class frm_no_update
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Borderless form with no buttons; the caller must close it.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'El Diseñador de Windows Forms requiere esta llamada.
		InitializeComponent()

		'Agregue cualquier inicialización después de la llamada a InitializeComponent()

	End Sub

End Class
