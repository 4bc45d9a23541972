' Form event handlers keep a shared modificado flag, move a set of panels in and out, and open a
' preview and a help dialog. Edits and radio changes set modificado, and the Closing handler saves
' data and then state only when that flag is set. Choosing Radio_01_asistencia or Radio_01_texto
' switches between the five-panel stack and TPanel. The preview button writes the RTF file first
' and then opens a new viewer on it.
Imports Acceso_datos.Acceso_datos
Imports Tipos_datos.Tipos_campos
Imports funciones
Partial Public Class frm_instal_aguaf

    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Pairs a textbox with the name and table it belongs to.
    ''' </summary>
    Public Structure Text_box_no_gen
        Public textbox As TextBox
        Public nombre As String
        Public tabla As String
    End Structure
    Public Structure radio_no_gen
        Public radio As controles.control_radio_flat
        Public nombre As String
        Public tabla As String
        Public texto As String
    End Structure
    ''' <summary>
    ''' Groups the three controls of one device row with the integer id of its local.
    ''' </summary>
    Friend Structure desc_aparatos
        Friend aparato As TextBox
        Friend ubicacion As controles.control_combo_flat
        Friend caudal As controles.Textbox_num
        Friend id_local As Integer
    End Structure
    Friend Structure desc_locales
        Friend id As Integer
        Friend id_planta As Integer
        Friend sNombre As String
    End Structure
#Region "definiciones"

    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Delegate Sub evento_imagenEventHandler(ByVal memoria As String, ByVal valor As Integer)

#End Region


    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' Returns True only when the query succeeds and returns at least one row. An error text or an
    ''' empty table gives False.
    ''' </summary>
    Private Function Existen_locales() As Boolean

        Existen_locales = True
        Dim myds As DataSet
        acceso_bd.conexion = oConn_P 'abrimos la conexion
        myds = acceso_bd.ejecuta_consulta("SELECT * FROM Pro_Nec_Niv_Tab", error_txt)
        ' The connection is closed before error_txt is checked, so it is closed on the error path
        ' too.
        acceso_bd.cerrar_conexion()
        If error_txt = "" Then
            With myds.Tables(0)
                If .Rows.Count = 0 Then Return False
            End With
        Else
            Return False
        End If


    End Function

  
    Private Sub radio_pre_otr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_pre_otr.CheckedChanged
        If Me.radio_pre_otr.Checked Then
            funciones.funciones.Visualizar_Controls(Me.Ins_Agu_Fri_Cal_Pre_Gru, False)
            funciones.funciones.Visualizar_Controls(Me.Ins_Agu_Fri_Cal_Pre_Otr, True)
            Me.Ins_Agu_Fri_Cal_Pre_Otr.Size = New System.Drawing.Size(0, 0)
            Me.Ins_Agu_Fri_Cal_Pre_Otr.mostrar_des()
        End If
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Me.Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()
            TPanel.Visible = False
            ' Each call pairs a panel with the one before it, from Panel1 after Panel0 up to
            ' panel5 after Panel4.
            Poner_Panel(Panel1, Panel0) : Poner_Panel(Panel2, Panel1) : Poner_Panel(Panel3, Panel2) : Poner_Panel(Panel4, Panel3) : Poner_Panel(panel5, Panel4)
            modificado = True
        End If
    End Sub
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Me.Radio_01_texto.Checked Then
            ' Panels are removed from panel5 down to Panel1, the reverse of the order
            ' Radio_01_asistencia adds them.
            Quitar_Panel(panel5) : Quitar_Panel(Panel4) : Quitar_Panel(Panel3) : Quitar_Panel(Panel2) : Quitar_Panel(Panel1)

            Me.progressCaracteristicas.Visible = False
            Me.TPanel.mostrar_des()
            Me.TPanel.Visible = True
        Else
            Me.progressCaracteristicas.Visible = True
        End If
        ' This runs whether the radio was checked or unchecked, so any switch between the two
        ' radios marks the form as modified.
        modificado = True


    End Sub

    Private Sub frm_instal_aguaf_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Data is saved before state. Closing is never cancelled here, so the form still closes
        ' after the save.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        generar_rtf()
        ' Closes any earlier viewer so the button leaves just one open.
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' The path is ruta_proyecto, then the directory, a separator and the file name plus
        ' "_gen.rtf". For example, directory "d" and file "f" give ruta_proyecto & "d" & separator
        ' & "f_gen.rtf". Nothing is inserted after ruta_proyecto.
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub

    Private Sub Lbl_axuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_axuda.Click
        form_axuda_caudales.Left = Lbl_axuda.PointToScreen(New Point(0, 0)).X
        ' Places the dialog at the label's top-left screen point, 28 pixels lower. A label at
        ' (300, 200) puts the dialog at (300, 228).
        form_axuda_caudales.Top = Lbl_axuda.PointToScreen(New Point(0, 0)).Y + 28
        form_axuda_caudales.ShowDialog()
    End Sub
End Class
