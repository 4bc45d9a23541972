' Shows an information popup whose body is the TxC text control, filled from an RTF file path, a
' stream or a string, with the title label, footer label and window caption exposed as plain
' string properties. Each loader records its source in one of three fields and clears the others,
' so the Load handler can fill TxC again from whichever one is set. Enter and leave handlers on
' the form and its three parts keep four "outside" flags. The form's MouseLeave raises ORatoSaiu
' only when all four flags say the pointer is outside, and that handler is attached only in
' ata_que_o_rato_saia mode.
Imports TXTextControl
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Informacion_Rtf
    Inherits formulario_resx.form_resx

    Public Enum visualizar_rtf
        ata_que_o_rato_saia
        ata_que_se_peche
    End Enum

    Public Event ORatoSaiu()
    Private _visualizacion As visualizar_rtf = visualizar_rtf.ata_que_o_rato_saia

    ''' <summary>
    ''' All four flags start True. Each enter handler sets its flag False, and the matching leave
    ''' handler sets it back to True.
    ''' </summary>
    Private rato_fora_zona_rtf As Boolean = True
    Private rato_fora_zona_titulo As Boolean = True
    Private rato_fora_zona_pe_de_paxina As Boolean = True
    Private rato_fora_zona_formulario As Boolean = True

    Private _rtf As String = ""
    Private _texto_rtf As String = ""
    Private _texto_txt As String = ""
    ''' <summary>
    ''' Format used whenever stored text is loaded into TxC; file paths ignore it and are always
    ''' loaded as rich text.
    ''' </summary>
    Private _tipo_string As StringStreamType = StringStreamType.RichTextFormat

    Public Sub New(ByVal visualizacion As visualizar_rtf)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        ' Only ata_que_o_rato_saia wires the form's MouseLeave. With ata_que_se_peche, nothing in
        ' this class raises ORatoSaiu.
        Select Case visualizacion
            Case visualizar_rtf.ata_que_o_rato_saia
                AddHandler Me.MouseLeave, AddressOf Form_Informacion_Rtf_MouseLeave
        End Select
        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
    End Sub

#Region "propiedades"

    Public Property Titulo() As String
        Get
            Return lbl_titulo.Text
        End Get
        Set(ByVal Value As String)
            lbl_titulo.Text = Value
        End Set
    End Property

    Public Property pe_de_paxina() As String
        Get
            Return lbl_info.Text
        End Get
        Set(ByVal Value As String)
            lbl_info.Text = Value
        End Set
    End Property

    Public Property titulo_formulario() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal Value As String)
            Me.Text = Value
        End Set
    End Property

    Public Property Texto() As String
        Get
            Return _texto_txt
        End Get
        Set(ByVal Value As String)
            ' Clearing the path and the stream text makes the Load handler fall through to
            ' _texto_txt. The setter never writes to TxC, so the text reaches the control only in
            ' the Load handler.
            _rtf = ""
            _texto_rtf = ""
            _texto_txt = Value
            _tipo_string = StringStreamType.PlainTextUnicode
        End Set
    End Property

#End Region


