Imports OleDb
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos
Imports Instalaciones.constantes_Instalaciones
Partial Public Class frm_calefaccion_emisores
    Inherits formulario_resx.form_resx

#Region "-----VARIABLES-----"
    Private oConn_G As OleDbConnection
    Private oConn_P As OleDbConnection
    ''' <summary>
    ''' The relative path is resolved against the working directory, the same base the image paths
    ''' use below.
    ''' </summary>
    Private oConn_calefaccion As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                             "Data Source=bd\bd_radiadores.mdb")
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' These are the dialog's results. -1 and "" mean no radiator has been resolved.
    ''' </summary>
    Public id_marca As Integer = -1
    Public nombre_marca As String = ""
    Public nombre_radiador As String = ""
    Public dW_emitidos As Double = -1
    
#End Region

#Region "-----funcions-----"
    'Inicia a selección e carga da clase
    Public Sub New(ByVal conG_in As OleDbConnection, ByVal conP_in As OleDbConnection)
        InitializeComponent()
        Me.oConn_G = conG_in
        Me.oConn_P = conP_in
        AddHandler LinkLabel_Anhadir_Aparato.LinkClicked, AddressOf LinkLabel_Anhadir_Aparato_LinkClicked
    End Sub

    Private Sub frm_calefaccion_emisores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Enter triggers btn_aceptar.
        Me.AcceptButton = btn_aceptar

        cargar_emisores()
    End Sub

    'Esta función encárgase de cargar a taboa de emisores do radiador
    Private Sub cargar_emisores()
        'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
        Dim dt_cargar_radiadores As DataSet
        Dim error_consulta As String

        ' The shared data-access object is pointed at the radiator database before every query.
        acceso_bd.conexion = oConn_calefaccion

        'Execútase a consulta. Garda na variable 'dt_cargar_radiadores' un dataset con datos da consulta.
        dt_cargar_radiadores = acceso_bd.ejecuta_consulta("SELECT marca " & _
                         " FROM radiadores" & _
                         " WHERE idioma = " & idiomaToInt, error_consulta)

        ccf_marcas.Text = ""
        ccf_marcas.Items.Clear()

        ' Every panel sits at the same location, so stacking order decides which one shows.
        ' pnl_marca is brought up last so the brand combo stays on top of the panel underneath.
        pnl_vacio.BringToFront()
        pnl_marca.BringToFront()

        ' On a query error the brand combo stays empty and no message is shown.
        If error_consulta = "" Then

            Dim num_marcas As Integer = dt_cargar_radiadores.Tables(0).Rows.Count
            If num_marcas > 0 Then

                For i As Integer = 0 To num_marcas - 1
                    ccf_marcas.Items.Add(dt_cargar_radiadores.Tables(0).Rows(i).Item("marca"))
                Next
                ' Setting the index raises SelectedIndexChanged, which loads the brand's panel.
                ' Series and model then cascade the same way. With no rows, only the empty panel
                ' is shown.
                ccf_marcas.SelectedIndex = 0


            End If
        End If


    End Sub

    Private Sub ccf_marcas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_marcas.SelectedIndexChanged
      

        nombre_marca = ""
        nombre_radiador = ""
        ' Only the names are cleared here; id_marca and dW_emitidos keep their last values until a
        ' radiator handler runs.
        If ccf_marcas.Text = "" Then Exit Sub

        nombre_marca = ccf_marcas.Text

        Dim obxid As Integer = ccf_marcas.SelectedIndex
        If obxid > -1 Then
            ' SE TIVER DATOS GARDADOS OS VISUALIZA
            Dim busca_datos_tabla As String = ccf_marcas.Text.ToLower
            ' The brand is matched on its lowercased text. The two user-defined strings are the
            ' same entry in the two languages selected by idiomaToInt. Any other brand loads
            ' nothing.
            Select Case busca_datos_tabla
                Case "roca"
                    cargar_marca_roca()
                Case "definidos por el usuario"
                    cargar_marca_definidos_por_el_usuario()
                Case "definidos polo usuario"
                    cargar_marca_definidos_por_el_usuario()
                Case Else
            End Select
        End If
    End Sub

    Private Sub cargar_marca_roca()
        ccf_roca_serie.Text = ""
        ccf_roca_serie.Items.Clear()

        'Deixa en blanco os campos
        limpiar_pnl_roca()
        pnl_roca.Visible = True
        pnl_usuario.Visible = False

        pnl_roca.BringToFront()
        pnl_marca.BringToFront()

        ' xera dataset coa consulta para cargar a tabla emisores Roca 
        Dim dataCalefac As DataSet
        Dim error_consulta As String
        Dim instruccion_sql As String = "SELECT DISTINCT serie FROM radiadores_roca"

        'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
        acceso_bd.conexion = oConn_calefaccion

        'Execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
        dataCalefac = acceso_bd.ejecuta_consulta(instruccion_sql, error_consulta)


        If error_consulta = "" Then

            Dim num_rexistros As Integer = dataCalefac.Tables(0).Rows.Count
            If num_rexistros > 0 Then
                ' Enche o combo cos datos
                For i As Integer = 0 To num_rexistros - 1

                    ccf_roca_serie.Items.Add(dataCalefac.Tables(0).Rows(i).Item("serie"))

                Next


                ' Selecciona o primeiro
                ccf_roca_serie.SelectedIndex = 0

            End If
        End If

    End Sub
    ' Esta función encargase de deixar os text box do panel en branco
    Private Sub limpiar_pnl_roca()
        For Each control_pnl As Control In pnl_roca.Controls
            ' The runtime type name is compared, so only controls whose exact type is TextBox are
            ' cleared; subclasses of TextBox are left alone.
            Dim tipo_control_pnl As String = control_pnl.GetType.Name.ToLower
            Select Case tipo_control_pnl
                Case "textbox"
                    Dim ctltxt As TextBox
                    ctltxt = control_pnl
                    ctltxt.Text = ""
                Case Else

            End Select
        Next
    End Sub

    Private Sub ccf_roca_serie_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_roca_serie.SelectedIndexChanged

        'Execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
        Dim dataCalefac As DataSet
        Dim error_consulta As String

        If ccf_roca_serie.SelectedIndex > -1 Then

            Dim serie As String = ccf_roca_serie.Text

            'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
            acceso_bd.conexion = oConn_calefaccion

            'Execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
            dataCalefac = acceso_bd.ejecuta_consulta("SELECT * FROM radiadores_roca" & _
                             " WHERE serie = """ & Replace(serie, """", """""") & """", error_consulta)

            ' The model list and the text boxes are cleared before the query, so a failed query
            ' leaves them blank.
            ccf_roca_modelo_radiador.Text = ""
            ccf_roca_modelo_radiador.Items.Clear()


            limpiar_pnl_roca()

            If error_consulta = "" Then

                Dim num_marcas As Integer = dataCalefac.Tables(0).Rows.Count
                If num_marcas > 0 Then

                    For i As Integer = 0 To num_marcas - 1
                        ccf_roca_modelo_radiador.Items.Add(dataCalefac.Tables(0).Rows(i).Item("modelo"))
                    Next
                    ccf_roca_modelo_radiador.SelectedIndex = 0

                End If
            End If
        End If

    End Sub
  
    Private Sub ccf_roca_modelo_radiador_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_roca_modelo_radiador.SelectedIndexChanged

        ' The outputs are reset first, so the caller gets -1 and "" unless exactly one row below
        ' matches both model and series.
        nombre_radiador = ""
        nombre_marca = ""
        id_marca = -1
        dW_emitidos = -1

        'execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
        Dim dataCalefac As DataSet
        Dim error_consulta As String

        If ccf_roca_modelo_radiador.SelectedIndex > -1 Then

            Dim modelo As String = ccf_roca_modelo_radiador.Text
            Dim serie As String = ccf_roca_serie.Text

            Dim instruccion_sql As String = "SELECT * FROM radiadores_roca" & _
                             " WHERE modelo = '" & Replace(modelo, "'", "''") & "'" & _
                             " AND serie = '" & Replace(serie, "'", "''") & "'"

            'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
            acceso_bd.conexion = oConn_calefaccion

            'execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
            dataCalefac = acceso_bd.ejecuta_consulta(instruccion_sql, error_consulta)

            If error_consulta = "" Then
                Dim num_marcas As Integer = dataCalefac.Tables(0).Rows.Count
                ' Zero or duplicate rows for a model and series leave the outputs reset.
                If num_marcas = 1 Then
                    Dim id_BD As Integer
                    Try
                        ' If the id cannot be read, id_marca becomes -1 even though the other
                        ' fields are still filled in.
                        id_BD = obten_entero(dataCalefac.Tables(0).Rows(0).Item("id"))
                    Catch ex As Exception
                        id_BD = -1
                    End Try

                    Try
                        txt_a.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("cotas_en_mm_A"))
                    Catch ex As Exception
                        txt_a.Text = ""
                    End Try

                    Try
                        txt_b.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("cotas_en_mm_B"))
                    Catch ex As Exception
                        txt_b.Text = ""
                    End Try

                    Try
                        txt_c.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("cotas_en_mm_C"))
                    Catch ex As Exception
                        txt_c.Text = ""
                    End Try

                    Try
                        txt_d.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("cotas_en_mm_D"))
                    Catch ex As Exception
                        txt_d.Text = ""
                    End Try

                    Try
                        txt_capacidad.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("capacidad_agua_l"))
                    Catch ex As Exception
                        txt_capacidad.Text = ""
                    End Try

                    Try
                        txt_peso.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("peso_aprox_kg"))
                    Catch ex As Exception
                        txt_peso.Text = ""
                    End Try
                    '   w/h por elemento

                    Try
                        txt_w_elemento.Text = obten_doble(dataCalefac.Tables(0).Rows(0).Item("Kcal_por_elemento_50"))
                        ' dW_emitidos is parsed from the text just displayed. If the read or the
                        ' parse fails, it stays -1 and the box is blank.
                        dW_emitidos = Double.Parse(txt_w_elemento.Text)
                    Catch ex As Exception
                        dW_emitidos = -1
                        txt_w_elemento.Text = ""
                    End Try

                    '  exponente n 
                    Try
                        txt_exponente.Text = FIXNULL(dataCalefac.Tables(0).Rows(0).Item("exponente_n"))
                    Catch ex As Exception
                        txt_exponente.Text = ""
                    End Try

                    ' Imaxe
                    If FIXNULL(dataCalefac.Tables(0).Rows(0).Item("imagen")) <> "" Then
                        Dim MI_imagen As System.Drawing.Image
                        If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory & FIXNULL(dataCalefac.Tables(0).Rows(0).Item("imagen")).ToString) Then
                            MI_imagen = System.Drawing.Image.FromFile(System.IO.Directory.GetCurrentDirectory & FIXNULL(dataCalefac.Tables(0).Rows(0).Item("imagen")).ToString)
                        Else
                            MI_imagen = System.Drawing.Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\imagenes\calefaccion\img_defecto_esp.bmp")
                        End If
                        Dim imaxe_anterior As System.Drawing.Image = Me.PictureBox_emisor.Image
                        Me.PictureBox_emisor.Image = MI_imagen
                        If imaxe_anterior IsNot Nothing Then imaxe_anterior.Dispose()
                    Else
                        Dim MI_imagen As System.Drawing.Image
                        MI_imagen = System.Drawing.Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\imagenes\calefaccion\img_defecto_esp.bmp")
                        Dim imaxe_anterior As System.Drawing.Image = Me.PictureBox_emisor.Image
                        Me.PictureBox_emisor.Image = MI_imagen
                        If imaxe_anterior IsNot Nothing Then imaxe_anterior.Dispose()
                    End If
                    nombre_marca = ccf_marcas.Text
                    ' The returned name joins series and model with a space; for example, series
                    ' "X" and model "600" give "X 600".
                    nombre_radiador = ccf_roca_serie.Text & " " & ccf_roca_modelo_radiador.Text
                    id_marca = id_BD
                End If
            End If
        End If

    End Sub

    Private Sub cargar_marca_definidos_por_el_usuario()

        '  nombre de emisor_usuario
        ccf_usuario_nome_radiador.Text = ""
        ccf_usuario_nome_radiador.Items.Clear()
        nombre_radiador = "" : nombre_marca = "" : id_marca = -1 : dW_emitidos = -1
        limpiar_pnl_usuario()

        ' The Visible flags and the stacking order are both set, so the user panel replaces the
        ' catalogue one.
        pnl_roca.Visible = False
        pnl_usuario.Visible = True

        pnl_usuario.BringToFront()
        pnl_marca.BringToFront()

        ' xera dataset coa consulta para cargar a tabla emisores de usuario
        Dim dataCalefac As DataSet
        Dim error_consulta As String
        Dim instruccion_sql As String = "SELECT * FROM radiadores_usuario"

        'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
        acceso_bd.conexion = oConn_calefaccion

        'Execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
        dataCalefac = acceso_bd.ejecuta_consulta(instruccion_sql, error_consulta)


        If error_consulta = "" Then

            Dim num_rexistros As Integer = dataCalefac.Tables(0).Rows.Count
            If num_rexistros > 0 Then
                ' Enche o combo cos datos
                For i As Integer = 0 To num_rexistros - 1

                    ccf_usuario_nome_radiador.Items.Add(dataCalefac.Tables(0).Rows(i).Item("nombre"))

                Next

                ' Selecciona o primeiro
                ccf_usuario_nome_radiador.SelectedIndex = 0

            End If
        End If


    End Sub
    Private Sub limpiar_pnl_usuario()
        txt_w_h.Text = ""
    End Sub
    Private Function gardar_novo_emisor_usuario(ByVal nome As String, ByVal val_w_h As Double) As Boolean
      
        acceso_bd.conexion = oConn_calefaccion
      
        Dim instruccion_sql As String = "INSERT INTO radiadores_usuario (nombre,w_h)"
        ' Jet SQL reads a comma as a list separator, so a value that the current culture formats
        ' as "1234,5" is rewritten to "1234.5" before it goes into VALUES.
        instruccion_sql &= " VALUES ('" & Replace(nome, "'", "''") & "'," & val_w_h.ToString.Replace(",", ".") & ")"

        Dim strError As String = acceso_bd.ejecuta_actualizacion(instruccion_sql)


        ' True only when the update returns an empty error string.
        If strError = "" Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' A query error is reported as "not found", the same as no matching row.
    ''' </summary>
    Private Function comprobar_se_existe_emisor_na_taboa_usuario(ByVal nome As String) As Boolean
        acceso_bd.conexion = oConn_calefaccion
        Dim dt As DataSet
        Dim error_consulta As String

        Dim instruccion_sql As String = "SELECT * FROM radiadores_usuario WHERE nombre = '" & Replace(nome, "'", "''") & "'"

        dt = acceso_bd.ejecuta_consulta(instruccion_sql, error_consulta)
        If error_consulta = "" Then
            If dt.Tables(0).Rows.Count > 0 Then
                Return True
            End If
        End If
        Return False
    End Function

    Private Sub ccf_usuario_nome_radiador_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_usuario_nome_radiador.SelectedIndexChanged

        nombre_radiador = ""
        nombre_marca = ""
        id_marca = -1
        dW_emitidos = -1
        'Mostra os datos da seleccion do combo para o caso do panel de emisores de usuario
        If ccf_usuario_nome_radiador.SelectedIndex > -1 Then
            Dim nome_usuario_emisor As String = ccf_usuario_nome_radiador.Text
            limpiar_pnl_usuario()

            'execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
            Dim dataCalefac As DataSet
            Dim error_consulta As String

            Dim instruccion_sql As String = "SELECT * FROM radiadores_usuario" & _
                             " WHERE nombre = '" & Replace(nome_usuario_emisor, "'", "''") & "'"

            'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
            acceso_bd.conexion = oConn_calefaccion

            'execútase a consulta. Garda na variable 'dataCalefac' un dataset con datos da consulta.
            dataCalefac = acceso_bd.ejecuta_consulta(instruccion_sql, error_consulta)
            If error_consulta = "" Then
                Dim num_marcas As Integer = dataCalefac.Tables(0).Rows.Count
                ' The name is the lookup key, so a name stored twice matches two rows and leaves
                ' the outputs at -1.
                If num_marcas = 1 Then
                    Dim id_BD As Integer
                    Try
                        id_BD = obten_entero(dataCalefac.Tables(0).Rows(0).Item("id"))
                    Catch ex As Exception
                        id_BD = -1
                    End Try

                    'w_h radiador
                    Try
                        txt_w_h.Text = obten_doble(dataCalefac.Tables(0).Rows(0).Item("w_h"))
                        dW_emitidos = Double.Parse(txt_w_h.Text)
                    Catch ex As Exception
                        txt_w_h.Text = ""
                        dW_emitidos = -1
                    End Try

                    id_marca = id_BD
                    nombre_marca = ccf_marcas.Text
                    nombre_radiador = ccf_usuario_nome_radiador.Text
                End If
            End If
        End If
    End Sub
   
