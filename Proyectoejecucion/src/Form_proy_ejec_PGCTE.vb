' A Windows Forms window edits one section of a project document and writes it as a generated RTF
' file in the project folder, in either an assisted mode or a free-text mode. An array of panels
' drives a step navigator: the previous and next links and clicks on the progress control change
' panel_actual, and comprobar_lb_siguiente_y_anterior keeps the links and the progress control in
' step. Choosing assisted mode inserts Pnl_02 after Pnl_01, and choosing text mode removes it.
' Loading reads control values and the text control's contents from the project database and the
' Textos folder. Saving writes them back, regenerates the RTF, records a state and raises
' evento_estado, and the modificado flag decides whether closing saves.
Imports System.Windows.Forms
Imports OleDb
Imports VisualizadorRTF
Imports System.IO
Imports TXTextControl
Imports Idiomas.IdiomasUtilidades
Imports formulario_resx
Imports funciones
Imports controles
Imports controles.Form_Informacion_Rtf
Imports System.Text

Public Class Form_proy_ejec_PGCTE
   Inherits form_resx
   Dim error_txt As String

   ''' <summary>
   ''' oConn_P holds the form's control values and its saved state, while oConn_CAT is only used to
   ''' look up the generated file's name and folder.
   ''' </summary>
   Public oConn_P As OleDbConnection
   Public oConn_G As OleDbConnection
   Public oConn_CAT As OleDbConnection
   ''' <summary>
   ''' Project root path; it is joined directly to the looked-up folder with no separator added,
   ''' whereas the Textos path adds one.
   ''' </summary>
   Public ruta_proxecto As String

   ''' <summary>
   ''' Set by radio changes and text edits, cleared after every save or load, and read only when the
   ''' form closes.
   ''' </summary>
   Dim modificado As Boolean = False
   Dim form_visualizador As VisualizadorRTF.visualizadorRTF

   ''' <summary>
   ''' fichero and directorio are filled by Xerar_rtf and btn_visualizar_Click; Montar_xml_texto
   ''' temporarily replaces fichero with Plantilla and restores it before returning.
   ''' </summary>
   Dim fichero As String
   Dim directorio As String

   ''' <summary>
   ''' Starts with one slot, which the Load handler fills with Pnl_01; Poner_Panel and Quitar_Panel
   ''' resize it and copy its length into PasosTotales.
   ''' </summary>
   Dim paneles(0) As Panel
   Dim panel_actual As Integer = 0

   ''' <summary>
   ''' Base name of the intermediate XML and RTF files built in text mode before they are renamed.
   ''' </summary>
   Public Plantilla As String = "Plantilla"

   ''' <summary>
   ''' Resource base names; the current language's RTF extension is appended to pick the embedded
   ''' file.
   ''' </summary>
   Const RTF_P01_01 As String = "introduccion_pg"

   Const RTF_P02_01 As String = "RTF_PGCTE"

   ''' <summary>
   ''' Raised with "memoria" after each save so the listener can refresh its state.
   ''' </summary>
   Public Event evento_estado(ByVal menu As String)

   Public Sub New()
      MyBase.New()
      InitializeComponent()
      AddHandler MyBase.Closing, AddressOf Form_proy_ejec_PGCTE_Closing
      AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
   End Sub

   Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
      If panel_actual > 0 Then
         panel_actual -= 1

         For f = 0 To paneles.Length - 1
            paneles(f).Visible = False
         Next
         paneles(panel_actual).Visible = True
         paneles(panel_actual).BringToFront()
      End If
      ' PosicionActual is 1-based, so panel index 0 is shown as position 1.
      progressCaracteristicas.PosicionActual = panel_actual + 1
      comprobar_lb_siguiente_y_anterior()
   End Sub

   Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
      If panel_actual < paneles.Length - 1 Then
         panel_actual += 1
         For f = 0 To paneles.Length - 1
            paneles(f).Visible = False
         Next
         paneles(panel_actual).Visible = True
         paneles(panel_actual).BringToFront()
      End If
      progressCaracteristicas.PosicionActual = panel_actual + 1
      comprobar_lb_siguiente_y_anterior()
   End Sub

   Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
      Dim ancho_componente_pulsado As Integer = CInt(sender.size.width)
      Dim pasos As Integer = CInt(progressCaracteristicas.PasosTotales)

      ' Each step takes an equal share of the width; with a width of 300 and 3 steps, a click at
      ' X=250 gives Floor(250/100) = 2, the third panel.
      Dim objetivo As Integer = Math.Floor(e.X / (ancho_componente_pulsado / pasos))

      ' A click that maps to PasosTotales or beyond, as at the far right edge, is ignored.
      If objetivo < progressCaracteristicas.PasosTotales And objetivo >= 0 Then
         'Parece que el click está dentro de los limites del componente
         If objetivo = panel_actual Then
            'No hace falta que cambiamos nada ya que estamos en la misma posición
         Else
            'Hay que cambiar el panel dentro del componente
            panel_actual = objetivo

            For f = 0 To paneles.Length - 1
               paneles(f).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
         End If
      End If
      progressCaracteristicas.PosicionActual = panel_actual + 1
      comprobar_lb_siguiente_y_anterior()
   End Sub

   ''' <summary>
   ''' Hides next on the last step, previous on the first, and the whole progress control when there
   ''' is only one step.
   ''' </summary>
   Private Sub comprobar_lb_siguiente_y_anterior()

      If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
         Lkl_seguinte.Visible = False
      Else
         Lkl_seguinte.Visible = True
      End If


      If progressCaracteristicas.PosicionActual = 1 Then
         Lkl_anterior.Visible = False
      Else
         Lkl_anterior.Visible = True
      End If

      If progressCaracteristicas.PasosTotales <= 1 Then
         progressCaracteristicas.Visible = False
      Else
         progressCaracteristicas.Visible = True
      End If
   End Sub

   ''' <summary>
   ''' Inserts p directly after p_anterior, only when p is absent and p_anterior is present. With
   ''' {Pnl_01}, i = 1, the array grows to two slots, the shift loop from 1 down to 2 does not run,
   ''' and Pnl_02 lands at index 1. With {A,B,C} and insertion after A, C moves to 3 and B to 2,
   ''' then p takes index 1.
   ''' </summary>
   Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
      Dim pos_p As Integer = Array.IndexOf(paneles, p)

      Dim pos_p_anterior As Integer = Array.IndexOf(paneles, p_anterior)

      If pos_p = -1 And pos_p_anterior > -1 Then
         'Sólo añadimos el panel si no esta dentro de paneles
         Dim i As Integer = paneles.Length
         ReDim Preserve paneles(i)
         For j As Integer = i To pos_p_anterior + 2 Step -1
            paneles(j) = paneles(j - 1)
         Next
         ' Sent to the back so it does not cover the panel currently shown, even though it is made
         ' visible.
         p.SendToBack()
         p.Visible = True
         paneles(pos_p_anterior + 1) = p

         progressCaracteristicas.PasosTotales = paneles.Length
         comprobar_lb_siguiente_y_anterior()

      End If
   End Sub


   ''' <summary>
   ''' Shifts every later entry one place left and drops the last slot. With {Pnl_01,Pnl_02},
   ''' removing index 1 runs no shifts and ReDim to index 0 leaves {Pnl_01}.
   ''' </summary>
   Private Sub Quitar_Panel(ByVal p As Panel)
      Dim pos_p As Integer = Array.IndexOf(paneles, p)

      If pos_p > -1 Then
         paneles(pos_p).Visible = False
         Dim i As Integer = paneles.Length
         For j As Integer = pos_p To i - 2
            paneles(j) = paneles(j + 1)
         Next

         ReDim Preserve paneles(i - 2)
         progressCaracteristicas.PasosTotales = paneles.Length
         comprobar_lb_siguiente_y_anterior()
      End If
   End Sub

   Public Overrides Sub recargar_formulario()
      Cargar_idioma_Pnl_01(CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas))
   End Sub

   ''' <summary>
   ''' Loads the info RTF for the given language into the information control, passing empty title
   ''' and column values.
   ''' </summary>
   Private Sub Cargar_idioma_Pnl_01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
      Dim f As Stream
      f = Get_Stream_Recurso_Incrustado((RTF_P01_01) & (get_extenxion_rtf_del_idioma(idioma)))


      Dim csv_p3_1_RTF_recurso_titulo As String = ""
      Dim csv_p3_1_RTF_recurso_columna As String = ""

      Dim csv_p3_1_RTF_documentos_titulo As String = csv_p3_1_RTF_recurso_titulo
      Dim csv_p3_1_RTF_documentos_columna As String = ""


      Control_informacion_P01_01.Cargar_RTF(f, Windows.Forms.RichTextBoxStreamType.RichText, csv_p3_1_RTF_recurso_titulo, csv_p3_1_RTF_recurso_columna, csv_p3_1_RTF_documentos_titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
   End Sub

   Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
      Dim c As Cursor = Me.Cursor

      Me.Cursor = Cursors.WaitCursor
      grabar_estado()
      Me.Cursor = c
   End Sub
   ''' <summary>
   ''' Saves the data and records state 1; grabar_estado_finalizar does the same but records state
   ''' 2.
   ''' </summary>
   Private Sub grabar_estado()
      grabar_datos()
      'La variable Id_Form la hereda de la clase pai
      funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
      RaiseEvent evento_estado("memoria")
   End Sub
   Private Sub grabar_estado_finalizar()

      grabar_datos()
      'La variable Id_Form la hereda de la clase pai
      funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
      RaiseEvent evento_estado("memoria")
   End Sub

   Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
      Dim c As Cursor = Me.Cursor

      Me.Cursor = Cursors.WaitCursor
      grabar_estado_finalizar()
      Me.Cursor = c
   End Sub

   Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
      Me.Close()
   End Sub

   ''' <summary>
   ''' Control values go to the table named after the form plus "_controis". In text mode the text
   ''' is stored before the document is regenerated.
   ''' </summary>
   Private Sub grabar_datos()
      Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
      If Radio_01_texto.Checked Then
         grabar_datos_textcontrol()
      End If
      Xerar_rtf()
      modificado = False
   End Sub

   Private Sub grabar_datos_textcontrol()
      Dim def(0) As controles.TextControl_01
      def(0) = TextControl_011
      ' The same folder (project root, "07 BD", "Textos", form name) is read back by Cargar_datos.
      funciones.funciones.Gardar_TextControis(def, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

   End Sub

   ''' <summary>
   ''' With neither radio checked, no document is generated.
   ''' </summary>
   Private Sub Xerar_rtf()
      fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")
      directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_CAT, "documentos")

      If Radio_01_asistencia.Checked Then
         Xerar_RTF_asistencia_Si()
      ElseIf Radio_01_texto.Checked Then
         Montar_xml_texto(fichero, directorio)
      End If
   End Sub

   ''' <summary>
   ''' Assisted mode writes fixed text: the embedded RTF for the current language is loaded into the
   ''' hidden text control and saved as the catalogue file name plus "_gen.rtf".
   ''' </summary>
   Private Sub Xerar_RTF_asistencia_Si()

      Dim rtf As String = ""
      Dim s As New System.IO.StreamReader(Get_Stream_Recurso_Incrustado((RTF_P02_01) & (get_extenxion_rtf_del_idioma(idiomaToInt()))))
      rtf = s.ReadToEnd
      s.Close()
      With Me.TextControl_08_invisible

         ' Clearing the text and moving the selection to the start makes the load replace all
         ' content rather than insert at the old caret.
         .TextControl.Text = ""
         .TextControl.Select(0, 0)
         .TextControl.Selection.Load(rtf, TXTextControl.StringStreamType.RichTextFormat)
         .TextControl.Save(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", TXTextControl.StreamType.RichTextFormat)
      End With
   End Sub

   ''' <summary>
   ''' Writes Plantilla.xml holding a title, lets clase_xml build Plantilla_gen.rtf from it, inserts
   ''' the user's text, then renames the result to the catalogue file name.
   ''' </summary>
   Private Sub Montar_xml_texto(ByVal fich As String, ByVal dir As String)

      Dim old_fichero As String = fich
      fichero = Plantilla
      Dim texto As String = ""
      ' The False argument overwrites any earlier XML, which is written as UTF-8.
      Dim sw As New System.IO.StreamWriter(ruta_proxecto & dir & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
      Dim rf As New clase_xml(oConn_P, oConn_CAT, ruta_proxecto, idioma, Nothing)

      texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
      texto &= "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
      texto &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_pliego_cte", False, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "")) & "</titulo_rtf>"

      ' The accent conversion covers everything built so far, and the closing tag is written
      ' afterwards.
      texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)

      sw.WriteLine(texto)

      sw.WriteLine("</informe>")
      sw.Close()

      rf.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

      Dim fich_old As String = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & old_fichero & "_gen.rtf"
      Dim fich_new As String = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
      Dim fich_base As String = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero

      Dim def(0) As String
      Dim datos(0) As controles.TextControl_01
      def(0) = "mem_texto_rtf_mem"
      datos(0) = TextControl_011
      ' def and datos are parallel arrays: each insertion name is paired with the control at the
      ' same index, here the user's text at "mem_texto_rtf_mem".
      funciones.funciones.Insertar_textos_TXTextControl(def, datos, fich_base, TextControl_08_invisible.TextControl, "_gen.rtf")

      'Convertimos el rtf anterior en el nuevo insertandole los valores de memoria

      If System.IO.File.Exists(fich_old) Then
         ' File.Move does not overwrite, so the old file is deleted first. A failed delete makes
         ' the move fail too, and that failure is shown to the user.
         Try
            System.IO.File.Delete(fich_old)
         Catch ex As Exception
         End Try
      End If
      Try
         System.IO.File.Move(fich_new, fich_old)
      Catch ex As Exception
         mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
      End Try
      ' Restores the catalogue name so later code builds paths to the renamed file.
      fichero = old_fichero
   End Sub

   ''' <summary>
   ''' Pnl_01 becomes the only step before the language text and the saved values are loaded.
   ''' </summary>
   Private Sub Form_proy_ejec_PGCTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      panel_actual = 0
      paneles(panel_actual) = Pnl_01
      paneles(panel_actual).Visible = True
      paneles(panel_actual).BringToFront()
      Cargar_idioma_Pnl_01(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))
      Cargar_datos()
   End Sub

   Private Sub Cargar_datos()
      Dim def(0) As controles.TextControl_01
      def(0) = TextControl_011

      Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
      funciones.funciones.Cargar_TextControis(def, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
      ' If loading values fires the change handlers, they set modificado; clearing it last means a
      ' freshly loaded form does not count as edited.
      modificado = False
   End Sub

   ''' <summary>
   ''' Switching radios fires both handlers, and each one marks the form modified. Inserting Pnl_02
   ''' again does nothing if it is already present.
   ''' </summary>
   Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
      If Radio_01_asistencia.Checked Then
         TPanel.ocultar_des()
         TPanel.Visible = False
         Poner_Panel(Pnl_02, Pnl_01)
         progressCaracteristicas.Visible = True

      End If

      modificado = True
   End Sub

   Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
      If Radio_01_texto.Checked Then
         Quitar_Panel(Pnl_02)
         progressCaracteristicas.Visible = False
         TPanel.mostrar_des()
         TPanel.Visible = True
      End If

      modificado = True
   End Sub

   Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
      modificado = True
   End Sub
   ''' <summary>
   ''' Saves first so the viewer shows the current content, and closes any earlier viewer so only
   ''' one stays open.
   ''' </summary>
   Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
       grabar_datos()
       ' With neither mode chosen grabar_datos writes no document, so there is none to show.
       If Not (Radio_01_asistencia.Checked Or Radio_01_texto.Checked) Then Exit Sub
       fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
       directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
       If Not form_visualizador Is Nothing Then
           form_visualizador.Close()
       End If
       form_visualizador = New VisualizadorRTF.visualizadorRTF
       ' The path matches the file that Xerar_rtf writes in both modes.
       form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
       form_visualizador.MdiParent = Me.MdiParent
       form_visualizador.Show()
   End Sub

   ''' <summary>
   ''' Closing saves with state 1 only when something changed since the last save or load.
   ''' </summary>
   Private Sub Form_proy_ejec_PGCTE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
       If modificado Then
           grabar_estado()
       End If
   End Sub
End Class
