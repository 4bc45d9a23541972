' Shows the chosen closure (peche) from the database picked in New, lets the user set the exterior
' and interior temperatures and humidities, and has pnl_Grafico_Dos_Peches redraw its graph. On
' Load the combo is filled, the temperatures are read from the project database and the input
' groups are disabled. Selecting a closure loads it, pushes the checked radio buttons' values into
' the panel as Te, Ti and humidities, and draws through pintar_borde. Each radio button picks
' which textbox feeds Te or Ti, and focusing a textbox checks its radio. LostFocus validates the
' entry and keeps the last accepted value in the temp_ fields for restoring. For proxecto or
' Constructor_de_Opacos connections, accepting or switching closure saves a GIF of the screen and
' writes its path to the cerramiento table.
Imports OleDb
Imports System.Drawing.Imaging
Imports Tipos_de_datos.Enumerados
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos
Imports System.IO

Partial Public Class Form_Calculo_Condensacion_Dos_Peches

    Public Sub New(ByVal conexion_Cat As OleDbConnection, ByVal conexion_P As OleDbConnection, ByVal conexion_G As OleDbConnection, ByVal tipo_conexion As tipo_conexion, Optional ByVal nome_peche As String = "")
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        MyClass.conexion_Cat = conexion_Cat
        ' conexion_Cat is kept alongside the other two, but only conexion_P and conexion_G can
        ' become acceso_bd's connection below.
        MyClass.conexion_P = conexion_P
        MyClass.conexion_G = conexion_G
        MyClass.tipo_conexion = tipo_conexion
        MyClass.nome_peche = nome_peche

        ' For any other tipo_conexion, such as Constructor_de_Opacos, acceso_bd is not given a
        ' connection here.
        Select Case tipo_conexion
            Case Tipos_de_datos.Enumerados.tipo_conexion.globales : acceso_bd.conexion = MyClass.conexion_G
            Case Tipos_de_datos.Enumerados.tipo_conexion.proxecto : acceso_bd.conexion = MyClass.conexion_P
        End Select

        ' lb_imagen_info_Click has no Handles clause, so it is wired here, once for each form
        ' instance.
        AddHandler lb_imagen_info.Click, AddressOf lb_imagen_info_Click
    End Sub

