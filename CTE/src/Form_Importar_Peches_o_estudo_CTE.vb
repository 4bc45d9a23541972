' Imports the assemblies (peches) of another project into the current study and writes them back
' through the study's connection. On load the form reads both projects' assemblies and materials
' into arrays, each with a view state per index. It fills two list views in array order, so a
' selected row index is also the array index. Selecting a row shows its layers or a resized image
' behind cover panels, and a timer grows or shrinks the form to match. btn_engadir and
' btn_actualizar change only the in-memory study arrays, and nothing reaches the database until
' btn_Aceptar copies images and saves assemblies and materials.
Imports Acceso_datos.Acceso_datos
Imports funciones.funciones
Imports Tipos_de_datos.Estructuras
Imports System.IO


Partial Public Class Form_Importar_Peches_o_estudo_CTE
  Inherits formulario_resx.form_resx

  ''' <summary>
  ''' conexionG is the study's database and conexionP_out the project assemblies are imported from;
  ''' both are only stored here and are first used by the Load handler.
  ''' </summary>
  Public Sub New(ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP_out As OleDb.OleDbConnection)
    MyBase.New()

    'El Diseñador de Windows Forms requiere esta llamada.
    InitializeComponent()

    oConexion_P_out = conexionP_out
    oConexion_G = conexionG
    'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    AddHandler btn_actualizar.Click, AddressOf btn_actualizar_Click
    ' These two buttons are wired here because their handlers carry no Handles clause; without
    ' these lines clicking them would do nothing.
    AddHandler btn_engadir.Click, AddressOf btn_engadir_Click
  End Sub

#Region "Declaraciones de estado_ver_peches"
  ''' <summary>
  ''' Which detail view an assembly shows: nada for one without layers, ver_materiais for its layers
  ''' list, ver_imaxen for its picture. One value is kept per assembly so the choice is reapplied
  ''' when it is selected again.
  ''' </summary>
  Public Enum estado_ver_peches
    nada
    ver_materiais
    ver_imaxen
  End Enum
#End Region

  Private SQL As String

  Private oConexion_P_out As OleDb.OleDbConnection
  Private oConexion_G As OleDb.OleDbConnection

  ''' <summary>
  ''' Bold marks a button as enabled and normal as disabled; actualizar_botones swaps them.
  ''' </summary>
  Private font_bold As System.Drawing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
  Private font_normal As System.Drawing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular)

  ''' <summary>
  ''' Each peches array is matched index for index by its estados array and by the rows of its list
  ''' view; every change to a peches array is followed by a list reload to keep that true.
  ''' </summary>
  Private peches_do_proxecto_out() As peche
  Private peches_do_estudo() As peche
  ''' <summary>
  ''' Materials of both sides; only materiais_do_estudo is changed, and btn_Aceptar saves it.
  ''' </summary>
  Private materiais_do_proxecto_out() As material
  Private materiais_do_estudo() As material

  Private estados_peches_estudo() As estado_ver_peches
  Private estados_peches_proxecto_out() As estado_ver_peches

  ''' <summary>
  ''' Working directory when the form is created, used as the base of the study's image folder on
  ''' accept.
  ''' </summary>
  Private ruta_estudo As String = IO.Directory.GetCurrentDirectory
  ''' <summary>
  ''' Filled on load from ruta_proyecto of the other project; relative image paths are appended to
  ''' it directly, with no separator inserted.
  ''' </summary>
  Private ruta_proxecto_out As String = ""
  ''' <summary>
  ''' Box that displayed images are resized into by redimensionar_imagen.
  ''' </summary>
  Private tam_imaxe As Size = New Size(360, 200)

