' Edits an enclosure made of one to seven material layers and computes its transmittance Kc as the
' inverse of the summed surface and layer resistances. It also passes the enclosure and the
' climate data to the drawing panel pnl_Grafico_Dos_Peches for its condensation graph. The panel
' is the hub: its 1-based materialSeleccionado decides which layer the text boxes edit, and each
' accepted edit writes into _peche, recomputes Kc and reassigns peche_a_dibuxar so the drawing
' follows. Enclosures are read from and saved to the global or project database, as chosen by
' tipo_conexion. Climate values start from defaults and can be replaced from the project's
' municipality or by the user. peche_modificado tracks unsaved changes; handlers that fire while
' data loads also set it, so Load and the enclosure loader clear it afterwards.
Imports controles
Imports funciones.funciones
Imports Tipos_de_datos
Imports Acceso_datos
Imports OleDb

Partial Public Class Form_Calculo_Termico_Dos_Peches_CTE

#Region "Definición de variables"
    Private desplazamiento1 As Double
    Private tipo_error As Integer = -1
    'Declaracion de variables globales
    Public Kc As Double
    ''' <summary>
    ''' conexionG and conexionP are the two databases an enclosure can live in. conexion_CAT is read
    ''' only by cargar_datos_proxecto, for climate data by municipality.
    ''' </summary>
    Private conexionG As OleDbConnection
    Private conexionP As OleDbConnection
    Private conexion_CAT As OleDbConnection
    ''' <summary>
    ''' tipo_conexion picks the database and the thermal units in Load and in conexion_do_peche.
    ''' forma_acceso is only read in Load, where nuevo empties _peche.
    ''' </summary>
    Private tipo_conexion As Enumerados.tipo_conexion
    Private forma_acceso As Enumerados.tipo_acceso
    ''' <summary>
    ''' Name of the enclosure to open in Load. When it is empty the form starts blank and saving
    ''' stays disabled until a layer count is chosen. After a load or a successful save it holds the
    ''' current name.
    ''' </summary>
    Public sNom_peche As String = ""
    ''' <summary>
    ''' Unsaved-change flag. btn_gardar_peche writes to the database only while it is True.
    ''' </summary>
    Private peche_modificado As Boolean = False
    Private peche_foi_modificado As Boolean = False
    ''' <summary>
    ''' Last accepted value for each editable box. It is put back into the box when the user types
    ''' something invalid.
    ''' </summary>
    Private valor_anterior_espesor_material As Double
    Private valor_anterior_conductividad_material As Double
    Private valor_anterior_resistividad_material As String
    Private titulo_material As String
    ''' <summary>
    ''' Captures the current directory when the form object is built, before Load moves it to the
    ''' executable's folder. The temporary image paths below are derived from it at that moment.
    ''' </summary>
    Private ruta_estudo As String = System.IO.Directory.GetCurrentDirectory
    Private ruta_proxecto As String = ""
    Private const_path_temporal_imaxenes As String = ruta_estudo & ruta_dinamica_das_imaxes_do_estudo & "\" & "temp"
    Private const_arquivo_temp_imaxen As String = const_path_temporal_imaxenes & IO.Path.DirectorySeparatorChar & "Prueba_captura_recorte.gif"
    Private arquivo_temp_imaxen As String = const_arquivo_temp_imaxen
    ''' <summary>
    ''' Enclosure being edited. Its materiais array is 0-based while the panel numbers layers from
    ''' 1, hence the "- 1" on every index taken from materialSeleccionado.
    ''' </summary>
    Private _peche As Estructuras.peche
    Private boton_activado As Integer = 0
    Public nome_material As String = ""
    ''' <summary>
    ''' Sum of the layer resistances only, as left by calcula_kc. Kc is the inverse of this sum plus
    ''' Hi and He.
    ''' </summary>
    Public Rt As Double
    ''' <summary>
    ''' When this flag is True, hi_definido and he_definido replace the radio-button surface values,
    ''' and the position group is hidden.
    ''' </summary>
    Public _peche_Rse_Rsi_definidas As Boolean = False
    Public _peche_Rse_Rsi_particion_interior As Boolean = False
    Public hi_definido As Double
    Public he_definido As Double
    Private _Temp_e_Pres_e_Altura As New Estructuras.temperatura_presion_localidad
    ''' <summary>
    ''' Hygrometry class kept as text. It is written through the Higrotermia property so that the
    ''' panel's interior humidity changes with it.
    ''' </summary>
    Private _higrometria As String = "3"

    ''' <summary>
    ''' Starts in solo_Rsi mode. Load may switch it to Pior_CASO or keep the caller's
    ''' con_higrotermia.
    ''' </summary>
    Private _graficas_valores As Enumerados.Grafica_condensacion = Enumerados.Grafica_condensacion.solo_Rsi
    Private provincia As String
    Private municipio As String
    Public Temp_interior As Double

    Public Property graficas_valores() As Enumerados.Grafica_condensacion
        Get
            Return _graficas_valores
        End Get
        Set(ByVal Value As Enumerados.Grafica_condensacion)
            _graficas_valores = Value
            ' Changing the mode immediately changes which climate labels and boxes stay visible.
            mostrar_datos_tipo_grafica()
        End Set
    End Property
    Public Property peche_situacion_particion_interior() As Boolean
        Get
            Return _peche_Rse_Rsi_particion_interior
        End Get
        Set(ByVal Value As Boolean)
            _peche_Rse_Rsi_particion_interior = Value
        End Set
    End Property
    Public Property peche_Rse_Rsi_definidas() As Boolean
        Get
            Return _peche_Rse_Rsi_definidas
        End Get
        Set(ByVal Value As Boolean)
            _peche_Rse_Rsi_definidas = Value
            If Value = True Then
                ' With fixed surface values the position radios have no effect in
                ' calcula_coef_superficiales, so their group is hidden.
                gbx_Posicion_del_Cerramiento.Visible = False
            Else
                gbx_Posicion_del_Cerramiento.Visible = True
            End If
        End Set
    End Property
    Public Property peche() As Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal Value As Estructuras.peche)
            _peche = Value
        End Set
    End Property
    Public Property Higrotermia() As String
        Get
            Return _higrometria
        End Get
        Set(ByVal Value As String)
            _higrometria = Value
            ' Worked example: class "4" sets the panel's interior relative humidity to 62. Any
            ' text other than "3", "4" or "5" sets it to 0.
            Select Case _higrometria
                Case "3"
                    pnl_Grafico_Dos_Peches.Hr_int = 55
                Case "4"
                    pnl_Grafico_Dos_Peches.Hr_int = 62
                Case "5"
                    pnl_Grafico_Dos_Peches.Hr_int = 70
                Case Else
                    pnl_Grafico_Dos_Peches.Hr_int = 0
            End Select
        End Set
    End Property

    Public Property Temperatura_e_Presion() As Estructuras.temperatura_presion_localidad
        Get
            Return _Temp_e_Pres_e_Altura
        End Get
        Set(ByVal Value As Estructuras.temperatura_presion_localidad)
            _Temp_e_Pres_e_Altura = Value
        End Set
    End Property