#Region " codigo "
    Private desplazamiento1 As Double
    Private txterror As String
    Private tipo_error As Integer = -1

    Private conexion_Cat As OleDbConnection
    Private conexion_P As OleDbConnection
    Private conexion_G As OleDbConnection
    Private tipo_conexion As tipo_conexion

    Private nome_peche As String
    Private sCadena1 As String
    Private scadena2 As String
    Private scadena3 As String

    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private funciones As New funciones.funciones


    ''' <summary>
    ''' The four temp_ fields hold the last accepted value of each temperature box; a rejected entry
    ''' is put back from them, and they stay 0 until cargar_temperaturas_de_la_bd reads the
    ''' project's values.
    ''' </summary>
    Private temp_exterior_exterior As Double = 0
    Private temp_exterior_terreno As Double = 0
    Private temp_local_no_calefactado As Double = 0
    Private temp_interior_local_calefactado As Double = 0
    ''' <summary>
    ''' Public so the caller can read it after the dialog closes; only lb_imagen_info_Click sets it.
    ''' </summary>
    Public ver_temperaturas As Boolean = False
    ''' <summary>
    ''' Last closure read by cargar_cerr; its vacio flag decides whether the form enables its
    ''' inputs.
    ''' </summary>
    Private _peche As Tipos_de_datos.Estructuras.peche
    ''' <summary>
    ''' Folder below the project's ruta_proyecto where closure images go; the same relative path is
    ''' what gets stored in cerramiento.srutaimaxe.
    ''' </summary>
    Private const_directorio_imaxes_proxecto As String = funciones.ruta_dinamica_das_imaxes_do_proxecto
    ''' <summary>
    ''' Closure whose image is saved when another is selected; set only after a non-empty closure
    ''' has loaded.
    ''' </summary>
    Private nome_peche_anterior As String

    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Long, ByVal dwExtraInfo As Long)

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim grafico As System.Drawing.Graphics
        grafico = e.Graphics
        grafico = e.Graphics
        ' The panel border is redrawn only once a closure name is in the combo, so an empty form
        ' paints no graph.
        If cbx_Nome_Peche.Text <> "" Then
            pnl_Grafico_Dos_Peches.pintar_borde()
        End If
    End Sub

    Private Sub Form_Calculo_Dos_Peches_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inicializar_formularios_condensaciones()
    End Sub
    Private Sub rbtn_Exterior_Terreno_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Exterior_Terreno.CheckedChanged
        ' Each radio handler does nothing until a closure is chosen; it then unlocks only its own
        ' textbox within its group and makes the others read-only.
        If cbx_Nome_Peche.Text <> "" Then
            If rbtn_Exterior_Terreno.Checked = True Then
                txt_Valor_Exterior_Terreno.ReadOnly = False
                txt_Valor_Exterior_Exterior.ReadOnly = True
                txt_Exterior_Local_no_Calefactado.ReadOnly = True
                ' Decimals are kept, as the LostFocus handlers keep them. Text that is not a number throws here.
                pnl_Grafico_Dos_Peches.Te = Double.Parse(txt_Valor_Exterior_Terreno.Text)
                pintar_borde()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the unheated-local value as the exterior temperature Te.
    ''' </summary>
    Private Sub rbtn_Exterior_Local_no_Calefactado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Exterior_Local_no_Calefactado.CheckedChanged
        If cbx_Nome_Peche.Text <> "" Then
            If rbtn_Exterior_Local_no_Calefactado.Checked = True Then
                txt_Exterior_Local_no_Calefactado.ReadOnly = False
                txt_Valor_Exterior_Exterior.ReadOnly = True
                txt_Valor_Exterior_Terreno.ReadOnly = True
                pnl_Grafico_Dos_Peches.Te = Double.Parse(txt_Exterior_Local_no_Calefactado.Text)
                pintar_borde()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the outside minimum as Te.
    ''' </summary>
    Private Sub rbtn_Exterior_Exterior_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Exterior_Exterior.CheckedChanged
        If cbx_Nome_Peche.Text <> "" Then
            If rbtn_Exterior_Exterior.Checked = True Then
                txt_Valor_Exterior_Exterior.ReadOnly = False
                txt_Valor_Exterior_Terreno.ReadOnly = True
                txt_Exterior_Local_no_Calefactado.ReadOnly = True
                pnl_Grafico_Dos_Peches.Te = Double.Parse(txt_Valor_Exterior_Exterior.Text)
                pintar_borde()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Interior side: the unheated-local value becomes Ti, and only that interior box is editable.
    ''' </summary>
    Private Sub rbtn_Interior_Local_no_Calefactado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Interior_Local_no_Calefactado.CheckedChanged
        If cbx_Nome_Peche.Text <> "" Then
            If rbtn_Interior_Local_no_Calefactado.Checked = True Then
                txt_Interior_Local_no_Calefactado.ReadOnly = False
                txt_Interior_Local_Calefactado.ReadOnly = True
                pnl_Grafico_Dos_Peches.Ti = Double.Parse(txt_Interior_Local_no_Calefactado.Text)
                pintar_borde()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the heated interior value as Ti.
    ''' </summary>
    Private Sub rbtn_Interior_local_Calefactado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Interior_local_Calefactado.CheckedChanged
        If cbx_Nome_Peche.Text <> "" Then
            If rbtn_Interior_local_Calefactado.Checked = True Then
                txt_Interior_Local_Calefactado.ReadOnly = False
                txt_Interior_Local_no_Calefactado.ReadOnly = True
                pnl_Grafico_Dos_Peches.Ti = Double.Parse(txt_Interior_Local_Calefactado.Text)
                pintar_borde()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The image is saved before the connection is closed, because gardar_imaxen_do_peche still
    ''' queries and updates through acceso_bd.
    ''' </summary>
    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        '*** Gardar imaxen peche ***
        If tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.proxecto Or tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.Constructor_de_Opacos Then
            gardar_imaxen_do_peche(cbx_Nome_Peche.Text)
        End If

        acceso_bd.cerrar_conexion()
        ' Setting DialogResult on a modal form also closes it.
        DialogResult = DialogResult.OK
    End Sub
    ''' <summary>
    ''' Captures the graph now on screen as a GIF named after the closure and records its relative
    ''' path in cerramiento. When Datos_Projecto cannot be read or is empty, no file is written, but
    ''' the UPDATE below still runs.
    ''' </summary>
    Private Sub gardar_imaxen_do_peche(ByVal nome_peche As String)
        Dim valores As String
        Dim tablaValores As DataSet
        Dim resultado As String
        Dim ruta As String
        Dim contador As Integer
        Dim i As Integer = 1

        '*** primero obtemos la ruta de la carpeta del proyecto ******
        tablaValores = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", resultado)
        If resultado = "" Then
            ' Only the first row of Datos_Proyecto is used for the project folder.
            contador = tablaValores.Tables(0).Rows.Count
            If contador > 0 Then
                Dim datos As String
                datos = tablaValores.Tables(0).Rows(0).Item("ruta_proyecto")

                '**comprobamos si exista la ruta do proyecto / imaxes *****
                crea_ruta(datos & const_directorio_imaxes_proxecto)
                ' The file is ruta_proyecto, then the images folder, the separator and nome_peche
                ' with the extension ImageFormat.Gif.ToString gives, "Gif"; a closure Muro1
                ' becomes ...Muro1.Gif.
                valores = datos & const_directorio_imaxes_proxecto & System.IO.Path.DirectorySeparatorChar & nome_peche & "." & ImageFormat.Gif.ToString
                Try
                    ' Any earlier image of this closure is deleted first, so the capture replaces
                    ' it.
                    If File.Exists(valores) Then
                        System.IO.File.Delete(valores)
                    End If
                    ' The form is refreshed and the panel redrawn before capturing, so the screen
                    ' shows the current graph; the four numbers are passed to
                    ' garda_imaxen_da_pantalla as they stand.
                    Me.Refresh()
                    pnl_Grafico_Dos_Peches.pintar_borde()
                    garda_imaxen_da_pantalla(valores, 4, 40, 820, 384)
                Catch ex As Exception
                End Try
            End If
        End If
        ' ***** actualizamos en la bd la ruta de la imaxe
        resultado = acceso_bd.ejecuta_actualizacion("UPDATE cerramiento SET srutaimaxe = '" & Replace(const_directorio_imaxes_proxecto & System.IO.Path.DirectorySeparatorChar & nome_peche & "." & ImageFormat.Gif.ToString, "'", "''") & "' WHERE nombre = '" & Replace(nome_peche, "'", "''") & "'")
    End Sub
    Private Sub rbtn_Temperatura_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Temperatura.CheckedChanged
        ' The radio names are used as they stand: this one selects centigrados on the panel.
        If rbtn_Temperatura.Checked = True Then
            pnl_Grafico_Dos_Peches.UnidadeTermica = unidades_termicas.centigrados
            pnl_Grafico_Dos_Peches.pintar_borde()
        End If
    End Sub

    Private Sub rbtn_presion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_presion.CheckedChanged
        ' Selects Kelvin on the panel despite the control's name.
        If rbtn_presion.Checked = True Then
            pnl_Grafico_Dos_Peches.UnidadeTermica = unidades_termicas.Kelvin
            pnl_Grafico_Dos_Peches.pintar_borde()
        End If
    End Sub

    ''' <summary>
    ''' Fills the five temperature boxes from the first row of Datos_Localizacion and stores the
    ''' parsed values in the temp_ fields. Returns False when there is no project connection, the
    ''' query reports an error, there are no rows, or a field cannot be read or parsed; in that last
    ''' case, boxes filled before the failure keep their new text.
    ''' </summary>
    Private Function cargar_temperaturas_de_la_bd() As Boolean
        Dim valores As String
        Dim tablaValores As DataSet
        Dim resultado As String
        Dim ex As Exception

        If conexion_P Is Nothing = False Then
            valores = "SELECT * FROM Datos_Localizacion"
            ' The temperatures are the work's, whichever database the closures come from.
            Dim acceso_P As New Acceso_datos.Acceso_datos
            acceso_P.conexion = conexion_P
            tablaValores = acceso_P.ejecuta_consulta(valores, resultado)

            If resultado = "" Then
                If tablaValores.Tables(0).Rows.Count > 0 Then
                    Try
                        ' cargar datos
                        txt_Valor_Exterior_Terreno.Text = tablaValores.Tables(0).Rows(0).Item("temp_terreno")
                        txt_Valor_Exterior_Exterior.Text = tablaValores.Tables(0).Rows(0).Item("temp_minima")
                        txt_Interior_Local_Calefactado.Text = tablaValores.Tables(0).Rows(0).Item("temp_interior")
                        txt_Interior_Local_no_Calefactado.Text = tablaValores.Tables(0).Rows(0).Item("temp_local_no_calefactado")
                        ' Both unheated-local boxes show one value because they share
                        ' temp_local_no_calefactado, and their LostFocus handlers keep them equal.
                        txt_Exterior_Local_no_Calefactado.Text = txt_Interior_Local_no_Calefactado.Text
                        temp_exterior_terreno = Double.Parse(txt_Valor_Exterior_Terreno.Text)
                        temp_exterior_exterior = Double.Parse(txt_Valor_Exterior_Exterior.Text)
                        temp_interior_local_calefactado = Double.Parse(txt_Interior_Local_Calefactado.Text)
                        temp_local_no_calefactado = Double.Parse(txt_Interior_Local_no_Calefactado.Text)

                        Return True
                    Catch ex
                        Return False
                    End Try

                Else
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

    Private Sub rbtn_Interior_Humedo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Interior_Humedo.CheckedChanged
        If rbtn_Interior_Humedo.Checked = True Then
            ' The label shows the percentage and the panel takes the fraction; pintar_borde
            ' multiplies it back, 0.85 becoming Hr_int 85.
            lbl_Humedad_Interior.Text = "85"
            pnl_Grafico_Dos_Peches.dHumedad_int = 0.85
            pintar_borde()
        End If
    End Sub
    Private Sub rbtn_Interior_no_Humedo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn_Interior_no_Humedo.CheckedChanged
        If rbtn_Interior_no_Humedo.Checked = True Then
            ' Non-humid interior: label "75", panel 0.75, Hr_int 75 after pintar_borde.
            lbl_Humedad_Interior.Text = "75"
            pnl_Grafico_Dos_Peches.dHumedad_int = 0.75
            pintar_borde()
        End If
    End Sub
    ''' <summary>
    ''' Loads a newly selected closure and redraws the graph for it. Choosing the name already shown
    ''' does nothing, because nome_peche matches it.
    ''' </summary>
    Private Sub cbx_Nome_Peche_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx_Nome_Peche.SelectedIndexChanged
        If cbx_Nome_Peche.Text <> "" Then                               ' si o texto d control de peche e diferente de baleiro
            If Not nome_peche = cbx_Nome_Peche.Text Then      ' si non e o mesmo permitimos cargar novos datos no panel grafico
                ' gardamos imaxen peche actual
                If nome_peche_anterior <> "" Then
                    If tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.proxecto Or tipo_conexion = Tipos_de_datos.Enumerados.tipo_conexion.Constructor_de_Opacos Then
                        gardar_imaxen_do_peche(nome_peche_anterior)
                    End If
                End If
                ' When the read fails, nome_peche is left unchanged, so choosing the same name
                ' again retries the load.
                If cargar_cerr(cbx_Nome_Peche.Text) Then

                    ' nome_peche is updated even when the closure turns out empty, but the inputs
                    ' stay disabled and nome_peche_anterior keeps the last non-empty closure.
                    nome_peche = cbx_Nome_Peche.Text

                    If Not _peche.vacio Then

                        nome_peche_anterior = nome_peche

                        estado_group_box(True)              ' activamos group box de medidas e mostramos leyenda
                        pnl_leyenda.Visible = True
                        WinLabel6.Visible = True
                        WinLabel7.Visible = True

                        ' The panel is given the values of the radio buttons already checked, so a
                        ' new closure is drawn with the conditions the user chose for the previous
                        ' one.
                        If rbtn_Interior_Humedo.Checked Then
                            pnl_Grafico_Dos_Peches.dHumedad_int = 0.85
                        ElseIf rbtn_Interior_no_Humedo.Checked Then
                            pnl_Grafico_Dos_Peches.dHumedad_int = 0.75
                        End If

                        ' exterior
                        If rbtn_Exterior_Exterior.Checked Then
                            pnl_Grafico_Dos_Peches.Te = Double.Parse(txt_Valor_Exterior_Exterior.Text)
                        ElseIf rbtn_Exterior_Local_no_Calefactado.Checked Then
                            pnl_Grafico_Dos_Peches.Te = Double.Parse(txt_Exterior_Local_no_Calefactado.Text)
                        ElseIf rbtn_Exterior_Terreno.Checked Then
                            pnl_Grafico_Dos_Peches.Te = Double.Parse(txt_Valor_Exterior_Terreno.Text)
                        End If
                        ' interior
                        If rbtn_Interior_local_Calefactado.Checked Then
                            pnl_Grafico_Dos_Peches.Ti = Double.Parse(txt_Interior_Local_Calefactado.Text)
                        ElseIf rbtn_Interior_Local_no_Calefactado.Checked Then
                            pnl_Grafico_Dos_Peches.Ti = Double.Parse(txt_Interior_Local_no_Calefactado.Text)
                        End If
                        ' The exterior humidity is fixed here; pintar_borde turns 0.95 into
                        ' Hr_localidad 95.
                        pnl_Grafico_Dos_Peches.dHumedad_ext = 0.95

                        ' pintar_mat draws the closure's materials before pintar_borde sets the
                        ' temperatures and draws the border.
                        pnl_Grafico_Dos_Peches.pintar_mat()               ' pintamos material  y borde

                        pintar_borde()

                        ' All five boxes start read-only after a load; a box becomes editable
                        ' through its radio's CheckedChanged handler.
                        txt_Exterior_Local_no_Calefactado.ReadOnly = True
                        txt_Valor_Exterior_Exterior.ReadOnly = True
                        txt_Valor_Exterior_Terreno.ReadOnly = True
                        txt_Interior_Local_Calefactado.ReadOnly = True
                        txt_Interior_Local_no_Calefactado.ReadOnly = True

                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The exterior and interior unheated-local boxes edit one shared value: an accepted entry
    ''' updates both boxes and Te. It also becomes Ti when the interior side is set to the unheated
    ''' local, so typing 12 there gives Te 12 and Ti 12.
    ''' </summary>
    Private Sub txt_Exterior_Local_no_Calefactado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Exterior_Local_no_Calefactado.LostFocus
        If funciones.validar_temperatura(txt_Exterior_Local_no_Calefactado.Text) Then
            temp_local_no_calefactado = Double.Parse(txt_Exterior_Local_no_Calefactado.Text)
            txt_Interior_Local_no_Calefactado.Text = temp_local_no_calefactado
            pnl_Grafico_Dos_Peches.Te = temp_local_no_calefactado

            If rbtn_Interior_Local_no_Calefactado.Checked Then
                pnl_Grafico_Dos_Peches.Ti = temp_local_no_calefactado
            End If
            pintar_borde()
        Else
            ' A rejected entry puts back the last accepted value, at first the work's own.
            txt_Exterior_Local_no_Calefactado.Text = temp_local_no_calefactado
            txt_Interior_Local_no_Calefactado.Text = temp_local_no_calefactado
        End If
    End Sub
    ''' <summary>
    ''' An accepted value becomes Ti, since focusing this box has already checked its radio.
    ''' </summary>
    Private Sub txt_Interior_Local_Calefactado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Interior_Local_Calefactado.LostFocus
        If funciones.validar_temperatura(txt_Interior_Local_Calefactado.Text) Then
            temp_interior_local_calefactado = Double.Parse(txt_Interior_Local_Calefactado.Text)
            pnl_Grafico_Dos_Peches.Ti = temp_interior_local_calefactado

            pintar_borde()
        Else
            txt_Interior_Local_Calefactado.Text = temp_interior_local_calefactado
        End If
    End Sub

    ''' <summary>
    ''' An accepted value becomes Te and is kept for restoring a later rejected entry.
    ''' </summary>
    Private Sub txt_Valor_Exterior_Exterior_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Valor_Exterior_Exterior.LostFocus
        If funciones.validar_temperatura(txt_Valor_Exterior_Exterior.Text) Then
            temp_exterior_exterior = Double.Parse(txt_Valor_Exterior_Exterior.Text)
            pnl_Grafico_Dos_Peches.Te = temp_exterior_exterior

            pintar_borde()
        Else
            txt_Valor_Exterior_Exterior.Text = temp_exterior_exterior
        End If
    End Sub

    ''' <summary>
    ''' Ground temperature: accepted input becomes Te, rejected input is replaced by
    ''' temp_exterior_terreno.
    ''' </summary>
    Private Sub txt_Valor_Exterior_Terreno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Valor_Exterior_Terreno.LostFocus
        If funciones.validar_temperatura(txt_Valor_Exterior_Terreno.Text) Then
            temp_exterior_terreno = Double.Parse(txt_Valor_Exterior_Terreno.Text)
            pnl_Grafico_Dos_Peches.Te = temp_exterior_terreno

            pintar_borde()
        Else
            txt_Valor_Exterior_Terreno.Text = temp_exterior_terreno
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the exterior unheated-local handler: the value always goes to Ti, and to Te only
    ''' when the exterior side is set to the unheated local.
    ''' </summary>
    Private Sub txt_Interior_Local_no_Calefactado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Interior_Local_no_Calefactado.LostFocus
        If funciones.validar_temperatura(txt_Interior_Local_no_Calefactado.Text) Then
            temp_local_no_calefactado = Double.Parse(txt_Interior_Local_no_Calefactado.Text)
            txt_Exterior_Local_no_Calefactado.Text = temp_local_no_calefactado
            pnl_Grafico_Dos_Peches.Ti = temp_local_no_calefactado
            If rbtn_Exterior_Local_no_Calefactado.Checked Then
                pnl_Grafico_Dos_Peches.Te = temp_local_no_calefactado
            End If

            pintar_borde()
        Else
            txt_Exterior_Local_no_Calefactado.Text = temp_local_no_calefactado
            txt_Interior_Local_no_Calefactado.Text = temp_local_no_calefactado
        End If
    End Sub

    Private Sub txt_Exterior_Local_no_Calefactado_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Exterior_Local_no_Calefactado.GotFocus
        ' Focusing a box checks its radio, and when that changes the check, the radio's
        ' CheckedChanged handler unlocks the box and pushes its value to the panel.
        rbtn_Exterior_Local_no_Calefactado.Checked = True
    End Sub

    Private Sub txt_Interior_Local_Calefactado_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Interior_Local_Calefactado.GotFocus
        rbtn_Interior_local_Calefactado.Checked = True
    End Sub

    Private Sub txt_Interior_Local_no_Calefactado_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Interior_Local_no_Calefactado.GotFocus
        rbtn_Interior_Local_no_Calefactado.Checked = True
    End Sub

    Private Sub txt_Valor_Exterior_Exterior_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Valor_Exterior_Exterior.GotFocus
        rbtn_Exterior_Exterior.Checked = True
    End Sub

    Private Sub txt_Valor_Exterior_Terreno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Valor_Exterior_Terreno.GotFocus
        rbtn_Exterior_Terreno.Checked = True
    End Sub
    ''' <summary>
    ''' Enables or disables the child controls of the six input groups together; called with False
    ''' on load and with True once a non-empty closure is shown.
    ''' </summary>
    Private Sub estado_group_box(ByVal estado As Boolean)
        '******** desactivar group box ********
        funciones.Activar_Controls_Hijos(gbx_Exterior, estado)
        funciones.Activar_Controls_Hijos(gbx_Humedad, estado)
        funciones.Activar_Controls_Hijos(gbx_Humedad_Exterior, estado)
        funciones.Activar_Controls_Hijos(gbx_Humedad_Interior, estado)
        funciones.Activar_Controls_Hijos(gbx_Interior, estado)
        funciones.Activar_Controls_Hijos(gbx_Medidas, estado)
    End Sub
