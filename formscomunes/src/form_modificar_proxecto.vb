' Lets the user edit one part of the stored project data, then writes the edit to two databases.
' Load reads the first row of Datos_Proyecto through conexionP and fills every text box. It looks
' up the building-type name through conexionCat, then shows only the panel chosen by
' datos_a_mostrar. Accept runs validar_datos, then sends the same SET list to Datos_Proyecto
' (conexionP) and Proyectos (conexionG). Both updates are keyed on the ruta_proyecto read at load.
' The map control can overwrite province and municipality before saving.
Option Strict On
Option Explicit On 

Imports OleDb
Imports Tipos_de_datos.Enumerados
Imports funciones.funciones
Imports Tipos_de_datos.TiposDatosEnumerados
Imports Acceso_datos.Acceso_datos
Imports Mapas.MapasFunciones
Imports mElementos
Imports Tipos_de_datos.MsgBox_enumerados

Partial Public Class form_modificar_proxecto

  Public Sub New(ByVal conexionCat As OleDbConnection, ByVal conexionP As OleDbConnection, ByVal conexionG As OleDbConnection, ByVal tipo_datos_in As tipo_datos_proxecto)

    '
    ' Requerido para admitir el Diseñador de Windows Forms
    '
    InitializeComponent()

    Me.conexionP = conexionP
    Me.conexionCat = conexionCat
    Me.conexionG = conexionG
    Me.datos_a_mostrar = tipo_datos_in
    ' The map control raises its own click event, so it is wired here after InitializeComponent
    ' has created it.
    AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
  End Sub

  ''' <summary>
  ''' conexionP serves Datos_Proyecto, conexionCat serves Tipo_edificacion and conexionG serves
  ''' Proyectos; the same objects are passed on to the map form.
  ''' </summary>
  Dim conexionP, conexionCat, conexionG As OleDbConnection
  Dim datos_a_mostrar As tipo_datos_proxecto
#Region " Declaraciones de variables "

  ''' <summary>
  ''' Set once in Load and used as the WHERE key of both updates; it stays empty if Load read no
  ''' row.
  ''' </summary>
  Dim ruta_proyecto As String = ""
