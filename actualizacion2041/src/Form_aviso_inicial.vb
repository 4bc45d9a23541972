' A license notice dialog: the caller sets the title and body text, plain or RTF from a stream,
' shows the form, and reads DialogResult. Accept stays disabled until the "yes" license option is
' checked. Accept and Cancel only set DialogResult, which closes a form shown with ShowDialog.
Option Strict On
Option Explicit On 
Imports System.IO
Partial Public Class Form_aviso_inicial

    Public Property Titulo() As String
        Get
            Return Me.Lbl_Titulo.Text
        End Get
        Set(ByVal Value As String)
            Me.Lbl_Titulo.Text = Value
        End Set
    End Property


    Public Property Texto() As String
        Get
            Return Me.Rtb_texto.Text
        End Get
        Set(ByVal Value As String)
            Me.Rtb_texto.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' Checking the "no" option fires its CheckedChanged handler, so the dialog always opens with
    ''' Accept disabled and gray.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        Me.Radio_licencia_no.Checked = True

    End Sub

    Private Sub Btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Radio_licencia_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_licencia_si.CheckedChanged
        If Me.Radio_licencia_si.Checked Then
            Me.Btn_Aceptar.Enabled = True
            ' Replaces the light gray set by the "no" handler with the normal button color.
            Me.Btn_Aceptar.BackColor = Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        End If
    End Sub

    Private Sub Radio_licencia_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_licencia_no.CheckedChanged
        If Me.Radio_licencia_no.Checked Then
            Me.Btn_Aceptar.Enabled = False
            Me.Btn_Aceptar.BackColor = Drawing.Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Any exception from loading the RTF is swallowed, so the caller never learns that loading
    ''' failed.
    ''' </summary>
    Public Sub Cargar_stream_rtf(ByVal str As Stream)
        Try
            Me.Rtb_texto.LoadFile(str, RichTextBoxStreamType.RichText)
        Catch ex As Exception

        End Try
    End Sub
End Class
