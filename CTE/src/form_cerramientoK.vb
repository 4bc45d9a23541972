' A dialog that defines an enclosure by its transmittance K, or by its thermal resistance R, keeps
' the two boxes as reciprocals and copies the name and K into a peche structure. _esResistencia
' decides at load which box is editable; only that box's TextChanged handler derives the other as
' 1/x to three decimals. Accept checks that name and K are not empty, tries to add a creacionK
' column to Cerramiento_CTE, then saves the peche through each connection that is set. Hovering
' the K or R label shows a help window whose text is read using the label's tag as key.
Option Explicit On
Imports Tipos_de_datos.Estructuras
Imports controles
Imports funciones.funciones
Imports Idiomas
Public Class form_cerramientoK
    Inherits formulario_resx.form_resx
    Dim _nombre As String
    ''' <summary>
    ''' Enclosure being built; its nome and Kc follow the text boxes as they change.
    ''' </summary>
    Dim _peche As New Tipos_de_datos.Estructuras.peche
    Dim _K As String
    Dim funciones As New funciones.funciones
    Dim conexionG As OleDb.OleDbConnection
    Dim conexionP As OleDb.OleDbConnection
    Dim conexionCat As OleDb.OleDbConnection
    Dim error_txt As String = ""
    ''' <summary>
    ''' True makes R the input and K the derived value; it is only read, never changed here.
    ''' </summary>
    Dim _esResistencia As Boolean
    Dim _color_deshabilitado As Color = Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
    Dim _color_habilitado As Color = Color.White
    ''' <summary>
    ''' One help window reused by every hover; it is disposed and replaced on close so it can be
    ''' shown again.
    ''' </summary>
    Dim panel_mensaxe As New Form_informacion


    <System.ComponentModel.Category("Appearance"), System.ComponentModel.DescriptionAttribute("Opcion de seleccion de creación do peche"), System.ComponentModel.DefaultValueAttribute(GetType(Integer), "")> _
    Public Property sNombre() As String
        Get
            Return _nombre
        End Get
        Set(ByVal Value As String)
            _nombre = Value
            ' An empty value updates the field but leaves the text box as it was.
            If Value <> "" Then tbNombre.Text = Value
        End Set
    End Property

    <System.ComponentModel.Category("Appearance"), System.ComponentModel.DescriptionAttribute("Opcion de seleccion de creación do peche"), System.ComponentModel.DefaultValueAttribute(GetType(Integer), "0")> _
    Public Property sK() As String
        Get
            Return _K
        End Get
        Set(ByVal Value As String)
            _K = Value
            If Value <> "" Then
                tbK.Text = Value
                ' Example: "0.5" sets tbR to 2.000; a zero value skips the division and leaves tbR
                ' unchanged.
                If obten_doble(Value) <> 0 Then tbR.Text = FormatNumber(1 / obten_doble(Value), 3)
            End If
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

    ''' <summary>
    ''' Only emptiness is checked here; a non-numeric K passes and is stored as whatever obten_doble
    ''' returns.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If tbNombre.Text = "" Then
            tbNombre.Focus()
            Exit Sub
        End If
        If tbK.Text = "" Then
            tbK.Focus()
            Exit Sub
        End If
        ' The column is added before the save so the table has creacionK when the enclosure is
        ' written.
        comprueba_tabla()
        garda_peche()
        ' Setting DialogResult closes the modal dialog and tells the caller the data was accepted.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub tbNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNombre.TextChanged
        sNombre = tbNombre.Text
        _peche.nome = sNombre
    End Sub

    Private Sub tbK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbK.TextChanged
        ' In R mode, tbK is written by tbR_TextChanged, and this handler ignores those changes.
        If Not _esResistencia Then 'estamos dando K de catalogo o proxecto
            If tbK.Text <> "" Then
                _K = tbK.Text
                _peche.Kc = obten_doble(_K)
                If _peche.Kc <> 0 Then tbR.Text = FormatNumber((1 / obten_doble(_K)), 3)
            Else : _K = CStr(0)
                _peche.Kc = obten_doble(_K)
            End If
        End If

    End Sub
    Private Sub comprueba_tabla()
        Dim miAcceso As New Acceso_datos.Acceso_datos
        If Not conexionG Is Nothing Then
            miAcceso.conexion() = conexionG
            ' Each result replaces error_txt, so only the last statement's result is kept.
            error_txt = miAcceso.ejecuta_actualizacion("alter table Cerramiento_CTE add column creacionK integer")
        End If
        If Not conexionP Is Nothing Then
            miAcceso.conexion() = conexionP
            error_txt = miAcceso.ejecuta_actualizacion("alter table Cerramiento_CTE add column creacionK integer")
        End If
    End Sub

    Private Sub tbR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR.TextChanged
        If _esResistencia Then
            If tbR.Text <> "" And obten_doble(tbR.Text) <> 0 Then
                ' Example: R "2" gives 1/2 = 0.5, stored as "0.500", so Kc is 0.5 and tbK shows
                ' "0.5".
                _K = FormatNumber(obten_doble(1 / CDbl(tbR.Text)), 3)
                _peche.Kc = obten_doble(sK)
                tbK.Text = (CStr(_peche.Kc))
            Else
                ' The sK setter writes "0" to tbK but skips tbR because the value is zero.
                sK = CStr(0)
                _peche.Kc = obten_doble(sK)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Read-only state and background colour show the user which box takes input.
    ''' </summary>
    Private Sub form_cerramientoK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _esResistencia Then
            tbR.ReadOnly = False
            tbK.ReadOnly = True
            tbR.BackColor = _color_habilitado
            tbK.BackColor = _color_deshabilitado
        Else
            tbR.ReadOnly = True
            tbK.ReadOnly = False
            tbR.BackColor = _color_deshabilitado
            tbK.BackColor = _color_habilitado
        End If
        AddHandler lbK.MouseHover, AddressOf PasaRatoPorRiba
        AddHandler lbR.MouseHover, AddressOf PasaRatoPorRiba
        AddHandler lbK.MouseLeave, AddressOf MarchaRatodeEnriba
        AddHandler lbR.MouseLeave, AddressOf MarchaRatodeEnriba
    End Sub

    Private Sub PasaRatoPorRiba(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim coords As Point = MousePosition
        Dim txt_coords As String = ""
        txt_coords = CStr(sender.tag)
        If txt_coords = "" Then Exit Sub
        Dim x, y As Integer
        ' The panel is centred on the cursor unless its right half would pass the screen edge.
        ' Example: width 200, cursor X 1850 on a 1920-wide screen gives 1950 > 1920, so x = 1650
        ' and the panel ends at the cursor.
        If coords.X + (panel_mensaxe.Width) / 2 > Screen.PrimaryScreen.Bounds.Width Then
            x = coords.X - panel_mensaxe.Width
        Else
            x = CInt(coords.X - (panel_mensaxe.Width) / 2)
        End If
        ' The panel goes 5 px above the cursor, or 24 px below it when that would pass the top
        ' edge.
        If coords.Y - panel_mensaxe.Height - 5 < 0 Then
            y = coords.Y + 24 'pq o cursor npo é unha frechiña, senopno 15, alomellor
        Else
            y = coords.Y - panel_mensaxe.Height - 5
        End If
        ' The label's tag is the key into the resx texts for the current language.
        panel_mensaxe.mensaxe = IdiomasUtilidades.leer_arquivo_resx(CType(sender.tag, String), CType(idiomaToInt(), IdiomasUtilidades.Idiomas), "textos_xml_DB_HE", False)
        panel_mensaxe.Location = New Point(x, y)
        panel_mensaxe.Visible = True
        panel_mensaxe.Show()
    End Sub

    Private Sub MarchaRatodeEnriba(ByVal sender As System.Object, ByVal e As System.EventArgs)
        panel_mensaxe.Visible = False
    End Sub

    Private Sub form_cerramientoK_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        panel_mensaxe.Dispose()
        panel_mensaxe = New Form_informacion
    End Sub
    ''' <summary>
    ''' The known-U enclosure (no layers, creado = 1) goes into Cerramiento_CTE of each database given.
    ''' </summary>
    Private Sub garda_peche()
        _peche.creado = 1
        ' The same _peche goes to both databases, and error_txt keeps only the last save's result.
        If Not conexionG Is Nothing Then error_txt = Global.funciones.funciones.guardar_cerramiento(_peche, conexionG, False, True)
        If Not conexionP Is Nothing Then error_txt = Global.funciones.funciones.guardar_cerramiento(_peche, conexionP, False, True)
    End Sub


End Class
