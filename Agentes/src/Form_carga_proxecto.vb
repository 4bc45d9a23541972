''' <summary>
''' Dialog for choosing a project folder and reading its version. The Search button opens a folder
''' picker starting at the folder given to the constructor and checks the chosen path with
''' Verificar_ruta_Proxecto. For a correct path it opens P_000001.mdb inside the folder through Jet
''' OLE DB and reads the version from Datos_Proyecto. Rejected paths show a message and clear the
''' text box. The caller reads version and ruta_proxecto after OK sets DialogResult.
''' </summary>
Public Class Form_carga_proxecto
  Inherits formulario_resx.form_resx

  #Region "Declaracions"

  ''' <summary>
  ''' Keeps its last value when the query fails or Datos_Proyecto has no rows.
  ''' </summary>
  Private _version As String = ""
  ''' <summary>
  ''' Copied from the text box after each accepted pick, so it is empty after a rejected path and
  ''' unchanged if the picker is cancelled.
  ''' </summary>
  Private _ruta_proxecto As String = ""
  Private _directorio_inicial As String = ""

  #End Region

  #Region "Declaracions de propiedades"

  Public ReadOnly Property version() As String
    Get
      Return _version
    End Get
  End Property

  Public ReadOnly Property ruta_proxecto() As String
    Get
      Return (_ruta_proxecto)
    End Get
  End Property
#End Region

#Region "Constructor"
  Public Sub New(ByVal directorio_inicial As String)
    MyBase.new()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    _directorio_inicial = directorio_inicial
  End Sub
#End Region

  Private Sub btn_buscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_buscar.Click
    Dim sel_dir As New System.Windows.Forms.FolderBrowserDialog()
    Dim lentas_flags As Boolean
    Dim estado As funciones.funciones.Estado_ruta_proxecto
    Dim ruta_proxecto As String

    sel_dir.SelectedPath = _directorio_inicial

    Do
      If sel_dir.ShowDialog = Windows.Forms.DialogResult.OK Then
        ruta_proxecto = sel_dir.SelectedPath
        Me.tbx_ruta_proxecto.Text = sel_dir.SelectedPath
        estado = funciones.funciones.Verificar_ruta_Proxecto(ruta_proxecto)
        Select Case estado
          Case funciones.funciones.Estado_ruta_proxecto.AA_CORRECTO
            Dim ruta     As String
            Dim conn As OleDb.OleDbConnection
            Dim lentas As Acceso_datos.Acceso_datos
            Dim tabla As DataSet
            Dim fallo As String

            ' The project database must sit directly in the chosen folder with this fixed file
            ' name.
            ruta = Me.tbx_ruta_proxecto.Text & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb"
            conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & ruta)

            lentas = New Acceso_datos.Acceso_datos
            lentas.conexion = conn

            ' Only the first row's version is used, and FixNull turns a null field into a string.
            tabla = lentas.ejecuta_consulta("SELECT version FROM Datos_Proyecto", fallo)
            If fallo = "" Then

              If tabla.Tables(0).Rows.Count > 0 Then
                _version = funciones.funciones.FixNull(tabla.Tables(0).Rows(0)("version"))
                Me.tbx_ruta_proxecto.Text = ruta_proxecto
                lentas_flags = False
              End If
            End If
          Case funciones.funciones.Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
            Me.mostrar_mensaje("AB_NON_EXISTE_A_RUTA", True, MsgBoxStyle.Information, "")
            Me.tbx_ruta_proxecto.Text = ""
          Case funciones.funciones.Estado_ruta_proxecto.AC_RUTA_DE_REDE
            Me.mostrar_mensaje("AC_RUTA_DE_REDE", True, MsgBoxStyle.Information, "")
            Me.tbx_ruta_proxecto.Text = ""
          Case funciones.funciones.Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
            Me.mostrar_mensaje("AD_RUTA_NON_VALIDA", True, MsgBoxStyle.Information, "")
            Me.tbx_ruta_proxecto.Text = ""
        End Select
        _ruta_proxecto = Me.tbx_ruta_proxecto.Text
      Else
        lentas_flags = False
      End If
    Loop While lentas_flags
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Setting DialogResult on a modal form closes it, and the caller receives OK.
    Me.DialogResult = Windows.Forms.DialogResult.OK
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    ' Closing without setting DialogResult gives the caller Cancel, while the properties keep
    ' whatever the last pick set.
    Me.Close()
  End Sub
End Class
