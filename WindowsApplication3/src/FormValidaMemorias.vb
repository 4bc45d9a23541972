' Runs a two-step activation dialog. First the user types a serial number split over two
' five-character boxes; the form checks it and derives an identifier through validando. The
' identifier is then either shown on screen for a phone request or sent in the query string of a
' web page. Second, the returned key is typed into four boxes and checked against that identifier;
' on success the identifier is stored and the form closes. The identificador field carries state
' between the steps, so verification refuses to run until generation has succeeded.
Option Strict Off
Option Explicit On
Imports System.IO
Partial Public Class FormValidaMemorias
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Filled in Form1_Load with the four key boxes, so the click and key-press handlers that index
    ''' it depend on Load having run first.
    ''' </summary>
    Public TxtClave(3) As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Empty means no identifier has been generated yet; set by lblGeneraCodigo_Click and cleared
    ''' on every serial failure, so a stale value cannot be verified.
    ''' </summary>
    Dim identificador As String
    Dim numserie As String
    Dim dni As String
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Wired here rather than with Handles; the last key box and the second serial box get no
        ' key-up handler because there is no next box to move to.
        AddHandler _TxtClave_2.KeyUp, AddressOf _TxtClave_2_KeyUp
        AddHandler _TxtClave_1.KeyUp, AddressOf _TxtClave_1_KeyUp
        AddHandler TxtNumserie.KeyUp, AddressOf TxtNumserie_KeyUp
        AddHandler _TxtClave_0.KeyUp, AddressOf _TxtClave_0_KeyUp
    End Sub
    Private Sub lblVerificarClave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblVerificarClave.Click
        Dim claveobtenida As String
        TxtClave(0).Text = _TxtClave_0.Text
        TxtClave(1).Text = _TxtClave_1.Text
        TxtClave(2).Text = _TxtClave_2.Text
        TxtClave(3).Text = _TxtClave_3.Text
        ' Guards the order of steps: verification needs the identifier produced by the
        ' code-generation step.
        If Trim(identificador) = "" Then
            mostrar_mensaje(16, True, MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim i As Byte
        For i = 0 To 3
            TxtClave(i).Text = UCase(TxtClave(i).Text)
        Next i
        ' With four-character boxes this gives a 16-character key, compared upper-cased against
        ' the upper-cased identifier.
        claveobtenida = TxtClave(0).Text & TxtClave(1).Text & TxtClave(2).Text & TxtClave(3).Text
        If validando.CompruebaClave(UCase(identificador), UCase(claveobtenida)) = False Then
            mostrar_mensaje(11, True, MsgBoxStyle.Information, "")
        Else
            ' Sets the drive root of the working directory (for example "C:\") on validando before
            ' the identifier is stored.
            validando.Unidad = System.IO.Directory.GetDirectoryRoot(System.IO.Directory.GetCurrentDirectory)
            If validando.AlmacenaClaveId(2, identificador) = False Then
                mostrar_mensaje(12, True, MsgBoxStyle.Information, "")
            Else
                mostrar_mensaje(13, True, MsgBoxStyle.Information, "")
                Me.Close()
            End If
        End If
    End Sub
    Private Sub lblGeneraCodigo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblGeneraCodigo.Click
        Dim direccion As String
        TxtNumserie.Text = UCase$(TxtNumserie.Text)
        TxtNumserie2.Text = UCase$(TxtNumserie2.Text)
        ' Returns "-1" after it has already shown a message and cleared the boxes, so nothing more
        ' is needed here.
        If CompruebaValidezNumserie() = "-1" Then Exit Sub
        identificador = ""
        ' Crea_Identificador reports failure with the same "-1" sentinel used for the serial
        ' check.
        identificador = validando.Crea_Identificador(numserie)
        If identificador = "-1" Then
            mostrar_mensaje(14, True, MsgBoxStyle.Information, "")
            Call LimpiaNumserie()
            TxtNumserie.Focus()
            Exit Sub
        End If
        If OptTelefonico.Checked = True Then
            ' The inner call's result is used as the message text, followed by the identifier
            ' grouped 4-4-4-5, for example "AAAABBBBCCCCDDDDD" shown as "AAAA-BBBB-CCCC-DDDDD".
            mostrar_mensaje(mostrar_mensaje(17, False, MsgBoxStyle.Information, "") & " " & vbCr & vbLf & " " & vbCr & vbLf & " " & Mid(identificador, 1, 4) & "-" & Mid(identificador, 5, 4) & "-" & Mid(identificador, 9, 4) & "-" & Mid(identificador, 13, 5), MsgBoxStyle.Information)
            _TxtClave_0.Focus()
        Else
            ' The handler covers only the web branch, so a failure to open the page shows message
            ' 18 instead of raising.
            On Error GoTo ERRORWEB
            direccion = "http://www.memorias-validacion.example/memorias/validacion/valida.asp?numserie=" & TxtNumserie.Text & TxtNumserie2.Text & "&identificador=" & identificador
            Call StartDoc(direccion)
        End If
        Exit Sub
ERRORWEB:
        mostrar_mensaje(18, True, MsgBoxStyle.Exclamation, "")
    End Sub
    Private Function CompruebaValidezNumserie() As String
        CompruebaValidezNumserie = "-1"
        ' Each half must be exactly five characters after trimming; every failure clears both
        ' boxes and the identifier, then focuses the box to re-enter.
        If Len(Trim(TxtNumserie.Text)) <> "5" Then
            mostrar_mensaje(15, True, MsgBoxStyle.Information, "")
            Call LimpiaNumserie()
            identificador = ""
            TxtNumserie.Focus()
            Exit Function
        End If
        If Len(Trim(TxtNumserie2.Text)) <> "5" Then
            mostrar_mensaje(15, True, MsgBoxStyle.Information, "")
            Call LimpiaNumserie()
            identificador = ""
            TxtNumserie2.Focus()
            Exit Function
        End If
        'Se Comprueba primero que la Numserie sea válida
        numserie = validando.CompruebaNumserie(TxtNumserie.Text & UCase$(TxtNumserie2.Text))

        ' A serial that fails validando's check is treated like a wrong length.
        If numserie = "-1" Then
            mostrar_mensaje(15, True, MsgBoxStyle.Information, "")
            Call LimpiaNumserie()
            identificador = ""
            TxtNumserie.Focus()
            Exit Function
        End If
        ' Returns the value validando gives back for the serial, which the caller passes on to
        ' build the identifier.
        CompruebaValidezNumserie = numserie
    End Function
    Private Sub txtClave_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _TxtClave_3.KeyPress, _TxtClave_0.KeyPress, _TxtClave_1.KeyPress, _TxtClave_2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim compruebaclave As Boolean = False
        If eventSender Is _TxtClave_3 Then compruebaclave = True
        ' Enter triggers verification only from the last key box and only when all four boxes hold
        ' exactly four characters.
        If KeyAscii = 13 And compruebaclave = True And _
        Len(TxtClave(0).Text) = 4 And Len(TxtClave(1).Text) = 4 And _
        Len(TxtClave(2).Text) = 4 And Len(TxtClave(3).Text) = 4 Then
            TxtClave(3).Text = UCase(TxtClave(3).Text)
            lblVerificarClave_Click(lblVerificarClave, New System.EventArgs())
        End If
        ' A null character is swallowed so the box does not receive it.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub TxtNumserie2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumserie2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter in the second serial box acts like clicking the generate label.
        If KeyAscii = 13 Then
            lblGeneraCodigo_Click(lblGeneraCodigo, New System.EventArgs())
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        TxtClave(0) = _TxtClave_0
        TxtClave(1) = _TxtClave_1
        TxtClave(2) = _TxtClave_2
        TxtClave(3) = _TxtClave_3
    End Sub
    ''' <summary>
    ''' A box that is full passes the cursor on to the next one, in tab order.
    ''' </summary>
    Private Sub TxtNumserie_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If Len(TxtNumserie.Text) = TxtNumserie.MaxLength Then TxtNumserie2.Focus()
    End Sub
    Private Sub _TxtClave_0_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If Len(_TxtClave_0.Text) = _TxtClave_0.MaxLength Then _TxtClave_1.Focus()
    End Sub
    Private Sub _TxtClave_1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If Len(_TxtClave_1.Text) = _TxtClave_1.MaxLength Then _TxtClave_2.Focus()
    End Sub
    Private Sub _TxtClave_2_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If Len(_TxtClave_2.Text) = _TxtClave_2.MaxLength Then _TxtClave_3.Focus()
    End Sub
    ''' <summary>
    ''' Resets both shared fields together with the boxes, so neither step can use values from an
    ''' earlier serial.
    ''' </summary>
    Sub LimpiaNumserie()
        identificador = ""
        numserie = ""
        TxtNumserie.Text = ""
        TxtNumserie2.Text = ""
    End Sub
    Function CompruebaNumserie(ByRef numserie As String) As Boolean
        'Esta función a la vista del validador coge la numserie y comprueba que sea correcta
        Dim serietemp As String
        Dim segundamitad As String
        Dim cadenatemp As String
        CompruebaNumserie = False
        ' Both helpers return "-1" on bad input; then serietemp becomes "-1", whose hex form is
        ' eight characters long, so no branch below trims segundamitad and the final comparison
        ' fails.
        cadenatemp = TrasporInversaNumSerie(numserie)
        cadenatemp = SumaUnCadaDixito(cadenatemp, 10)
        ' The first five characters are read as a decimal number; the second five must end with
        ' that number's hex form.
        serietemp = Strings.Left(cadenatemp, 5)
        segundamitad = Mid(cadenatemp, 6, 5)
        ' Keeps only as many trailing characters as the hex form has, for example 255 gives "FF",
        ' so the last two characters must read "FF"; with five hex digits the whole second half is
        ' compared.
        If Len(Hex(CInt(serietemp))) = 1 Then segundamitad = Mid(segundamitad, 5, 1)
        If Len(Hex(CInt(serietemp))) = 2 Then segundamitad = Mid(segundamitad, 4, 2)
        If Len(Hex(CInt(serietemp))) = 3 Then segundamitad = Mid(segundamitad, 3, 3)
        If Len(Hex(CInt(serietemp))) = 4 Then segundamitad = Mid(segundamitad, 2, 4)
        If segundamitad = Hex(CInt(serietemp)) Then CompruebaNumserie = True
    End Function
    Private Sub Command2_Click()
        numserie = "82LK449B1B"
        Call CompruebaNumserie(numserie)
    End Sub
    Private Function TrasporInversaNumSerie(ByRef numserie As String) As String
        Dim cadenatemp As String
        ' TRANSPOSICIÓN INVERSA
        ' Patrón: 9 1 5 7 3 4 6 10 2 8
        'LA FUNCIÓN DEVUELVE UN STRING DE 10
        If Len(numserie) <> 10 Then
            TrasporInversaNumSerie = "-1"
            Exit Function
        End If
        On Error GoTo ERROR_
        cadenatemp = numserie
        ' Output character k is input character pattern(k), so "ABCDEFGHIJ" becomes "IAEGCDFJBH".
        TrasporInversaNumSerie = Mid(cadenatemp, 9, 1) & Mid(cadenatemp, 1, 1) & Mid(cadenatemp, 5, 1) & Mid(cadenatemp, 7, 1) & Mid(cadenatemp, 3, 1) & "" & Mid(cadenatemp, 4, 1) & Mid(cadenatemp, 6, 1) & Mid(cadenatemp, 10, 1) & Mid(cadenatemp, 2, 1) & Mid(cadenatemp, 8, 1)
        Exit Function
ERROR_:
        TrasporInversaNumSerie = "-1"
    End Function
    Private Function SumaUnCadaDixito(ByRef cadea As String, ByRef loncadea As Byte)
        Dim i As Short 'contador
        Dim cadenatemp As String
        Dim cadeaaux As String
        ' The declared length must match exactly, otherwise the "-1" sentinel is returned.
        If Len(cadea) <> loncadea Then
            SumaUnCadaDixito = "-1"
            Exit Function
        End If
        ' For an odd length the loop stops one short so the last character is left out of the
        ' pairs.
        If loncadea Mod 2 > 0 Then
            i = loncadea - 1
        Else
            i = loncadea
        End If
        On Error GoTo ERROR_

        ' The upper bound is read once at loop start; the extra increment inside the body makes
        ' each pass move two characters, so a length of 10 handles pairs at 1, 3, 5, 7 and 9.
        For i = 1 To i
            cadeaaux = Mid(cadea, i, 2)
            If IsNumeric(cadeaaux) Then
                'tenemos un número
                cadeaaux = CStr(CShort(cadeaaux) + 1)
            ElseIf cadeaaux = "LK" Then
                ' The pair "LK" is mapped to "00" rather than incremented.
                cadeaaux = "00"
            Else
                'tenemos hexadecimal
                cadeaaux = Val("&H" & cadeaaux) + 1
                ' A hex pair is incremented in base 16, for example "7F" becomes "80".
                cadeaaux = Hex(CInt(cadeaaux))
            End If
            ' Padding keeps single-digit results two wide, so "09" becomes "10" but "05" becomes
            ' "06", not "6".
            If Len(cadeaaux) = 1 Then cadeaaux = "0" & cadeaaux
            cadenatemp = cadenatemp & cadeaaux
            i = i + 1
        Next i
        ' For odd lengths the counter ends equal to the length (9 for a length of 9), so the
        ' unpaired last character is appended unchanged; for even lengths it ends one past (11 for
        ' 10).
        If loncadea = i Then
            SumaUnCadaDixito = cadenatemp & Mid(cadea, loncadea, 1)
        Else
            SumaUnCadaDixito = cadenatemp
        End If
        Exit Function
ERROR_:
        SumaUnCadaDixito = "-1"
    End Function
End Class
