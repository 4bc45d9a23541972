' Provides a clickable help icon that stores content and, on click, opens it in a modal
' Form_Informacion_Rtf. One of the Cargar_ methods must run first: each records the source (a
' stream, an RTF string or plain text), the titles, the footer and the display mode, and tags
' which kind was loaded. The click handler builds a fresh viewer and branches on that tag.
' Hovering swaps the icon to Imaxe_sobre and leaving restores the image set through Imaxe, so both
' should be assigned for the swap to show.
Option Strict On
Imports System.Windows.Forms
Imports System.IO
Imports idiomas

Public Class Control_info_imagen

    ''' <summary>
    ''' Created up front so the first click has a viewer to dispose; every click replaces it with a
    ''' new one.
    ''' </summary>
    Private Form_info_rtf As New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    Private _titulo_form As String
    Private _titulo As String
    ''' <summary>
    ''' Held by reference and rewound before each display, so the caller's stream must stay open and
    ''' seekable for repeated clicks.
    ''' </summary>
    Private _stream As IO.Stream
    Private _pe_de_paxina As String
    Private _tipo_rtf As RichTextBoxStreamType

    Private _tipo_de_visualizacion As Form_Informacion_Rtf.visualizar_rtf
    Private _texto As String
    ''' <summary>
    ''' Resting icon restored on mouse leave; the Imaxe getter reads the label instead, so it
    ''' returns Imaxe_sobre while the pointer hovers.
    ''' </summary>
    Private _imaxe As Image
    Private _imaxe_sobre As Image
    Private _imaxe_informacion As Image
    Public Enum tipo_texto
        tipo_rtf_01
        tipo_rtf_02
        tipo_txt
        tipo_rtf_imaxe
    End Enum

    ''' <summary>
    ''' Defaults to plain text, so a click before any Cargar_ call passes _texto while it is still
    ''' Nothing.
    ''' </summary>
    Private _tipo_de_texto As tipo_texto = tipo_texto.tipo_txt
    ''' <summary>
    ''' Public text applied on each hover over the icon, so a change takes effect at the next hover.
    ''' </summary>
    Public _txt_tooltip As String = "Pulse sobre la imagen"
    Public Property CorDeFondo() As Color
        Get
            Return Me.BackColor
        End Get
        Set(ByVal value As Color)
            ' The label gets the same colour so the icon area blends with the control.
            Me.BackColor = value
            Me.Lbl_axuda.BackColor = value
        End Set
    End Property


    Public Property Imaxe() As Drawing.Image
        Get
            Return Lbl_axuda.Image
        End Get
        Set(ByVal value As Drawing.Image)
            _imaxe = value
            Lbl_axuda.Image = value
        End Set
    End Property

    Public Property Imaxe_sobre() As Drawing.Image
        Get
            Return _imaxe_sobre
        End Get
        Set(ByVal value As Drawing.Image)
            _imaxe_sobre = value
        End Set
    End Property
    Public Property Imaxe_informacion() As Drawing.Image
        Get
            Return _imaxe_informacion
        End Get
        Set(ByVal value As Drawing.Image)
            _imaxe_informacion = value
        End Set
    End Property
   

    Public Sub Cargar_RTF(ByVal str As IO.Stream, ByVal tipo_rtf As RichTextBoxStreamType, Optional ByVal titulo As String = "", Optional ByVal pe_de_paxina As String = "", Optional ByVal titulo_form As String = "", Optional ByVal tipo_de_visualizacion As Form_Informacion_Rtf.visualizar_rtf = Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        _stream = str
        _tipo_rtf = tipo_rtf
        _titulo = titulo
        _pe_de_paxina = pe_de_paxina
        _titulo_form = titulo_form
        _tipo_de_visualizacion = tipo_de_visualizacion
        _tipo_de_texto = tipo_texto.tipo_rtf_01

    End Sub
    ''' <summary>
    ''' Keeps the RTF as a string, so no stream position needs managing; the click passes it
    ''' straight to the viewer.
    ''' </summary>
    Public Sub Cargar_RTF(ByVal rtf As String, ByVal tipo_rtf As RichTextBoxStreamType, Optional ByVal titulo As String = "", Optional ByVal pe_de_paxina As String = "", Optional ByVal titulo_form As String = "", Optional ByVal tipo_de_visualizacion As Form_Informacion_Rtf.visualizar_rtf = Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        _texto = rtf
        _tipo_rtf = tipo_rtf
        _titulo = titulo
        _pe_de_paxina = pe_de_paxina
        _titulo_form = titulo_form
        _tipo_de_visualizacion = tipo_de_visualizacion
        _tipo_de_texto = tipo_texto.tipo_rtf_02

    End Sub
    ''' <summary>
    ''' Same as the stream overload of Cargar_RTF, but on click the viewer's title label also shows
    ''' Imaxe_informacion, centred.
    ''' </summary>
    Public Sub Cargar_RTF_con_imaxe(ByVal str As IO.Stream, ByVal tipo_rtf As RichTextBoxStreamType, Optional ByVal titulo As String = "", Optional ByVal pe_de_paxina As String = "", Optional ByVal titulo_form As String = "", Optional ByVal tipo_de_visualizacion As Form_Informacion_Rtf.visualizar_rtf = Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        _stream = str
        _tipo_rtf = tipo_rtf
        _titulo = titulo
        _pe_de_paxina = pe_de_paxina
        _titulo_form = titulo_form
        _tipo_de_visualizacion = tipo_de_visualizacion
        _tipo_de_texto = tipo_texto.tipo_rtf_imaxe

    End Sub
    ''' <summary>
    ''' Leaves _tipo_rtf and _stream from earlier calls in place; only the tag decides which fields
    ''' the click uses.
    ''' </summary>
    Public Sub Cargar_Texto(ByVal txt As String, Optional ByVal titulo As String = "", Optional ByVal pe_de_paxina As String = "", Optional ByVal titulo_form As String = "", Optional ByVal tipo_de_visualizacion As Form_Informacion_Rtf.visualizar_rtf = Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        _texto = txt
        _titulo = titulo
        _titulo_form = titulo_form
        _pe_de_paxina = pe_de_paxina
        _tipo_de_visualizacion = tipo_de_visualizacion
        _tipo_de_texto = tipo_texto.tipo_txt
    End Sub

    Private Sub Lbl_axuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.Click
        ' Any exception is caught and ignored, for instance a null stream in the RTF cases, and
        ' then no dialog appears.
        Try
            ' Each click starts a new viewer, so changes made through Cargar_ since the last click
            ' are picked up.
            If Form_info_rtf IsNot Nothing Then Form_info_rtf.Dispose()
            Form_info_rtf = New Form_Informacion_Rtf(_tipo_de_visualizacion)
            Form_info_rtf.titulo_formulario = _titulo_form

            Form_info_rtf.Titulo = _titulo
            Form_info_rtf.pe_de_paxina = _pe_de_paxina

            Select Case _tipo_de_texto
                Case tipo_texto.tipo_rtf_01
                    ' Rewind because an earlier load may have left the position at the end of the
                    ' stream.
                    _stream.Position = 0
                    Form_info_rtf.Cargar_rtf(_stream, _tipo_rtf)
                Case tipo_texto.tipo_rtf_02
                    Form_info_rtf.Cargar_rtf(_texto, _tipo_rtf)

                Case tipo_texto.tipo_txt
                    Form_info_rtf.Texto = _texto

                Case tipo_texto.tipo_rtf_imaxe
                    _stream.Position = 0
                    Form_info_rtf.Cargar_rtf(_stream, _tipo_rtf)
                    Form_info_rtf.lbl_titulo.Image = _imaxe_informacion
                    Form_info_rtf.lbl_titulo.ImageAlign = ContentAlignment.MiddleCenter

            End Select

            ' Modal: the handler returns only after the viewer is closed.
            Form_info_rtf.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub


    Private Sub Lbl_axuda_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseHover
        ' Hover swaps to the alternate icon and refreshes the tooltip with the current
        ' _txt_tooltip.
        Lbl_axuda.Image = _imaxe_sobre
        Me.ToolTip1.SetToolTip(Lbl_axuda, _txt_tooltip)
    End Sub

    ''' <summary>
    ''' The control's own hover and leave handlers repeat the swap, so it also works on the margin
    ''' around the label.
    ''' </summary>
    Private Sub Control_info_imagen_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
        Lbl_axuda.Image = _imaxe_sobre

    End Sub

    Private Sub Control_info_imagen_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Lbl_axuda.Image = _imaxe
    End Sub

    Private Sub Lbl_axuda_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseLeave
        Lbl_axuda.Image = _imaxe
    End Sub
End Class
