Imports Idiomas.IdiomasUtilidades
Partial Public Class Form_Mensaxe_Estado
  Inherits formulario_resx.form_resx

  Public Enum Tipo_mensaxe
    A0_Finalizando
    A1_Visualizando
    A2_Grabando
    A3_Cargando_datos
  End Enum

  Public Sub New()
    MyBase.New()

    'El Diseñador de Windows Forms requiere esta llamada.
    InitializeComponent()

    'Agregue cualquier inicialización después de la llamada a InitializeComponent()

  End Sub

  ''' <summary>
  ''' Estado is set after InitializeComponent because its setter writes to Lbl_mensaxe.
  ''' </summary>
  Public Sub New(ByVal e As Tipo_mensaxe)
    MyBase.New()

    'El Diseñador de Windows Forms requiere esta llamada.
    InitializeComponent()
    Estado = e
    'Agregue cualquier inicialización después de la llamada a InitializeComponent()

  End Sub

#Region "Propiedades"
  Private _estado As Tipo_mensaxe = Tipo_mensaxe.A0_Finalizando
  Public Property Estado() As Tipo_mensaxe
    Get
      Return _estado
    End Get
    Set(ByVal Value As Tipo_mensaxe)
      _estado = Value
      Cargar_estado()
    End Set
  End Property

#End Region
#Region "Public Overrides Sub recargar_formulario"
    ''' <summary>
    ''' Re-reads the message for the current state in the current language.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Cargar_estado()

    End Sub
#End Region
#Region "Private Sub Cargar_estado()"

  ''' <summary>
  ''' The parameterless constructor never calls this, so the designer text stays until Estado is
  ''' set.
  ''' </summary>
  Private Sub Cargar_estado()
    Select Case _estado
      Case Tipo_mensaxe.A0_Finalizando
        Lbl_mensaxe.Text = cargar_mensaxe("estado_finalizando", idiomaToInt)
      Case Tipo_mensaxe.A1_Visualizando
        Lbl_mensaxe.Text = cargar_mensaxe("estado_visualizando", idiomaToInt)
      Case Tipo_mensaxe.A2_Grabando
        Lbl_mensaxe.Text = cargar_mensaxe("estado_gardando", idiomaToInt)
      Case Tipo_mensaxe.A3_Cargando_datos
        Lbl_mensaxe.Text = cargar_mensaxe("estado_cargando", idiomaToInt)
    End Select

  End Sub
#End Region

#Region "Private Sub Btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click"

  ''' <summary>
  ''' Runs after the button applies its own Cancel result, so ShowDialog returns Cancel.
  ''' </summary>
  Private Sub Btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
    Me.DialogResult = DialogResult.Cancel
  End Sub
#End Region

End Class