#Region "Metodos publicos"

    Public Sub Cargar_rtf(ByVal rtf As String)
        _rtf = rtf
        _texto_rtf = ""
        _texto_txt = ""
        ' A missing file leaves TxC as it was, and a load error blanks it. The path stays in _rtf
        ' either way, so Load tries the file again.
        If System.IO.File.Exists(rtf) Then
            Try
                Me.TxC.Load(rtf, StreamType.RichTextFormat)
            Catch ex As Exception
                Me.TxC.Text = ""
            End Try

        End If
    End Sub

    Public Sub Cargar_rtf(ByVal rtf As System.IO.Stream, ByVal tipo_rtf As RichTextBoxStreamType)
        _rtf = ""
        _texto_txt = ""
        ' Example: UnicodePlainText or RichNoOleObjs falls to Case Else and is loaded as
        ' PlainTextUnicode, so only RichText is parsed as RTF.
        Select Case tipo_rtf
            Case System.Windows.Forms.RichTextBoxStreamType.PlainText
                _tipo_string = StringStreamType.PlainTextUnicode
            Case System.Windows.Forms.RichTextBoxStreamType.RichText
                _tipo_string = StringStreamType.RichTextFormat
            Case Else
                _tipo_string = StringStreamType.PlainTextUnicode
        End Select
        Dim sr As System.IO.StreamReader
        Try
            sr = New System.IO.StreamReader(rtf)
            ' The whole stream is kept as a string in _texto_rtf. Load prefers it over _texto_txt
            ' because _rtf was just cleared.
            _texto_rtf = sr.ReadToEnd()
            Me.TxC.Load(_texto_rtf, _tipo_string)
        Catch ex As Exception
            Me.TxC.Text = ""
        End Try
    End Sub

    Public Sub Cargar_rtf(ByVal rtf As String, ByVal tipo_rtf As RichTextBoxStreamType)
        Select Case tipo_rtf
            Case System.Windows.Forms.RichTextBoxStreamType.PlainText
                _tipo_string = StringStreamType.PlainTextUnicode
            Case System.Windows.Forms.RichTextBoxStreamType.RichText
                _tipo_string = StringStreamType.RichTextFormat
            Case Else
                _tipo_string = StringStreamType.PlainTextUnicode
        End Select

        Try

            ' The string is kept in _texto_txt together with the chosen format, so Load parses it
            ' the same way again.
            _rtf = ""
            _texto_rtf = ""
            _texto_txt = rtf
            Me.TxC.Load(_texto_txt, _tipo_string)
        Catch ex As Exception
            Me.TxC.Text = ""
        End Try
    End Sub
#End Region

#Region "eventos mouse rtf"

    Private Sub Form_Informacion_Rtf_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        rato_fora_zona_formulario = False
    End Sub

    Private Sub lbl_info_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_info.MouseEnter
        rato_fora_zona_pe_de_paxina = False
    End Sub

    Private Sub lbl_titulo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_titulo.MouseEnter
        rato_fora_zona_titulo = False
    End Sub

    Private Sub rtbx_datos_resistividad_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxC.MouseEnter
        rato_fora_zona_rtf = False
    End Sub

    Private Sub Form_Informacion_Rtf_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        rato_fora_zona_formulario = True
        ' Worked case: with the pointer over the title, rato_fora_zona_titulo is False, so True
        ' And True And True And False gives False and no event fires. The child leave handlers
        ' only reset their own flag and never raise the event themselves.
        If rato_fora_zona_formulario And rato_fora_zona_pe_de_paxina And rato_fora_zona_rtf And rato_fora_zona_titulo Then
            RaiseEvent ORatoSaiu()
        End If
    End Sub

    Private Sub lbl_info_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_info.MouseLeave
        rato_fora_zona_pe_de_paxina = True

    End Sub

    Private Sub lbl_titulo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_titulo.MouseLeave
        rato_fora_zona_titulo = True

    End Sub



    Private Sub rtbx_datos_resistividad_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxC.MouseLeave
        rato_fora_zona_rtf = True
    End Sub
#End Region

    Private Sub Form_Informacion_Rtf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Priority is file path, then stream text, then plain string. When all three are empty,
        ' the body is left blank, and any load error also blanks it.
        If _rtf <> "" Then
            If System.IO.File.Exists(_rtf) Then
                Try
                    Me.TxC.Load(_rtf, StreamType.RichTextFormat)
                Catch ex As Exception
                    Me.TxC.Text = ""
                End Try

            End If
        ElseIf _texto_rtf <> "" Then
            Try
                Me.TxC.Load(_texto_rtf, _tipo_string)
            Catch ex As Exception
                Me.TxC.Text = ""
            End Try
        ElseIf _texto_txt <> "" Then
            Try
                Me.TxC.Load(_texto_txt, _tipo_string)
            Catch ex As Exception
                Me.TxC.Text = ""
            End Try
        Else
            Me.TxC.Text = ""
        End If

    End Sub
End Class
