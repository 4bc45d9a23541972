' Copies an existing project to a new folder under a new name, registering it in the central
' database and in the copy's own database. Before accepting, the caller sets oProyecto through
' set_id and set_nombre and supplies an open-able oConn_G. On accept, the name and folder are
' validated, then grabar_proyecto reads the source row from Proyectos, inserts a new row with the
' same data but the new name, today's date and the new path, copies the source folder, and
' rewrites Datos_Proyecto inside the copied P_000001.mdb. If the copied path fails verification,
' the folder and the new central row are removed. error_txt reports the outcome, and empty means
' success.
Imports Acceso_datos
Imports funciones.funciones
Imports funciones.funciones.tipo_formulario
Imports OleDb
Public Class frm_copy_proyecto
    Inherits formulario_resx.form_resx

    Private funciones As funciones.funciones
    Private acceso_bd As Acceso_datos.Acceso_datos
    ''' <summary>
    ''' oConn_G points at the central database with the Proyectos table, and oConn_P is created
    ''' during the copy for the copied project's database.
    ''' </summary>
    Public oConn_G As OleDbConnection
    Public oConn_P As OleDbConnection

    ''' <summary>
    ''' Built on accept and reused by borra_proyecto_central to find the row inserted for this copy.
    ''' </summary>
    Private ruta_destino As String

    Public oProyecto As proyecto
    ''' <summary>
    ''' Holds an error text from the data layer or the name of a failed step, so the caller can tell
    ''' success from failure.
    ''' </summary>
    Public error_txt As String


    Public Sub New()
        funciones = New funciones.funciones
        acceso_bd = New Acceso_datos.Acceso_datos
        ruta_destino = ""
        error_txt = ""
        InitializeComponent()

    End Sub

    Private Sub Boton_color1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_examinar.Click
        Dim folder As FolderBrowserDialog = New FolderBrowserDialog
        ' Starts browsing at the Proyectos folder under the user's Documents.
        folder.SelectedPath = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & System.IO.Path.DirectorySeparatorChar & "Proyectos"
        If folder.ShowDialog = Windows.Forms.DialogResult.OK Then
            lb_ruta_destino.Text = folder.SelectedPath
        End If
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.Close()
    End Sub

    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click

        ' For example, a folder C:\Docs\Proyectos and a name Copia give C:\Docs\Proyectos\Copia.
        ' The checks run in order: empty name, then a missing parent folder, then an already
        ' existing target folder.
        ruta_destino = lb_ruta_destino.Text & System.IO.Path.DirectorySeparatorChar & tb_nombre_destino.Text
        If funciones.cadena_vacia(tb_nombre_destino.Text) Then
            mostrar_mensaje(5, True, MsgBoxStyle.Information, "")
            tb_nombre_destino.Focus()
        ElseIf Not System.IO.Directory.Exists(lb_ruta_destino.Text) Then
            mostrar_mensaje(96, True, MsgBoxStyle.Information, "")

        ElseIf System.IO.Directory.Exists(ruta_destino) Then
            mostrar_mensaje(6, True, MsgBoxStyle.Information, "")
        Else
            grabar_proyecto()
            ' OK is returned even when grabar_proyecto sets error_txt, so the caller must check
            ' error_txt as well.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
    Private Sub grabar_proyecto()
        Dim nombre_destino As String = tb_nombre_destino.Text
        Dim sql_update As String
        Dim sql_borra As String
        Dim sql_insert_merige As String
        Dim sql_insert_datos As String

        modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", oConn_G, "")
        acceso_bd.conexion = oConn_G
        sql_borra = "SELECT * FROM Proyectos WHERE id_proyecto = " & oProyecto.id
        Dim ds As DataSet
        ds = acceso_bd.ejecuta_consulta(sql_borra, error_txt)
        ' When no row has this id, nothing is written or copied.
        If ds.Tables(0).Rows.Count > 0 Then
            Dim id_colexio As Integer
            id_colexio = obten_entero(ds.Tables(0).Rows(0)("colexio"))
            Dim fecha As String
            Dim ruta_origen As String = (ds.Tables(0).Rows(0)("ruta_proyecto"))

            ' Day/month/year with no zero padding, so the fifth of March gives 5/3 followed by the
            ' year.
            fecha = System.DateTime.Now.Day.ToString + "/" + System.DateTime.Now.Month.ToString + "/" + System.DateTime.Now.Year.ToString
            sql_insert_merige = "INSERT INTO Proyectos (nombre_proy,descripcion,num_plantas,num_sotanos,fecha,direccion,numero_direccion,municipio,provincia,tipo_edificio,ruta_proyecto,version,colexio)"

            ' This VALUES clause is shared by both INSERTs, so its order must match both column
            ' lists. Text values go in double quotes with embedded quotes doubled, so Say "A"
            ' becomes "Say ""A""".
            sql_update = " VALUES (""" & Replace(nombre_destino, """", """""") & ""","

            sql_update = sql_update & """" & Replace(ds.Tables(0).Rows(0)("descripcion") & "", """", """""") & ""","
            ' The plant and basement counts are appended without quotes, as numbers.
            sql_update = sql_update & ds.Tables(0).Rows(0)("num_plantas") & ","
            sql_update = sql_update & ds.Tables(0).Rows(0)("num_sotanos") & ","
            sql_update = sql_update & """" & fecha & ""","
            sql_update = sql_update & """" & Replace(ds.Tables(0).Rows(0)("direccion") & "", """", """""") & ""","
            sql_update = sql_update & """" & Replace(ds.Tables(0).Rows(0)("numero_direccion") & "", """", """""") & ""","
            sql_update = sql_update & """" & Replace(ds.Tables(0).Rows(0)("municipio") & "", """", """""") & ""","
            sql_update = sql_update & """" & Replace(ds.Tables(0).Rows(0)("provincia") & "", """", """""") & ""","
            sql_update = sql_update & """" & Replace(ds.Tables(0).Rows(0)("tipo_edificio") & "", """", """""") & ""","
            sql_update = sql_update & """" & Replace(ruta_destino, """", """""") & ""","
            sql_update = sql_update & """" & Replace(funciones.FixNull(ds.Tables(0).Rows(0)("version")) & "", """", """""") & ""","

            ' colexio is the only value wrapped in single quotes.
            sql_update = sql_update & "'" & id_colexio & "')"

            ' The central row is committed before the folder copy, and later steps that delete the
            ' copied folder also remove this row.
            error_txt = acceso_bd.ejecuta_actualizacion(sql_insert_merige & sql_update)
            acceso_bd.cerrar_conexion()
            If error_txt = "" Then
                ' The new path is stored before the copy and stays set even if the copy is later
                ' rolled back.
                oProyecto.ruta = ruta_destino
                If Copia_directorio(ruta_origen, ruta_destino, True) Then
                    Select Case Verificar_ruta_Proxecto(ruta_destino)
                        Case Estado_ruta_proxecto.AA_CORRECTO
                            ' Clearing every row before the single INSERT leaves the copied
                            ' database describing only the new project.
                            sql_borra = "DELETE * FROM Datos_Proyecto"
                            oConn_P = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & ruta_destino & System.IO.Path.DirectorySeparatorChar & "P_000001.mdb")
                            acceso_bd.conexion = oConn_P
                            modifica_campo_tabla(" Datos_Proyecto ", " colexio ", " int", oConn_P, "")
                            error_txt = acceso_bd.ejecuta_actualizacion(sql_borra)
                            If error_txt = "" Then
                                sql_insert_datos = "INSERT INTO Datos_Proyecto (nombre_proy,descripcion,num_plantas,num_sotanos,fecha,direccion,numero_direccion,municipio,provincia,tipo_edificio,ruta_proyecto,version,colexio)"
                                error_txt = acceso_bd.ejecuta_actualizacion(sql_insert_datos & sql_update)


                            End If
                            acceso_bd.cerrar_conexion()

                        ' Each failure status shows its message, deletes the copied folder,
                        ' removes the central row and leaves the status name in error_txt.
                        Case Estado_ruta_proxecto.AB_NON_EXISTE_A_RUTA
                            mostrar_mensaje("AB_NON_EXISTE_A_RUTA", True, MsgBoxStyle.Information, "")
                            System.IO.Directory.Delete(ruta_destino, True)
                            borra_proyecto_central()
                            error_txt = "AB_NON_EXISTE_A_RUTA"
                        Case Estado_ruta_proxecto.AC_RUTA_DE_REDE
                            mostrar_mensaje("AC_RUTA_DE_REDE", True, MsgBoxStyle.Information, "")
                            System.IO.Directory.Delete(ruta_destino, True)
                            borra_proyecto_central()
                            error_txt = "AC_RUTA_DE_REDE"
                        Case Estado_ruta_proxecto.AD_RUTA_NON_VALIDA
                            mostrar_mensaje("AD_RUTA_NON_VALIDA", True, MsgBoxStyle.Information, "")
                            System.IO.Directory.Delete(ruta_destino, True)
                            borra_proyecto_central()
                            error_txt = "AD_RUTA_NON_VALIDA"
                    End Select
                Else
                    ' Marks a failed folder copy.
                    error_txt = "Copia_directorio"
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Finds the row by the destination path and typed name, the same values the INSERT used.
    ''' Errors from the delete are swallowed, and the central connection is closed afterwards
    ''' through acceso_bd.
    ''' </summary>
    Private Sub borra_proyecto_central()
        Dim comando As New OleDbCommand("DELETE * FROM Proyectos WHERE ruta_proyecto = ? AND nombre_proy = ?", oConn_G)
        comando.Parameters.AddWithValue("?", ruta_destino)
        comando.Parameters.AddWithValue("?", tb_nombre_destino.Text)
        Try
            If oConn_G.State = ConnectionState.Closed Then oConn_G.Open()
            comando.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        acceso_bd.conexion = oConn_G
        acceso_bd.cerrar_conexion()
    End Sub
    ''' <summary>
    ''' Sets the id of the project whose row grabar_proyecto reads as the source.
    ''' </summary>
    Public Sub set_id(ByVal id As Integer)
        oProyecto.id = id
    End Sub
    ''' <summary>
    ''' Also shows the source name on the form.
    ''' </summary>
    Public Sub set_nombre(ByVal nombre As String)
        oProyecto.nombre = nombre
        lb_nombre_origen.Text = nombre
    End Sub
    ''' <summary>
    ''' A value type, so oProyecto's fields are changed in place through the public field.
    ''' </summary>
    Public Structure proyecto
        Dim nombre As String
        Dim descripcion As String
        Dim fecha As String
        Dim ruta As String
        Dim id As Integer
    End Structure


End Class
