' Edits a layered closure held in _peche: the number of layers comes from a combo, and each layer
' has a thickness, conductivity, vapour resistivity, colour and name, while two radio groups set
' the Hi and He terms. Every accepted edit writes into _peche, recomputes Kc = 1 / (Hi + sum of
' thickness/100/conductivity + He), and hands _peche to the drawing panel again through
' peche_a_dibuxar. The panel's materialSeleccionado (1-based) decides which layer the text boxes
' edit, and its seleccionar_peche event refills those boxes through valores. Load picks conexionG
' or conexionP from tipo_conexion and loads the closure named in sNom_peche, if there is one.
' Saving goes through validar_cerramiento and then guardar_cerramiento to that same connection,
' and after OK the caller reads the result from the peche property.
Imports funciones
Imports formulario_resx
Imports Tipos_de_datos.Estructuras
Imports System.IO
Imports Tipos_de_datos
Public Class Form_Calculo_Termico_Dos_Peches

    ''' <summary>
    ''' Gives the caller direct access to the closure being edited; it can be set before the form
    ''' loads and read after the dialog returns OK.
    ''' </summary>
    Public Property peche() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.peche)
            _peche = value
        End Set
    End Property


    Private desplazamiento1 As Double
    Private tipo_error As Integer = -1 '0=No pasa nada, normalidad en el programa. 1= error material. 2= error espesor total
    ''' <summary>
    ''' Last value from calcula_kc, also stored in _peche.Kc; it keeps its old value when there are
    ''' no layers or the resistance sum is zero.
    ''' </summary>
    Public Kc As Double
    ''' <summary>
    ''' conexionG serves Estudio_actual and any unlisted connection type, and conexionP serves
    ''' Catalogo_de_peches, both in Load and in conexion_do_peche.
    ''' </summary>
    Private conexionG As OleDb.OleDbConnection
    Private conexionP As OleDb.OleDbConnection
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    ''' <summary>
    ''' The caller sets this before Load to open a saved closure, and an empty value starts a new
    ''' one; it is updated after a load and after a successful save.
    ''' </summary>
    Public sNom_peche As String = ""
    Private peche_modificado As Boolean = False 'Si en esta pantalla se modifica el peche se pondrá esta propiedad a true.

    ''' <summary>
    ''' Previous accepted values, written back into the text boxes when an entry is rejected;
    ''' resistivity is a string because an empty value is allowed.
    ''' </summary>
    Private valor_anterior_espesor_material As Double
    Private valor_anterior_conductividad_material As Double
    Private valor_anterior_resistividad_material As String


    '##################################################################################################
    '#################################### Strings traduibles #######################################
    Private titulo_material As String
    '###################################################################################################

    Private ruta_estudo As String = Directory.GetCurrentDirectory()
    Private ruta_proxecto As String = ""


    ''' <summary>
    ''' Built when the field is initialised, from the current directory at construction time, which
    ''' is before Load changes it to the executable's folder.
    ''' </summary>
    Private const_path_temporal_imaxenes As String = ruta_estudo & ruta_dinamica_das_imaxes_do_estudo & "\temp"
    Private const_arquivo_temp_imaxen As String = const_path_temporal_imaxenes & Path.DirectorySeparatorChar & "Prueba_captura_recorte.gif"
    Private arquivo_temp_imaxen As String = const_arquivo_temp_imaxen

    Private _peche As Tipos_de_datos.Estructuras.peche
    Private boton_activado As Integer = 0
    Public nome_material As String = ""




    ''' <summary>
    ''' In Load, 0 resets _peche to an empty new closure and 1 keeps whatever was assigned through
    ''' the peche property.
    ''' </summary>
    Private forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso
    Private _cumpleCTE As Boolean = False

    ''' <summary>
    ''' Stores the connections and the access mode before InitializeComponent. The buttons wired
    ''' here have no Handles clause, so these AddHandler calls are their only subscription, and
    ''' adding one again would run that handler twice per click.
    ''' </summary>
    Public Sub New(ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, ByVal tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion, ByVal forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso, Optional cumpleCTE As Boolean = False)
        ' Llamada necesaria para el diseñador.
        _cumpleCTE = cumpleCTE
        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.tipo_conexion = tipo_conexion
        Me.forma_acceso = forma_acceso
        InitializeComponent()
        ' These group boxes get False until a layer count is chosen or a closure is loaded, and at
        ' that point the same calls are made with True.
        Activar_Controls_Hijos(Me.gbx_Material, False)
        Activar_Controls_Hijos(Me.gbx_Posicion_del_Cerramiento, False)
        Activar_Controls_Hijos(Me.gbx_Situacion_del_Cerramiento, False)
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        AddHandler btn_Aceptar.Click, AddressOf btn_Aceptar_Click
        AddHandler btn_gardar_material.Click, AddressOf btn_gardar_material_Click
        AddHandler btn_cargar_material.Click, AddressOf btn_cargar_material_Click
        AddHandler btn_cargar_peche.Click, AddressOf btn_cargar_peche_Click
        AddHandler img_info_resistividad.Click, AddressOf img_info_resistividad_Click
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The panel border is drawn only once a layer count has been chosen.
        If Me.Control_combo_flat1.Text <> "" Then
            Me.pnl_Grafico_Dos_Peches.pintar_borde()
        End If
    End Sub

    Private Sub Form_Calculo_Termico_Dos_Peches_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim cont As Integer = Me.Controls.Count

        ' Caption text, later shown as the group title followed by the layer number, for example
        ' "… 3" for the third layer.
        titulo_material = mostrar_mensaje(148, False, MsgBoxStyle.Information, "")

        'Establecemos como ruta actual la carpeta del ejecutable
        Dim executablePath As String = System.Windows.Forms.Application.ExecutablePath
        ' Makes relative paths, such as the one in eliminar_arquivos_temporais, resolve against
        ' the executable's folder.
        Dim ruta As String = System.IO.Directory.GetParent(executablePath).ToString
        System.IO.Directory.SetCurrentDirectory(ruta)

        ' Makes sure the Cerramiento table has he and hi columns in both databases before any
        ' closure is read or saved.
        FTabla_inserta_campo_tabla("Cerramiento", " he ", " double ", conexionP)
        FTabla_inserta_campo_tabla("Cerramiento", " he ", " double ", conexionG)
        FTabla_inserta_campo_tabla("Cerramiento", " hi ", " double ", conexionP)
        FTabla_inserta_campo_tabla("Cerramiento", " hi ", " double ", conexionG)

        'Recojo los valores del peche si este se está modificando o inicializo los valores si es un peche nuevo 

        Select Case forma_acceso
            Case 0

                ' An empty name is what makes validar_cerramiento refuse to save until a name is
                ' given.
                _peche.nome = "" 'Esta a vacio para que se inicialice
                _peche.num_materiais = 0
                _peche.He = 0.11 'Tiene que ser siempre 0.17 para poderlo calcular the pero le puse 0.11 para que salga en el desplegable algo porque sino no salta
                _peche.Hi = 0.11 'lo mismo que arriba
                _peche.Kc = 0

                _peche.vacio = True

                Me.lbl_nome_peche.Text = _peche.nome


            Case 1

        End Select

        'Metemos datos en el desplegable
        For i = 1 To 10
            Me.Control_combo_flat1.Items.Add(i)
        Next

        'Tal como indica CTE: Puesto que la inmensa mayoria de los casos realistas el flujo se produce de zonas cálidas a frías, 
        'he eliminado el selecionador del sentido del flujo de calor, suponiendo el mismo de dentro a afuera para calcular Kc
        Me.Control_radio_flat1.Checked = True
        ' Setting Checked raises the CheckedChanged handlers, which recompute Hi, He and Kc and
        ' set peche_modificado.
        Me.Control_radio_flat4.Checked = True

        Dim conexion As OleDb.OleDbConnection

        If Me.sNom_peche <> "" Then

            ' Same mapping as conexion_do_peche, so the closure is later saved to the database it
            ' was loaded from.
            Select Case Me.tipo_conexion
                Case Tipos_de_datos.Enumerados.tipo_conexion.Estudio_actual
                    conexion = conexionG
                Case Tipos_de_datos.Enumerados.tipo_conexion.Catalogo_de_peches
                    conexion = conexionP
                Case Else
                    conexion = conexionG
            End Select

            Me.btn_gardar_peche.Enabled = True
            ' Replaces _peche with the stored closure and sets the radios, the name label and the
            ' layer count from it.
            cargar_cerr(sNom_peche, conexion)

            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche

            ' Selects the layer whose name exactly matches nome_material, or the first layer
            ' otherwise; for example a match on materiais(2) calls activar_boton(3), because the
            ' panel counts from 1.
            If Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar.num_materiais > 0 Then
                If Me.nome_material = "" Then
                    Me.pnl_Grafico_Dos_Peches.activar_boton(1)
                Else
                    Me.pnl_Grafico_Dos_Peches.activar_boton(1)

                    For i = 0 To (Me._peche.num_materiais - 1)
                        If Me._peche.materiais(i).nome = Me.nome_material Then
                            Me.pnl_Grafico_Dos_Peches.activar_boton(i + 1)
                            Exit For
                        End If
                    Next
                End If


            End If


        Else
            ' A new closure has no layers yet, so saving stays disabled until the layer count is
            ' chosen.
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
            Me.btn_gardar_peche.Enabled = False
        End If

        ' The setup above raises handlers that set the flag, so it is cleared here and the form
        ' opens as unmodified.
        Me.peche_modificado = False

    End Sub


    ''' <summary>
    ''' Dots are turned into commas, so "2.5" and "2,5" are read the same way by Double.Parse under
    ''' the current culture, giving 2.5 cm. Nothing happens until a layer count exists. Only values
    ''' above zero are accepted.
    ''' </summary>
    Private Sub txt_espesor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_espesor.TextChanged
        Dim sespesor As String = Me.txt_espesor.Text.Replace(".", ",")
        If Me.Control_combo_flat1.Text <> "" Then
            If isDouble(sespesor) Then
                If Double.Parse(sespesor) > 0 Then
                    Dim i As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado


                    ' Returns early when the value is unchanged. This stops the handler from
                    ' re-running its work when valores, or the restore below, writes the stored
                    ' value back into the box.
                    If Me._peche.materiais(i - 1).grosor = Double.Parse(sespesor) Then
                        Exit Sub
                    End If

                    Me._peche.materiais(i - 1).grosor = Double.Parse(sespesor)

                    valor_anterior_espesor_material = Double.Parse(sespesor)

                    Me._peche.materiais(i - 1).vacio = False

                    peche_modificado = True


                    calcula_kc()


                    Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
                Else
                    mostrar_mensaje(131, True, MsgBoxStyle.Exclamation, "")
                    ' Restores the layer's thickness as it was before this entry.
                    Me.txt_espesor.Text = valor_anterior_espesor_material

                    repintar_o_panel()
                    Me.txt_espesor.Focus()
                End If
            Else
                ' The entry is not a number, so the last accepted thickness is put back and focus
                ' returns to the box.
                mostrar_mensaje(131, True, MsgBoxStyle.Exclamation, "")
                Me.txt_espesor.Text = valor_anterior_espesor_material

                repintar_o_panel()
                Me.txt_espesor.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The colour dialog opens on the selected layer's current colour. A black result is ignored,
    ''' so black is never stored by this button.
    ''' </summary>
    Private Sub btn_textura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_textura.Click
        Dim Color1 As Color = New Color()
        Dim mat As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        ColorDialog1.Color = _peche.materiais(mat - 1).cor
        ColorDialog1.ShowDialog(Me)
        If ColorDialog1.Color.Equals(Color.Black) = False Then

            ' Colours are compared by their string form. The layer's button on the panel and the
            ' swatch are recoloured only on a real change.
            If _peche.materiais(mat - 1).cor.ToString() <> (ColorDialog1.Color).ToString() Then
                _peche.materiais(mat - 1).cor = ColorDialog1.Color
                _peche.materiais(mat - 1).boton.BackColor = _peche.materiais(mat - 1).cor

                _peche.materiais(mat - 1).vacio = False

                peche_modificado = True
                Me.pnl_color.BackColor = ColorDialog1.Color
                Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche

            End If

        End If
        repintar_o_panel()
    End Sub

    ''' <summary>
    ''' The combo text is the new layer count.
    ''' </summary>
    Private Sub Control_combo_flat1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_combo_flat1.SelectedIndexChanged
        Dim i As Integer
        Dim cont As Integer = Me.Controls.Count
        Dim texto As String = Me.Control_combo_flat1.Text

        Me.WinLabel6.Visible = True
        Me.WinLabel7.Visible = True


        If texto <> "" Then
            Dim num_mat As Integer = Integer.Parse(texto)

            peche_modificado = True
            _peche.vacio = False

            ' ReDim Preserve keeps the existing layers and drops any beyond the new count. For
            ' example, going from 5 to 3 layers discards materiais(3) and materiais(4), and going
            ' from 3 to 5 keeps the first three.
            ReDim Preserve _peche.materiais(num_mat - 1)
            _peche.num_materiais = num_mat


            For i = 0 To num_mat - 1
                ' Slots without a name, including new array slots whose name is Nothing (equal to
                ' "" in VB), get a default of 10 cm and conductivity 0.1. One such layer adds
                ' 10/100/0.1 = 1.0 to the resistance sum, so with Hi 0.11 and He 0.06 Kc = 1/1.17
                ' ≈ 0.8547.
                If _peche.materiais(i).nome = "" Then
                    _peche.materiais(i).vacio = True
                    _peche.materiais(i).resistividade = ""
                    _peche.materiais(i).conductividade = 0.1
                    _peche.materiais(i).modificado = True

                    _peche.materiais(i).grosor = 10

                End If
            Next

            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche

            Activar_Controls_Hijos(Me.gbx_Material, True)
            Activar_Controls_Hijos(Me.gbx_Posicion_del_Cerramiento, True)
            Activar_Controls_Hijos(Me.gbx_Situacion_del_Cerramiento, True)

            Me.btn_gardar_peche.Enabled = True
            calcula_kc()
            ' Selects the first layer so the text boxes point at an existing layer.
            Me.pnl_Grafico_Dos_Peches.activar_boton(1)

        End If

    End Sub


    ''' <summary>
    ''' iactual is 1-based. Writing into the boxes raises their TextChanged handlers, which return
    ''' early because each value equals what is already stored.
    ''' </summary>
    Private Sub valores(ByVal iactual As Integer)

        Me.txt_nom_mat.Text = _peche.materiais(iactual - 1).nome
        Me.gbx_Material.Text = titulo_material & " " & iactual.ToString
        Me.gbx_Material.Refresh()
        Me.txt_espesor.Text = _peche.materiais(iactual - 1).grosor
        Me.txt_conductividad_material.Text = _peche.materiais(iactual - 1).conductividade
        Me.txt_resistividad_material.Text = _peche.materiais(iactual - 1).resistividade
        valor_anterior_espesor_material = _peche.materiais(iactual - 1).grosor
        valor_anterior_conductividad_material = _peche.materiais(iactual - 1).conductividade
        valor_anterior_resistividad_material = _peche.materiais(iactual - 1).resistividade
        ' Layers marked en_norma have their name and conductivity locked and greyed, while
        ' thickness and resistivity stay editable.
        If _peche.materiais(iactual - 1).en_norma = True Then
            Me.txt_conductividad_material.ReadOnly = True
            Me.txt_nom_mat.ReadOnly = True
            Me.txt_conductividad_material.BackColor = Color.FromArgb(226, 236, 242)
            Me.txt_nom_mat.BackColor = Color.FromArgb(226, 236, 242)
        Else
            Me.txt_conductividad_material.ReadOnly = False
            Me.txt_nom_mat.ReadOnly = False
            Me.txt_conductividad_material.BackColor = Color.White
            Me.txt_nom_mat.BackColor = Color.White

        End If

    End Sub

    Private Sub txt_conductividad_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_conductividad_material.TextChanged
        Dim scond As String = Microsoft.VisualBasic.Replace(Me.txt_conductividad_material.Text, ".", ",")
        If Me.Control_combo_flat1.Text <> "" Then
            If isDouble(scond) Then
                ' Zero is accepted here. In calcula_kc a zero conductivity makes that layer's term
                ' infinite in Double arithmetic, so Kc becomes 0.
                If Double.Parse(scond) >= 0 Then
                    Dim mat As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                    If _peche.materiais(mat - 1).conductividade = Double.Parse(scond) Then
                        Exit Sub
                    End If
                    _peche.materiais(mat - 1).conductividade = Double.Parse(scond)
                    _peche.materiais(mat - 1).modificado = True


                    _peche.materiais(mat - 1).vacio = False
                    valor_anterior_conductividad_material = Double.Parse(scond)


                    ' Copies the new conductivity to every other layer with the same name before
                    ' Kc is recomputed, so all of them count in the sum.
                    actualizar_materiales(_peche.materiais, mat - 1)
                    calcula_kc()
                Else
                    mostrar_mensaje(129, True, MsgBoxStyle.Exclamation, "")
                    Me.txt_conductividad_material.Text = valor_anterior_conductividad_material
                    repintar_o_panel()
                    Me.txt_conductividad_material.Focus()
                End If
            Else
                mostrar_mensaje(129, True, MsgBoxStyle.Exclamation, "")
                Me.txt_conductividad_material.Text = valor_anterior_conductividad_material
                repintar_o_panel()
                Me.txt_conductividad_material.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resistivity is stored as text with a comma separator and does not enter Kc, so no
    ''' recalculation follows.
    ''' </summary>
    Private Sub txt_resistividad_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_resistividad_material.TextChanged

        Dim sresist As String = Microsoft.VisualBasic.Replace(Me.txt_resistividad_material.Text, ".", ",")
        If Me.Control_combo_flat1.Text <> "" Then
            If isDouble(sresist) Then
                If Double.Parse(sresist) >= 0 Then
                    Dim mat As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                    If _peche.materiais(mat - 1).resistividade = sresist Then
                        Exit Sub
                    End If
                    _peche.materiais(mat - 1).resistividade = sresist
                    _peche.materiais(mat - 1).modificado = True

                    _peche.materiais(mat - 1).vacio = False
                    valor_anterior_resistividad_material = sresist

                Else
                    mostrar_mensaje(130, True, MsgBoxStyle.Exclamation, "")
                    Me.txt_resistividad_material.Text = valor_anterior_resistividad_material
                    repintar_o_panel()
                    Me.txt_resistividad_material.Focus()
                End If

            ElseIf Me.txt_resistividad_material.Text = "" Then
                Dim mat As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                If _peche.materiais(mat - 1).resistividade = sresist Then
                    Exit Sub
                End If
                _peche.materiais(mat - 1).resistividade = sresist
                _peche.materiais(mat - 1).modificado = True

                _peche.materiais(mat - 1).vacio = False
                valor_anterior_resistividad_material = sresist

            Else
                mostrar_mensaje(130, True, MsgBoxStyle.Exclamation, "")
                Me.txt_resistividad_material.Text = valor_anterior_resistividad_material
                repintar_o_panel()
                Me.txt_resistividad_material.Focus()
            End If
        End If

    End Sub


    Private Sub btn_gardar_peche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gardar_peche.Click

        ' Nothing is written unless the closure and every layer have a name.
        If validar_cerramiento() Then
            guardar_cerramiento()
        End If

    End Sub
    Private Function validar_cerramiento() As Boolean

        If Me.lbl_nome_peche.Text = "" Then
            mostrar_mensaje(147, True, MsgBoxStyle.Exclamation, "")

            repintar_o_panel()
            Me.lbl_nome_peche.Focus()
            Return False
        End If

        Dim i As Integer

        ' Stops at the first unnamed layer and selects it on the panel. For example, if the second
        ' layer is unnamed, " 2" is appended to the message and activar_boton(2) is called.
        For i = 0 To (_peche.num_materiais - 1)
            If _peche.materiais(i).nome = "" Then
                mostrar_mensaje(146, True, MsgBoxStyle.Exclamation, " " & (i + 1).ToString)
                Me.pnl_Grafico_Dos_Peches.activar_boton(i + 1)

                Me.txt_nom_mat.Focus()
                Return False
            End If
        Next

        Return True
    End Function


    ''' <summary>
    ''' Each of the five radio handlers does the same: Hi and He are recomputed from the radio
    ''' state, then Kc, and the closure is marked modified.
    ''' </summary>
    Private Sub Control_radio_flat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat1.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        peche_modificado = True
    End Sub

    Private Sub Control_radio_flat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat2.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        peche_modificado = True
    End Sub

    Private Sub Control_radio_flat3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat3.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        peche_modificado = True
    End Sub

    Private Sub Control_radio_flat4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat4.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        peche_modificado = True
    End Sub

    Private Sub WinRadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat5.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        peche_modificado = True
    End Sub


    ''' <summary>
    ''' The first group (flat1, flat2, flat3) sets Hi to 0.11, 0.09 or 0.17. The second group
    ''' decides whether He takes a separate value (flat4) or equals Hi (flat5). For example, flat2
    ''' with flat4 gives Hi 0.09 and He 0.05. If neither flat4 nor flat5 is checked, Hi and He keep
    ''' their previous values.
    ''' </summary>
    Private Sub calcula_coef_superficiales()

        If Me.Control_radio_flat1.Checked Then
            If Me.Control_radio_flat4.Checked Then
                _peche.Hi = 0.11
                _peche.He = 0.06
            ElseIf Me.Control_radio_flat5.Checked Then
                _peche.Hi = 0.11
                _peche.He = 0.11
            End If
        End If

        If Me.Control_radio_flat2.Checked Then
            If Me.Control_radio_flat4.Checked Then
                _peche.Hi = 0.09
                _peche.He = 0.05
            ElseIf Me.Control_radio_flat5.Checked Then
                _peche.Hi = 0.09
                _peche.He = 0.09
            End If
        End If

        If Me.Control_radio_flat3.Checked Then
            If Me.Control_radio_flat4.Checked Then
                _peche.Hi = 0.17
                _peche.He = 0.05
            ElseIf Me.Control_radio_flat5.Checked Then
                _peche.Hi = 0.17
                _peche.He = 0.17
            End If
        End If

    End Sub

    ''' <summary>
    ''' Always re-derives Hi and He from the radios first. For example, layers of 10 cm at 0.5 and 2
    ''' cm at 0.25 add 0.2 + 0.08 = 0.28. With Hi 0.11 and He 0.06 the total is 0.45, so Kc ≈
    ''' 2.2222. With no layers, nothing is updated.
    ''' </summary>
    Private Sub calcula_kc()
        Dim num_mat As Integer = _peche.num_materiais
        Dim acum As Double = 0.0
        Dim i As Integer
        calcula_coef_superficiales()

        If num_mat > 0 Then

            For i = 0 To (num_mat - 1)
                acum = acum + _peche.materiais(i).grosor / 100 / _peche.materiais(i).conductividade 'Paso el grosor de cm a m dividiendo entre cien (Requisito del CTE)
            Next

            ' A zero total would divide by zero, so Kc and the label then keep their previous
            ' values.
            If (_peche.Hi + acum + _peche.He = 0) Then
                Exit Sub
            End If
            Kc = 1 / (_peche.Hi + acum + _peche.He)
            _peche.Kc = Kc

            ' Thousands grouping, at least two decimals and at most five, so 2.22222… is shown
            ' with five decimals and 0.5 as 0.50.
            Dim skc As String = Format(Kc, "##,##0.00###")
            Me.WinLabel11.Text = skc
        End If
    End Sub

    Private Sub pnl_Grafico_Dos_Peches_seleccionar_peche() Handles pnl_Grafico_Dos_Peches.seleccionar_peche

        valores(Me.pnl_Grafico_Dos_Peches.materialSeleccionado)

        ' The swatch takes the colour of the selected layer's panel button.
        Me.pnl_color.BackColor = _peche.materiais(Me.pnl_Grafico_Dos_Peches.materialSeleccionado - 1).boton.BackColor


    End Sub


    ''' <summary>
    ''' Inverse of calcula_coef_superficiales: the values are matched exactly against its six pairs.
    ''' For example, He 0.05 with Hi 0.17 checks flat3 and flat4. Any other pair leaves the radios
    ''' as they are, and the radio handlers then overwrite Hi and He from the radios.
    ''' </summary>
    Private Sub cargar_he_y_hi(ByVal val_he As Double, ByVal val_hi As Double)
        Select Case val_hi
            Case 0.11
                Select Case val_he
                    Case 0.06
                        Me.Control_radio_flat1.Checked = True
                        Me.Control_radio_flat4.Checked = True
                    Case 0.11
                        Me.Control_radio_flat1.Checked = True
                        Me.Control_radio_flat5.Checked = True
                End Select
            Case 0.09
                Select Case val_he
                    Case 0.05
                        Me.Control_radio_flat2.Checked = True
                        Me.Control_radio_flat4.Checked = True
                    Case 0.09
                        Me.Control_radio_flat2.Checked = True
                        Me.Control_radio_flat5.Checked = True
                End Select
            Case 0.17
                Select Case val_he
                    Case 0.05
                        Me.Control_radio_flat3.Checked = True
                        Me.Control_radio_flat4.Checked = True
                    Case 0.17
                        Me.Control_radio_flat3.Checked = True
                        Me.Control_radio_flat5.Checked = True
                End Select
        End Select
    End Sub

    'Recibe el nombre del peche que quiere cargar y rellama a la función global de carga de peches
    Public Sub cargar_cerr(ByVal nombre_cerr As String, ByVal conexion As OleDb.OleDbConnection)
        ' An empty name loads nothing and only repaints the panel.
        If nombre_cerr <> "" Then
            _peche = cargar_cerramiento(nombre_cerr, conexion)

            Activar_Controls_Hijos(Me.gbx_Material, True)
            Activar_Controls_Hijos(Me.gbx_Posicion_del_Cerramiento, True)
            Activar_Controls_Hijos(Me.gbx_Situacion_del_Cerramiento, True)
            ' The argument order matches the parameters (val_he, val_hi).
            cargar_he_y_hi(_peche.He, _peche.Hi)

            Me.lbl_nome_peche.Text = _peche.nome
            Me.sNom_peche = Me.lbl_nome_peche.Text
            ' Shows the loaded layer count in the combo.
            Me.Control_combo_flat1.Text = _peche.num_materiais
        End If
        repintar_o_panel()
    End Sub

    Private Sub Form_Calculo_Termico_Dos_Peches_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Me.pnl_Grafico_Dos_Peches.pintar_borde()

    End Sub

    ''' <summary>
    ''' The loop bound comes from _peche.num_materiais, so mat must be that closure's layer array.
    ''' indice is 0-based. For example, if layers 0 and 2 share a name and layer 0 gets conductivity
    ''' 0.5, layer 2 gets 0.5 as well.
    ''' </summary>
    Private Sub actualizar_materiales(ByRef mat() As material, ByVal indice As Integer)
        Dim i As Integer
        For i = 0 To (_peche.num_materiais - 1)
            ' Names are compared exactly, and unnamed layers are not the same material. The
            ' copies have modificado cleared, while the edited layer keeps it set.
            If (mat(indice).nome <> "") And (mat(i).nome = mat(indice).nome) And (indice <> i) Then
                mat(i).conductividade = mat(indice).conductividade
                mat(i).modificado = False
            End If
        Next

    End Sub

    Private Sub txt_nom_mat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nom_mat.LostFocus
        ' The name is written to the layer only when the box loses focus. While typing,
        ' TextChanged only sets modificado.
        Me._peche.materiais(pnl_Grafico_Dos_Peches.materialSeleccionado - 1).nome = txt_nom_mat.Text
        Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche

    End Sub

    Private Sub lbl_nome_peche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_nome_peche.TextChanged
        peche_modificado = True
    End Sub

    Private Sub txt_nom_mat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_nom_mat.TextChanged
        If txt_nom_mat.Text <> _peche.materiais(pnl_Grafico_Dos_Peches.materialSeleccionado - 1).nome Then
            _peche.materiais(pnl_Grafico_Dos_Peches.materialSeleccionado - 1).modificado = True
        End If

    End Sub

    'Funcion que comprueba que no haya dos materiales con el mismo nombre

    Private Function validar_nome_material(ByVal nom_material As String, ByVal pos As Integer) As Boolean
        Dim i As Integer

        ' pos is 0-based and excludes that layer itself. The function returns False as soon as any
        ' other layer has exactly this name.
        For i = 0 To (_peche.num_materiais - 1)
            If (_peche.materiais(i).nome = nom_material) And (pos <> i) Then
                'Si nos hemos encontrado con el nombre en algún materiaal
                Return False
            End If
        Next
        Return True

    End Function


    'Función que repinta el panel publico
    Private Sub repintar_o_panel()
        Me.pnl_Grafico_Dos_Peches.pintar_borde()
    End Sub

    'Permite eliminar los archivos temporales generados por el programa
    Private Sub eliminar_arquivos_temporais()
        ' Establecemos una ruta (puede ser relativa, con ../ ó ./, o absoluta)
        Dim ruta As String = System.IO.Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "peches" & Path.DirectorySeparatorChar & "temp"

        ' Comprobamos que la ruta es un directorio correcto existente
        If System.IO.Directory.Exists(ruta) Then

            ' Obtenemos los ficheros del directorio
            Dim ficheros() As String = Directory.GetFiles(System.IO.Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "peches" & Path.DirectorySeparatorChar & "temp")


            Dim i As Integer
            Dim e As Exception
            If ficheros Is Nothing Then
                Return
            End If

            ' Each delete has its own Try, so a file that cannot be removed does not stop the rest
            ' from being deleted.
            For i = 0 To ficheros.Length - 1
                Try
                    File.Delete(ficheros(i))
                Catch e
                End Try

            Next i
        End If
    End Sub


    ''' <summary>
    ''' The database the closure is read from and saved to, as Load chooses it.
    ''' </summary>
    Private Function conexion_do_peche() As OleDb.OleDbConnection
        If Me.tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.Catalogo_de_peches Then Return conexionP
        Return conexionG
    End Function

    ''' <summary>
    ''' Saves the closure under the name shown, with its layers and their materials.
    ''' </summary>
    Private Sub guardar_cerramiento()
        ' The label's text becomes the stored name.
        _peche.nome = Me.lbl_nome_peche.Text
        Dim resultado As String = funciones.funciones.guardar_cerramiento(_peche, conexion_do_peche(), True)
        ' An empty result means the save went through, so the name is kept for later loads and the
        ' modified flag is cleared. Any other result is shown as the message text.
        If resultado = "" Then
            Me.sNom_peche = _peche.nome
            peche_modificado = False
        Else
            mostrar_mensaje(resultado, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' The caller reads the closure and its Kc from the peche property.
    ''' </summary>
    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult on a modal form closes it. Nothing is saved here, so unsaved edits
        ' reach the caller only through the property.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Saves the material of the selected layer in the materials table.
    ''' </summary>
    Private Sub btn_gardar_material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        ' Does nothing when no layer is selected (index 0) or when the selected layer has no name.
        If i > 0 AndAlso _peche.materiais(i - 1).nome <> "" Then
            funciones.funciones.guardar_material(_peche.materiais(i - 1), conexion_do_peche())
        End If
    End Sub

    ''' <summary>
    ''' The selected layer takes a material from the table, keeping its thickness.
    ''' </summary>
    Private Sub btn_cargar_material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        If i < 1 Then Exit Sub
        Dim f As New form_cargar_material(conexionG, conexionP, tipo_conexion)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = DialogResult.OK Then
            ' The whole layer is replaced by the chosen material, keeping only its thickness and
            ' its button on the panel, and Kc is then recomputed.
            Dim m As Tipos_de_datos.Estructuras.material = f.getMaterialCargado()
            m.grosor = _peche.materiais(i - 1).grosor
            m.boton = _peche.materiais(i - 1).boton
            m.vacio = False
            _peche.materiais(i - 1) = m
            peche_modificado = True
            valores(i)
            calcula_kc()
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a saved closure in place of the one shown.
    ''' </summary>
    Private Sub btn_cargar_peche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New frm_cargarCerr(conexion_do_peche(), tipo_conexion, False)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = DialogResult.OK Then
            ' The closure is reloaded from the database by the name the dialog returns, using the
            ' same connection that was offered to the dialog.
            cargar_cerr(f.peche.nome, conexion_do_peche())
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
            If _peche.num_materiais > 0 Then Me.pnl_Grafico_Dos_Peches.activar_boton(1)
            Me.btn_gardar_peche.Enabled = True
            ' The load raises handlers that set the flag, so the freshly opened closure counts as
            ' unmodified.
            peche_modificado = False
        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Tells where the vapour resistivities come from.
    ''' </summary>
    Private Sub img_info_resistividad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The text shown comes from a label on the form.
        mostrar_mensaje(Me.lb_info_resistividad.Text, MsgBoxStyle.Information)
    End Sub

End Class