#End Region
#Region "Apertura do formulario"

    ''' <summary>
    ''' Stores the connections and access mode, then builds the controls. The material and position
    ''' groups are disabled and the three picture boxes hidden until layers exist. The four buttons
    ''' at the end are wired with AddHandler, not with Handles clauses.
    ''' </summary>
    Public Sub New(ByVal conexionG As OleDbConnection, ByVal conexionP As OleDbConnection, ByVal con_cat As OleDbConnection, ByVal tipo_conexion As Enumerados.tipo_conexion, ByVal forma_acceso As Enumerados.tipo_acceso)
        MyBase.New()

        Me.conexionG = conexionG
        Me.conexionP = conexionP

        Me.conexion_CAT = con_cat
        Me.tipo_conexion = tipo_conexion
        Me.forma_acceso = forma_acceso

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The group box goes through a Control variable and is assigned back, so the field keeps
        ' whatever Activar_Controls_Hijos leaves in that variable.
        Dim control As Control
        control = Me.gbx_Material
        Activar_Controls_Hijos(control, False)
        Me.gbx_Material = control

        control = Me.gbx_Posicion_del_Cerramiento
        Activar_Controls_Hijos(control, False)
        Me.gbx_Posicion_del_Cerramiento = control
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        ' This must run after InitializeComponent, because it writes to pnl_Grafico_Dos_Peches
        ' through Higrotermia and Ponher_Temperaturas.
        inicializa_valores_temperaturas()

        AddHandler btn_Aceptar.Click, AddressOf btn_Aceptar_Click
        AddHandler btn_gardar_material.Click, AddressOf btn_gardar_material_Click
        AddHandler btn_cargar_material.Click, AddressOf btn_cargar_material_Click
        AddHandler btn_cargar_peche.Click, AddressOf btn_cargar_peche_Click
    End Sub

#End Region

    ''' <summary>
    ''' The combo text stays empty until a layer count is chosen, so the panel gets nothing before
    ''' then. After that, each repaint of the form pushes the current climate data to the panel and
    ''' redraws its border.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As System.Drawing.Graphics = e.Graphics
        g = e.Graphics
        If Me.Control_combo_flat1.Text <> "" Then
            Me.pnl_Grafico_Dos_Peches.Temperatura_e_Presion = Me.Temperatura_e_Presion
            Me.pnl_Grafico_Dos_Peches.pintar_borde()
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The layer-count items must exist before cargar_cerr sets the count. The
    ''' default radio is checked before loading so Hi and He exist. peche_modificado is cleared
    ''' last, because several handlers fired during setup set it.
    ''' </summary>
    Private Sub Form_Calculo_Termico_Dos_Peches_CTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Nconexions As Integer = Me.Controls.Count
        Dim n As Integer
        Dim valor As Integer
        ' Caption prefix for the material group: valores appends the layer number, giving the
        ' title followed by " 2" for the second layer.
        titulo_material = mostrar_mensaje(148, False, MsgBoxStyle.Information, "")

        ' After this the current directory is the executable's folder, so relative paths such as
        ' the one in eliminar_arquivos_temporais resolve there.
        Dim path As String = IO.Directory.GetParent(Application.ExecutablePath).ToString
        IO.Directory.SetCurrentDirectory(path)


        ' Columns he and hi, typed double, are requested in Cerramiento_CTE on both databases
        ' before any enclosure is read or saved.
        FTabla_inserta_campo_tabla("Cerramiento_CTE", " he ", " double ", Me.conexionP)
        FTabla_inserta_campo_tabla("Cerramiento_CTE", " he ", " double ", Me.conexionG)

        FTabla_inserta_campo_tabla("Cerramiento_CTE", " hi ", " double ", Me.conexionP)
        FTabla_inserta_campo_tabla("Cerramiento_CTE", " hi ", " double ", Me.conexionG)

        ' Locality temperature and humidity are derived from the current climate structure here.
        ' For Proyecto they are derived again once cargar_datos_proxecto has read the project's
        ' municipality.
        calcula_temperatura_localidad(Me.Temperatura_e_Presion)
        calcula_humedad_relativa_localidad(Me.Temperatura_e_Presion)
        Select Case forma_acceso
            ' A new enclosure starts unnamed, with no layers and Kc 0.
            Case Enumerados.tipo_acceso.nuevo
                _peche.nome = ""
                _peche.num_materiais = 0
                _peche.Kc = 0
                _peche.vacio = True
                Me.lbl_nome_peche.Text = _peche.nome
            Case Enumerados.tipo_acceso.modificar

        End Select

        ' Offers layer counts 1 through 7. Choosing one runs
        ' Control_combo_flat1_SelectedIndexChanged, which builds the layers.
        For valor = 1 To 7
            Me.Control_combo_flat1.Items.Add(valor)
        Next

        ' Unless the caller supplies surface values, the first radio is checked. Its
        ' CheckedChanged handler sets Hi and He and computes Kc.
        If Me.peche_Rse_Rsi_definidas = False Then Me.Control_radio_flat1.Checked = True
        Dim tud_unidades_termicas As Enumerados.unidades_termicas = Enumerados.unidades_termicas.kCal_H_M_C

        ' With a name, the enclosure is read from the database chosen by tipo_conexion. Global and
        ' Proyecto draw in kCal units, any other type in SI. Global switches to Pior_CASO and
        ' Proyecto to solo_Rsi plus project climate, unless the caller asked for con_higrotermia.
        If Me.sNom_peche <> "" Then
            Dim conexion As OleDbConnection
            Select Case Me.tipo_conexion
                Case Enumerados.tipo_conexion.[Global]
                    conexion = Me.conexionG
                    tud_unidades_termicas = Enumerados.unidades_termicas.kCal_H_M_C
                    If Me.graficas_valores <> Enumerados.Grafica_condensacion.con_higrotermia Then Me.graficas_valores = Enumerados.Grafica_condensacion.Pior_CASO
                Case Enumerados.tipo_conexion.Proyecto
                    conexion = Me.conexionP
                    tud_unidades_termicas = Enumerados.unidades_termicas.kCal_H_M_C
                    If Me.graficas_valores <> Enumerados.Grafica_condensacion.con_higrotermia Then
                        Me.graficas_valores = Enumerados.Grafica_condensacion.solo_Rsi
                        cargar_datos_proxecto()
                    End If
                Case Else
                    conexion = Me.conexionG
                    tud_unidades_termicas = Enumerados.unidades_termicas.SI
            End Select
            Me.pnl_Grafico_Dos_Peches.UnidadeTermica = tud_unidades_termicas
            Me.btn_gardar_peche.Enabled = True
            cargar_cerr(sNom_peche, conexion)
            ' The panel then draws the loaded enclosure and selects a layer: the first by default,
            ' or the first layer whose name equals nome_material. For example, a match on the
            ' third layer's name activates button 3.
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
            With Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar
                If .num_materiais > 0 Then
                    If nome_material = "" Then
                        Me.pnl_Grafico_Dos_Peches.activar_boton(1)
                    Else
                        Me.pnl_Grafico_Dos_Peches.activar_boton(1)
                        For n = 0 To _peche.num_materiais - 1
                            If _peche.materiais(n).nome = nome_material Then
                                Me.pnl_Grafico_Dos_Peches.activar_boton(n + 1)
                                Exit For
                            End If
                        Next

                    End If
                End If
            End With
        Else
            ' Without a name the panel draws the blank enclosure. Saving stays disabled until the
            ' combo creates layers.
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
            Me.btn_gardar_peche.Enabled = False

            If Me.tipo_conexion = Enumerados.tipo_conexion.Proyecto Then
                Dim conexion As OleDbConnection = Me.conexionP
                tud_unidades_termicas = Enumerados.unidades_termicas.kCal_H_M_C
                If Me.graficas_valores <> Enumerados.Grafica_condensacion.con_higrotermia Then
                    Me.graficas_valores = Enumerados.Grafica_condensacion.solo_Rsi
                    cargar_datos_proxecto()
                End If
            End If
        End If

        ' Labels and mirror boxes are filled only after the climate data is final. Writing the
        ' boxes fires their handlers, which redraw the graph.
        Me.inicializar_labels()

        ' Clears the marks left by the radio, name label and combo handlers that ran during setup.
        Me.peche_modificado = False

    End Sub

    ''' <summary>
    ''' A typed point is treated as a comma, and a lone comma as zero, so the user can begin a
    ''' decimal. Nothing happens until a layer count exists. A negative number is ignored with no
    ''' message, while text that fails isDouble restores the last accepted thickness.
    ''' </summary>
    Private Sub txt_espesor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_espesor.TextChanged
        'Evento que recoge os cambios no espesor-> representase no grafico as distancias convenientes
        Dim valor As String = txt_espesor.Text.Replace(".", ",")
        If Me.Control_combo_flat1.Text <> "" Then

            If isDouble(valor) Or valor = "," Then
                If valor = "," Then valor = "0"

                If Double.Parse(valor) >= 0 Then

                    Dim pos_material As Integer = _
                        Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                    ' valores writes the stored thickness into this box whenever a layer is
                    ' selected. This equality exit keeps that write from marking the enclosure
                    ' modified.
                    If Me._peche.materiais(pos_material - 1).grosor = Double.Parse(valor) Then Exit Sub

                    Me._peche.materiais(pos_material - 1).grosor = Double.Parse(valor)
                    Me.valor_anterior_espesor_material = Double.Parse(valor)
                    Me._peche.materiais(pos_material - 1).vacio = False
                    Me.peche_modificado = True
                    ' Kc is recomputed from the new thickness before the panel redraws.
                    Me.calcula_kc()
                    Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = Me._peche
                End If

            Else
                Me.mostrar_mensaje(131, True, MsgBoxStyle.Exclamation, "")
                Me.txt_espesor.Text = Me.valor_anterior_espesor_material
                repintar_o_panel()
                txt_espesor.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialog opens on the layer's colour. A result of black is never applied. If the dialog is
    ''' cancelled, its colour remains the layer's own, so the text comparison finds no change. A new
    ''' colour goes to the layer, its panel button and the pnl_color swatch.
    ''' </summary>
    Private Sub btn_textura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_textura.Click

        'establece el diàlogo del sistema que permite la selección del color
        Dim relleno As New System.Drawing.Color

        Dim pos_material As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado

        Me.ColorDialog1.Color = Me._peche.materiais(pos_material - 1).cor
        Me.ColorDialog1.ShowDialog(Me)
        If Not Me.ColorDialog1.Color.Equals(Color.Black) Then
            If Me._peche.materiais(pos_material - 1).cor.ToString <> Me.ColorDialog1.Color.ToString Then
                'cambiar color
                Me._peche.materiais(pos_material - 1).cor = Me.ColorDialog1.Color
                Me._peche.materiais(pos_material - 1).boton.BackColor = Me._peche.materiais(pos_material - 1).cor
                Me._peche.materiais(pos_material - 1).vacio = False
                Me.peche_modificado = True
                Me.pnl_color.BackColor = Me.ColorDialog1.Color
                Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = Me._peche
            End If
        End If

        Me.repintar_o_panel()
    End Sub

    ''' <summary>
    ''' The chosen count i resizes the layer array and enables editing. Worked example: going from 3
    ''' to 5 keeps layers 1 to 3 and adds two default layers, and going from 5 to 2 drops layers 3
    ''' to 5.
    ''' </summary>
    Private Sub Control_combo_flat1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_combo_flat1.SelectedIndexChanged
        Dim Nconexions As Integer = Me.Controls.Count
        Dim s As String = Me.Control_combo_flat1.Text
        Me.WinLabel6.Visible = True
        Me.WinLabel7.Visible = True
        If s <> "" Then
            Dim i As Integer = Integer.Parse(s)
            Dim n As Integer
            peche_modificado = True
            _peche.vacio = False
            ' ReDim Preserve keeps entries 0 to i - 1 with their data and discards any beyond.
            ReDim Preserve _peche.materiais(i - 1)
            _peche.num_materiais = i
            For n = 0 To i - 1
                ' Every layer without a name, old or new, is reset to defaults: thickness 10,
                ' conductivity 0.1 and empty resistivity, marked empty and modified. Alone, such a
                ' layer adds (10 / 100) / 0.1 = 1 to the sum in calcula_kc.
                If _peche.materiais(n).nome = "" Then
                    _peche.materiais(n).vacio = True
                    _peche.materiais(n).resistividade = ""
                    _peche.materiais(n).conductividade = 0.1
                    _peche.materiais(n).modificado = True
                    _peche.materiais(n).grosor = 10
                End If
            Next
            Me.pnl_Grafico_Dos_Peches.Temperatura_e_Presion = Me.Temperatura_e_Presion
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
            ' Editing controls become usable only now that layers exist.
            Dim control As Control = Me.gbx_Material
            Activar_Controls_Hijos(control, True)
            Me.gbx_Material = control

            control = Me.gbx_Posicion_del_Cerramiento
            Activar_Controls_Hijos(control, True)
            Me.gbx_Posicion_del_Cerramiento = control
            Me.PictureBox1.Visible = True
            Me.PictureBox2.Visible = True
            Me.PictureBox3.Visible = True

            Me.btn_gardar_peche.Enabled = True
            Me.calcula_kc()
            ' Selects layer 1, so the boxes show the first layer's values.
            Me.pnl_Grafico_Dos_Peches.activar_boton(1)
        End If

    End Sub

    ''' <summary>
    ''' iactual is 1-based. Writing the boxes fires their TextChanged handlers, and their equality
    ''' checks keep those writes from marking anything modified. The stored values are also copied
    ''' to the valor_anterior fields used for restoring after invalid input.
    ''' </summary>
    Private Sub valores(ByVal iactual As Integer)
        Me.txt_nom_mat.Text = _peche.materiais(iactual - 1).nome
        Me.gbx_Material.Text = Me.titulo_material & " " & CStr(iactual)
        Me.gbx_Material.Refresh()
        Me.txt_espesor.Text = _peche.materiais(iactual - 1).grosor
        Me.txt_conductividad_material.Text = _peche.materiais(iactual - 1).conductividade
        Me.txt_resistividad_material.Text = _peche.materiais(iactual - 1).resistividade
        Me.valor_anterior_espesor_material = _peche.materiais(iactual - 1).grosor
        Me.valor_anterior_conductividad_material = _peche.materiais(iactual - 1).conductividade
        Me.valor_anterior_resistividad_material = _peche.materiais(iactual - 1).resistividade

        ' Layers flagged en_norma get their name, conductivity and resistivity locked and shaded.
        ' Thickness is left editable.
        If _peche.materiais(iactual - 1).en_norma = True Then
            Me.txt_conductividad_material.ReadOnly = True
            Me.txt_resistividad_material.ReadOnly = True
            Me.txt_nom_mat.ReadOnly = True

            Me.txt_conductividad_material.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.txt_resistividad_material.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.txt_nom_mat.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Else
            Me.txt_conductividad_material.ReadOnly = False
            Me.txt_resistividad_material.ReadOnly = False
            Me.txt_nom_mat.ReadOnly = False

            Me.txt_conductividad_material.BackColor = Color.White
            Me.txt_resistividad_material.BackColor = Color.White
            Me.txt_nom_mat.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' The same 1-based index, early exit and change mark as the thickness handler apply here.
    ''' </summary>
    Private Sub txt_conductividad_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_conductividad_material.TextChanged
        ' Parsing works as in the thickness box, except that a negative value is also rejected
        ' with a message and the previous value is restored.
        Dim valor As String = Replace(Me.txt_conductividad_material.Text, ".", ",")
        If Me.Control_combo_flat1.Text <> "" Then
            If isDouble(valor) Then

                If Double.Parse(valor) >= 0 Then
                    Dim pos_material As Integer = _
                                            Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                    If Me._peche.materiais(pos_material - 1).conductividade = Double.Parse(valor) Then Exit Sub

                    Me._peche.materiais(pos_material - 1).conductividade = Double.Parse(valor)
                    Me._peche.materiais(pos_material - 1).modificado = True
                    Me.peche_modificado = True
                    Me._peche.materiais(pos_material - 1).vacio = False
                    Me.valor_anterior_conductividad_material = Double.Parse(valor)
                    ' Every other layer with the same non-empty name takes this conductivity, so equal
                    ' materials stay consistent. Those copies are marked as not modified.
                    actualizar_materiales(Me._peche.materiais, pos_material - 1)
                    ' Kc is recomputed after the copy to equally named layers, so every changed
                    ' layer is counted.
                    calcula_kc()
                    Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = Me._peche

                Else
                    Me.mostrar_mensaje(129, True, MsgBoxStyle.Exclamation, "")
                    txt_conductividad_material.Text = Me.valor_anterior_conductividad_material
                    repintar_o_panel()
                    txt_conductividad_material.Focus()
                    Exit Sub
                End If
            Else
                Me.mostrar_mensaje(129, True, MsgBoxStyle.Exclamation, "")
                txt_conductividad_material.Text = Me.valor_anterior_conductividad_material
                repintar_o_panel()
                txt_conductividad_material.Focus()
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resistivity is kept as text and is not read by calcula_kc, so it does not change Kc and no
    ''' recalculation follows.
    ''' </summary>
    Private Sub txt_resistividad_material_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_resistividad_material.TextChanged
        Dim valor As String = Replace(Me.txt_resistividad_material.Text, ".", ",")
        If Me.Control_combo_flat1.Text <> "" Then
            If isDouble(valor) Then
                If Double.Parse(valor) >= 0 Then
                    Dim pos_material As Integer = _
                                        Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                    ' The comparison is on text, so "0,5" and "0,50" count as different values and
                    ' mark a change.
                    If Me._peche.materiais(pos_material - 1).resistividade = valor Then Exit Sub
                    Me._peche.materiais(pos_material - 1).resistividade = valor
                    Me._peche.materiais(pos_material - 1).modificado = True
                    Me.peche_modificado = True
                    Me._peche.materiais(pos_material - 1).vacio = False
                    Me.valor_anterior_resistividad_material = valor

                Else
                    Me.mostrar_mensaje(130, True, MsgBoxStyle.Exclamation, "")
                    txt_resistividad_material.Text = Me.valor_anterior_resistividad_material
                    repintar_o_panel()
                    txt_resistividad_material.Focus()
                    Exit Sub
                End If
            ElseIf txt_resistividad_material.Text = "" Then
                Dim pos_material As Integer = _
                            Me.pnl_Grafico_Dos_Peches.materialSeleccionado
                If Me._peche.materiais(pos_material - 1).resistividade = "" Then Exit Sub

                Me._peche.materiais(pos_material - 1).resistividade = valor
                Me._peche.materiais(pos_material - 1).modificado = True
                Me.peche_modificado = True
                Me._peche.materiais(pos_material - 1).vacio = False
                Me.valor_anterior_resistividad_material = valor

            Else
                Me.mostrar_mensaje(130, True, MsgBoxStyle.Exclamation, "")
                txt_resistividad_material.Text = Me.valor_anterior_resistividad_material
                repintar_o_panel()
                txt_resistividad_material.Focus()
                Exit Sub
            End If

        End If
    End Sub


    ''' <summary>
    ''' The database is written only when there are unsaved changes. In both branches a valid
    ''' enclosure closes the dialog with OK, and an invalid one keeps it open.
    ''' </summary>
    Private Sub btn_gardar_peche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gardar_peche.Click
        If Me.peche_modificado = True Then
            Me._peche.modificado = Me.peche_modificado
            If Me.validar_cerramiento = True Then
                Me.guardar_cerramiento()
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

        Else
            If Me.validar_cerramiento = True Then

                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' The enclosure name must not be empty, and every layer needs a name. The first unnamed layer,
    ''' at 0-based index i, is selected as button i + 1 and named in the message. For example, the
    ''' third layer produces " 3".
    ''' </summary>
    Private Function validar_cerramiento() As Boolean
        If Me.lbl_nome_peche.Text = "" Then
            Me.mostrar_mensaje(147, True, MsgBoxStyle.Exclamation, "")
            repintar_o_panel()
            lbl_nome_peche.Focus()
            Return False
        Else
            Dim i As Integer
            For i = 0 To _peche.num_materiais - 1
                If _peche.materiais(i).nome = "" Then
                    Me.mostrar_mensaje(146, True, MsgBoxStyle.Exclamation, " " & CStr(i + 1))
                    Me.pnl_Grafico_Dos_Peches.activar_boton(i + 1)
                    txt_nom_mat.Focus()
                    Return False
                End If
            Next
            Return True
        End If
    End Function

    ''' <summary>
    ''' Any change to a position radio recomputes the surface values and Kc and marks the enclosure
    ''' modified.
    ''' </summary>
    Private Sub Control_radio_flat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat1.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        Me.peche_modificado = True
    End Sub

    Private Sub Control_radio_flat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat2.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        Me.peche_modificado = True
    End Sub

    Private Sub Control_radio_flat3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_radio_flat3.CheckedChanged
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        Me.peche_modificado = True
    End Sub

    Private Sub Control_radio_flat4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.calcula_coef_superficiales()
        Me.calcula_kc()
        Me.peche_modificado = True
    End Sub
    Private Sub WinRadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.calcula_coef_superficiales()

        Me.calcula_kc()
        Me.peche_modificado = True
    End Sub

    ''' <summary>
    ''' Hi and He hold the inner and outer surface resistances that calcula_kc adds to the layers.
    ''' The outer side gets 0.04, except for an interior partition, where both sides get the inner
    ''' value. If no radio is checked, Hi and He keep their previous values.
    ''' </summary>
    Private Sub calcula_coef_superficiales()
        If Me.peche_Rse_Rsi_definidas = False Then
            If Me.Control_radio_flat1.Checked = True Then
                'Rsi:0.13  Rse: 0.04
                Me._peche.Hi = 0.13
                If Me.peche_situacion_particion_interior = True Then
                    Me._peche.He = 0.13
                Else
                    Me._peche.He = 0.04
                End If
            End If
            If Me.Control_radio_flat2.Checked = True Then
                'Rsi:0.1  Rse: 0.04
                Me._peche.Hi = 0.1
                If Me.peche_situacion_particion_interior = True Then
                    Me._peche.He = 0.1
                Else
                    Me._peche.He = 0.04
                End If
            End If
            If Me.Control_radio_flat3.Checked = True Then
                'Rsi:0.17  Rse: 0.04
                Me._peche.Hi = 0.17
                If Me.peche_situacion_particion_interior = True Then
                    Me._peche.He = 0.17
                Else
                    Me._peche.He = 0.04
                End If
            End If
        Else
            ' Fixed values from the caller bypass the radios entirely.
            Me._peche.Hi = Me.hi_definido
            Me._peche.He = Me.he_definido
        End If
    End Sub

    ''' <summary>
    ''' calcula_coef_superficiales runs first so Hi and He match the radios. Each layer adds (grosor
    ''' / 100) / conductividade. Worked example: layers 10 at 0.1 and 5 at 0.5 give S = 1 + 0.1 =
    ''' 1.1. With Hi 0.13 and He 0.04, Kc = 1 / 1.27 ≈ 0.7874. With no layers nothing is computed.
    ''' </summary>
    Private Sub calcula_kc()
        Dim I As Integer
        Dim n As Integer = _peche.num_materiais
        calcula_coef_superficiales()
        If n > 0 Then
            Dim S As Double = 0
            For I = 0 To n - 1
                S = S + (_peche.materiais(I).grosor / 100) / _peche.materiais(I).conductividade
            Next
            ' A zero total would divide by zero, so Kc, _peche.Kc and the label keep their
            ' previous values.
            If _peche.Hi + S + _peche.He = 0 Then Exit Sub
            Me.Rt = S
            Me.Kc = 1 / (_peche.Hi + S + _peche.He)
            _peche.Kc = Me.Kc
            ' Writing this label fires WinLabel11_TextChanged, which shows the total resistance 1
            ' / Kc.
            Me.WinLabel11.Text = Format(Me.Kc, "##,##0.00###")
        End If


    End Sub

    ''' <summary>
    ''' Raised by the panel when a layer is selected. The details panel is hidden while the boxes
    ''' and colour swatch are reloaded for that layer, then shown again.
    ''' </summary>
    Private Sub pnl_Grafico_Dos_Peches_seleccionar_peche() Handles pnl_Grafico_Dos_Peches.seleccionar_peche

        Me.TPanel_Caracteristicas1.ocultar_des()
        Me.valores(Me.pnl_Grafico_Dos_Peches.materialSeleccionado)
        Me.pnl_color.BackColor = _
            _peche.materiais(Me.pnl_Grafico_Dos_Peches.materialSeleccionado - 1).boton.BackColor

        Me.TPanel_Caracteristicas1.mostrar_des()

    End Sub

    ''' <summary>
    ''' The stored inner value is matched exactly against 0.13, 0.1 and 0.17. Any other value checks
    ''' no radio, so the current one stays. Checking a radio runs its handler, which recomputes Kc
    ''' from _peche and marks the enclosure modified. With fixed values, it only marks a change when
    ''' the stored values differ from hi_definido or he_definido.
    ''' </summary>
    Private Sub cargar_he_y_hi(ByVal val_he As Double, ByVal val_hi As Double)
        If Me.peche_Rse_Rsi_definidas = False Then
            Select Case val_hi
                Case 0.13
                    Me.Control_radio_flat1.Checked = True
                Case 0.1
                    Me.Control_radio_flat2.Checked = True
                Case 0.17
                    Me.Control_radio_flat3.Checked = True
            End Select

        Else
            If Me.hi_definido <> val_hi Or Me.he_definido <> val_he Then
                Me.peche_modificado = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty name only repaints. Otherwise the enclosure is read, editing is enabled, and the
    ''' radio, name label and layer-count combo are set from it. The name label's TextChanged sets
    ''' peche_modificado, so callers clear the flag afterwards.
    ''' </summary>
    Public Sub cargar_cerr(ByVal nombre_cerr As String, ByVal conexion As OleDbConnection)
        If nombre_cerr <> "" Then
            Me._peche = cargar_cerramiento_CTE(nombre_cerr, conexion)

            Dim control As Control = Me.gbx_Material
            Activar_Controls_Hijos(control, True)
            Me.gbx_Material = control

            control = Me.gbx_Posicion_del_Cerramiento
            Activar_Controls_Hijos(control, True)
            Me.gbx_Posicion_del_Cerramiento = control

            Me.PictureBox1.Visible = True
            Me.PictureBox2.Visible = True
            Me.PictureBox3.Visible = True


            ' This must follow the replacement of _peche, since the radio handler recomputes Kc
            ' from it.
            Me.cargar_he_y_hi(_peche.He, _peche.Hi)

            Me.lbl_nome_peche.Text = Me._peche.nome
            Me.sNom_peche = Me.lbl_nome_peche.Text
            Me.Control_combo_flat1.Text = _peche.num_materiais
        End If
        Me.repintar_o_panel()
    End Sub

    Private Sub Form_Calculo_Termico_Dos_Peches_CTE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Me.pnl_Grafico_Dos_Peches.pintar_borde()
    End Sub

    ''' <summary>
    ''' The loop bound comes from _peche.num_materiais, not from the length of mat, so mat has to be
    ''' _peche's layer array or at least that long.
    ''' </summary>
    Private Sub actualizar_materiales(ByRef mat() As Estructuras.material, ByVal indice As Integer)
        Dim n As Integer
        For n = 0 To _peche.num_materiais - 1
            If (mat(indice).nome <> "" And mat(n).nome = mat(indice).nome And indice <> n) Then
                mat(n).conductividade = mat(indice).conductividade
                mat(n).modificado = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' The name is committed to the layer only when the box loses focus. The enclosure is marked
    ''' modified only when the name actually differs.
    ''' </summary>
    Private Sub txt_nom_mat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nom_mat.LostFocus
        If Me._peche.materiais(Me.pnl_Grafico_Dos_Peches.materialSeleccionado - 1).nome <> txt_nom_mat.Text Then Me.peche_modificado = True
        Me._peche.materiais(Me.pnl_Grafico_Dos_Peches.materialSeleccionado - 1).nome = txt_nom_mat.Text
        Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = Me._peche

    End Sub

    Private Sub lbl_nome_peche_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_nome_peche.TextChanged
        Me.peche_modificado = True
    End Sub

    ''' <summary>
    ''' Typing only flags the layer as modified; the name itself is stored in txt_nom_mat_LostFocus.
    ''' </summary>
    Private Sub txt_nom_mat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nom_mat.TextChanged
        If txt_nom_mat.Text <> Me._peche.materiais(pnl_Grafico_Dos_Peches.materialSeleccionado - 1).nome Then
            Me._peche.materiais(Me.pnl_Grafico_Dos_Peches.materialSeleccionado - 1).modificado = True
        End If
    End Sub
    ''' <summary>
    ''' pos is 0-based. Returns False when any other layer already has this name, and an empty name
    ''' matches other unnamed layers.
    ''' </summary>
    Private Function validar_nome_material(ByVal nom_material As String, ByVal pos As Integer) As Boolean
        Dim n As Integer
        For n = 0 To _peche.num_materiais - 1
            If (_peche.materiais(n).nome = nom_material And pos <> n) Then
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub repintar_o_panel()
        Me.pnl_Grafico_Dos_Peches.pintar_borde()
    End Sub

    ''' <summary>
    ''' Empties the peches\temp folder under the current directory. Each failed delete is caught on
    ''' its own, so one failure does not stop the remaining files.
    ''' </summary>
    Private Sub eliminar_arquivos_temporais()
        Dim Lista() As String
        Dim i As Integer
        Dim e As Exception
        If IO.Directory.Exists(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "peches" & IO.Path.DirectorySeparatorChar & "temp") Then
            Lista = IO.Directory.GetFiles(IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "peches" & IO.Path.DirectorySeparatorChar & "temp")
            If Not Lista Is Nothing Then
                For i = 0 To Lista.Length - 1
                    Try
                        IO.File.Delete(Lista(i))
                    Catch e
                    End Try
                Next
            End If
        End If
    End Sub

    Private Sub Form_Calculo_Termico_Dos_Peches_CTE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    ''' <summary>
    ''' Worked example: a label value of 0.7874 shows 1 / 0.7874 ≈ 1.27. A zero or negative value
    ''' shows "--".
    ''' </summary>
    Private Sub WinLabel11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinLabel11.TextChanged
        If obten_doble(sender.text) > 0 Then

            Me.Lb_resistencia_peche.Text = FormatNumber(1 / obten_doble(sender.text), , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            Me.Lb_resistencia_peche.Text = "--"
        End If
    End Sub

    ''' <summary>
    ''' Layer numbers start at 1, so moving back is allowed only from layer 2 onward.
    ''' </summary>
    Private Sub lb_material_anterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_material_anterior.Click
        Dim pos As Integer
        pos = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        If pos >= 2 Then
            Me.pnl_Grafico_Dos_Peches.ir_a_material(Me.pnl_Grafico_Dos_Peches.materialSeleccionado - 1)
        End If
    End Sub

    ''' <summary>
    ''' Moving forward is allowed only while the selected layer is below the last one.
    ''' </summary>
    Private Sub lb_material_siguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_material_siguiente.Click
        Dim pos As Integer
        pos = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        If pos <= Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar.num_materiais - 1 Then
            Me.pnl_Grafico_Dos_Peches.ir_a_material(Me.pnl_Grafico_Dos_Peches.materialSeleccionado + 1)
        End If
    End Sub

    ''' <summary>
    ''' The interior temperature is kept on the form so that recalcula_grafica and the condensation
    ''' dialog reuse it.
    ''' </summary>
    Public Sub Ponher_Temperaturas(ByVal T_ext As Double, ByVal T_int As Double, ByVal Hr_ext As Double)
        Me.Temp_interior = T_int
        Me.pnl_Grafico_Dos_Peches.Ponher_Temperaturas(T_ext, T_int, Hr_ext)

    End Sub

#Region "temperaturas"

    ''' <summary>
    ''' Starting climate: 5 degrees and 75 % humidity for both capital and locality, altitude 0,
    ''' class "3" and 20 degrees inside. The locality values are then derived and sent to the panel.
    ''' </summary>
    Private Sub inicializa_valores_temperaturas()

        Me._Temp_e_Pres_e_Altura.Altura_capital = 0
        Me._Temp_e_Pres_e_Altura.Altura_localidade = 0
        Me._Temp_e_Pres_e_Altura.Hr_capital = 75
        Me._Temp_e_Pres_e_Altura.Hr_localidad = 75
        Me._Temp_e_Pres_e_Altura.T_capital = 5
        Me._Temp_e_Pres_e_Altura.T_localidad = 5
        Me.Higrotermia = "3"
        Me.Temp_interior = 20

        calcula_temperatura_localidad(Me._Temp_e_Pres_e_Altura)
        calcula_humedad_relativa_localidad(Me._Temp_e_Pres_e_Altura)
        Me.Ponher_Temperaturas(Me._Temp_e_Pres_e_Altura.T_localidad, Me.Temp_interior, Me._Temp_e_Pres_e_Altura.Hr_localidad)
    End Sub

    ''' <summary>
    ''' Opens the condensation data dialog with the current climate, class, interior temperature and
    ''' graph mode. Only on OK are the edited values copied back, sent to the panel and redrawn.
    ''' </summary>
    Private Sub Boton_color1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Boton_color1.Click
        Dim f As New Form_datos_Condensaciones
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())

        f.Temperatura_e_Presion = Me.Temperatura_e_Presion
        f.pClase_higrometria = Me.Higrotermia
        f.pTemperatura_interior = Me.Temp_interior
        f.graficas_valores = Me.graficas_valores
        If System.Windows.Forms.DialogResult.OK = f.ShowDialog() Then
            Me.Temp_interior = f.pTemperatura_interior
            Me.Higrotermia = f.pClase_higrometria
            Me.Temperatura_e_Presion = f.Temperatura_e_Presion
            With Me.Temperatura_e_Presion
                Me.Ponher_Temperaturas(.T_localidad, Me.Temp_interior, .Hr_localidad)
                calcula_humedad_relativa_localidad(Me.Temperatura_e_Presion)
                Me.pnl_Grafico_Dos_Peches.pintar_borde()
            End With
        End If
        f.Dispose()
    End Sub


    ''' <summary>
    ''' Needs both study and project connections to read the first row of Datos_Proyecto for
    ''' province and municipality. It then looks up that municipality in the catalogue database and
    ''' derives the locality climate from it.
    ''' </summary>
    Private Sub cargar_datos_proxecto()
        Dim bd_pax As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim mens As String
        Dim consulta As String
        If Not Me.conexionG Is Nothing And Not Me.conexionP Is Nothing Then
            bd_pax.conexion = Me.conexionP
            consulta = "SELECT * FROM Datos_Proyecto"
            ds = bd_pax.ejecuta_consulta(consulta, mens)
            If mens = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    Me.provincia = FixNull(ds.Tables(0).Rows(0).Item("provincia"))
                    Me.municipio = FixNull(ds.Tables(0).Rows(0).Item("municipio"))
                End If
            End If

            ' The project connection is closed once province and municipality are read.
            bd_pax.cerrar_conexion()
        End If
        If Not Me.conexion_CAT Is Nothing Then
            bd_pax.conexion = Me.conexion_CAT

            consulta = "SELECT * "
            consulta = consulta & "FROM (DB_HE_Tabla_zona_climatica_localidad" & _
                    " LEFT JOIN Provincias ON DB_HE_Tabla_zona_climatica_localidad.id_Provincia = Provincias.CodigoProvincia) " & _
                    "INNER JOIN Municipios ON (Municipios.CodigoProvincia = DB_HE_Tabla_zona_climatica_localidad.id_Provincia) AND " & _
                    "(DB_HE_Tabla_zona_climatica_localidad.Nombre_capital = Municipios.Municipio) "

            ' Apostrophes in the municipality are doubled, so a name containing one still forms a
            ' valid SQL string literal.
            consulta = consulta & " WHERE Municipios.Municipio='" & Replace(Me.municipio, "'", "''") & "'"
            ds = bd_pax.ejecuta_consulta(consulta, mens)
            If mens = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ' Capital mean temperature, mean humidity and reference altitude come from the
                    ' first matching row.
                    Me._Temp_e_Pres_e_Altura.T_capital = ds.Tables(0).Rows(0).Item("Tmed")
                    Me._Temp_e_Pres_e_Altura.Hr_capital = ds.Tables(0).Rows(0).Item("HRmed")
                    Me._Temp_e_Pres_e_Altura.Altura_capital = ds.Tables(0).Rows(0).Item("Altura_referencia")
                    calcula_datos_capital(provincia, conexion_CAT, Me._Temp_e_Pres_e_Altura)
                    calcula_temperatura_localidad(Me._Temp_e_Pres_e_Altura)
                    calcula_humedad_relativa_localidad(Me._Temp_e_Pres_e_Altura)
                Else
                    ' With no matching row the capital values stay as they were, and the same
                    ' three derivation steps still run.
                    calcula_datos_capital(provincia, conexion_CAT, Me._Temp_e_Pres_e_Altura)
                    calcula_temperatura_localidad(Me._Temp_e_Pres_e_Altura)
                    calcula_humedad_relativa_localidad(Me._Temp_e_Pres_e_Altura)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The typed temperature is written to both locality and capital. inicializar_labels fires this
    ''' when it fills the box, so that also makes the capital value equal the locality's.
    ''' </summary>
    Private Sub tb_t_localidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_t_localidad.TextChanged
        Me._Temp_e_Pres_e_Altura.T_localidad = obten_doble(sender.text)
        Me._Temp_e_Pres_e_Altura.T_capital = obten_doble(sender.text)
        recalcula_grafica()
    End Sub

    Private Sub tb_hr_localidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_hr_localidad.TextChanged
        Me._Temp_e_Pres_e_Altura.Hr_localidad = obten_doble(sender.text)
        Me._Temp_e_Pres_e_Altura.Hr_capital = obten_doble(sender.text)
        recalcula_grafica()
    End Sub

    Private Sub tb_t_interior_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_t_interior.TextChanged
        Me.Temp_interior = (obten_doble(sender.text))
        recalcula_grafica()
    End Sub

    ''' <summary>
    ''' The combo text goes through a number and back, so "4" becomes 4 and then "4" again before it
    ''' reaches Higrotermia.
    ''' </summary>
    Private Sub ccf_higrotermia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_higrotermia.SelectedIndexChanged
        Me.Higrotermia = CStr(obten_doble(sender.text))
        recalcula_grafica()
    End Sub

    ''' <summary>
    ''' Each mode only hides controls and none is made visible again, so controls hidden under one
    ''' mode stay hidden after a later change.
    ''' </summary>
    Private Sub mostrar_datos_tipo_grafica()
        'se so se vai calcular rs:e 
        ' Nos datos a obter do usuario so se  te que meter a localidade (cidade e pais para poder obter
        'as temperaturas e higrotermia de referenca por delegacion.
        Select Case Me.graficas_valores
            Case Enumerados.Grafica_condensacion.Pior_CASO 'Rse
                Me.lb_clase_higrometria.Visible = False
                Me.lb_hr_localidad.Visible = False
                Me.lb_t_interior.Visible = False
                Me.lb_t_localidad.Visible = False

            Case Enumerados.Grafica_condensacion.solo_Rsi
                Me.tb_hr_localidad.Visible = False
                Me.tb_t_interior.Visible = False
                Me.tb_t_localidad.Visible = False

                Me.lb_clase_higrometria.Visible = False

            Case Enumerados.Grafica_condensacion.con_higrotermia
                Me.tb_hr_localidad.Visible = False
                Me.tb_t_interior.Visible = False
                Me.tb_t_localidad.Visible = False
                Me.ccf_higrotermia.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Labels get the current climate values first, and the matching edit boxes copy the label
    ''' texts. Each box write fires its handler, which redraws the graph.
    ''' </summary>
    Private Sub inicializar_labels()
        Me.lb_t_localidad.Text = Me.Temperatura_e_Presion.T_localidad.ToString
        Me.lb_t_interior.Text = CStr(Me.Temp_interior)
        Me.lb_hr_localidad.Text = Me.Temperatura_e_Presion.Hr_localidad.ToString
        Me.lb_clase_higrometria.Text = Me.Higrotermia
        Me.tb_t_localidad.Text = Me.lb_t_localidad.Text
        Me.tb_t_interior.Text = Me.lb_t_interior.Text
        Me.tb_hr_localidad.Text = Me.lb_hr_localidad.Text
        Me.ccf_higrotermia.Text = Me.lb_clase_higrometria.Text
    End Sub

#End Region


    ''' <summary>
    ''' The interior and locality values are sent to the panel, and the locality humidity is derived
    ''' again. The panel only takes the new climate data and redraws once a layer count exists.
    ''' </summary>
    Private Sub recalcula_grafica()
        Me.Ponher_Temperaturas(Me.Temperatura_e_Presion.T_localidad, Me.Temp_interior, Me.Temperatura_e_Presion.Hr_localidad)
        calcula_humedad_relativa_localidad(Me.Temperatura_e_Presion)
        If Me.Control_combo_flat1.Text <> "" Then
            Me.pnl_Grafico_Dos_Peches.Temperatura_e_Presion = Me.Temperatura_e_Presion
            Me.pnl_Grafico_Dos_Peches.pintar_borde()
        End If
    End Sub


    ''' <summary>
    ''' Shows the hygrometry information from an embedded RTF resource.
    ''' </summary>
    Private Sub lb_text_higrometria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_text_higrometria.Click
        mostrar_info_DB_HE("DB_HE_info_04_demanda_energetica_higrotermia.rtf", False, "")
    End Sub

    ''' <summary>
    ''' Reads the named embedded resource as a stream. With e_Imaxe it shows the resource as a
    ''' bitmap, otherwise as rich text in a dialog centred on screen.
    ''' </summary>
    Private Sub mostrar_info_DB_HE(ByVal sArquivo As String, Optional ByVal e_Imaxe As Boolean = False, _
            Optional ByVal sTexto_imaxe As String = "")
        If e_Imaxe = True Then
            Dim frm_imaxe As New controles.Form_mostrar_imaxe
            Dim oImaxe As New System.Drawing.Bitmap(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo))
            frm_imaxe.Imaxe = oImaxe
            frm_imaxe.TituloFormulario = ""
            frm_imaxe.TituloImaxe = sTexto_imaxe
            frm_imaxe.ShowDialog()
        Else
            Dim info As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

            info.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo), RichTextBoxStreamType.RichText)
            info.StartPosition = FormStartPosition.CenterScreen
            info.pe_de_paxina = ""
            info.Titulo = sTexto_imaxe
            info.titulo_formulario = ""
            info.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Loads an embedded RTF resource into an information control, with title, form title and
    ''' footer passed through.
    ''' </summary>
    Private Sub Por_informacions(ByVal control As controles.Control_informacion, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        Dim st As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(rtf)
        control.Cargar_RTF(st, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>
    ''' The resource name ends with the three-character language code, so each language needs its
    ''' own file.
    ''' </summary>
    Private Sub Control_informacion1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_informacion1.Load
        Por_informacions(Me.Control_informacion1, "Calculo_PechesCTE_Condensaciones_" & Me.Get_idioma_en_tres_caracteres & ".rtf", "Ensayo condensaciones", "", "")
    End Sub
    ''' <summary>
    ''' The database the enclosure lives in: the project's for Proyecto, the study's otherwise (as
    ''' on loading).
    ''' </summary>
    Private Function conexion_do_peche() As OleDbConnection
        If Me.tipo_conexion = Enumerados.tipo_conexion.Proyecto Then Return conexionP
        Return conexionG
    End Function

    ''' <summary>
    ''' Saves the enclosure under the name shown in Cerramiento_CTE, with its layers and their
    ''' materials.
    ''' </summary>
    Private Sub guardar_cerramiento()
        ' The name is taken from the label at save time, so a renamed enclosure is saved under its
        ' new name.
        _peche.nome = Me.lbl_nome_peche.Text
        Dim resultado As String = funciones.funciones.guardar_cerramiento(_peche, conexion_do_peche(), True, True)
        ' An empty result means the save worked. Any other text is the message shown to the user,
        ' and the enclosure stays marked modified.
        If resultado = "" Then
            Me.sNom_peche = _peche.nome
            peche_modificado = False
        Else
            mostrar_mensaje(resultado, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' The caller reads the enclosure and its U from the peche property.
    ''' </summary>
    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closes without saving, so unsaved edits are kept only in _peche.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Saves the material of the selected layer in the CTE materials table.
    ''' </summary>
    Private Sub btn_gardar_material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' materialSeleccionado is 1-based and 0 means no layer is selected. Unnamed layers are
        ' never saved.
        Dim i As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        If i > 0 AndAlso _peche.materiais(i - 1).nome <> "" Then
            funciones.funciones.guardar_material(_peche.materiais(i - 1), conexion_do_peche(), True)
        End If
    End Sub

    ''' <summary>
    ''' The selected layer takes a material from the table, keeping its thickness.
    ''' </summary>
    Private Sub btn_cargar_material_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer = Me.pnl_Grafico_Dos_Peches.materialSeleccionado
        If i < 1 Then Exit Sub
        ' The picker gets both connections and tipo_conexion, so it can list materials from either
        ' database.
        Dim f As New form_cargar_material(conexionG, conexionP, tipo_conexion)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = DialogResult.OK Then
            Dim m As Estructuras.material = f.getMaterialCargado()
            ' The loaded material keeps the layer's thickness and panel button, so the drawing
            ' keeps its control. valores then shows the new values before Kc is recomputed.
            m.grosor = _peche.materiais(i - 1).grosor
            m.boton = _peche.materiais(i - 1).boton
            m.vacio = False
            _peche.materiais(i - 1) = m
            peche_modificado = True
            valores(i)
            calcula_kc()
            Me.pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a saved enclosure in place of the one shown.
    ''' </summary>
    Private Sub btn_cargar_peche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New frm_cargarCerr(conexion_do_peche(), tipo_conexion, False)
        f.add_dir_idiomas(dir_idiomas)
        f.cargar_idioma(idioma())
        If f.ShowDialog(Me) = DialogResult.OK Then
            ' The enclosure is read again by its name from the same database. The flag is cleared
            ' afterwards because loading itself marks changes.
            cargar_cerr(f.peche.nome, conexion_do_peche())
            Me.btn_gardar_peche.Enabled = True
            peche_modificado = False
        End If
        f.Dispose()
    End Sub

End Class