#End Region

    ''' <summary>
    ''' Lists the closures of the connection chosen in New, loads the project's temperatures and
    ''' opens the closure named in New, if any.
    ''' </summary>
    Private Sub inicializar_formularios_condensaciones()
        ' The closures are listed from acceso_bd's connection, so globales or proxecto decides
        ' which list the combo shows; the combo stays empty when Nothing comes back.
        Dim peches() As Tipos_de_datos.Estructuras.peche = cargar_cerramientos(acceso_bd.conexion)
        cbx_Nome_Peche.Items.Clear()
        If Not peches Is Nothing Then
            For Each p As Tipos_de_datos.Estructuras.peche In peches
                cbx_Nome_Peche.Items.Add(p.nome)
            Next
        End If
        ' Temperatures are loaded after the list and before any closure is selected, so the first
        ' draw parses filled boxes.
        cargar_temperaturas_de_la_bd()
        estado_group_box(False)
        ' nome_peche is cleared so that selecting the closure loads it.
        If nome_peche <> "" Then
            Dim nome As String = nome_peche
            nome_peche = ""
            ' Setting SelectedItem raises SelectedIndexChanged and loads the closure only when the
            ' name is in the list.
            cbx_Nome_Peche.SelectedItem = nome
        End If
    End Sub

    ''' <summary>
    ''' Reads the closure and hands it to the graph. False only when it could not be read.
    ''' </summary>
    Private Function cargar_cerr(ByVal nome As String) As Boolean
        Try
            ' _peche is assigned only when cargar_cerramiento returns, so after an exception the
            ' previous closure stays in _peche and on the panel.
            _peche = cargar_cerramiento(nome, acceso_bd.conexion)
            pnl_Grafico_Dos_Peches.peche_a_dibuxar = _peche
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Draws the graph with the temperatures and humidities chosen here: the panel computes from its
    ''' locality data and its inside temperature and humidity (Ponher_Temperaturas, Hr_int), and sets
    ''' Te and Ti from them.
    ''' </summary>
    Private Sub pintar_borde()
        ' The locality data is read from the panel, edited and assigned back at the next steps,
        ' before Ponher_Temperaturas runs, so the panel computes with it.
        Dim localidade As Tipos_de_datos.Estructuras.temperatura_presion_localidad = pnl_Grafico_Dos_Peches.Temperatura_e_Presion
        localidade.T_localidad = pnl_Grafico_Dos_Peches.Te
        localidade.Hr_localidad = pnl_Grafico_Dos_Peches.dHumedad_ext * 100
        ' Saturation pressure is recomputed from Te. With Te 5 and dHumedad_ext 0.95, T_localidad
        ' is 5, Hr_localidad 95 and P_Sat_localidad is pasar_Temp_a_presionSat(5).
        localidade.P_Sat_localidad = pasar_Temp_a_presionSat(localidade.T_localidad)
        pnl_Grafico_Dos_Peches.Temperatura_e_Presion = localidade
        pnl_Grafico_Dos_Peches.Ponher_Temperaturas(pnl_Grafico_Dos_Peches.Te, pnl_Grafico_Dos_Peches.Ti, localidade.Hr_localidad)
        ' Hr_int is set after Ponher_Temperaturas and before the panel draws, so the drawing uses
        ' the humidity chosen by the radio buttons.
        pnl_Grafico_Dos_Peches.Hr_int = pnl_Grafico_Dos_Peches.dHumedad_int * 100
        pnl_Grafico_Dos_Peches.pintar_borde()
    End Sub

    ''' <summary>
    ''' The temperatures belong to the heating installation: the dialog closes and ver_temperaturas
    ''' tells the caller to open it.
    ''' </summary>
    Private Sub lb_imagen_info_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ver_temperaturas = True
        ' The dialog is closed with Cancel and without saving the closure image, unlike
        ' btn_Aceptar_Click.
        acceso_bd.cerrar_conexion()
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
