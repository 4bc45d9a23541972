' Shows a localized message box. The constructor looks up the title, the message and both button
' captions by code through cargar_mensaxe, stores the language, and then assigns Tipo_de_mensaxe.
' That setter chooses which of the two buttons appear, along with their captions and positions.
' Each button sets DialogResult, so a caller that opens the form with ShowDialog gets OK or Cancel
' back.
Imports actualizacion_2_0_41.IdiomasUtilidades
Public Class Form_mensaxe_idioma

    Private _tipo_de_mensaxe As MsgBoxStyle
    ''' <summary>
    ''' Language used for captions set later by Tipo_de_mensaxe; it stays windows_default until the
    ''' constructor copies its idioma argument in.
    ''' </summary>
    Private _idioma As idiomas = idiomas.windows_default

    Public Property mensaxe() As String
        Set(ByVal value As String)
            lbl_mensaxe.Text = value
        End Set
        Get
            Return lbl_mensaxe.Text
        End Get
    End Property

    Public Property Tipo_de_mensaxe() As MsgBoxStyle
        Set(ByVal value As MsgBoxStyle)
            ' The style is stored first, and only four exact values are handled below; a combined
            ' style such as YesNo Or DefaultButton2 (4 + 256 = 260) matches no case and leaves the
            ' buttons as the constructor and designer left them.
            _tipo_de_mensaxe = value
            ' Texts set here are loaded with the language the constructor received in its idioma
            ' argument.
            Select Case _tipo_de_mensaxe
                Case MsgBoxStyle.OKOnly
                    Btn_Cancelar.Visible = False
                    btn_Aceptar.Visible = True
                    btn_Aceptar.Text = cargar_mensaxe("btn_aceptar", _idioma)
                    ' When only one button is visible it is placed at x 120, between the
                    ' two-button positions 50 and 190.
                    btn_Aceptar.Location = New Point(120, 85)
                Case MsgBoxStyle.YesNo
                    Btn_Cancelar.Text = cargar_mensaxe("No", _idioma)
                    btn_Aceptar.Text = cargar_mensaxe("Si", _idioma)
                    Btn_Cancelar.Visible = True
                    btn_Aceptar.Visible = True
                    Btn_Cancelar.Location = New Point(190, 85)
                    btn_Aceptar.Location = New Point(50, 85)
                Case MsgBoxStyle.DefaultButton2
                    Btn_Cancelar.Text = cargar_mensaxe("btn_cancelar", _idioma)
                    btn_Aceptar.Text = cargar_mensaxe("btn_aceptar", _idioma)
                    Btn_Cancelar.Visible = True
                    btn_Aceptar.Visible = True
                    Btn_Cancelar.Location = New Point(190, 85)
                    btn_Aceptar.Location = New Point(50, 85)
                ' Only Cancel is shown in this case, so the form can only close with
                ' DialogResult.Cancel.
                Case MsgBoxStyle.OKCancel
                    Btn_Cancelar.Text = cargar_mensaxe("btn_cancelar", _idioma)
                    Btn_Cancelar.Visible = True
                    btn_Aceptar.Visible = False
                    Btn_Cancelar.Location = New Point(120, 85)
            End Select

        End Set
        Get
            Return _tipo_de_mensaxe
        End Get
    End Property

    ''' <summary>
    ''' Crea unha nova instancia de mensaxes multiidioma
    ''' </summary>
    ''' <param name="cod_mensaxe">O cod_mensaxe é o código do mensaxe que será 
    ''' mostrado nas etiquetas estabelecidas no namespace.properties</param>
    ''' <param name="cod_titulo"> Define o título da mensaxe </param>
    ''' <param name="idioma"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal cod_mensaxe As String, _
                   Optional ByVal cod_titulo As String = "titulo", _
                   Optional ByVal idioma As idiomas = idiomas.windows_default, _
                   Optional ByVal MostrarEnBarraDeTareas As Boolean = False, _
                   Optional ByVal tipo_mensaxe As MsgBoxStyle = MsgBoxStyle.OKOnly)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        MyBase.Text = cargar_mensaxe(cod_titulo, idioma)
        lbl_mensaxe.Text = cargar_mensaxe(cod_mensaxe, idioma)
        ' These keys differ from the setter's keys only in case; cargar_mensaxe lowercases both
        ' sides, so "btn_Aceptar" and "btn_aceptar" find the same entry.
        btn_Aceptar.Text = cargar_mensaxe("btn_Aceptar", idioma)
        Btn_Cancelar.Text = cargar_mensaxe("btn_Cancelar", idioma)
        Me.ShowInTaskbar = MostrarEnBarraDeTareas
        ' This must be set before Tipo_de_mensaxe below, or the setter would load its captions in
        ' windows_default instead of the requested language.
        _idioma = idioma
        Me.Tipo_de_mensaxe = tipo_mensaxe
    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        ' Setting DialogResult closes a form shown with ShowDialog and hands that value to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
