' Keeps fifteen Ctrl_seccion_item controls on this form coordinated. When any one of them reports
' that it was selected, all the others are deselected. When any one reports a change, the form's
' modificado flag is raised. Both handlers are attached to every item through Handles clauses, so
' the items must be WithEvents fields of this partial class and no AddHandler calls are needed.
' The selection handler tells the items apart by their Name strings, which ties it to the names
' Ctrl_seccion_item_01 through Ctrl_seccion_item_15. A public structure that pairs a TextBox with
' two strings is also declared here.
Partial Public Class frm_instal_electricidad
    Inherits formulario_resx.form_resx

    'eventos personalizados
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    ''' <summary>
    ''' These are public nested delegate types. The first takes a single menu string, and the second
    ''' takes a memoria string plus an integer valor. Events or handlers with these exact signatures
    ''' can be declared against them.
    ''' </summary>
    Public Delegate Sub evento_imagenEventHandler(ByVal memoria As String, ByVal valor As Integer)


    ''' <summary>
    ''' One handler serves the selected event of all fifteen items and makes selection exclusive:
    ''' after it runs, no item other than the sender has been left selected. It never sets the
    ''' sender's own Seleccionado, so the sender keeps whatever state it had when it raised the
    ''' event. To add an item, add its event to this Handles clause, add a Case for its name, and
    ''' add a line clearing it to every existing Case. Missing any of these steps lets two items
    ''' stay selected together.
    ''' </summary>
    Private Sub Ctrl_seccion_item_Evento_control_foi_seleccionado(ByVal c As Instalaciones.Ctrl_seccion_item) Handles Ctrl_seccion_item_14.Evento_control_foi_seleccionado, Ctrl_seccion_item_15.Evento_control_foi_seleccionado, Ctrl_seccion_item_01.Evento_control_foi_seleccionado, Ctrl_seccion_item_07.Evento_control_foi_seleccionado, Ctrl_seccion_item_08.Evento_control_foi_seleccionado, Ctrl_seccion_item_06.Evento_control_foi_seleccionado, Ctrl_seccion_item_05.Evento_control_foi_seleccionado, Ctrl_seccion_item_04.Evento_control_foi_seleccionado, Ctrl_seccion_item_03.Evento_control_foi_seleccionado, Ctrl_seccion_item_02.Evento_control_foi_seleccionado, Ctrl_seccion_item_12.Evento_control_foi_seleccionado, Ctrl_seccion_item_13.Evento_control_foi_seleccionado, Ctrl_seccion_item_11.Evento_control_foi_seleccionado, Ctrl_seccion_item_10.Evento_control_foi_seleccionado, Ctrl_seccion_item_09.Evento_control_foi_seleccionado
        ' Dispatch uses the sender's Name string, not object identity. A control that is renamed
        ' in the designer but still listed in Handles would match no Case and clear nothing.
        Select Case c.Name
            ' Each Case clears the fourteen other items. The later cases were written from this
            ' list by moving item 01 into the selected item's slot. The numbering therefore looks
            ' out of order in them, but every list still names each other item exactly once and
            ' never the selected one.
            Case "Ctrl_seccion_item_01"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_02"
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_03"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_04"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_05"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_06"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            ' Worked example: when item 07 raises the event, c.Name is Ctrl_seccion_item_07 and
            ' this branch runs. It sets items 01 to 06 and 08 to 15 to False, so item 07 is the
            ' only item this handler leaves untouched.
            Case "Ctrl_seccion_item_07"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_08"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_09"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_10"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_11"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_12"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_13"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            Case "Ctrl_seccion_item_14"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_01.Seleccionado = False
                Ctrl_seccion_item_15.Seleccionado = False
            ' This is the last Case and there is no Case Else. A sender whose Name falls outside
            ' 01 to 15 passes through the Select without changing anything.
            Case "Ctrl_seccion_item_15"
                Ctrl_seccion_item_02.Seleccionado = False
                Ctrl_seccion_item_03.Seleccionado = False
                Ctrl_seccion_item_04.Seleccionado = False
                Ctrl_seccion_item_05.Seleccionado = False
                Ctrl_seccion_item_06.Seleccionado = False
                Ctrl_seccion_item_07.Seleccionado = False
                Ctrl_seccion_item_08.Seleccionado = False
                Ctrl_seccion_item_09.Seleccionado = False
                Ctrl_seccion_item_10.Seleccionado = False
                Ctrl_seccion_item_11.Seleccionado = False
                Ctrl_seccion_item_12.Seleccionado = False
                Ctrl_seccion_item_13.Seleccionado = False
                Ctrl_seccion_item_14.Seleccionado = False
                ' Item 01 comes last here only because of the slot-swapping pattern. The handler
                ' reads nothing between these assignments, so their order carries no meaning in
                ' this method.
                Ctrl_seccion_item_01.Seleccionado = False
        End Select
    End Sub
    ''' <summary>
    ''' Despite the 01 in its name, this handler is attached to the modified event of all fifteen
    ''' items. It only raises the form-level modificado flag and never sets it back to False. Once
    ''' any item reports a change, this handler alone will not clear the flag again.
    ''' </summary>
    Private Sub Ctrl_seccion_item_01_Evento_control_foi_modificado(ByVal c As Instalaciones.Ctrl_seccion_item) Handles Ctrl_seccion_item_09.Evento_control_foi_modificado, Ctrl_seccion_item_10.Evento_control_foi_modificado, Ctrl_seccion_item_11.Evento_control_foi_modificado, Ctrl_seccion_item_13.Evento_control_foi_modificado, Ctrl_seccion_item_12.Evento_control_foi_modificado, Ctrl_seccion_item_02.Evento_control_foi_modificado, Ctrl_seccion_item_03.Evento_control_foi_modificado, Ctrl_seccion_item_04.Evento_control_foi_modificado, Ctrl_seccion_item_05.Evento_control_foi_modificado, Ctrl_seccion_item_06.Evento_control_foi_modificado, Ctrl_seccion_item_08.Evento_control_foi_modificado, Ctrl_seccion_item_07.Evento_control_foi_modificado, Ctrl_seccion_item_01.Evento_control_foi_modificado, Ctrl_seccion_item_15.Evento_control_foi_modificado, Ctrl_seccion_item_14.Evento_control_foi_modificado
        ' The flag is a field of the form, not of any item, so it records that some section
        ' changed but not which one. The sender c is ignored, and a repeated event just assigns
        ' True again.
        modificado = True
    End Sub
    ''' <summary>
    ''' This value type groups a TextBox with two strings. Dim inside a Structure declares public
    ''' fields, so any caller can read and write all three. Copying an instance copies the TextBox
    ''' reference, so the copy still points at the same control.
    ''' </summary>
    Public Structure Text_box_no_gen
        ''' <summary>
        ''' In a default-initialised instance this is Nothing, so it must be assigned before any
        ''' member of the control is used.
        ''' </summary>
        Dim textbox As TextBox
        ''' <summary>
        ''' Like tabla, this is a plain string with no validation here, and it is Nothing until
        ''' assigned.
        ''' </summary>
        Dim nombre As String
        Dim tabla As String
    End Structure
End Class