#Region " Eventos producidos por el Formulario y los Controles "

  Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancelar.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub


  ''' <summary>
  ''' Linear search by name: returns the index of the first material whose nome matches, or -1 when
  ''' the array is Nothing or holds no match. No other field is compared.
  ''' </summary>
  Private Function posicion_material(ByVal material As material, ByVal materiales() As material) As Integer

    If Not materiales Is Nothing Then

      For i As Integer = 0 To materiales.Length - 1

        If material.nome = materiales(i).nome Then

          Return i

        End If

      Next

    End If

    Return -1

  End Function


  ''' <summary>
  ''' For each assembly marked modificado, finds the other project's assembly of the same name and
  ''' copies its image into the study's image folder. When no such assembly or file exists, or
  ''' copying fails, the image path is cleared so no broken path is saved. If the study has no
  ''' assemblies nothing is saved, yet the result is still OK.
  ''' </summary>
  Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
    Dim ruta_imaxe_out As String
    ' Copiar as imaxes

    If Not peches_do_estudo Is Nothing Then
      For Each peche_in As peche In peches_do_estudo

        If peche_in.modificado Then
          ruta_imaxe_out = ""
          ' The match is by name only, and the first assembly with the same nome wins.
          For Each peche_out As peche In peches_do_proxecto_out
            If peche_out.nome = peche_in.nome Then
              ruta_imaxe_out = Me.ruta_proxecto_out & peche_out.ruta_imaxe
              Exit For
            End If
          Next
          ' When no name matched, ruta_imaxe_out is still empty and File.Exists returns False, so
          ' this branch also covers that case.
          If IO.File.Exists(ruta_imaxe_out) Then
            If Not gardar_imaxe_do_peche(peche_in, ruta_imaxe_out, Me.ruta_estudo & ruta_dinamica_das_imaxes_do_estudo) Then
              peche_in.ruta_imaxe = ""
            End If
          Else
            peche_in.ruta_imaxe = ""
          End If
        End If

      Next
      ' Assemblies are written before materials, both through the study's connection.
      funciones.funciones.guardar_cerramientos_CTE(peches_do_estudo, oConexion_G, True)

      funciones.funciones.guardar_materiales_CTE(materiais_do_estudo, oConexion_G)

    End If


    ' For a form shown with ShowDialog, setting DialogResult also closes it.
    Me.DialogResult = Windows.Forms.DialogResult.OK

  End Sub

  ''' <summary>
  ''' Fills a list with one row per assembly, in array order, so row i stands for peches(i), with
  ''' columns nome, Kc, He and Hi. The same string array is reused on each pass, since ListViewItem
  ''' builds its subitems from the strings when it is constructed.
  ''' </summary>
  Private Sub cargar_peches_na_lista(ByVal peches() As peche, ByRef lista As System.Windows.Forms.ListView)
    Dim item(3) As String
    lista.Items.Clear()
    If Not peches Is Nothing Then
      For i As Integer = 0 To peches.Length - 1
        item(0) = peches(i).nome
        item(1) = peches(i).Kc.ToString
        item(2) = peches(i).He.ToString
        item(3) = peches(i).Hi.ToString
        lista.Items.Add(New ListViewItem(item))
      Next
    End If

  End Sub

  ''' <summary>
  ''' Enables btn_engadir when an assembly of the other project is selected and btn_actualizar only
  ''' when both lists have a selection, bolding whichever is enabled. A side with no selection has
  ''' its materials cleared and its cover panel raised, which the timer reads to shrink the form.
  ''' </summary>
  Private Sub actualizar_botones()

    If lst_peches_proxecto_out.SelectedIndices.Count > 0 Then
      btn_engadir.Enabled = True
      btn_engadir.Font = font_bold
      lst_materiais_peche_proxecto_out.Enabled = True
    Else
      btn_engadir.Enabled = False
      btn_engadir.Font = font_normal
      lst_materiais_peche_proxecto_out.Items.Clear()
      lst_materiais_peche_proxecto_out.Enabled = False
      pnl_tapar_datos_proxecto_out.Visible = True
      pnl_tapar_datos_proxecto_out.BringToFront()

    End If

    If lst_peches_estudo.SelectedIndices.Count > 0 And lst_peches_proxecto_out.SelectedIndices.Count > 0 Then
      btn_actualizar.Enabled = True
      btn_actualizar.Font = font_bold
    Else
      btn_actualizar.Font = font_normal
      btn_actualizar.Enabled = False
    End If

    If lst_peches_estudo.SelectedIndices.Count < 1 Then
      lst_materiais_peche_estudo.Items.Clear()
      lst_materiais_peche_estudo.Enabled = False
      pnl_tapar_datos_estudo.Visible = True
      pnl_tapar_datos_estudo.BringToFront()
    Else
      lst_materiais_peche_estudo.Enabled = True
    End If
  End Sub

  ''' <summary>
  ''' Starts with both cover panels raised and the form collapsed to 320 pixels high, then reads
  ''' both databases: the other project's base path first, then the assemblies and materials of both
  ''' sides. When either connection is missing, or the other project has no assemblies, a message is
  ''' shown and the form closes.
  ''' </summary>
  Private Sub Form_Importar_Peches_o_estudo_CTE_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    pnl_tapar_datos_estudo.Visible = True
    pnl_tapar_datos_estudo.BringToFront()
    pnl_tapar_datos_proxecto_out.Visible = True
    pnl_tapar_datos_proxecto_out.BringToFront()
    Me.Size = New System.Drawing.Size(Me.Size.Width, 320)
    Pnl_01.BringToFront()

    ' Timer1 starts here; from then on it resizes the form to match the cover panels.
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

    If Not oConexion_G Is Nothing And Not oConexion_P_out Is Nothing Then
      Dim I_datos As New Acceso_datos.Acceso_datos

      ' Sacamos a ruta relativa da base de datos current
      Dim Message As String

      Dim dsDatos As System.Data.DataSet
      Dim sql As String = "SELECT * FROM Datos_Proyecto"
      I_datos.conexion = oConexion_P_out
      dsDatos = I_datos.ejecuta_consulta(sql, Message)
      ' The row is read only when the query reports no message; otherwise ruta_proxecto_out stays
      ' empty and image paths are then used as stored.
      If Message = "" Then
        If dsDatos.Tables(0).Rows.Count > 0 Then
          Me.ruta_proxecto_out = dsDatos.Tables(0).Rows(0).Item("ruta_proyecto")
        End If
      End If

      I_datos.cerrar_conexion()

      Me.peches_do_estudo = funciones.funciones.cargar_cerramientos_CTE(oConexion_G)
      Me.materiais_do_estudo = cargar_materiales_CTE(oConexion_G)
      Me.materiais_do_proxecto_out = cargar_materiales_CTE(oConexion_P_out)
      Me.peches_do_proxecto_out = funciones.funciones.cargar_cerramientos_CTE(oConexion_P_out)

      ' Nothing to import; closing here also skips the state arrays below, which would fail on a
      ' Nothing array.
      If peches_do_proxecto_out Is Nothing Then
        mostrar_mensaje(135, True, MsgBoxStyle.Information, "")
        Me.Close()
        Exit Sub
      End If

      ' Example: with 4 assemblies, Length - 1 = 3 and the array holds indices 0 to 3, one state
      ' per assembly.
      ReDim Me.estados_peches_proxecto_out(Me.peches_do_proxecto_out.Length - 1)

      Dim cont As Integer = 0

      ' With no study assemblies estados_peches_estudo stays Nothing; the ReDim Preserve in
      ' btn_engadir then creates it.
      If Not Me.peches_do_estudo Is Nothing Then
        ReDim Me.estados_peches_estudo(Me.peches_do_estudo.Length - 1)
        For Each pech As peche In Me.peches_do_estudo
          ' Assemblies with layers open on their materials view; those without get nada and stay
          ' covered.
          If pech.num_materiais > 0 Then
            Me.estados_peches_estudo(cont) = estado_ver_peches.ver_materiais
          Else
            Me.estados_peches_estudo(cont) = estado_ver_peches.nada
          End If
          cont += 1
          ' The modificado flag is cleared on load; btn_engadir and btn_actualizar set it, and
          ' btn_Aceptar copies images only for flagged assemblies.
          pech.modificado = False
        Next
      End If

      cont = 0

      For Each pech_out As peche In Me.peches_do_proxecto_out

        If pech_out.num_materiais > 0 Then
          Me.estados_peches_proxecto_out(cont) = estado_ver_peches.ver_materiais
        Else
          Me.estados_peches_proxecto_out(cont) = estado_ver_peches.nada
        End If
        cont += 1
        pech_out.modificado = False
      Next


      ' cargar nome proxecto
      Me.cargar_nome_proxecto(Me.lbl_peches_estudo, oConexion_G)
      ' Each project's nombre_proy is appended to its label's existing text.
      Me.cargar_nome_proxecto(Me.lbl_peches_proxecto_out, oConexion_P_out)

      Me.cargar_peches_na_lista(peches_do_estudo, Me.lst_peches_estudo)
      Me.cargar_peches_na_lista(peches_do_proxecto_out, Me.lst_peches_proxecto_out)

    Else
      mostrar_mensaje(99, True, MsgBoxStyle.Information, "")
      Me.Close()
    End If

  End Sub

  ''' <summary>
  ''' Runs the same Datos_Proyecto query as Load and appends a space and the first row's nombre_proy
  ''' to the label; with a failed query or no rows the label is left as it is.
  ''' </summary>
  Private Sub cargar_nome_proxecto(ByRef lbl As System.Windows.Forms.Label, ByVal conexion As OleDb.OleDbConnection)

    If Not conexion Is Nothing Then

      Dim idatos As New Acceso_datos.Acceso_datos
      Dim Message As String

      Dim dsResult As System.Data.DataSet
      Dim sql As String = "SELECT * FROM Datos_Proyecto"

      idatos.conexion = conexion

      dsResult = idatos.ejecuta_consulta(sql, Message)

      If Message = "" Then
        If dsResult.Tables(0).Rows.Count > 0 Then
          lbl.Text &= " " & dsResult.Tables(0).Rows(0).Item("nombre_proy")
        End If
      End If

      idatos.cerrar_conexion()

    End If

  End Sub

  ''' <summary>
  ''' Shows the selected assembly of the other project: its layers in the materials list and, when
  ''' its image file exists under ruta_proxecto_out, a resized copy in the picture box, then applies
  ''' its remembered view. With no selection this handler does nothing.
  ''' </summary>
  Private Sub lst_peches_proxecto_out_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_peches_proxecto_out.SelectedIndexChanged
    Dim pos As Integer
    Dim num_materiais As Integer
    Dim item(4) As String
    Dim img_file As System.Drawing.Image
    Dim ruta_imaxe As String

    If Me.lst_peches_proxecto_out.SelectedItems.Count > 0 Then

      pos = Me.lst_peches_proxecto_out.SelectedIndices.Item(0)
      num_materiais = Me.peches_do_proxecto_out(pos).num_materiais

      Me.lst_materiais_peche_proxecto_out.Items.Clear()
      For i As Integer = 0 To num_materiais - 1
        item(0) = peches_do_proxecto_out(pos).materiais(i).nome
        item(1) = peches_do_proxecto_out(pos).materiais(i).grosor.ToString
        item(2) = peches_do_proxecto_out(pos).materiais(i).tipo_material
        item(3) = peches_do_proxecto_out(pos).materiais(i).conductividade.ToString
        item(4) = peches_do_proxecto_out(pos).materiais(i).resistividade
        Me.lst_materiais_peche_proxecto_out.Items.Add(New ListViewItem(item))
      Next

      ' An empty ruta_imaxe or a missing file both clear the picture, which later disables the
      ' image link.
      If peches_do_proxecto_out(pos).ruta_imaxe <> "" Then
        'obtemos a imaxe do innombable e cargamola no picture
        ruta_imaxe = ruta_proxecto_out & peches_do_proxecto_out(pos).ruta_imaxe

        If IO.File.Exists((ruta_imaxe)) Then
          ' Image.FromFile keeps the file open until the image is disposed, so the original is
          ' disposed whenever redimensionar_imagen returned a different image; if it returned the
          ' same one, that image is the one displayed and must stay.
          img_file = System.Drawing.Image.FromFile((ruta_imaxe))
          Me.pct_imaxe_proxecto_out.Image = CType(funciones.funciones.redimensionar_imagen(img_file, tam_imaxe), System.Drawing.Image)
          If Not Me.pct_imaxe_proxecto_out.Image Is img_file Then img_file.Dispose()

        Else

          Me.pct_imaxe_proxecto_out.Image = Nothing
        End If
      Else
        Me.pct_imaxe_proxecto_out.Image = Nothing
      End If

      ' Must run after the picture is set, since the image link is enabled from whether the
      ' picture holds an image.
      activar_estado_peche_out(peches_do_proxecto_out(pos), estados_peches_proxecto_out(pos))
      Me.lst_materiais_peche_proxecto_out.Enabled = True

      Me.actualizar_botones()
    End If
  End Sub
  ''' <summary>
  ''' Applies a view state to the other project's panels. An assembly without layers keeps the cover
  ''' panel up and returns before the links are touched. Otherwise the image link is enabled only
  ''' when an image is loaded, the chosen view's panel is brought forward, and Pnl_01 comes to front
  ''' last so it stays above whichever panel moved.
  ''' </summary>
  Private Sub activar_estado_peche_out(ByVal p As peche, ByVal tipo As estado_ver_peches)

    If p.num_materiais <= 0 Then
      pnl_tapar_datos_proxecto_out.Visible = True
      pnl_tapar_datos_proxecto_out.BringToFront()
      Pnl_01.BringToFront()
      Exit Sub
    Else
      Me.pnl_tapar_datos_proxecto_out.Visible = False
    End If

    If pct_imaxe_proxecto_out.Image Is Nothing Then
      lklbl_ver_imaxe_peche_proxecto_out.Enabled = False
    Else
      lklbl_ver_imaxe_peche_proxecto_out.Enabled = True
    End If

    Select Case tipo

      ' In image view the materials link becomes the way back.
      Case estado_ver_peches.ver_imaxen
        pct_imaxe_proxecto_out.BringToFront()
        lklbl_ver_imaxe_peche_proxecto_out.Enabled = False
        lklbl_ver_materiais_peche_proxecto_out.Enabled = True

      Case estado_ver_peches.ver_materiais
        pnl_datos_materiais_proxecto_out.BringToFront()
        lklbl_ver_materiais_peche_proxecto_out.Enabled = False
    End Select
    Pnl_01.BringToFront()

  End Sub


  ''' <summary>
  ''' Same steps as the other list's handler, for the study side, except for the base of the image
  ''' path.
  ''' </summary>
  Private Sub lst_peches_estudo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_peches_estudo.SelectedIndexChanged
    Dim pos As Integer
    Dim num_materiais As Integer
    Dim item(4) As String
    Dim img_file As System.Drawing.Image
    Dim ruta_imaxe As String

    If Me.lst_peches_estudo.SelectedItems.Count > 0 Then

      pos = Me.lst_peches_estudo.SelectedIndices.Item(0)
      num_materiais = Me.peches_do_estudo(pos).num_materiais

      Me.lst_materiais_peche_estudo.Items.Clear()
      For i As Integer = 0 To num_materiais - 1
        item(0) = peches_do_estudo(pos).materiais(i).nome
        item(1) = peches_do_estudo(pos).materiais(i).grosor.ToString
        item(2) = peches_do_estudo(pos).materiais(i).tipo_material
        item(3) = peches_do_estudo(pos).materiais(i).conductividade.ToString
        item(4) = peches_do_estudo(pos).materiais(i).resistividade.ToString
        Me.lst_materiais_peche_estudo.Items.Add(New ListViewItem(item))
      Next

      ' An assembly brought in by btn_engadir or btn_actualizar still holds the other project's
      ' relative path, so it is prefixed with ruta_proxecto_out; its image has not been copied to
      ' the study until accept.
      If peches_do_estudo(pos).modificado Then
        If peches_do_estudo(pos).ruta_imaxe <> "" Then
          'obtemos a imaxe do innombable e cargamola no picture
          ruta_imaxe = Me.ruta_proxecto_out & peches_do_estudo(pos).ruta_imaxe

          If IO.File.Exists((ruta_imaxe)) Then
            img_file = System.Drawing.Image.FromFile((ruta_imaxe))
            Me.pct_imaxe_estudo.Image = CType(funciones.funciones.redimensionar_imagen(img_file, tam_imaxe), System.Drawing.Image)
            If Not Me.pct_imaxe_estudo.Image Is img_file Then img_file.Dispose()

          Else

            Me.pct_imaxe_estudo.Image = Nothing
          End If
        Else
          Me.pct_imaxe_estudo.Image = Nothing
        End If

      Else
        ' An unmodified study assembly's ruta_imaxe is used as stored; File.Exists resolves a
        ' relative path against the working directory.
        If peches_do_estudo(pos).ruta_imaxe <> "" Then
          'obtemos a imaxe do innombable e cargamola no picture
          ruta_imaxe = peches_do_estudo(pos).ruta_imaxe

          If IO.File.Exists((ruta_imaxe)) Then
            img_file = System.Drawing.Image.FromFile((ruta_imaxe))
            Me.pct_imaxe_estudo.Image = CType(funciones.funciones.redimensionar_imagen(img_file, tam_imaxe), System.Drawing.Image)
            If Not Me.pct_imaxe_estudo.Image Is img_file Then img_file.Dispose()

          Else

            Me.pct_imaxe_estudo.Image = Nothing
          End If
        Else
          Me.pct_imaxe_estudo.Image = Nothing
        End If
      End If

      activar_estado_peche_in(peches_do_estudo(pos), Me.estados_peches_estudo(pos))
      Me.lst_materiais_peche_proxecto_out.Enabled = True
      Me.actualizar_botones()
    End If
  End Sub
  ''' <summary>
  ''' Study-side counterpart of activar_estado_peche_out, with the same order and rules.
  ''' </summary>
  Private Sub activar_estado_peche_in(ByVal p As peche, ByVal tipo As estado_ver_peches)

    If p.num_materiais <= 0 Then
      pnl_tapar_datos_estudo.Visible = True
      pnl_tapar_datos_estudo.BringToFront()
      Pnl_01.BringToFront()
      Exit Sub
    Else
      Me.pnl_tapar_datos_estudo.Visible = False
    End If

    If pct_imaxe_estudo.Image Is Nothing Then
      lklbl_ver_imaxe_peche_estudo.Enabled = False
    Else
      lklbl_ver_imaxe_peche_estudo.Enabled = True
    End If

    Select Case tipo

      Case estado_ver_peches.ver_imaxen
        pct_imaxe_estudo.BringToFront()
        lklbl_ver_imaxe_peche_estudo.Enabled = False
        lklbl_ver_materiais_peche_estudo.Enabled = True

      Case estado_ver_peches.ver_materiais
        pnl_datos_materiais_estudo.BringToFront()
        lklbl_ver_materiais_peche_estudo.Enabled = False
    End Select
    Pnl_01.BringToFront()

  End Sub

  ''' <summary>
  ''' Returns the index of the first assembly with the same nome, or -1 when none matches or peches
  ''' is Nothing; btn_engadir uses it to refuse duplicates.
  ''' </summary>
  Private Function existe_peche_nos_peches(ByVal peche As peche, ByVal peches() As peche) As Integer
    If Not peches Is Nothing Then
      For i As Integer = 0 To peches.Length - 1
        If peche.nome = peches(i).nome Then
          Return i
        End If
      Next
    End If
    Return -1
  End Function


  ''' <summary>
  ''' Returns False only when both materials share a nome and differ in en_norma, resistividade or
  ''' conductividade; materials with different names count as equal. Example: same name with
  ''' conductividade 0.5 against 0.7 gives False.
  ''' </summary>
  Private Function comparar_materiais(ByVal material_ini As material, ByVal material_fin As material) As Boolean
    If material_ini.nome = material_fin.nome Then
      If material_ini.en_norma <> material_fin.en_norma Then
        Return False
      ElseIf material_ini.resistividade <> material_fin.resistividade Then
        Return False
      ElseIf material_ini.conductividade <> material_fin.conductividade Then
        Return False
      End If
    End If
    Return True
  End Function


  ''' <summary>
  ''' The four link handlers store the chosen view for the selected assembly, so it is reapplied on
  ''' reselection, and then show it.
  ''' </summary>
  Private Sub lklbl_ver_materiais_peche_proxecto_out_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_materiais_peche_proxecto_out.LinkClicked
    If lst_peches_proxecto_out.SelectedItems.Count > 0 Then
      Dim cont As Integer = Me.lst_peches_proxecto_out.SelectedIndices.Item(0)
      Me.estados_peches_proxecto_out(cont) = estado_ver_peches.ver_materiais
      Me.activar_estado_peche_out(Me.peches_do_proxecto_out(cont), estado_ver_peches.ver_materiais)
    End If

  End Sub

  Private Sub lklbl_ver_imaxe_peche_proxecto_out_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_imaxe_peche_proxecto_out.LinkClicked
    If lst_peches_proxecto_out.SelectedItems.Count > 0 Then
      Dim cont As Integer = Me.lst_peches_proxecto_out.SelectedIndices.Item(0)
      Me.estados_peches_proxecto_out(cont) = estado_ver_peches.ver_imaxen
      Me.activar_estado_peche_out(Me.peches_do_proxecto_out(cont), estado_ver_peches.ver_imaxen)
    End If
  End Sub

  Private Sub lklbl_ver_materiais_peche_estudo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_materiais_peche_estudo.LinkClicked
    If lst_peches_estudo.SelectedItems.Count > 0 Then
      Dim cont As Integer = Me.lst_peches_estudo.SelectedIndices.Item(0)
      Me.estados_peches_estudo(cont) = estado_ver_peches.ver_materiais
      Me.activar_estado_peche_in(Me.peches_do_estudo(cont), estado_ver_peches.ver_materiais)
    End If
  End Sub

  Private Sub lklbl_ver_imaxe_peche_estudo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklbl_ver_imaxe_peche_estudo.LinkClicked
    If lst_peches_estudo.SelectedItems.Count > 0 Then
      Dim cont As Integer = Me.lst_peches_estudo.SelectedIndices.Item(0)
      Me.estados_peches_estudo(cont) = estado_ver_peches.ver_imaxen
      Me.activar_estado_peche_in(Me.peches_do_estudo(cont), estado_ver_peches.ver_imaxen)
    End If
  End Sub

  ''' <summary>
  ''' Animates the form's height in 10-pixel steps: it shrinks toward 320 while both cover panels
  ''' are raised and grows toward 580 when either is hidden. From 320, growing takes 26 ticks to
  ''' reach 580.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    If Me.pnl_tapar_datos_estudo.Visible And Me.pnl_tapar_datos_proxecto_out.Visible Then
      If Me.Size.Height > 320 Then
        ' Pnl_01 is brought forward on each step so it stays on top while the form resizes.
        Pnl_01.BringToFront()
        Me.Size = New System.Drawing.Size(Me.Width, Me.Height - 10)
      End If
    Else
      If Me.Size.Height < 580 Then
        Pnl_01.BringToFront()
        Me.Size = New System.Drawing.Size(Me.Width, Me.Height + 10)
      End If

    End If


  End Sub


#End Region



  ''' <summary>
  ''' Adds the assembly chosen in the other project to the study's list, with the materials of its
  ''' layers. One of the same name is replaced with btn_actualizar instead.
  ''' </summary>
  Private Sub btn_engadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    If lst_peches_proxecto_out.SelectedIndices.Count < 1 Then Exit Sub
    ' The list index is also the array index because the list is filled in array order.
    Dim pos_out As Integer = lst_peches_proxecto_out.SelectedIndices(0)
    Dim novo As peche = peches_do_proxecto_out(pos_out)
    If existe_peche_nos_peches(novo, peches_do_estudo) > -1 Then Exit Sub
    Dim n As Integer = 0
    If Not peches_do_estudo Is Nothing Then n = peches_do_estudo.Length
    ' Example: with 3 study assemblies n = 3, the arrays grow to indices 0 to 3 and the new one
    ' goes to index 3; with none, n = 0 and both arrays are created with one slot.
    ReDim Preserve peches_do_estudo(n)
    ReDim Preserve estados_peches_estudo(n)
    ' Marked modificado so btn_Aceptar copies its image and the study list resolves its image path
    ' under ruta_proxecto_out.
    novo.modificado = True
    peches_do_estudo(n) = novo
    ' The new assembly opens in the view last chosen for its source.
    estados_peches_estudo(n) = estados_peches_proxecto_out(pos_out)
    engadir_materiais_do_peche(novo)
    ' The list is rebuilt so its rows keep matching the array indices.
    cargar_peches_na_lista(peches_do_estudo, Me.lst_peches_estudo)
    actualizar_botones()
  End Sub

  ''' <summary>
  ''' The assembly selected in the study takes the layers and values of the one selected in the
  ''' other project, keeping its own name.
  ''' </summary>
  Private Sub btn_actualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    If lst_peches_estudo.SelectedIndices.Count < 1 Or lst_peches_proxecto_out.SelectedIndices.Count < 1 Then Exit Sub
    Dim pos_in As Integer = lst_peches_estudo.SelectedIndices(0)
    Dim pos_out As Integer = lst_peches_proxecto_out.SelectedIndices(0)
    Dim novo As peche = peches_do_proxecto_out(pos_out)
    ' The study's name is written onto novo before it replaces the study entry, so the list row
    ' keeps its name.
    novo.nome = peches_do_estudo(pos_in).nome
    novo.modificado = True
    peches_do_estudo(pos_in) = novo
    estados_peches_estudo(pos_in) = estados_peches_proxecto_out(pos_out)
    ' The layers' materials are merged into materiais_do_estudo so they are saved with the
    ' assembly.
    engadir_materiais_do_peche(novo)
    cargar_peches_na_lista(peches_do_estudo, Me.lst_peches_estudo)
    actualizar_botones()
  End Sub

  ''' <summary>
  ''' The materials of the assembly's layers go into the study's materials, replacing those of the
  ''' same name.
  ''' </summary>
  Private Sub engadir_materiais_do_peche(ByVal p As peche)
    ' For each layer, a material of the same name is overwritten and an unknown one is appended by
    ' growing the array by one. Example: with 5 study materials and an unknown name, pos becomes 5
    ' and the array grows to 6. A name repeated within the layers finds the entry added for its
    ' first occurrence, so no duplicate is created.
    For i As Integer = 0 To p.num_materiais - 1
      Dim pos As Integer = posicion_material(p.materiais(i), materiais_do_estudo)
      If pos < 0 Then
        pos = 0
        If Not materiais_do_estudo Is Nothing Then pos = materiais_do_estudo.Length
        ReDim Preserve materiais_do_estudo(pos)
      End If
      materiais_do_estudo(pos) = p.materiais(i)
    Next
  End Sub

End Class
