''' <summary>
''' Runs a menu of link labels grouped in collapsible panels. Each link click goes through evento,
''' which stores the option key in opcion, highlights the clicked link, restores the previously
''' highlighted one and then raises lanza_evento with the key so the hosting code can act on it. All
''' four panels share one collapse handler: when one panel becomes collapsed, the other three are
''' set to not collapsed. On load, three panels are set to not collapsed, and Cp_memoria keeps
''' whatever state it starts with.
''' </summary>
Public Class Form_menu_crear_mem
    Inherits formulario_resx.form_resx

#Region " Codigo generado por el Diseñador de Windows Forms "


#End Region
    ''' <summary>
    ''' Raised after every selection, carrying the same key just stored in opcion, for example
    ''' "crear_memoria".
    ''' </summary>
    Event lanza_evento(ByVal a As String)
    ''' <summary>
    ''' Last option key chosen; it is assigned before the event is raised, so handlers can read
    ''' either the argument or this field.
    ''' </summary>
    Public opcion As String


    ''' <summary>
    ''' lklabel_actual=Link label clickado 
    ''' </summary>
    Private lklabel_actual As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' The type check compares the full type name as a string, so only an exact LinkLabel takes the
    ''' highlight path. Any other control clears the current highlight instead. Both paths raise
    ''' lanza_evento.
    ''' </summary>
    Private Sub evento(ByVal oControl As Windows.Forms.Control, ByVal stext_opcion As String)
        opcion = stext_opcion
        Dim stipo As String = oControl.GetType.ToString
        If stipo = "System.Windows.Forms.LinkLabel" Then
            ' On the first click there is no previous link to restore, so only the new link gets
            ' the selected look.
            If lklabel_actual Is Nothing Then
                lklabel_actual = oControl
                lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            Else
                ' Restores the old link to the unselected look before switching. Clicking the same
                ' link twice restores it and then highlights it again.
                lklabel_actual.BorderStyle = BorderStyle.None
                lklabel_actual.BackColor = Color.Transparent
                lklabel_actual.LinkColor = Color.White
                lklabel_actual = oControl
                lklabel_actual.BorderStyle = BorderStyle.FixedSingle
                lklabel_actual.BringToFront()
                lklabel_actual.BackColor = Color.White
                lklabel_actual.LinkColor = Color.Black
            End If
            RaiseEvent lanza_evento(opcion)
        Else
            lklabel_actual.BorderStyle = BorderStyle.None
            lklabel_actual.BackColor = Color.Transparent
            lklabel_actual.LinkColor = Color.White
            lklabel_actual = Nothing
            RaiseEvent lanza_evento(opcion)
        End If
    End Sub

    Private Sub Lkl_memoria_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_memoria.LinkClicked
        ' Each handler passes its own link and a fixed option key, and that key is what listeners
        ' receive.
        evento(Lkl_memoria, "crear_memoria")
    End Sub

    Private Sub Lkl_planos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_planos.LinkClicked
        evento(Lkl_planos, "comp_planos")
    End Sub

    Private Sub Lkl_otros_doc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_otros_doc.LinkClicked
        evento(Lkl_otros_doc, "comp_otros_doc")
    End Sub

    Private Sub Lkl_libro_edificio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_libro_edificio.LinkClicked
        evento(Lkl_libro_edificio, "comp_libro_edificio")
    End Sub
    Private Sub CollapsiblePanel_COLLAPSEDChanged(ByVal sender As PnlMenuDesplegable) Handles CP_libro_edificio.Evento_cambiou_de_estado, Cp_memoria.Evento_cambiou_de_estado, CP_otros_documentos.Evento_cambiou_de_estado, CP_planos.Evento_cambiou_de_estado
        ' Cases match on the control Name, so a panel renamed in the designer no longer matches
        ' any case.
        Select Case DirectCast(sender, PnlMenuDesplegable).Name
            Case Is = "CP_libro_edificio"
                ' Only a change to collapsed has an effect here; expanding a panel leaves the
                ' others as they are.
                If CP_libro_edificio.Collapsed = True Then
                    Cp_memoria.Collapsed = False
                    CP_otros_documentos.Collapsed = False
                    CP_planos.Collapsed = False
                End If
            Case Is = "Cp_memoria"
                If Cp_memoria.Collapsed = True Then
                    CP_libro_edificio.Collapsed = False
                    CP_otros_documentos.Collapsed = False
                    CP_planos.Collapsed = False
                End If
            Case Is = "CP_otros_documentos"
                If CP_otros_documentos.Collapsed = True Then
                    Cp_memoria.Collapsed = False
                    CP_libro_edificio.Collapsed = False
                    CP_planos.Collapsed = False
                End If
            Case Is = "CP_planos"
                If CP_planos.Collapsed = True Then
                    Cp_memoria.Collapsed = False
                    CP_otros_documentos.Collapsed = False
                    CP_libro_edificio.Collapsed = False
                End If
        End Select

    End Sub

    Private Sub Form_menu_crear_mem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CP_libro_edificio.Collapsed = False
        CP_otros_documentos.Collapsed = False
        CP_planos.Collapsed = False

    End Sub
End Class
