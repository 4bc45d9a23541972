' Controls which follow-up panels and warnings are visible for questions P06_09 to P06_14 of the
' DB_HS form, and loads the RTF help texts for the P06_11, P06_14 and P07 information controls in
' the chosen language. Each Yes/No radio handler acts only when its own button becomes checked. A
' Yes answer usually reveals nested TPanel containers by calling mostrar_des and then setting
' Visible = True; a No answer reverses this with ocultar_des and Visible = False, and inner answer
' pairs show or hide a Control_advertencia. State is shared only in the P06_10 branch: its
' handlers and the facade list in control_fachadas both feed Actualizar_as_fachadas, which has to
' be rerun whenever either input may have changed. The Cargar_idioma_* routines build an
' embedded-resource name from a base constant plus the language extension and pass the stream to
' Cargar_RTF.
Imports Tipos_de_datos.Estructuras
Imports funciones.Funciones

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Base name of the embedded RTF resource for the two P06_11 information controls.
    ''' Cargar_idioma_Panel_DB_HS_06_11 appends the extension from get_extenxion_rtf_del_idioma
    ''' before the lookup, so one base name serves every language.
    ''' </summary>
    Private Const RTF_P06_11_01 As String = "DB_HS_Fachadas_Info_P06_10_01"

    ''' <summary>
    ''' Base resource name for Control_informacion_P07_01. Cargar_idioma_Panel_DB_HS_07 adds the
    ''' language extension to it.
    ''' </summary>
    Private Const RTF_P07_01 As String = "DB_HS_RTF_condicions_esixidas"
    ''' <summary>
    ''' Base resource name for Control_informacion_P07_02, completed in the same way in
    ''' Cargar_idioma_Panel_DB_HS_07.
    ''' </summary>
    Private Const RTF_P07_02 As String = "DB_HS_RTF_Cubertas_P07_02"

    ''' <summary>
    ''' Base resource name loaded into Control_informacion_P06_14_01 by
    ''' Cargar_idioma_Panel_DB_HS_06_14. The P31 in its name has no other use in this class.
    ''' </summary>
    Private Const RTF_P31_01 As String = "DB_HS_C_informacion_P31_01"

    ''' <summary>
    ''' Receives the second RTF load in Cargar_idioma_Panel_DB_HS_07. WithEvents lets Handles
    ''' clauses in this partial class bind to its events.
    ''' </summary>
    Friend WithEvents Control_informacion_P07_02 As controles.Control_informacion

    ''' <summary>
    ''' A No answer to P06_09_01 collapses all three follow-up panels, each with ocultar_des before
    ''' Visible = False, the pairing used by every hide in this file. The Checked test matters
    ''' because CheckedChanged also fires on the button that is losing its check. Without the test,
    ''' switching to the other answer would run this hide code too.
    ''' </summary>
    Private Sub Radio_P06_09_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_No.CheckedChanged
        If Me.Radio_P06_09_01_No.Checked Then
            Me.TPanel_P06_09_01.ocultar_des()
            Me.TPanel_P06_09_01.Visible = False
            Me.TPanel_P06_09_02.ocultar_des()
            Me.TPanel_P06_09_02.Visible = False
            Me.TPanel_P06_09_03.ocultar_des()
            Me.TPanel_P06_09_03.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The Si_01 pair drives Control_advertencia_P06_09_01: Yes hides the warning and No, in the
    ''' next handler, shows it. After any switch within the pair, the warning matches the answer
    ''' just chosen.
    ''' </summary>
    Private Sub Radio_P06_09_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_09_01_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_09_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_09_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_09_01_Si_01_No.Checked Then
            Me.Control_advertencia_P06_09_01.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same Yes-hides, No-shows pattern, here for Control_advertencia_P06_09_02.
    ''' </summary>
    Private Sub Radio_P06_09_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si_02_Si.CheckedChanged
        If Me.Radio_P06_09_01_Si_02_Si.Checked Then
            Me.Control_advertencia_P06_09_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_09_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si_02_No.CheckedChanged
        If Me.Radio_P06_09_01_Si_02_No.Checked Then
            Me.Control_advertencia_P06_09_02.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern again for the third panel's warning, Control_advertencia_P06_09_03.
    ''' </summary>
    Private Sub Radio_P06_09_01_Si_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si_03_Si.CheckedChanged
        If Me.Radio_P06_09_01_Si_03_Si.Checked Then
            Me.Control_advertencia_P06_09_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_09_01_Si_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_09_01_Si_03_No.CheckedChanged
        If Me.Radio_P06_09_01_Si_03_No.Checked Then
            Me.Control_advertencia_P06_09_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A Yes answer opens both follow-up panels, attaches Panel_DB_HS_06_11 and reruns the facade
    ''' check. The order matters: the check runs last so it sees the current state of
    ''' Radio_P06_10_01_Si_01_Si.
    ''' </summary>
    Private Sub Radio_P06_10_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si.CheckedChanged
        If Me.Radio_P06_10_01_Si.Checked Then
            Me.TPanel_P06_10_01.mostrar_des()
            Me.TPanel_P06_10_01.Visible = True
            Me.TPanel_P06_10_02.mostrar_des()
            Me.TPanel_P06_10_02.Visible = True
            ' Poner_Panel gets Panel_DB_HS_06_11 first and Panel_DB_HS_06_10 second. The No
            ' handler undoes this by passing Panel_DB_HS_06_11 alone to Quitar_Panel.
            Me.Poner_Panel(Me.Panel_DB_HS_06_11, Me.Panel_DB_HS_06_10)
            Me.Actualizar_as_fachadas()

        End If
    End Sub
    ''' <summary>
    ''' Reverses the Yes handler: it hides both follow-up panels, removes Panel_DB_HS_06_11 and
    ''' reruns the facade check. It then closes the figure panel as a separate step.
    ''' </summary>
    Private Sub Radio_P06_10_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_No.CheckedChanged
        If Me.Radio_P06_10_01_No.Checked Then
            Me.TPanel_P06_10_01.ocultar_des()
            Me.TPanel_P06_10_01.Visible = False
            Me.TPanel_P06_10_02.ocultar_des()
            Me.TPanel_P06_10_02.Visible = False
            Quitar_Panel(Me.Panel_DB_HS_06_11)
            Actualizar_as_fachadas()
            ' Must stay after Actualizar_as_fachadas. That routine shows the figure panel when a
            ' grade "5" facade exists and Radio_P06_10_01_Si_01_Si is still checked. Hiding the
            ' panel last keeps the figure closed whenever P06_10_01 is answered No.
            Me.TPanel_P06_10_Figura_2_11.ocultar_des()
            Me.TPanel_P06_10_Figura_2_11.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Decides whether the nested panel TPanel_P06_10_01_01 and the figure panel
    ''' TPanel_P06_10_Figura_2_11 are shown. Both are shown only when at least one facade in
    ''' control_fachadas has impermeability grade "5" and Radio_P06_10_01_Si_01_Si is checked. In
    ''' every other case both are hidden. It reads the current facade list on every call, so callers
    ''' run it whenever either condition may have changed.
    ''' </summary>
    Private Sub Actualizar_as_fachadas()
        ' Becomes True once a facade with grade "5" is found. It stays False when the array is
        ' Nothing or empty, which leads to the hide branch below.
        Dim hay_fachada_invertida As Boolean = False
        Dim long_fach As Integer
        Dim i_total_fachadas As Integer
        ' When no facade array exists yet, the scan is skipped instead of indexing Nothing, and
        ' both panels end up hidden.
        If Not Me.control_fachadas.Fachadas.Fachadas Is Nothing Then
            With Me.control_fachadas.Fachadas

                ' Highest valid index. For three facades it is 2; for an empty array it is -1, so
                ' the For body never runs.
                long_fach = .Fachadas.Length - 1

                For i_total_fachadas = 0 To long_fach
                    ' Plain string equality, so only the exact text "5" counts; " 5" or "05" would
                    ' not match. Example: grades "3", "5", "2" set the flag at index 1, and Exit
                    ' For skips index 2.
                    If .Fachadas(i_total_fachadas).sGrao_impermeabilidade_CTE = "5" Then
                        hay_fachada_invertida = True
                        Exit For
                    End If
                Next
            End With
        End If
        ' Showing the panels needs both inputs: the facade result tested here and the current
        ' radio answer tested inside.
        If hay_fachada_invertida Then

            ' The radio is read at call time, not passed in. That is why each handler that changes
            ' this answer, or opens P06_10_01, calls the routine after its own changes.
            If Me.Radio_P06_10_01_Si_01_Si.Checked Then
                Me.TPanel_P06_10_01_01.mostrar_des()
                Me.TPanel_P06_10_01_01.Visible = True

                Me.TPanel_P06_10_Figura_2_11.mostrar_des()
                Me.TPanel_P06_10_Figura_2_11.Visible = True
            Else
                Me.TPanel_P06_10_01_01.ocultar_des()
                Me.TPanel_P06_10_01_01.Visible = False

                Me.TPanel_P06_10_Figura_2_11.ocultar_des()
                Me.TPanel_P06_10_Figura_2_11.Visible = False
            End If

        Else
            ' No grade "5" facade was found, so both panels are hidden whatever the radio answer.
            ' A checked Si_01_Si on its own never opens them.
            Me.TPanel_P06_10_01_01.ocultar_des()
            Me.TPanel_P06_10_01_01.Visible = False

            Me.TPanel_P06_10_Figura_2_11.ocultar_des()
            Me.TPanel_P06_10_Figura_2_11.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Reruns the facade check so that a Yes answer opens the nested and figure panels when a grade
    ''' "5" facade is present.
    ''' </summary>
    Private Sub Radio_P06_10_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_10_01_Si_01_Si.Checked Then
            Actualizar_as_fachadas()
        End If

    End Sub
    ''' <summary>
    ''' Actualizar_as_fachadas runs first and the explicit hide follows, so the figure panel ends up
    ''' hidden however the check turns out.
    ''' </summary>
    Private Sub Radio_P06_10_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_10_01_Si_01_No.Checked Then
            Actualizar_as_fachadas()
            Me.TPanel_P06_10_Figura_2_11.ocultar_des()
            Me.TPanel_P06_10_Figura_2_11.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Third-level pair: Yes hides Control_advertencia_P06_10_01 and No shows it.
    ''' </summary>
    Private Sub Radio_P06_10_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_10_01_Si_01_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_10_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_10_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_10_01_Si_01_Si_01_No.Checked Then
            Me.Control_advertencia_P06_10_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same warning pattern for Control_advertencia_P06_10_02.
    ''' </summary>
    Private Sub Radio_P06_10_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si_02_Si.CheckedChanged
        If Me.Radio_P06_10_01_Si_02_Si.Checked Then
            Me.Control_advertencia_P06_10_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_10_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_10_01_Si_02_No.CheckedChanged
        If Me.Radio_P06_10_01_Si_02_No.Checked Then
            Me.Control_advertencia_P06_10_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Loads the help text for the P06_11 information controls in the given language. The resource
    ''' name is RTF_P06_11_01 followed by the extension that get_extenxion_rtf_del_idioma returns
    ''' for idioma, read through Get_Stream_Recurso_Incrustado.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_06_11(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim RTF_INFO As IO.Stream
        Dim direccion_RTF_Contenido As String = ""
        ' Set from direccion_RTF_Contenido, so the header address is empty, like the content and
        ' footer addresses passed to Cargar_RTF.
        Dim direccion_RTF_Cabecera As String = direccion_RTF_Contenido
        Dim direccion_RTF_Pie As String = ""

        RTF_INFO = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P06_11_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_11_01.Cargar_RTF(RTF_INFO, RichTextBoxStreamType.RichText, direccion_RTF_Contenido, direccion_RTF_Cabecera, direccion_RTF_Pie, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        ' Gets the same RTF_INFO object as the previous line; no second resource lookup is made.
        Me.Control_informacion_P06_11_02.Cargar_RTF(RTF_INFO, RichTextBoxStreamType.RichText, direccion_RTF_Contenido, direccion_RTF_Cabecera, direccion_RTF_Pie, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' P06_11_01 has no follow-up panel in this class; its pair only toggles
    ''' Control_advertencia_P06_11_01.
    ''' </summary>
    Private Sub Radio_P06_11_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_01_Si.CheckedChanged
        If Me.Radio_P06_11_01_Si.Checked Then
            Me.Control_advertencia_P06_11_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_11_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_01_No.CheckedChanged
        If Me.Radio_P06_11_01_No.Checked Then
            Me.Control_advertencia_P06_11_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Yes opens TPanel_P06_11_02_01. The Si_01 pair further down then drives
    ''' Control_advertencia_P06_11_02.
    ''' </summary>
    Private Sub Radio_P06_11_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_02_Si.CheckedChanged
        If Me.Radio_P06_11_02_Si.Checked Then
            Me.TPanel_P06_11_02_01.mostrar_des()
            Me.TPanel_P06_11_02_01.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Hides TPanel_P06_11_02_01 only. This handler does not reset the inner answers or the Visible
    ''' value of Control_advertencia_P06_11_02.
    ''' </summary>
    Private Sub Radio_P06_11_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_02_No.CheckedChanged
        If Me.Radio_P06_11_02_No.Checked Then
            Me.TPanel_P06_11_02_01.ocultar_des()
            Me.TPanel_P06_11_02_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P06_11_02_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_02_Si_01_Si.CheckedChanged
        If Me.Radio_P06_11_02_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_11_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_11_02_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_02_Si_01_No.CheckedChanged
        If Me.Radio_P06_11_02_Si_01_No.Checked Then
            Me.Control_advertencia_P06_11_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' P06_11_03 and P06_11_04 follow the plain warning pattern and have no panels.
    ''' </summary>
    Private Sub Radio_P06_11_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_03_Si.CheckedChanged
        If Me.Radio_P06_11_03_Si.Checked Then
            Me.Control_advertencia_P06_11_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_11_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_03_No.CheckedChanged
        If Me.Radio_P06_11_03_No.Checked Then
            Me.Control_advertencia_P06_11_03.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_11_04_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_04_Si.CheckedChanged
        If Me.Radio_P06_11_04_Si.Checked Then
            Me.Control_advertencia_P06_11_04.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_11_04_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_11_04_No.CheckedChanged
        If Me.Radio_P06_11_04_No.Checked Then
            Me.Control_advertencia_P06_11_04.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Yes opens all three P06_12 panels together. Each Si_0n pair below toggles the
    ''' Control_advertencia_P06_12_0n with the same number.
    ''' </summary>
    Private Sub Radio_P06_12_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si.CheckedChanged
        If Me.Radio_P06_12_01_Si.Checked Then
            Me.TPanel_P06_12_01.mostrar_des()
            Me.TPanel_P06_12_01.Visible = True
            Me.TPanel_P06_12_02.mostrar_des()
            Me.TPanel_P06_12_02.Visible = True
            Me.TPanel_P06_12_03.mostrar_des()
            Me.TPanel_P06_12_03.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' No hides the same three panels in the same order, pairing ocultar_des with Visible = False
    ''' each time.
    ''' </summary>
    Private Sub Radio_P06_12_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_No.CheckedChanged
        If Me.Radio_P06_12_01_No.Checked Then
            Me.TPanel_P06_12_01.ocultar_des()
            Me.TPanel_P06_12_01.Visible = False
            Me.TPanel_P06_12_02.ocultar_des()
            Me.TPanel_P06_12_02.Visible = False
            Me.TPanel_P06_12_03.ocultar_des()
            Me.TPanel_P06_12_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P06_12_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_12_01_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_12_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_12_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_12_01_Si_01_No.Checked Then
            Me.Control_advertencia_P06_12_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_12_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si_02_Si.CheckedChanged
        If Me.Radio_P06_12_01_Si_02_Si.Checked Then
            Me.Control_advertencia_P06_12_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_12_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si_02_No.CheckedChanged
        If Me.Radio_P06_12_01_Si_02_No.Checked Then
            Me.Control_advertencia_P06_12_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_12_01_Si_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si_03_Si.CheckedChanged
        If Me.Radio_P06_12_01_Si_03_Si.Checked Then
            Me.Control_advertencia_P06_12_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_12_01_Si_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_12_01_Si_03_No.CheckedChanged
        If Me.Radio_P06_12_01_Si_03_No.Checked Then
            Me.Control_advertencia_P06_12_03.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' A Yes answer opens TPanel_P06_13_01. The second-level panel TPanel_P06_13_01_01 is toggled
    ''' only by the Radio_P06_13_01_Si_01 pair, not here.
    ''' </summary>
    Private Sub Radio_P06_13_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_13_01_Si.CheckedChanged
        If Me.Radio_P06_13_01_Si.Checked Then
            Me.TPanel_P06_13_01.mostrar_des()
            Me.TPanel_P06_13_01.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Hiding TPanel_P06_13_01 leaves the Visible value of TPanel_P06_13_01_01 unchanged; only the
    ''' Si_01 pair below changes it.
    ''' </summary>
    Private Sub Radio_P06_13_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_13_01_No.CheckedChanged
        If Me.Radio_P06_13_01_No.Checked Then
            Me.TPanel_P06_13_01.ocultar_des()
            Me.TPanel_P06_13_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Second level of the P06_13 chain: this pair toggles TPanel_P06_13_01_01, and the Si_01_Si_01
    ''' pair then toggles Control_advertencia_P06_13_01.
    ''' </summary>
    Private Sub Radio_P06_13_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_13_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_13_01_Si_01_Si.Checked Then
            Me.TPanel_P06_13_01_01.mostrar_des()
            Me.TPanel_P06_13_01_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_13_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_13_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_13_01_Si_01_No.Checked Then
            Me.TPanel_P06_13_01_01.ocultar_des()
            Me.TPanel_P06_13_01_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P06_13_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_13_01_Si_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_13_01_Si_01_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_13_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_13_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_13_01_Si_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_13_01_Si_01_Si_01_No.Checked Then
            Me.Control_advertencia_P06_13_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Loads the resource named by RTF_P31_01 plus the language extension into
    ''' Control_informacion_P06_14_01, the only control filled by this routine.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_06_14(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim RTF_INFO As IO.Stream
        Dim direccion_RTF_Contenido As String = ""
        Dim direccion_RTF_Cabecera As String = direccion_RTF_Contenido
        Dim direccion_RTF_Pie As String = ""

        RTF_INFO = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P31_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P06_14_01.Cargar_RTF(RTF_INFO, RichTextBoxStreamType.RichText, direccion_RTF_Contenido, direccion_RTF_Cabecera, direccion_RTF_Pie, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub
    ''' <summary>
    ''' Yes opens both P06_14 panels. The first is followed by a warning pair, the second by a pair
    ''' that opens a further panel.
    ''' </summary>
    Private Sub Radio_P06_14_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si.CheckedChanged
        If Me.Radio_P06_14_01_Si.Checked Then
            Me.TPanel_P06_14_01.mostrar_des()
            Me.TPanel_P06_14_01.Visible = True
            Me.TPanel_P06_14_02.mostrar_des()
            Me.TPanel_P06_14_02.Visible = True
        End If

    End Sub
    Private Sub Radio_P06_14_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_No.CheckedChanged
        If Me.Radio_P06_14_01_No.Checked Then
            Me.TPanel_P06_14_01.ocultar_des()
            Me.TPanel_P06_14_01.Visible = False
            Me.TPanel_P06_14_02.ocultar_des()
            Me.TPanel_P06_14_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P06_14_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si_01_Si.CheckedChanged
        If Me.Radio_P06_14_01_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_14_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_14_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si_01_No.CheckedChanged
        If Me.Radio_P06_14_01_Si_01_No.Checked Then
            Me.Control_advertencia_P06_14_01.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Third level: Yes opens TPanel_P06_14_02_01, and the Si_02_Si_01 pair then toggles
    ''' Control_advertencia_P06_14_02.
    ''' </summary>
    Private Sub Radio_P06_14_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si_02_Si.CheckedChanged
        If Me.Radio_P06_14_01_Si_02_Si.Checked Then
            Me.TPanel_P06_14_02_01.mostrar_des()
            Me.TPanel_P06_14_02_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P06_14_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si_02_No.CheckedChanged
        If Me.Radio_P06_14_01_Si_02_No.Checked Then
            Me.TPanel_P06_14_02_01.ocultar_des()
            Me.TPanel_P06_14_02_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P06_14_01_Si_02_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si_02_Si_01_Si.CheckedChanged
        If Me.Radio_P06_14_01_Si_02_Si_01_Si.Checked Then
            Me.Control_advertencia_P06_14_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P06_14_01_Si_02_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P06_14_01_Si_02_Si_01_No.CheckedChanged
        If Me.Radio_P06_14_01_Si_02_Si_01_No.Checked Then
            Me.Control_advertencia_P06_14_02.Visible = True
        End If
    End Sub



    ''' <summary>
    ''' Loads both P07 information controls in the given language, using empty addresses as in the
    ''' other loaders.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_07(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim RTF_INFO As IO.Stream
        Dim direccion_RTF_Contenido As String = ""
        Dim direccion_RTF_Cabecera As String = direccion_RTF_Contenido
        Dim direccion_RTF_Pie As String = ""

        RTF_INFO = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P07_01.Cargar_RTF(RTF_INFO, RichTextBoxStreamType.RichText, direccion_RTF_Contenido, direccion_RTF_Cabecera, direccion_RTF_Pie, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        ' RTF_INFO is reassigned before the second Cargar_RTF, so each P07 control gets the stream
        ' opened for its own name: RTF_P07_01 first, then RTF_P07_02.
        RTF_INFO = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P07_02.Cargar_RTF(RTF_INFO, RichTextBoxStreamType.RichText, direccion_RTF_Contenido, direccion_RTF_Cabecera, direccion_RTF_Pie, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub


End Class