#End Region

  Private Sub form_modificar_proxecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim mensaje_error As String
    ' Without both connections the form returns with empty boxes and no panel made visible;
    ' conexionCat is not checked here.
    If conexionG Is Nothing Or conexionP Is Nothing Then Exit Sub
    Dim control As New Acceso_datos.Acceso_datos
    Dim dsDatos As DataSet
    Dim sql As String
    Dim id_tipo_edificio As Integer = 0


    ' Rellenamos los datos
    control.conexion = conexionP
    sql = "SELECT * FROM Datos_Proyecto"
    dsDatos = control.ejecuta_consulta(sql, mensaje_error)
    If mensaje_error = "" Then
      If dsDatos.Tables(0).Rows.Count > 0 Then
        txt_descripcion_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("descripcion")))
        txt_direccion_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("direccion")))
        txt_concello_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("municipio")))
        txt_nome_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("nombre_proy")))
        txt_numero_plantas_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("num_plantas")))
        txt_numero_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("numero_direccion")))
        txt_numero_sotos_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("num_sotanos")))
        txt_provincia_proxecto.Text = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("provincia")))
        ' Stays 0 when the query fails or returns no rows, which skips the catalog lookup below.
        id_tipo_edificio = CType(FixNull(dsDatos.Tables(0).Rows(0).Item("tipo_edificio")), Integer)
        ruta_proyecto = PonCominhasNoFormulario(FixNull(dsDatos.Tables(0).Rows(0).Item("ruta_proyecto")))
      End If
    End If
    control.cerrar_conexion()

    ' Ké edificio
    If id_tipo_edificio > 0 Then
      control.conexion = conexionCat
      sql = "SELECT * FROM Tipo_edificacion WHERE id = " & id_tipo_edificio
      dsDatos = control.ejecuta_consulta(sql, mensaje_error)
      If mensaje_error = "" Then
        If dsDatos.Tables(0).Rows.Count > 0 Then
          Txt_tipo_obra.Text = FixNull(dsDatos.Tables(0).Rows(0).Item("nombre"))
        End If
      End If
      control.cerrar_conexion()
    End If


    ' Only the matching panel becomes visible, although every text box was filled above.
    Select Case datos_a_mostrar
      Case tipo_datos_proxecto.descripcion

        pnl_descripcion_proxecto.Visible = True
        pnl_descripcion_proxecto.BringToFront()

      Case tipo_datos_proxecto.localizacion

        pnl_localizacion_proxecto.Visible = True
        pnl_localizacion_proxecto.BringToFront()

      Case tipo_datos_proxecto.nome_proxecto

        pnl_nome_proxecto.Visible = True
        pnl_nome_proxecto.BringToFront()

      Case tipo_datos_proxecto.numero_plantas_sotos

        pnl_numero_plantas_sotos_proxecto.Visible = True
        pnl_numero_plantas_sotos_proxecto.BringToFront()

      Case tipo_datos_proxecto.Tipo_de_obra

        Pnl_tipo_obra.Visible = True
        Pnl_tipo_obra.BringToFront()

    End Select


  End Sub

  Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
    If conexionG Is Nothing Or conexionP Is Nothing Or validar_datos() = False Then Exit Sub
    Dim control As New Acceso_datos.Acceso_datos
    Dim mensaje_error As String
    ' The two statements are built side by side so both tables get identical values. Each typed
    ' value goes through QuitaTextoCominhas and then between double quotes, while Load passed
    ' stored values through PonCominhasNoFormulario.
    Dim sqlP As String = "UPDATE Datos_Proyecto SET nombre_proy = """ & QuitaTextoCominhas(txt_nome_proxecto.Text) & ""","
    Dim sqlG As String = "UPDATE Proyectos SET nombre_proy = """ & QuitaTextoCominhas(txt_nome_proxecto.Text) & ""","
    sqlP &= "direccion = """ & QuitaTextoCominhas(txt_direccion_proxecto.Text) & ""","
    sqlG &= "direccion = """ & QuitaTextoCominhas(txt_direccion_proxecto.Text) & ""","
    sqlP &= "numero_direccion = """ & QuitaTextoCominhas(txt_numero_proxecto.Text) & ""","
    sqlG &= "numero_direccion = """ & QuitaTextoCominhas(txt_numero_proxecto.Text) & ""","
    sqlP &= "provincia = """ & QuitaTextoCominhas(txt_provincia_proxecto.Text) & ""","
    sqlG &= "provincia = """ & QuitaTextoCominhas(txt_provincia_proxecto.Text) & ""","
    sqlP &= "municipio = """ & QuitaTextoCominhas(txt_concello_proxecto.Text) & ""","
    sqlG &= "municipio = """ & QuitaTextoCominhas(txt_concello_proxecto.Text) & ""","
    ' The plant and basement counts are written without quotes. They are safe to splice only
    ' because validar_datos has already parsed both as integers.
    sqlP &= "num_plantas = " & QuitaTextoCominhas(txt_numero_plantas_proxecto.Text) & ","
    sqlG &= "num_plantas = " & QuitaTextoCominhas(txt_numero_plantas_proxecto.Text) & ","
    sqlP &= "num_sotanos = " & QuitaTextoCominhas(txt_numero_sotos_proxecto.Text) & ","
    sqlG &= "num_sotanos = " & QuitaTextoCominhas(txt_numero_sotos_proxecto.Text) & ","
    sqlP &= "descripcion = """ & QuitaTextoCominhas(txt_descripcion_proxecto.Text) & """"
    sqlG &= "descripcion = """ & QuitaTextoCominhas(txt_descripcion_proxecto.Text) & """"
    ' The key comes from the value read at load rather than from a text box, so both updates
    ' target the same project row.
    sqlP &= " where ruta_proyecto=""" & ruta_proyecto & """ "
    sqlG &= " where ruta_proyecto=""" & ruta_proyecto & """ "
    control.conexion = conexionP
    ' Proyectos is updated only if Datos_Proyecto succeeded. If the second update fails, the first
    ' one is not undone.
    mensaje_error = control.ejecuta_actualizacion(sqlP)
    If mensaje_error = "" Then
      control.conexion = conexionG
      mensaje_error = control.ejecuta_actualizacion(sqlG)
    End If
    ' On any failure the dialog stays open with no result, so the user can retry or cancel.
    If mensaje_error = "" Then Me.DialogResult = DialogResult.OK
  End Sub

  ''' <summary>
  ''' Both counts are parsed whatever panel is shown, because accept writes every column. For
  ''' example, "abc" in plantas fails even when editing the description. After that, only the shown
  ''' panel's checks apply.
  ''' </summary>
  Private Function validar_datos() As Boolean
    Dim numero_plantas As Integer, numero_sotos As Integer
    Try
      numero_plantas = Int32.Parse(txt_numero_plantas_proxecto.Text)
    Catch ex As Exception
      mostrar_mensaje(155, True, MsgBoxStyle.Exclamation, "")
      Return False
    End Try
    Try
      numero_sotos = Int32.Parse(txt_numero_sotos_proxecto.Text)
    Catch ex As Exception
      mostrar_mensaje(156, True, MsgBoxStyle.Exclamation, "")
      Return False
    End Try


    Select Case datos_a_mostrar
      Case tipo_datos_proxecto.nome_proxecto
        If txt_nome_proxecto.Text = "" Then
          mostrar_mensaje(157, True, MsgBoxStyle.Exclamation, "")
          Return False
        End If
      Case tipo_datos_proxecto.numero_plantas_sotos

        ' With the plants/basements panel, plantas "3" and sotos "0" pass; plantas "0" or sotos
        ' "-1" fail.
        If numero_plantas <= 0 Then
          mostrar_mensaje(161, True, MsgBoxStyle.Exclamation, "")
          Return False
        End If
        If numero_sotos < 0 Then
          mostrar_mensaje(162, True, MsgBoxStyle.Exclamation, "")
          Return False
        End If

      ' The three location fields are checked in order, and only the first empty one is reported.
      Case tipo_datos_proxecto.localizacion
        If txt_provincia_proxecto.Text = "" Then
          mostrar_mensaje(158, True, MsgBoxStyle.Exclamation, "")
          Return False
        End If
        If txt_concello_proxecto.Text = "" Then
          mostrar_mensaje(159, True, MsgBoxStyle.Exclamation, "")
          Return False
        End If
        If txt_direccion_proxecto.Text = "" Then
          mostrar_mensaje(160, True, MsgBoxStyle.Exclamation, "")
          Return False
        End If
    End Select

    Return True
  End Function

  Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
    Me.DialogResult = DialogResult.Cancel
  End Sub

  ''' <summary>
  ''' Opens the map, where the site is picked and saved; the province and municipality shown
  ''' follow it.
  ''' </summary>
  Private Sub Control_ir_a_01_Evento_click_co_rato()
    ' The map form gets the same three connections, so whatever it saves goes to the same
    ' databases.
    Dim mapa As New Mapas.form_mapa(conexionCat, conexionP, conexionG, True)
    mapa.add_dir_idiomas(dir_idiomas)
    mapa.cargar_idioma(idioma())
    ' Province and municipality are copied only on OK; cancelling the map leaves the boxes
    ' untouched.
    If mapa.ShowDialog(Me) = DialogResult.OK Then
      txt_provincia_proxecto.Text = mapa.txt_provincia.Text
      txt_concello_proxecto.Text = mapa.cbx_municipio.Text
    End If
    ' A form shown with ShowDialog is not disposed on close, so it is released here.
    mapa.Dispose()
  End Sub

End Class

''' <summary>
''' The project data that form_modificar_proxecto shows: one panel each.
''' </summary>
Public Enum tipo_datos_proxecto
  ''' <summary>
  ''' Each value picks the panel Load brings to front and the extra checks in validar_datos.
  ''' descripcion and Tipo_de_obra get only the numeric checks.
  ''' </summary>
  nome_proxecto
  descripcion
  localizacion
  numero_plantas_sotos
  Tipo_de_obra
End Enum
