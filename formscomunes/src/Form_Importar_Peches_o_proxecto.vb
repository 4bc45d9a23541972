''' <summary>
''' Lets the user copy building closures (peches), with the materials of their layers, from a source
''' project database into a target project database. Both projects are shown side by side: each list
''' row matches, by index, an entry of a peche array and of a parallel view-state array. Load fills
''' those arrays and the lists from the two connections. btn_engadir and btn_actualizar change only
''' the target arrays in memory. Nothing reaches the target database until btn_Aceptar saves the
''' closures and materials through its connection and copies the images of changed closures. A timer
''' grows or shrinks the form depending on whether either detail panel is uncovered.
''' </summary>
Public Class Form_Importar_Peches_o_proxecto

    ''' <summary>
    ''' conexionP_in is the project that receives closures and is written on accept. conexionP_out
    ''' is the project they are read from. The two buttons are wired here because their handlers
    ''' carry no Handles clause; without these lines they would do nothing.
    ''' </summary>
    Public Sub New(ByVal conexionP_in As OleDb.OleDbConnection, ByVal conexionP_out As OleDb.OleDbConnection)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        oConexion_P_out = conexionP_out
        oConexion_P_in = conexionP_in
        AddHandler btn_actualizar.Click, AddressOf btn_actualizar_Click
        AddHandler btn_engadir.Click, AddressOf btn_engadir_Click
    End Sub

    ''' <summary>
    ''' View state kept for each closure: which detail panel, the materials or the image, is brought
    ''' to the front when that closure is selected. nada leaves both where they are.
    ''' </summary>
    Public Enum estado_ver_peches
        nada
        ver_materiais
        ver_imaxen
    End Enum
    Dim SQL As String

    Dim oConexion_P_out As OleDb.OleDbConnection
    Dim oConexion_P_in As OleDb.OleDbConnection

    Dim font_bold As New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold)
    Dim font_normal As New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular)
    ''' <summary>
    ''' Index i of each peche array is row i of the matching ListView, because
    ''' cargar_peches_na_lista adds rows in array order. Handlers rely on this to turn
    ''' SelectedIndices(0) into an array index.
    ''' </summary>
    Dim peches_do_proxecto_out() As Tipos_de_datos.Estructuras.peche
    Dim peches_do_proxecto_in() As Tipos_de_datos.Estructuras.peche
    Dim materiais_do_proxecto_out() As Tipos_de_datos.Estructuras.material
    Dim materiais_do_proxecto_in() As Tipos_de_datos.Estructuras.material
    'cada elemento deste array determina que forma debe visualizarse cada peche
    Dim estados_peches_proxecto_in() As estado_ver_peches
    Dim estados_peches_proxecto_out() As estado_ver_peches

    ''' <summary>
    ''' Set only at the end of Load and concatenated with ruta_imaxe with no separator added. While
    ''' the out folder is "", btn_Aceptar copies no images.
    ''' </summary>
    Dim const_dir_imaxes_peches_proxecto_in As String = ""
    Dim const_dir_imaxes_peches_proxecto_out As String = ""
    ''' <summary>
    ''' First row's ruta_proyecto in each project's Datos_Proyecto table, read in Load. It stays ""
    ''' when the query fails or the table is empty.
    ''' </summary>
    Dim ruta_proxecto_in As String = ""
    Dim ruta_proxecto_out As String = ""

    ''' <summary>
    ''' Leaves without saving. All additions and updates live only in the in-memory arrays, so they
    ''' are discarded.
    ''' </summary>
    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Linear search by name only, so the first material with an equal nome wins whatever its other
    ''' values. Returns -1 when the array is Nothing or holds no such name.
    ''' </summary>
    Private Function posicion_material(ByVal material As Tipos_de_datos.Estructuras.material, ByVal materiales() As Tipos_de_datos.Estructuras.material) As Integer
        If Not materiales Is Nothing Then
            Dim i As Integer

            For i = 0 To materiales.Length - 1
                If material.nome = materiales(i).nome Then Return i
            Next
        End If
        Return -1
    End Function
    ''' <summary>
    ''' Target size handed to redimensionar_imagen for both picture boxes.
    ''' </summary>
    Dim tam_imaxe As New System.Drawing.Size(360, 200)

    ''' <summary>
    ''' Writes the target project. Image copying comes first, then the closures and the materials
    ''' are saved through the in connection. If the target has no closures at all, nothing is saved,
    ''' but the result is still OK.
    ''' </summary>
    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click

        If Not peches_do_proxecto_in Is Nothing Then
            Dim dir_nova_imaxe As String

            ' Image copies need the source image folder. When that folder is "", closures and
            ' materials are still saved, but no image is copied.
            If const_dir_imaxes_peches_proxecto_out <> "" Then
                If Not peches_do_proxecto_in Is Nothing Then
                    Dim peche_in, peche_out As Tipos_de_datos.Estructuras.peche

                    For Each peche_in In peches_do_proxecto_in
                        dir_nova_imaxe = ""
                        ' Pairs the target closure with the source closure of the same name. A
                        ' closure updated with btn_actualizar keeps its target name, so it finds a
                        ' pair only when the source has a closure of that name too.
                        For Each peche_out In peches_do_proxecto_out
                            If peche_out.nome = peche_in.nome Then
                                dir_nova_imaxe = ruta_proxecto_out & peche_out.ruta_imaxe
                                Exit For
                            End If
                        Next
                        ' Only closures flagged by btn_engadir or btn_actualizar, with an image
                        ' path and a source pair, get their image written. For example, an added
                        ' closure whose ruta_imaxe is "" is saved without an image.
                        If peche_in.modificado And peche_in.ruta_imaxe <> "" And dir_nova_imaxe <> "" Then

                            funciones.funciones.gardar_imaxe_do_peche(peche_in, dir_nova_imaxe, ruta_proxecto_in & funciones.funciones.ruta_dinamica_das_imaxes_do_proxecto)
                        End If
                    Next

                End If
            End If
            funciones.funciones.guardar_cerramientos(peches_do_proxecto_in, Me.oConexion_P_in, True)
            funciones.funciones.guardar_materiales(Me.materiais_do_proxecto_in, Me.oConexion_P_in)
        End If
        ' Setting DialogResult on a modally shown form closes it, so no Close call is needed here.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch in array order, which keeps rows and array indices aligned. A
    ''' Nothing array leaves the list empty.
    ''' </summary>
    Private Sub cargar_peches_na_lista(ByVal peches() As Tipos_de_datos.Estructuras.peche, ByRef lista As System.Windows.Forms.ListView)
        lista.Items.Clear()
        If Not peches Is Nothing Then
            ' One buffer is reused for every row. ListViewItem(String()) builds its own subitems
            ' from the values, so later rows do not overwrite earlier ones.
            Dim linea(3) As String
            Dim i As Integer


            For i = 0 To peches.Length - 1
                linea(0) = peches(i).nome
                linea(1) = peches(i).Kc.ToString
                linea(2) = peches(i).He.ToString
                linea(3) = peches(i).Hi.ToString

                lista.Items.Add(New ListViewItem(linea))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Syncs buttons and cover panels with the current selections. Adding needs a source selection;
    ''' updating needs one on both sides. A side with no selection has its materials cleared and its
    ''' cover panel shown, which also lets Timer1 shrink the form.
    ''' </summary>
    Private Sub actualizar_botones()
        'si se selecciona una fila de peches del proxecto out comprobamos que bloque activamos
        If lst_peches_proxecto_out.SelectedIndices.Count > 0 Then
            Me.btn_engadir.Enabled = True
            Me.btn_engadir.Font = Me.font_bold
            Me.lst_materiais_peche_proxecto_out.Enabled = True

        Else
            Me.btn_engadir.Enabled = False
            Me.btn_engadir.Font = Me.font_normal
            Me.lst_materiais_peche_proxecto_out.Items.Clear()
            Me.lst_materiais_peche_proxecto_out.Enabled = False
            pnl_tapar_datos_proxecto_out.Visible = True
            pnl_tapar_datos_proxecto_out.BringToFront()
        End If

        'comprobamos se está seleccionado un peche no que actualizar e deshabilitamos indicando a forma de activar a funcionalidade
        If Me.lst_peches_proxecto_in.SelectedIndices.Count > 0 And Me.lst_peches_proxecto_out.SelectedIndices.Count > 0 Then
            Me.btn_actualizar.Enabled = True
            Me.btn_actualizar.Font = Me.font_bold
        Else
            Me.btn_actualizar.Font = Me.font_normal
            Me.btn_actualizar.Enabled = False
        End If

        ' With no target selection, the target materials are emptied and covered, as the source
        ' side is above.
        If Me.lst_peches_proxecto_in.SelectedIndices.Count < 1 Then
            Me.lst_materiais_peche_proxecto_in.Items.Clear()
            Me.lst_materiais_peche_proxecto_in.Enabled = False
            pnl_tapar_datos_proxecto_in.Visible = True
            pnl_tapar_datos_proxecto_in.BringToFront()
        Else
            Me.lst_materiais_peche_proxecto_in.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts with both detail areas covered and the form collapsed to 304 pixels. It then reads
    ''' each project's path, loads closures and materials from both databases and fills the lists.
    ''' It closes the form when either connection is missing or the source closures cannot be
    ''' loaded.
    ''' </summary>
    Private Sub Form_Importar_peches_o_proxecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.pnl_tapar_datos_proxecto_in.Visible = True
        Me.pnl_tapar_datos_proxecto_in.BringToFront()
        Me.pnl_tapar_datos_proxecto_out.Visible = True
        Me.pnl_tapar_datos_proxecto_out.BringToFront()
        Me.Size = New System.Drawing.Size(Me.Size.Width, 304)
        WinRoundPanel2.BringToFront()
        ' Timer1 animates the height from here on, see Timer1_Tick.
        Timer1.Enabled = True
        ' The lists' headings are no controls, so the captions miss them: they take the messages' texts in the window's language.
        For Each cabeceira As ColumnHeader In New ColumnHeader() {clm_Nome, ColumnHeader23, ColumnHeader21, ColumnHeader24}
            cabeceira.Text = mostrar_mensaje(311)
        Next
        For Each cabeceira As ColumnHeader In New ColumnHeader() {ColumnHeader31, ColumnHeader35}
            cabeceira.Text = mostrar_mensaje("peches_condutividade", False)
        Next
        For Each cabeceira As ColumnHeader In New ColumnHeader() {ColumnHeader32, ColumnHeader36}
            cabeceira.Text = mostrar_mensaje("peches_resistividade", False)
        Next

        ' Both connections are required; with either missing the form reports the error and
        ' closes.
        If Not Me.oConexion_P_in Is Nothing And Not Me.oConexion_P_out Is Nothing Then
            'cargamos a ruta do proxecto
            Dim acceso_d As New Acceso_datos.Acceso_datos()
            Dim ds As System.Data.DataSet
            Dim error_prod As String
            Dim SQL As String = "SELECT * FROM Datos_Proyecto"

            acceso_d.conexion = oConexion_P_in
            ds = acceso_d.ejecuta_consulta(SQL, error_prod)
            ' ejecuta_consulta reports failure through error_prod. Only an empty error with at
            ' least one row sets the path; otherwise it stays "".
            If error_prod = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ruta_proxecto_in = ds.Tables(0).Rows(0).Item("ruta_proyecto")
                End If
            End If
            acceso_d.cerrar_conexion()
            acceso_d.conexion = oConexion_P_out
            ds = acceso_d.ejecuta_consulta(SQL, error_prod)
            If error_prod = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ruta_proxecto_out = ds.Tables(0).Rows(0).Item("ruta_proyecto")
                End If
            End If
            acceso_d.cerrar_conexion()
            peches_do_proxecto_in = funciones.funciones.cargar_cerramientos(oConexion_P_in)
            materiais_do_proxecto_in = funciones.funciones.cargar_materiales(oConexion_P_in)
            materiais_do_proxecto_out = funciones.funciones.cargar_materiales(oConexion_P_out)
            peches_do_proxecto_out = funciones.funciones.cargar_cerramientos(oConexion_P_out)
            ' The source closures are what the form offers to copy. Without them there is nothing
            ' to do, so the form closes before any state array is sized.
            If peches_do_proxecto_out Is Nothing Then
                mostrar_mensaje(MENSAXES.ERROR_CARGA_CERRAMIENTOS, True, MsgBoxStyle.Information, "")
                Me.Close()
                Exit Sub
            End If
            ' Sized to the closure array so each closure, and thus each list row, has a view
            ' state. A closure with materials starts on its materials view; one without starts on
            ' nada.
            ReDim estados_peches_proxecto_out(0 To peches_do_proxecto_out.Length - 1)
            Dim i As Integer = 0

            ' The target may have no closures. Its state array then stays Nothing until
            ' btn_engadir grows it with ReDim Preserve.
            If Not peches_do_proxecto_in Is Nothing Then
                ReDim estados_peches_proxecto_in(0 To peches_do_proxecto_in.Length - 1)
                Dim p As Tipos_de_datos.Estructuras.peche
                For Each p In peches_do_proxecto_in
                    'debe iniciarse a false porque só cando o usuario cambie o nome da primeira imaxe sabemos
                    'que se debe modificar en peche a imaxe
                    If p.num_materiais > 0 Then
                        estados_peches_proxecto_in(i) = estado_ver_peches.ver_materiais
                    Else

                        estados_peches_proxecto_in(i) = estado_ver_peches.nada
                    End If
                    i = i + 1
                    p.modificado = False
                Next
            End If
            i = 0

            Dim p1 As Tipos_de_datos.Estructuras.peche
            For Each p1 In peches_do_proxecto_out
                'debe iniciarse a false porque só cando o usuario cambie o nome da primeira imaxe sabemos
                'que se debe modificar en peche a imaxe
                If p1.num_materiais > 0 Then
                    estados_peches_proxecto_out(i) = estado_ver_peches.ver_materiais
                Else
                    estados_peches_proxecto_out(i) = estado_ver_peches.nada
                End If
                i = i + 1
                p1.modificado = False
            Next

            ' Each heading label gets its project's name appended.
            cargar_nome_proxecto(Me.lbl_peches_proxecto_in, Me.oConexion_P_in)
            cargar_nome_proxecto(Me.lbl_peches_proxecto_out, Me.oConexion_P_out)

            cargar_peches_na_lista(peches_do_proxecto_in, Me.lst_peches_proxecto_in)
            cargar_peches_na_lista(peches_do_proxecto_out, Me.lst_peches_proxecto_out)
        Else
            mostrar_mensaje(MENSAXES.ERROR_Abrindo_BD, True, MsgBoxStyle.Information, "")
            Me.Close()
            Exit Sub
        End If
        ' The image folders are loaded after the lists are filled. They stay "" if loading
        ' ends early above.
        const_dir_imaxes_peches_proxecto_out = funciones.funciones.cargar_dir_imaxes_peches_obra(Me.oConexion_P_out)
        const_dir_imaxes_peches_proxecto_in = funciones.funciones.cargar_dir_imaxes_peches_obra(Me.oConexion_P_in)
    End Sub

    ''' <summary>
    ''' Appends a space and the first row's nombre_proy to the label's current text rather than
    ''' replacing it. A failed query or an empty table leaves the label unchanged.
    ''' </summary>
    Private Sub cargar_nome_proxecto(ByRef lbl As System.Windows.Forms.Label, ByVal conexion As OleDb.OleDbConnection)
        If Not conexion Is Nothing Then
            'cargamos a ruta do proxecto
            Dim acceso_d As New Acceso_datos.Acceso_datos()
            Dim ds As System.Data.DataSet
            Dim error_prod As String
            Dim SQL As String = "SELECT * FROM Datos_Proyecto"

            acceso_d.conexion = conexion
            ds = acceso_d.ejecuta_consulta(SQL, error_prod)
            If error_prod = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    lbl.Text += " " & ds.Tables(0).Rows(0).Item("nombre_proy")

                End If
            End If
            acceso_d.cerrar_conexion()

        End If
    End Sub

    ''' <summary>
    ''' Shows the selected source closure's layers (name, thickness, type, conductivity,
    ''' resistivity) and its image, then applies its saved view state. With nothing selected it does
    ''' nothing; actualizar_botones is reached only through a selection.
    ''' </summary>
    Private Sub lst_peches_proxecto_out_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_peches_proxecto_out.SelectedIndexChanged
        If lst_peches_proxecto_out.SelectedItems.Count > 0 Then
            Dim peche_sel As Integer = lst_peches_proxecto_out.SelectedIndices(0)
            Dim num_elem As Integer = peches_do_proxecto_out(peche_sel).num_materiais
            Dim linea(4) As String

            lst_materiais_peche_proxecto_out.Items.Clear()
            Dim i As Integer
            ' num_materiais bounds the loop, so materiais must hold at least that many entries.
            For i = 0 To num_elem - 1
                linea(0) = peches_do_proxecto_out(peche_sel).materiais(i).nome
                linea(1) = peches_do_proxecto_out(peche_sel).materiais(i).grosor.ToString()
                linea(2) = peches_do_proxecto_out(peche_sel).materiais(i).tipo_material
                linea(3) = peches_do_proxecto_out(peche_sel).materiais(i).conductividade.ToString()
                linea(4) = peches_do_proxecto_out(peche_sel).materiais(i).resistividade

                lst_materiais_peche_proxecto_out.Items.Add(New ListViewItem(linea))
            Next

            ' An empty path, or a path whose file is missing, clears the picture. That later
            ' disables the image link in activar_estado_peche_out.
            If peches_do_proxecto_out(peche_sel).ruta_imaxe <> "" Then
                Dim imaxe_out As String = const_dir_imaxes_peches_proxecto_out & peches_do_proxecto_out(peche_sel).ruta_imaxe
                If System.IO.File.Exists(imaxe_out) Then
                    Dim imaxe_prel = Image.FromFile(imaxe_out)
                    Me.pct_imaxe_proxecto_out.Image = funciones.funciones.redimensionar_imagen(imaxe_prel, tam_imaxe)
                    ' If the resize returned a new image, the loaded original is disposed, which
                    ' releases the file Image.FromFile keeps open. If it returned the same object,
                    ' that object is now displayed and must stay alive.
                    If Not Me.pct_imaxe_proxecto_out.Image Is imaxe_prel Then imaxe_prel.Dispose()
                Else
                    pct_imaxe_proxecto_out.Image = Nothing
                End If
            Else
                pct_imaxe_proxecto_out.Image = Nothing
            End If
            activar_estado_peche_out(peches_do_proxecto_out(peche_sel), estados_peches_proxecto_out(peche_sel))
            Me.lst_materiais_peche_proxecto_out.Enabled = True
            Me.actualizar_botones()

        End If
    End Sub

    ''' <summary>
    ''' A closure with no layers keeps its detail area covered. Otherwise the area is uncovered, the
    ''' image link is enabled only if a picture was loaded, and the stored state picks the panel
    ''' brought forward. WinRoundPanel2 is raised last so it stays above whatever panel came
    ''' forward.
    ''' </summary>
    Private Sub activar_estado_peche_out(ByVal p As Tipos_de_datos.Estructuras.peche, ByVal tipo As estado_ver_peches)
        If p.num_materiais <= 0 Then
            pnl_tapar_datos_proxecto_out.Visible = True
            pnl_tapar_datos_proxecto_out.BringToFront()
            WinRoundPanel2.BringToFront()
        Else
            pnl_tapar_datos_proxecto_out.Visible = False
            If pct_imaxe_proxecto_out.Image Is Nothing Then
                Me.lklbl_ver_imaxe_peche_proxecto_out.Enabled = False
            Else
                Me.lklbl_ver_imaxe_peche_proxecto_out.Enabled = True
            End If

            ' nada matches no case, so neither panel is raised and the links keep their earlier
            ' Enabled values.
            Select Case tipo
                Case estado_ver_peches.ver_imaxen            ' mostramos a imaxen
                    pct_imaxe_proxecto_out.BringToFront()
                    Me.lklbl_ver_imaxe_peche_proxecto_out.Enabled = False
                    Me.lklbl_ver_materiais_peche_proxecto_out.Enabled = True
                Case estado_ver_peches.ver_materiais
                    pnl_datos_materiais_proxecto_out.BringToFront()
                    Me.lklbl_ver_materiais_peche_proxecto_out.Enabled = False
            End Select

            WinRoundPanel2.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the source handler for the target side, using the in arrays, the in picture box
    ''' and activar_estado_peche_in.
    ''' </summary>
    Private Sub lst_peches_proxecto_in_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_peches_proxecto_in.SelectedIndexChanged
        If lst_peches_proxecto_in.SelectedItems.Count > 0 Then
            Dim peche_sel As Integer = lst_peches_proxecto_in.SelectedIndices(0)
            Dim num_elem As Integer = peches_do_proxecto_in(peche_sel).num_materiais
            Dim linea(4) As String

            Me.lst_materiais_peche_proxecto_in.Items.Clear()
            Dim i As Integer
            For i = 0 To num_elem - 1
                linea(0) = peches_do_proxecto_in(peche_sel).materiais(i).nome
                linea(1) = peches_do_proxecto_in(peche_sel).materiais(i).grosor.ToString()
                linea(2) = peches_do_proxecto_in(peche_sel).materiais(i).tipo_material
                linea(3) = peches_do_proxecto_in(peche_sel).materiais(i).conductividade.ToString()
                linea(4) = peches_do_proxecto_in(peche_sel).materiais(i).resistividade.ToString()
                Me.lst_materiais_peche_proxecto_in.Items.Add(New ListViewItem(linea))
            Next
            'cargamos a imaxe en pct_imaxe
            If peches_do_proxecto_in(peche_sel).ruta_imaxe <> "" Then
                Dim imaxe_out As String = const_dir_imaxes_peches_proxecto_in & peches_do_proxecto_in(peche_sel).ruta_imaxe
                If System.IO.File.Exists(imaxe_out) Then
                    Dim imaxe_prel = Image.FromFile(imaxe_out)
                    Me.pct_imaxe_proxecto_in.Image = funciones.funciones.redimensionar_imagen(imaxe_prel, tam_imaxe)
                    If Not Me.pct_imaxe_proxecto_in.Image Is imaxe_prel Then imaxe_prel.Dispose()
                Else
                    pct_imaxe_proxecto_in.Image = Nothing
                End If
            Else
                pct_imaxe_proxecto_in.Image = Nothing
            End If
            activar_estado_peche_in(peches_do_proxecto_in(peche_sel), estados_peches_proxecto_in(peche_sel))
            Me.lst_materiais_peche_proxecto_out.Enabled = True
            Me.actualizar_botones()
        End If
    End Sub

    Private Sub activar_estado_peche_in(ByVal p As Tipos_de_datos.Estructuras.peche, ByVal tipo As estado_ver_peches)
        If p.num_materiais <= 0 Then
            pnl_tapar_datos_proxecto_in.Visible = True
            pnl_tapar_datos_proxecto_in.BringToFront()
            WinRoundPanel2.BringToFront()
        Else
            pnl_tapar_datos_proxecto_in.Visible = False
            If pct_imaxe_proxecto_in.Image Is Nothing Then
                Me.lklbl_ver_imaxe_peche_proxecto_in.Enabled = False
            Else
                Me.lklbl_ver_imaxe_peche_proxecto_in.Enabled = True
            End If

            Select Case tipo
                Case estado_ver_peches.ver_imaxen            ' mostramos a imaxen
                    pct_imaxe_proxecto_in.BringToFront()
                    Me.lklbl_ver_imaxe_peche_proxecto_in.Enabled = False
                    Me.lklbl_ver_materiais_peche_proxecto_in.Enabled = True
                Case estado_ver_peches.ver_materiais
                    pnl_datos_materiais_proxecto_in.BringToFront()
                    Me.lklbl_ver_materiais_peche_proxecto_in.Enabled = False
            End Select

            WinRoundPanel2.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Same name-only search as posicion_material, applied to closures. It is used to refuse adding
    ''' a source closure whose name the target already has.
    ''' </summary>
    Private Function existe_peche_nos_peches(ByVal peche As Tipos_de_datos.Estructuras.peche, ByVal peches() As Tipos_de_datos.Estructuras.peche) As Integer
        Dim i As Integer
        If Not peches Is Nothing Then
            For i = 0 To peches.Length - 1
                If peche.nome = peches(i).nome Then Return i
            Next
        End If
        Return -1

    End Function

    ''' <summary>
    ''' Compares en_norma, resistividade and conductividade only when the names are equal. Materials
    ''' with different names always give True.
    ''' </summary>
    Private Function comparar_materiais(ByVal material_ini As Tipos_de_datos.Estructuras.material, ByVal material_fin As Tipos_de_datos.Estructuras.material) As Boolean
        If material_ini.nome = material_fin.nome Then
            If material_ini.en_norma <> material_fin.en_norma Then Return False
            If material_ini.resistividade <> material_fin.resistividade Then Return False
            If material_ini.conductividade <> material_fin.conductividade Then Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Stores the chosen view in the state array before applying it, so reselecting this closure
    ''' later shows the same panel.
    ''' </summary>
    Private Sub lklbl_ver_materiais_peche_proxecto_out_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_materiais_peche_proxecto_out.LinkClicked
        If lst_peches_proxecto_out.SelectedItems.Count > 0 Then
            Dim peche_sel As Integer = lst_peches_proxecto_out.SelectedIndices(0)
            estados_peches_proxecto_out(peche_sel) = estado_ver_peches.ver_materiais
            activar_estado_peche_out(peches_do_proxecto_out(peche_sel), estado_ver_peches.ver_materiais)
        End If
    End Sub

    Private Sub lklbl_ver_imaxe_peche_proxecto_out_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_imaxe_peche_proxecto_out.LinkClicked
        If lst_peches_proxecto_out.SelectedItems.Count > 0 Then
            Dim peche_sel As Integer = lst_peches_proxecto_out.SelectedIndices(0)
            estados_peches_proxecto_out(peche_sel) = estado_ver_peches.ver_imaxen
            activar_estado_peche_out(peches_do_proxecto_out(peche_sel), estado_ver_peches.ver_imaxen)
        End If
    End Sub

    Private Sub lklbl_ver_materiais_peche_proxecto_in_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_materiais_peche_proxecto_in.LinkClicked
        If lst_peches_proxecto_in.SelectedItems.Count > 0 Then
            Dim peche_sel As Integer = lst_peches_proxecto_in.SelectedIndices(0)
            estados_peches_proxecto_in(peche_sel) = estado_ver_peches.ver_materiais
            activar_estado_peche_in(peches_do_proxecto_in(peche_sel), estado_ver_peches.ver_materiais)
        End If
    End Sub

    Private Sub lklbl_ver_imaxe_peche_proxecto_in_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_imaxe_peche_proxecto_in.LinkClicked
        If lst_peches_proxecto_in.SelectedItems.Count > 0 Then
            Dim peche_sel As Integer = lst_peches_proxecto_in.SelectedIndices(0)
            estados_peches_proxecto_in(peche_sel) = estado_ver_peches.ver_imaxen
            activar_estado_peche_in(peches_do_proxecto_in(peche_sel), estado_ver_peches.ver_imaxen)
        End If
    End Sub

    ''' <summary>
    ''' Each tick moves the height by 10 pixels toward 304 when both sides are covered, or toward
    ''' 554 when either is uncovered. From 304, opening takes 25 ticks to reach 554, and the same 25
    ''' ticks bring it back down.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If pnl_tapar_datos_proxecto_in.Visible = True And pnl_tapar_datos_proxecto_out.Visible = True Then
            If Me.Size.Height > 304 Then
                Me.WinRoundPanel2.BringToFront()
                Me.Size = New System.Drawing.Size(Me.Width, Me.Height - 10)
            End If
        Else
            If Me.Size.Height < 554 Then
                Me.WinRoundPanel2.BringToFront()
                Me.Size = New System.Drawing.Size(Me.Width, Me.Height + 10)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the closure chosen in the other project to this project's list, with the materials of
    ''' its layers. One of the same name is replaced with btn_actualizar instead.
    ''' </summary>
    Private Sub btn_engadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Needs a source selection; the button is also disabled without one by actualizar_botones.
        If lst_peches_proxecto_out.SelectedIndices.Count < 1 Then Exit Sub
        Dim pos_out As Integer = lst_peches_proxecto_out.SelectedIndices(0)
        Dim novo As Tipos_de_datos.Estructuras.peche = peches_do_proxecto_out(pos_out)
        ' A name already in the target stops the add silently; btn_actualizar is the way to
        ' overwrite such a closure.
        If existe_peche_nos_peches(novo, peches_do_proxecto_in) > -1 Then Exit Sub
        Dim n As Integer = 0
        If Not peches_do_proxecto_in Is Nothing Then n = peches_do_proxecto_in.Length
        ' Grows both parallel arrays by one slot, keeping their indices aligned. With 3 closures,
        ' n is 3 and the new one lands at index 3. With none, n is 0 and both arrays get one slot.
        ReDim Preserve peches_do_proxecto_in(n)
        ReDim Preserve estados_peches_proxecto_in(n)
        ' The flag makes btn_Aceptar copy this closure's image from the source project.
        novo.modificado = True
        peches_do_proxecto_in(n) = novo
        ' The added closure inherits the source closure's current view state.
        estados_peches_proxecto_in(n) = estados_peches_proxecto_out(pos_out)
        ' The closure's materials must exist in the target, so they are merged into
        ' materiais_do_proxecto_in, which btn_Aceptar saves.
        engadir_materiais_do_peche(novo)
        ' Rebuilding the list clears its selection, so actualizar_botones then disables the update
        ' button and covers the target details.
        cargar_peches_na_lista(peches_do_proxecto_in, Me.lst_peches_proxecto_in)
        actualizar_botones()
    End Sub

    ''' <summary>
    ''' The closure selected in this project takes the layers and values of the one selected in
    ''' the other project, keeping its own name.
    ''' </summary>
    Private Sub btn_actualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both sides must be selected; otherwise nothing changes.
        If lst_peches_proxecto_in.SelectedIndices.Count < 1 Or lst_peches_proxecto_out.SelectedIndices.Count < 1 Then Exit Sub
        Dim pos_in As Integer = lst_peches_proxecto_in.SelectedIndices(0)
        Dim pos_out As Integer = lst_peches_proxecto_out.SelectedIndices(0)
        Dim novo As Tipos_de_datos.Estructuras.peche = peches_do_proxecto_out(pos_out)
        ' Only the name is kept from the target entry. Layers, values and image path all come from
        ' the source closure.
        novo.nome = peches_do_proxecto_in(pos_in).nome
        novo.modificado = True
        peches_do_proxecto_in(pos_in) = novo
        ' The view state follows the source as well, keeping the state array matched to the
        ' replaced closure.
        estados_peches_proxecto_in(pos_in) = estados_peches_proxecto_out(pos_out)
        engadir_materiais_do_peche(novo)
        cargar_peches_na_lista(peches_do_proxecto_in, Me.lst_peches_proxecto_in)
        actualizar_botones()
    End Sub

    ''' <summary>
    ''' The materials of the closure's layers go into this project's materials, replacing those of
    ''' the same name.
    ''' </summary>
    Private Sub engadir_materiais_do_peche(ByVal p As Tipos_de_datos.Estructuras.peche)
        ' Iterates num_materiais entries of p.materiais, the same count used to fill the materials
        ' lists.
        For i As Integer = 0 To p.num_materiais - 1
            Dim pos As Integer = posicion_material(p.materiais(i), materiais_do_proxecto_in)
            ' A name not yet in the target appends one slot: with 10 target materials, pos becomes
            ' 10 and the array grows to 11. A Nothing array gives pos 0 and one slot.
            If pos < 0 Then
                pos = 0
                If Not materiais_do_proxecto_in Is Nothing Then pos = materiais_do_proxecto_in.Length
                ReDim Preserve materiais_do_proxecto_in(pos)
            End If
            ' A matching name is overwritten by the source material, so the target's old values
            ' for that name are lost on save.
            materiais_do_proxecto_in(pos) = p.materiais(i)
        Next
    End Sub

End Class