#End Region

    Private Sub LinkLabel_Eliminar_aparato_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Eliminar_aparato.LinkClicked
        ' The old position is kept so that, after the delete and reload, the item that followed
        ' the deleted one is selected. Deleting index 1 of 3 reselects index 1 of the 2 left.
        ' Deleting index 2 of 3 falls back to index 1.
        Dim id As Integer = ccf_usuario_nome_radiador.SelectedIndex
        If id > -1 Then
            'Gardamos este dato dentro dun elemento vixia para o caso de que despois de borra o anterior este continue seleccionado
            'variable para o dataset que vai conter os datos retornados pola consulta e un string para coller posibles erros na consulta
            Dim error_consulta As String

            acceso_bd.conexion = oConn_calefaccion

            'Execútase a consulta. 
            Dim instruccion_sql As String = "DELETE * FROM radiadores_usuario WHERE nombre = '" & Replace(ccf_usuario_nome_radiador.Text, "'", "''") & "'"
            error_consulta = acceso_bd.ejecuta_actualizacion(instruccion_sql)

            If error_consulta = "" Then
                ' The reload selects index 0 first and runs its handler; the reselect below then
                ' runs the handler again for the kept position. With no rows left nothing is
                ' selected, and the public outputs stay at the reset values the reload gives them.
                cargar_marca_definidos_por_el_usuario()
                If id < ccf_usuario_nome_radiador.Items.Count Then
                    ccf_usuario_nome_radiador.SelectedIndex = id
                Else
                    If ccf_usuario_nome_radiador.Items.Count > 0 Then
                        ccf_usuario_nome_radiador.SelectedIndex = (ccf_usuario_nome_radiador.Items.Count - 1)
                    End If
                End If
            End If
        End If


    End Sub

   

    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        ' This closes a modal dialog with OK; the caller reads the public fields, which may still
        ' hold -1 or "".
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub LinkLabel_Anhadir_Aparato_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim formulario As New Form_engadir_radiador
        formulario.add_dir_idiomas(dir_idiomas)
        formulario.cargar_idioma(idioma())
        If formulario.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If oConn_calefaccion.State = ConnectionState.Closed Then oConn_calefaccion.Open()
        Dim comando As New OleDbCommand("INSERT INTO radiadores_usuario (nombre, w_h) VALUES (?, ?)", oConn_calefaccion)
        comando.Parameters.AddWithValue("nombre", formulario.nombre_radiador)
        comando.Parameters.AddWithValue("w_h", formulario.w_h_radiador.ToString)
        comando.ExecuteNonQuery()
        oConn_calefaccion.Close()
        cargar_marca_definidos_por_el_usuario()
        ccf_usuario_nome_radiador.SelectedIndex = ccf_usuario_nome_radiador.Items.Count - 1
    End Sub
End Class
