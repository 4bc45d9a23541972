' Fills an about dialog with one of three panels chosen by opcion, which the Load handler reads
' once, so the caller sets it before the form loads. Option 1 loads a language-specific RTF file
' from a documents folder under the current working directory; options 2 and 3 fill text boxes
' with fixed role listings. Each case shows its panel only after filling it, and any other value
' leaves every panel as the designer set it.
Imports System.IO

Public Class frm_acerca

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Forms Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Chooses the panel: 1, 2 or 3; it must be set before Show or ShowDialog, since only Load
    ''' reads it.
    ''' </summary>
    Public opcion As Integer
    Private Sub frm_acerca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case opcion
            Case 1 ' dúas posibilidades
                Dim ruta As String
                ' A result of 0 picks the _esp file and 1 the _gal file; any other result leaves
                ' ruta as Nothing.
                Select Case idiomaToInt()
                    Case 0
                        ruta = Directory.GetCurrentDirectory() + "\00 Documentos\Otros\Desarrollo_esp.rtf"
                    Case 1
                        ruta = Directory.GetCurrentDirectory() + "\00 Documentos\Otros\Desarrollo_gal.rtf"
                End Select

                ' The path depends on the working directory, not the executable's folder, so a
                ' different working directory hides the panel; a missing file or a Nothing ruta
                ' makes File.Exists return False and the panel stays hidden.
                If File.Exists(ruta) Then
                    RichTextBox1.LoadFile(ruta)
                    RichTextBox1.Show()
                    Panel_desarrollo.Visible = True
                End If
            Case 2
                ' Chr(13) ends each line and Chr(9) indents it, so each role is followed on the
                ' next line by its indented holder.
                RichTextBox2.Text = "-Decana-Presidente e representante do CPE no Consello Superior dos Colexios de Arquitectos de España:" & Chr(13) & Chr(9) & "Dª LUCÍA RAMOS OTERO" & Chr(13) & "-Secretario:" & Chr(13) & Chr(9) & "D. PABLO NÚÑEZ CASAL" & Chr(13) & "-Tesoreiro-contador:" & Chr(13) & Chr(9) & "D. ANDRÉS GIL NAVARRO" & Chr(13) & "-Vocal:" & Chr(13) & Chr(9) & "D. RAMÓN CASTRO LEDO" & Chr(13) & "-Vocal:" & Chr(13) & Chr(9) & "D. HUGO SERRANO VILA" & Chr(13) & "-Vocal:" & Chr(13) & Chr(9) & "D. IVÁN MOLINA ROCHA" & Chr(13) & "-Vocal en representación da Delegación da Coruña:" & Chr(13) & Chr(9) & "D. DIEGO CAMPOS LAGO" & Chr(13) & "-Presidente da Delegación de A Coruña:" & Chr(13) & Chr(9) & "D. RAÚL MEDINA SOLER" & Chr(13) & "-Presidente da Delegación de Lugo" & Chr(13) & Chr(9) & "D. ÓSCAR VIDAL PRIETO" & Chr(13) & "-Presidente da Delegación de Ourense" & Chr(13) & Chr(9) & "D. TOMÁS BLANCO REY" & Chr(13) & "-Presidente da Delegación de Pontevedra" & Chr(13) & Chr(9) & "D. MARCOS LORENZO CID" & Chr(13) & "-Presidente da Delegación de Vigo" & Chr(13) & Chr(9) & "Dª ELENA DOMÍNGUEZ OLMO" & Chr(13) & "-Presidente da Delegación de Santiago" & Chr(13) & Chr(9) & "D. SERGIO CABRERA MONTE" & Chr(13) & "-Presidente da Delegación de Ferrol" & Chr(13) & Chr(9) & "D. DANIEL ORTEGA VALLE"
                Panel_junta.Visible = True
            Case 3
                ' Same layout as option 2; the doubled Chr(13) leaves a blank line before the last
                ' entry.
                RichTextBox3.Text = "-Presidente" & Chr(13) & Chr(9) & "D. RAMÓN CASTRO LEDO" & Chr(13) & "-Director:" & Chr(13) & Chr(9) & "D. ADRIÁN FUENTES MORA" & Chr(13) & "-Coordinadora:" & Chr(13) & Chr(9) & "Dª NURIA PASCUAL ARES" & Chr(13) & "-Responsable de Formación:" & Chr(13) & Chr(9) & "D. GONZALO REYES BRAVO" & Chr(13) & "-Reponsable de Ediciones:" & Chr(13) & Chr(9) & "D. MARIO DELGADO FRAGA" & Chr(13) & "-Apoyo ediciones:" & Chr(13) & Chr(9) & "Dª INÉS SALGADO" & Chr(13) & "-Responsable de ayudas y subvenciones:" & Chr(13) & Chr(9) & "Dª PILAR VEIGA SEOANE" & Chr(13) & "-Responsable de Informática:" & Chr(13) & Chr(9) & "D. VÍCTOR ARIAS POMBO" & Chr(13) & "-Apoyo informática:" & Chr(13) & Chr(9) & "D. RUBÉN LEMA OUTEIRO" & Chr(13) & "-Administrativa:" & Chr(13) & Chr(9) & "Dª BEATRIZ DURÁN COTO" & Chr(13) & "-Delegado A Coruña" & Chr(13) & Chr(9) & "Dª CLARA VARELA MEIS" & Chr(13) & "-Delegado Lugo" & Chr(13) & Chr(9) & "D. ERNESTO PAZOS RIAL" & Chr(13) & "-Delegado Orense" & Chr(13) & Chr(9) & "D. HÉCTOR BARROS GIRÓN" & Chr(13) & "-Delegado Pontevedra " & Chr(13) & Chr(9) & "Dª EVA LOUREIRO " & Chr(13) & "-Delegao Vigo" & Chr(13) & Chr(9) & "D. JULIO CARBALLO NEIRA" & Chr(13) & "-Delegado Santiago" & Chr(13) & Chr(9) & "D. FÉLIX AMOEDO RIVAS" & Chr(13) & "-Delegado Ferrol" & Chr(13) & Chr(9) & "D. ÁLVARO SEIJAS BUA" & Chr(13) & Chr(13) & "-Representante de los arquitectos de visado" & Chr(13) & Chr(9) & "D. IGNACIO VILLAR CANDA" & Chr(13)
                Panel_cat.Visible = True
        End Select
    End Sub

End Class
