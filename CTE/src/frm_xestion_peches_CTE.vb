' Lists the thermal enclosures (peches) held either in the study database (conexionG) or in the
' project database (conexionP), shows the selected one's name, Kc value and materials, and lets
' the user create, edit, delete or import them. On Load, tipo_conexion picks the button panel,
' then cargar_peches_da_bd fills the shared peches array and carga_peches_na_lista copies its
' names into ListPeches, whose positions are read back as array indices. peche_seleccionado holds
' the array index last shown. After a create, edit, import or successful delete, the array and
' list are reloaded, and a delete also removes the enclosure's GIF image from the matching folder.
Imports OleDb
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class frm_xestion_peches_CTE
    Inherits formulario_resx.form_resx

    Public SQL As String
    Dim conexionG As OleDbConnection
    Dim conexionP As OleDbConnection
    Dim conexionCAT As OleDbConnection

    ''' <summary>
    ''' Chooses the database used throughout: ESTUDO works on conexionG, OBRA on conexionP.
    ''' </summary>
    Dim tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Dim peches() As Tipos_de_datos.Estructuras.peche
    ''' <summary>
    ''' Holds the text returned by the delete call; an empty string is taken as success.
    ''' </summary>
    Dim error_txt As String = ""
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' Index into peches of the enclosure on screen; -1 means none, and the selection handler
    ''' compares it with the list's index to skip redisplaying the same entry.
    ''' </summary>
    Private peche_seleccionado As Integer = -1
    ''' <summary>
    ''' Study images live in a "peches" folder under the working directory, taken when the form is
    ''' created.
    ''' </summary>
    Private const_dir_imaxes_peches_estudo As String = IO.Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "peches"
    ''' <summary>
    ''' Set only in Load for OBRA, from the path the project database gives.
    ''' </summary>
    Private const_path_imaxes_peches_obra As String
    Private const_directorio_imaxes_proxecto As String = "\05 Documentos asociados\imagenes\peches"
    Private Const_dir_relativa
    Dim Fio As System.Threading.Thread
    ''' <summary>
    ''' Closed at the end of loading when it has been assigned.
    ''' </summary>
    Dim F As controles.Form_Mensaxe_Estado = Nothing

    Public Sub New(ByVal conexionG As OleDbConnection, ByVal conexionP As OleDbConnection, _
                    ByVal conexion_cat As OleDbConnection, _
                    ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion)

        ' Only stores the connections and the mode; loading waits for Load.
        MyBase.New()
        InitializeComponent()
        conexionCAT = conexion_cat
        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.tipo_conexion = tipo_conexion
    End Sub

    Private Sub ListPeches_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPeches.SelectedIndexChanged
        ToolTip_peches.SetToolTip(Me.ListPeches, ListPeches.SelectedItem)
        ' Redisplays only on a real change to a valid index, so clearing the list (index -1) or
        ' setting the same index does nothing here.
        If peche_seleccionado <> ListPeches.SelectedIndex AndAlso ListPeches.SelectedIndex > -1 Then
            peche_seleccionado = ListPeches.SelectedIndex
            mostrar_datos_peche(peches(peche_seleccionado))
            If peches(peche_seleccionado).creado = 1 Then
                'Non se pode editar peches creados automaticamente
                btn_editar.Enabled = False
                btn_editar_peche_obra.Enabled = False
            Else
                btn_editar.Enabled = True
                btn_editar_peche_obra.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only vacio is read from the argument; the fields come from peches(peche_seleccionado), so
    ''' the caller must set that index to the element passed.
    ''' </summary>
    Private Sub mostrar_datos_peche(ByVal peche As Tipos_de_datos.Estructuras.peche)
        If Not peche.vacio Then
            Dim txt_materiales As String = ""
            tb_nombre.Text = peches(peche_seleccionado).nome
            tb_kc.Text = peches(peche_seleccionado).Kc
            'Añadir materiales
            For i As Integer = 0 To peches(peche_seleccionado).num_materiais - 1
                ' Each material becomes one line, e.g. materials A and B give "- A", newline, "-
                ' B", newline.
                txt_materiales = txt_materiales & "- " & peches(peche_seleccionado).materiais(i).nome & vbNewLine
            Next
            tb_materiales.Text = txt_materiales
        Else
            ' Se o peche está vacio mostramos os datos en blanco
            tb_nombre.Text = ""
            tb_kc.Text = ""
            tb_materiales.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the list from the array; entries with an empty name are skipped, so list positions
    ''' match array positions only while every entry has a name.
    ''' </summary>
    Private Sub carga_peches_na_lista()
        ' Suprimir contenido da lista
        If Not peches Is Nothing Then
            ListPeches.Items.Clear()
            For i As Integer = 0 To peches.Length - 1
                If peches(i).nome <> "" Then ListPeches.Items.Add(peches(i).nome)
            Next
            Me.btn_editar.Enabled = True
            Me.btn_editar_peche_obra.Enabled = True
            Me.btn_eliminar.Enabled = True
            Me.btn_eliminar_peche_obra.Enabled = True
        Else
            ' No array loaded means no enclosures, so the detail boxes are blanked and the edit
            ' and delete buttons disabled.
            Me.limpar_datos_peches()
            ListPeches.Items.Clear()
            Me.btn_editar.Enabled = False
            Me.btn_editar_peche_obra.Enabled = False
            Me.btn_eliminar.Enabled = False
            Me.btn_eliminar_peche_obra.Enabled = False

        End If

    End Sub

    Private Sub frm_xestion_peches_CTE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title gets the text returned by mostrar_mensaje for the chosen mode, and the panel
        ' for that mode is shown.
        Select Case tipo_conexion
            Case Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO
                Me.Text = Me.Text & " " & mostrar_mensaje(142, False, MsgBoxStyle.Information, "")
                mostrar_mensaje(142, False, MsgBoxStyle.Information, "")
                Me.Panel_botons_estudo.Visible = True
                Me.Panel_botons_obra.Visible = False
            Case Tipos_de_datos.Enumerados.tipo_conexion.OBRA
                Me.Text = Me.Text & " " & mostrar_mensaje(143, False, MsgBoxStyle.Information, "")
                Me.Panel_botons_estudo.Visible = False
                Me.Panel_botons_obra.Visible = True
                ' Needed later by the project delete, which looks for the image in this folder.
                const_path_imaxes_peches_obra = funciones.cargar_dir_imaxes_peches_obra(conexionP)
        End Select
        ' Load order matters: data first, then the list, then selecting index 0, which fires the
        ' selection handler to fill the details.
        cargar_peches_da_bd()
        carga_peches_na_lista()
        If ListPeches.Items.Count > 0 Then ListPeches.SelectedIndex = 0

    End Sub

    Private Sub btn_eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_eliminar.Click

        If peche_seleccionado > -1 Then
            ' Deletes by the name shown in the list from the study database; the False flag here
            ' is True in the project version.
            Me.error_txt = funciones.eliminar_cerramiento_CTE(Me.ListPeches.SelectedItem.ToString, conexionG, False)
            If Me.error_txt = "" Then
                ' The image file is the enclosure name plus ".Gif", as ImageFormat.Gif.ToString
                ' yields "Gif"; a failed file delete is ignored.
                If File.Exists(const_dir_imaxes_peches_estudo & Path.DirectorySeparatorChar & Me.ListPeches.SelectedItem.ToString & "." & ImageFormat.Gif.ToString) Then
                    Try
                        File.Delete(const_dir_imaxes_peches_estudo & Path.DirectorySeparatorChar & Me.ListPeches.SelectedItem.ToString & "." & ImageFormat.Gif.ToString)
                    Catch ex As Exception

                    End Try
                End If
                cargar_peches_da_bd()
                carga_peches_na_lista()
                If Not peches Is Nothing Then
                    ' Keeps the same position if it still exists, else moves to the last one; e.g.
                    ' deleting index 2 of 3 leaves 2 items, so index 1 is selected.
                    If peche_seleccionado <= peches.Length - 1 Then
                        ' Setting the same index does not pass the handler's guard, so the details
                        ' are shown explicitly on the next line.
                        Me.ListPeches.SelectedIndex = peche_seleccionado
                        mostrar_datos_peche(peches(peche_seleccionado))
                    Else
                        Me.ListPeches.SelectedIndex = peches.Length - 1
                    End If
                Else
                    ' No enclosures are left, so nothing is selected.
                    Me.peche_seleccionado = -1
                End If

            End If
        End If

    End Sub

    Private Sub btn_eliminar_peche_obra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_eliminar_peche_obra.Click
        If peche_seleccionado > -1 Then
            ' Same steps as the study delete, on the project database and the project image
            ' folder.
            Me.error_txt = funciones.eliminar_cerramiento_CTE(Me.ListPeches.SelectedItem.ToString, conexionP, True)
            If Me.error_txt = "" Then
                If File.Exists(const_path_imaxes_peches_obra & Path.DirectorySeparatorChar & Me.ListPeches.SelectedItem.ToString & "." & ImageFormat.Gif.ToString) Then
                    Try
                        File.Delete(const_path_imaxes_peches_obra & Path.DirectorySeparatorChar & Me.ListPeches.SelectedItem.ToString & "." & ImageFormat.Gif.ToString)
                    Catch ex As Exception

                    End Try
                End If
                cargar_peches_da_bd()
                carga_peches_na_lista()
                If Not peches Is Nothing Then
                    If peche_seleccionado <= peches.Length - 1 Then
                        Me.ListPeches.SelectedIndex = peche_seleccionado
                        mostrar_datos_peche(peches(peche_seleccionado))
                    Else
                        Me.ListPeches.SelectedIndex = peches.Length - 1
                    End If
                Else
                    Me.peche_seleccionado = -1
                End If

            End If
        End If
    End Sub

    Private Sub ListPeches_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPeches.DoubleClick
        If peche_seleccionado < 0 Then Exit Sub
        ' Opens the editor that matches the mode; an automatically created enclosure shows message
        ' 225 instead.
        If Not peches(peche_seleccionado).creado = 1 Then 'Se non foi creado automaticamente
            Select Case tipo_conexion
                Case Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO
                    btn_editar_Click(sender, e)
                Case Tipos_de_datos.Enumerados.tipo_conexion.OBRA
                    btn_editar_peche_obra_Click(sender, e)
            End Select
        Else
            mostrar_mensaje(225, True, MsgBoxStyle.Information, "")
        End If

    End Sub

    ''' <summary>
    ''' Adds an enclosure, or replaces the one with the same name, then selects it in the list.
    ''' </summary>
    Private Sub insertar_peche_na_lista(ByVal novo_peche As Tipos_de_datos.Estructuras.peche)
        Dim posicion As Integer

        If Not peches Is Nothing Then
            'Comprobar se xa está na lista
            posicion = peches.Length
            For i As Integer = 0 To peches.Length - 1
                If novo_peche.nome = peches(i).nome Then
                    posicion = i
                    Exit For
                End If
            Next

            If posicion = peches.Length Then
                'Como non está na lista, agregamolo
                ReDim Preserve peches(peches.Length)
                peches(posicion) = novo_peche
                Me.carga_peches_na_lista()
                'Visualizamos o último elemento engadido
                Me.ListPeches.SelectedIndex = peches.Length - 1
            Else
                'Está , pero modificámolo coas novas modificacións
                peches(posicion) = novo_peche
                Me.carga_peches_na_lista()
                'Visualizamos o último elemento engadido
                Me.ListPeches.SelectedIndex = posicion
            End If
        Else
            ' With no array yet, a one-element array is created for the new entry.
            ReDim peches(0)
            peches(0) = novo_peche
            Me.carga_peches_na_lista()
            Me.ListPeches.SelectedIndex = 0

        End If
    End Sub

    Private Sub Sub_Cargando_datos()
        ' Replaces peches with what the mode's database returns; if loading throws, the error is
        ' swallowed and the previous array stays.
        Try
            Select Case tipo_conexion
                Case Tipos_de_datos.Enumerados.tipo_conexion.ESTUDO
                    peches = funciones.cargar_cerramientos_CTE(conexionG)
                Case Tipos_de_datos.Enumerados.tipo_conexion.OBRA
                    peches = funciones.cargar_cerramientos_CTE(conexionP)
            End Select


        Catch ex As Exception

        End Try
        If Not F Is Nothing Then F.Close()

    End Sub

    Private Sub limpar_datos_peches()
        tb_kc.Text = ""
        tb_materiales.Text = ""
        tb_nombre.Text = ""
    End Sub

    Private Sub tb_nombre_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_nombre.MouseHover
        ToolTip_peches.SetToolTip(Me.tb_nombre, tb_nombre.Text)
    End Sub

    ''' <summary>
    ''' Reads the enclosures of the study (ESTUDO) or of the project (OBRA) into peches.
    ''' </summary>
    Private Sub cargar_peches_da_bd()
        Sub_Cargando_datos()
    End Sub

    ''' <summary>
    ''' Opens the enclosure calculator, empty (nuevo) or on the selected enclosure (modificar), over
    ''' the database of this window, and lists the enclosures again when it closes.
    ''' </summary>
    Private Sub abrir_calculo_peche(ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso)
        Dim f As New Form_Calculo_Termico_Dos_Peches_CTE(conexionG, conexionP, conexionCAT, tipo_conexion, forma_acceso)
        ' The calculator gets this form's language folder and current language before it is shown.
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If forma_acceso = Tipos_de_datos.Enumerados.tipo_acceso.modificar Then
            If peche_seleccionado < 0 Then Exit Sub
            f.sNom_peche = peches(peche_seleccionado).nome
        End If
        ' Modal, so the reload below runs only after the calculator closes.
        f.ShowDialog(Me)
        f.Dispose()
        cargar_peches_da_bd()
        carga_peches_na_lista()
        ' Resetting to -1 makes the next line pass the handler's guard even when index 0 was
        ' already shown, so the details are refreshed.
        peche_seleccionado = -1
        If ListPeches.Items.Count > 0 Then ListPeches.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Both "new" buttons share this handler; the calculator receives tipo_conexion and so knows
    ''' which database to use.
    ''' </summary>
    Private Sub btn_nuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_nuevo.Click, btn_nuevo_peche_obra.Click
        abrir_calculo_peche(Tipos_de_datos.Enumerados.tipo_acceso.nuevo)
    End Sub

    Private Sub btn_editar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_editar.Click
        abrir_calculo_peche(Tipos_de_datos.Enumerados.tipo_acceso.modificar)
    End Sub

    Private Sub btn_editar_peche_obra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_editar_peche_obra.Click
        abrir_calculo_peche(Tipos_de_datos.Enumerados.tipo_acceso.modificar)
    End Sub

    ''' <summary>
    ''' Brings enclosures of the study into the project: the import window saves into the project
    ''' database what it reads from the study's.
    ''' </summary>
    Private Sub btn_agregar_peche_obra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_agregar_peche_obra.Click
        ' The project connection goes first and the study connection second.
        Dim f As New Form_Importar_Peches_o_estudo_CTE(conexionP, conexionG)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        f.ShowDialog(Me)
        f.Dispose()
        cargar_peches_da_bd()
        carga_peches_na_lista()
        ' Reset for the same reason as after the calculator, so the first entry is shown again.
        peche_seleccionado = -1
        If ListPeches.Items.Count > 0 Then ListPeches.SelectedIndex = 0
    End Sub

End Class
