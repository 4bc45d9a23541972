' Lets the user pick a heating emitter by brand and model from the database, then exposes the
' chosen model's data through public fields. On load it fills the brand list, then reselects the
' brand and model matching any preset id_marca and id_modelo. Choosing a brand queries that
' brand's models into the model list. Choosing a model copies its w_emitidos, cota, capacity,
' weight and exponent values into labels and shows its image. The caller must set oConn_g before
' showing the form, and the carga flag coordinates load with the brand handler.
Imports funciones.funciones
Public Class frm_calefaccion_emisoresPrueba
    Inherits formulario_resx.form_resx

    Public oConn_g As OleDb.OleDbConnection
    Public oConn_p As OleDb.OleDbConnection
    Dim error_txt As String
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim funciones As New funciones.funciones

    Public marca_modelo As String
    Public marca As String
    Public id_marca As Integer
    Public id_modelo As Integer
    Public dW_emitidos As Double

    Private carga As Boolean = False
    Dim cota_a As Integer
    Dim cota_b As Integer
    Dim cota_c As Integer
    Dim cota_d As Integer
    Dim capacidad As Double
    Dim peso As Double

    Dim kw As Double
    Dim exponente As Double
    Private ds_marcas As DataSet
    Private ds_emisores As DataSet


    Private Sub frm_calefaccion_emisores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcceptButton = btn_aceptar
        ' While carga is True, setting cb_marca.SelectedIndex below still fires the brand handler,
        ' which fills the model list but leaves picking a model to this method.
        carga = True
        cargar_emisores()

        Dim i As Integer

        If id_marca <> 0 Then
            ' Comparing by row index works because cargar_emisores adds brands in ds_marcas row
            ' order, so combo index i matches row i.
            For i = 0 To ds_marcas.Tables(0).Rows.Count - 1
                If ds_marcas.Tables(0).Rows(i).Item("id") = id_marca Then
                    cb_marca.SelectedIndex = i
                    Exit For
                End If

            Next
        Else
            cb_marca.SelectedIndex = -1
        End If
        ' ds_emisores is filled only by the brand handler, so it stays Nothing when no preset
        ' brand was matched; this check avoids indexing it.
        If id_modelo <> 0 AndAlso ds_emisores IsNot Nothing Then
            For i = 0 To ds_emisores.Tables(0).Rows.Count - 1
                If ds_emisores.Tables(0).Rows(i).Item("id") = id_modelo Then
                    cb_modelo.SelectedIndex = i
                    Exit For
                End If

            Next
        Else
            cb_modelo.SelectedIndex = -1
        End If


        carga = False
    End Sub

    Private Sub cargar_emisores()
        Dim mDs As DataSet
        acceso_bd.conexion = oConn_g
        mDs = acceso_bd.ejecuta_consulta("select  *  from Calefaccion_marca", error_txt)
        ds_marcas = mDs
        cb_marca.Items.Clear()
        Dim i As Integer
        For i = 0 To mDs.Tables(0).Rows.Count - 1
            cb_marca.Items.Add(mDs.Tables(0).Rows(i).Item("marca"))
        Next

    End Sub

    Private Sub cb_marca_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_marca.SelectedIndexChanged
        Dim mDs As DataSet
        Dim i As Integer
        marca = cb_marca.Text

        ' When the text is empty, for example after SelectedIndex is set to -1, no query runs and
        ' the previous model list and ds_emisores are kept.
        If cb_marca.Text <> "" Then
            marca = cb_marca.Text
            id_marca = ds_marcas.Tables(0).Rows(cb_marca.SelectedIndex).Item("id")
            acceso_bd.conexion = oConn_g
            ' id_marca is an Integer, so only digits are joined into the SQL text.
            mDs = acceso_bd.ejecuta_consulta("select * from Calefaccion_emisores where Marca=" & id_marca.ToString, error_txt)
            ds_emisores = mDs
            Try
                cb_modelo.Items.Clear()
                For i = 0 To mDs.Tables(0).Rows.Count - 1
                    cb_modelo.Items.Add(mDs.Tables(0).Rows(i).Item("modelo"))
                Next

                ' Outside load, the first model is selected automatically, which fires the model
                ' handler; a brand with no models leaves the index at -1.
                If carga = False Then
                    If mDs.Tables(0).Rows.Count > 0 Then
                        cb_modelo.SelectedIndex = 0
                    Else : cb_modelo.SelectedIndex = -1
                    End If
                End If
            Catch ex As Exception
                Me.mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub


    Private Sub cb_modelo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_modelo.SelectedIndexChanged
        Dim imagen As Image
        ' The combo index maps to a row index because models were added in ds_emisores row order.
        id_modelo = ds_emisores.Tables(0).Rows(cb_modelo.SelectedIndex).Item("id")
        Dim dRows() As DataRow
        ' Filtering a copy of the table by id yields the matching rows, and only the first one is
        ' read.
        dRows = ds_emisores.Tables(0).Copy.Select("id=" & id_modelo.ToString)

        If dRows.Length > 0 Then
            dW_emitidos = CDbl(dRows(0).Item("w_emitidos"))
            cota_a = CInt(dRows(0).Item("cota_a"))
            cota_b = CInt(dRows(0).Item("cota_b"))
            cota_c = CInt(dRows(0).Item("cota_c"))
            cota_d = CInt(dRows(0).Item("cota_d"))
            capacidad = CDbl(dRows(0).Item("capacidad"))
            peso = CDbl(dRows(0).Item("peso"))

            exponente = CDbl(dRows(0).Item("exponente"))

            lb_a.Text = CInt(cota_a)
            lb_b.Text = CInt(cota_b)
            lb_c.Text = CInt(cota_c)
            lb_d.Text = CInt(cota_d)
            lb_capacidad.Text = CDbl(capacidad)
            lb_peso.Text = CDbl(peso)
            lb_w_elemento.Text = CDbl(dW_emitidos)
            lb_exponente.Text = CDbl(exponente)

            ' A null or empty path and a path to a missing file both fall back to the default
            ' image under imagenes\calefaccion in the current directory.
            If FixNull(dRows(0).Item("ruta_imagen")) <> "" Then
                If IO.File.Exists(FixNull(dRows(0).Item("ruta_imagen")).ToString) = True Then
                    imagen = Image.FromFile(FixNull(dRows(0).Item("ruta_imagen")).ToString)
                Else
                    imagen = Image.FromFile(IO.Directory.GetCurrentDirectory & "\imagenes\calefaccion\imagen_default.JPG")
                End If
                ' The old image is disposed only after the new one is assigned, so the PictureBox
                ' never shows a disposed image, and Image.FromFile's lock on the previous file is
                ' released.
                Dim anterior As Image = PictureBox_emisor.Image
                PictureBox_emisor.Image = imagen
                If anterior IsNot Nothing Then anterior.Dispose()
            Else
                imagen = Image.FromFile(IO.Directory.GetCurrentDirectory & "\imagenes\calefaccion\imagen_default.JPG")
                Dim anterior As Image = PictureBox_emisor.Image
                PictureBox_emisor.Image = imagen
                If anterior IsNot Nothing Then anterior.Dispose()
            End If
        End If
    End Sub
    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        ' For brand "X" and model "Y" this gives "X -Y"; setting DialogResult to OK closes a modal
        ' dialog.
        marca_modelo = cb_marca.Text & " -" & cb_modelo.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


End Class
