' Collects the data of an opening made of a semitransparent part and a frame, and works out its
' combined thermal transmittance U and its modified solar factor F. Every edit to an input box
' recomputes U, F or both from the current box texts and copies the typed value into _peche_oco.
' The two parts are stored in _peche_oco.peches, glazing at index 0 and frame at index 1, and each
' is built or edited through form_tipo_cerr.abrir_calculo_peche. Callers set Datos_peche and then
' call cargar_peche, or call inicializa_peches, before showing the form. Accept returns
' DialogResult.OK only when a name has been typed.
Imports OleDb
Imports System.IO
Imports Tipos_de_datos
Imports Idiomas
Public Class form_tipo_cerr_huecos
    Inherits formulario_resx.form_resx

    Private _nombre As String
    Private _K As String
    Dim funciones As New funciones.funciones

    ''' <summary>
    ''' _peche receives the opening's name and, through calcula_U, its U as Kc; _peche_oco holds the
    ''' inputs and the two part entries.
    ''' </summary>
    Private _resistencia As Double
    Private conexionG As OleDbConnection
    Private conexionP As OleDbConnection
    Private conexionCat As OleDbConnection
    Private error_txt As String = ""
    Private tipo_conexion As Tipos_de_datos.Enumerados.tipo_conexion
    Private forma_acceso As Tipos_de_datos.Enumerados.tipo_acceso
    Private _peche_semitransparente As New Tipos_de_datos.Estructuras.peche
    Private _peche_marco As New Tipos_de_datos.Estructuras.peche
    ''' <summary>
    ''' _U and _F are rewritten on every recalculation, so values set through U_peche or F_peche
    ''' last only until the next input edit.
    ''' </summary>
    Private _U As Double
    Private _F As Double

    Private acceso_bd As New Acceso_datos.Acceso_datos

    Public Sub New(ByVal conexionCat As OleDb.OleDbConnection, ByVal conexionG As OleDb.OleDbConnection, ByVal conexionP As OleDb.OleDbConnection, ByVal tipo_conexion As Enumerados.tipo_conexion, ByVal forma_acceso As Enumerados.tipo_acceso, _
                   Optional ByVal tipo_orientacion As Tipos_de_datos.Enumerados.Orientacion = Tipos_de_datos.Enumerados.Orientacion.Orientacion_Non_Establecida)
        Me.conexionG = conexionG
        Me.conexionP = conexionP
        Me.conexionCat = conexionCat
        Me.tipo_conexion = tipo_conexion
        Me.forma_acceso = forma_acceso


        ' _tipo_orientacion is read only in the Load handler, so it must be set here, before the
        ' form is shown.
        _tipo_orientacion = tipo_orientacion
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Private _peche As New Tipos_de_datos.Estructuras.peche
    Private _peche_oco As Tipos_de_datos.Estructuras.peches_ocos
    Dim _tipo_orientacion As Tipos_de_datos.Enumerados.Orientacion

    Public Property oPeche_semitransparente() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche_semitransparente
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
            _peche_semitransparente = Value

        End Set



    End Property


    Public Property oPeche_marco() As Tipos_de_datos.Estructuras.peche

        Get
            Return _peche_marco
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
            _peche_marco = Value
        End Set
    End Property

    Public Property U_peche() As Double
        Get
            Return _U
        End Get
        Set(ByVal Value As Double)
            _U = Value

        End Set
    End Property

    Public Property F_peche() As Double
        Get
            Return _F
        End Get
        Set(ByVal Value As Double)
            _F = Value

        End Set
    End Property

    Public Property Nombre() As String
        Get
            Nombre = _nombre
        End Get
        Set(ByVal Value As String)
            ' The name is copied into _peche but not into Tb_nome_peche; the box is filled only by
            ' cargar_peche.
            _nombre = Value
            _peche.nome = Value

        End Set
    End Property

    Public Property oPeche() As Tipos_de_datos.Estructuras.peche
        Get
            Return _peche
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche)
            _peche = Value
        End Set
    End Property

    Public Property Datos_peche() As Tipos_de_datos.Estructuras.peches_ocos
        Get
            Return _peche_oco
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peches_ocos)
            _peche_oco = Value
        End Set
    End Property

    Public Property peches_ocos() As Tipos_de_datos.Estructuras.peche()
        Get
            ' These read and write the array inside _peche_oco, so the same two part entries are
            ' seen through Datos_peche.
            peches_ocos = _peche_oco.peches
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.peche())
            _peche_oco.peches = Value
        End Set
    End Property

    ''' <summary>
    ''' Gives an area-weighted U, with the frame fraction typed as a percentage. Example: fraction
    ''' 20, glazing U 3.0 and frame U 5.0 give 0.8*3.0 + 0.2*5.0 = 3.4. The result is shown in its
    ''' box and also stored as _peche.Kc.
    ''' </summary>
    Private Sub calcula_U()
        Dim fm, Up, Usm As Double
        fm = funciones.obten_doble(tb_Fraccion_Marco.Text) / 100
        Usm = funciones.obten_doble(tb_U_semitransparente.Text)
        Up = funciones.obten_doble(tb_U_marco.Text)
        Me._U = (1 - fm) * Usm + Up * fm
        tb_transmitancia_huecos.Text = CStr(Me._U)
        _peche.Kc = Me._U
    End Sub

    ''' <summary>
    ''' Reads all five inputs from their boxes, so it can be called from any handler. Example: M 1,
    ''' fraction 20, g 0.75, frame U 5, alfa 0.6 give 0.8*0.75 + 5*0.2*0.04*0.6 = 0.624, shown as
    ''' 0.6240.
    ''' </summary>
    Private Sub calcula_F()
        Dim fm, Up, gp, M, F As Double
        fm = funciones.obten_doble(Me.tb_Fraccion_Marco.Text) / 100
        M = funciones.obten_doble(Me.tb_factor_sombra.Text)
        Up = funciones.obten_doble(Me.tb_U_marco.Text)
        gp = funciones.obten_doble(tb_factor_solar.Text)
        Dim alfa As Double = funciones.obten_doble(Me.tb_alfa.Text)
        F = M * ((1 - fm) * gp + Up * fm * 0.04 * alfa)
        Me._F = F
        Me.tb_solar_modificado.Text = FormatNumber(F, 4)
    End Sub

    Private Sub tb_U_semitransparente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_U_semitransparente.TextChanged

        ' Emptied boxes are skipped, so clearing a box keeps the previous result. The glazing U is
        ' not part of F, so only U is recalculated here.
        If sender.text <> "" Then
            calcula_U()
        End If

    End Sub

    Private Sub tb_Fraccion_Marco_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_Fraccion_Marco.TextChanged
        If sender.text <> "" Then
            calcula_U()
            calcula_F()
            ' The fraction value is stored as typed, in percent, not divided by 100.
            _peche_oco.FM = funciones.obten_doble(sender.text)


        End If
    End Sub

    Private Sub tb_U_marco_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_U_marco.TextChanged
        ' The frame U appears in both formulas, so both are refreshed.
        If sender.text <> "" Then
            calcula_U()
            calcula_F()
        End If
    End Sub

    Private Sub tb_factor_sombra_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_factor_sombra.TextChanged
        If sender.text <> "" Then
            calcula_F()
            _peche_oco.Factor_sombra = funciones.obten_doble(sender.text)
        End If
    End Sub

    Private Sub tb_factor_solar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_factor_solar.TextChanged
        If sender.text <> "" Then
            calcula_F()
            _peche_oco.g = funciones.obten_doble(sender.text)
        End If
    End Sub

    Private Sub tb_alfa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_alfa.TextChanged
        If sender.text <> "" Then
            calcula_F()
            _peche_oco.Absortividad = funciones.obten_doble(sender.text)
        End If
    End Sub


    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        ' With no name the dialog stays open and focus returns to the name box so the user can
        ' enter one.
        If Tb_nome_peche.Text = "" Then
            mostrar_mensaje(147, True, MsgBoxStyle.Information)
            Tb_nome_peche.Focus()
        Else
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub


    Private Sub link_peche_semitransparente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_peche_semitransparente.LinkClicked
        crear_peches(0)
    End Sub

    Private Sub link_peche_marco_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_peche_marco.LinkClicked
        crear_peches(1)


    End Sub
    Private Sub Tb_nome_peche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb_nome_peche.TextChanged
        ' Unlike the other handlers this runs on empty text too, so clearing the box also clears
        ' both stored names.
        _peche_oco.nome = sender.text
        _peche.nome = sender.text

    End Sub


    Public Sub cargar_peche()



        ' With no part array, a two-slot array (indexes 0 and 1) is made and the boxes are left
        ' untouched.
        If Datos_peche.peches Is Nothing Then
            ReDim _peche_oco.peches(1)
        Else


            ' A part with an empty name is taken as not yet defined; its box stays as it is and
            ' its edit link stays hidden.
            If Datos_peche.peches(0).nome <> "" Then
                Dim u As Double = Datos_peche.peches(0).Kc
                tb_U_semitransparente.Text = Format(u, "0.00##")
                link_editar_peche_semitransparente.Visible = True

            End If
            If Datos_peche.peches(1).nome <> "" Then
                Dim u As Double = Datos_peche.peches(1).Kc
                tb_U_marco.Text = Format(u, "0.00##")
                link_editar_peche_marco.Visible = True

            End If

            ' Each assignment raises that box's TextChanged handler, which recalculates and stores
            ' the value again. Because the calculations read every box, U and F are correct once
            ' the last box is filled. A non-empty array is expected to hold both index 0 and index
            ' 1.
            tb_Fraccion_Marco.Text = CStr(Datos_peche.FM)
            tb_factor_sombra.Text = CStr(Datos_peche.Factor_sombra)
            tb_factor_solar.Text = CStr(Datos_peche.g)
            tb_alfa.Text = CStr(Datos_peche.Absortividad)
            Tb_nome_peche.Text = Datos_peche.nome

        End If


    End Sub

    Public Sub inicializa_peches()
        ' Any existing part entries are discarded and replaced by two empty slots.
        ReDim _peche_oco.peches(1)

    End Sub

    ''' <summary>
    ''' Loads the named embedded resource and shows it in a modal dialog, as a bitmap when e_Imaxe
    ''' is set and as rich text otherwise.
    ''' </summary>
    Private Sub mostrar_info_DB_HE(ByVal sArquivo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        Dim rtf As Stream

        If e_Imaxe Then
            Dim form_Informacion As New controles.Form_mostrar_imaxe
            Dim imaxe As New Bitmap(IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo))

            form_Informacion.Imaxe = imaxe
            form_Informacion.TituloFormulario = ""
            form_Informacion.TituloImaxe = sTexto_imaxe
            form_Informacion.ShowDialog()

        Else
            Dim form_Informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            rtf = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo)
            form_Informacion.Cargar_rtf(rtf, RichTextBoxStreamType.RichText)
            form_Informacion.StartPosition = FormStartPosition.CenterScreen
            form_Informacion.pe_de_paxina = ""
            form_Informacion.Titulo = sTexto_imaxe
            form_Informacion.titulo_formulario = ""
            form_Informacion.ShowDialog()
        End If

    End Sub

  

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim form_tabString As New Form_Tabla_E11_E15


        ' The value is taken only on OK; writing it to the box triggers the F recalculation and
        ' stores the shade factor.
        If form_tabString.ShowDialog() = DialogResult.OK Then
            tb_factor_sombra.Text = CStr(form_tabString.valor)
        End If
        ' ShowDialog does not dispose the form, so it is disposed here.
        form_tabString.Dispose()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim form_tabString As New Form_Tabla_E10
        If form_tabString.ShowDialog() = DialogResult.OK Then
            ' As with the shade factor, this write recalculates F and stores the value in
            ' _peche_oco.
            tb_alfa.Text = CStr(form_tabString.valor)
        End If
        form_tabString.Dispose()
    End Sub
    Private Sub link_editar_peche_semitransparente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_editar_peche_semitransparente.LinkClicked
        ' The part is replaced only when the calculator returns a named, non-empty result;
        ' rewriting the glazing U box then recalculates U.
        If Datos_peche.peches(0).nome <> "" Then
            Dim p As Tipos_de_datos.Estructuras.peche
            p = editar_cerramiento_contacto_aire_exterior(Datos_peche.peches(0).nome)
            If p.nome <> "" Then
                If Not p.vacio Then
                    Datos_peche.peches(0) = p
                    tb_U_semitransparente.Text = Format(Datos_peche.peches(0).Kc, "0.00##")

                End If
            End If
        End If


    End Sub

    Private Sub link_editar_peche_marco_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_editar_peche_marco.LinkClicked

        ' Same flow as the glazing edit, for the frame at index 1; the frame U box change
        ' recalculates both U and F.
        If Datos_peche.peches(1).nome <> "" Then
            Dim p As Tipos_de_datos.Estructuras.peche
            p = editar_cerramiento_contacto_aire_exterior(Datos_peche.peches(1).nome)
            If p.nome <> "" Then
                If Not p.vacio Then
                    Datos_peche.peches(1) = p
                    tb_U_marco.Text = Format(Datos_peche.peches(1).Kc, "0.00##")
                End If
            End If
        End If


    End Sub
    Private Sub Por_informacions(ByVal control As controles.Control_informacion, ByVal rtf As String, Optional ByVal titulo As String = "", Optional ByVal titulo_form As String = "", Optional ByVal pe_de_paxina As String = "")
        ' The RTF is read from embedded resources by file name and shown in the given info control
        ' until that window is closed.
        Dim rtfs As Stream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(rtf)
        control.Cargar_RTF(rtfs, RichTextBoxStreamType.RichText, titulo, pe_de_paxina, titulo_form, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


    End Sub

    Private Sub form_tipo_cerr_huecos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A non-oriented opening hides TransPanel1, and both the lower panel and the form height
        ' shrink by 176 pixels (468 to 292 and 540 to 364).
        If _tipo_orientacion = Enumerados.Orientacion.Non_Orientado Then
            TransPanel1.Visible = False
            WinRoundPanel1.Top = 292
            Me.Height = 364

        Else

            TransPanel1.Visible = True
            WinRoundPanel1.Top = 468
            Me.Height = 540
        End If

        ' The help panel is loaded on every open, whatever the orientation.
        Por_informacions(Control_informacion_g, "DB_HE_Axuda_factor_solar_Ocos_esp.rtf", "Factor Solar de la parte semitransparente del hueco o lucernario a incidencia normal")
    End Sub




    ''' <summary>
    ''' Makes in the CTE calculator the glazing (0) or the frame (1) of the opening; its U goes to
    ''' that part's box, which recalculates the opening.
    ''' </summary>
    Private Sub crear_peches(ByVal indice As Integer)
        Dim p As Tipos_de_datos.Estructuras.peche = form_tipo_cerr.abrir_calculo_peche(Me, conexionCat, conexionG, conexionP, tipo_conexion, "", Tipos_de_datos.Enumerados.tipo_acceso.nuevo, 0, 0, False, False)
        ' A cancelled or empty result leaves the stored parts and the boxes unchanged.
        If p.nome = "" OrElse p.vacio Then Exit Sub
        ' This allocation covers the case where neither cargar_peche nor inicializa_peches was
        ' called.
        If _peche_oco.peches Is Nothing Then ReDim _peche_oco.peches(1)
        _peche_oco.peches(indice) = p
        If indice = 0 Then
            tb_U_semitransparente.Text = Format(p.Kc, "0.00##")
        Else
            tb_U_marco.Text = Format(p.Kc, "0.00##")
        End If
    End Sub

    ''' <summary>
    ''' Opens the same calculator as crear_peches, but in modify mode for the part with the given
    ''' name.
    ''' </summary>
    Private Function editar_cerramiento_contacto_aire_exterior(ByVal nome As String) As Tipos_de_datos.Estructuras.peche
        Return form_tipo_cerr.abrir_calculo_peche(Me, conexionCat, conexionG, conexionP, tipo_conexion, nome, Tipos_de_datos.Enumerados.tipo_acceso.modificar, 0, 0, False, False)
    End Function

End Class
