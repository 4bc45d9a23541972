''' <summary>
''' Shared helpers for the menu forms. carga_valor_links runs one query on the estados table for
''' each link entry, writes the estado it finds into that entry's valor, and then closes the data
''' access connection. ordenar_collapsiblepanel walks a control tree down to each PnlMenuDesplegable
''' and restacks its visible labels and link labels from top to bottom in their current vertical
''' order, enlarging the panel when they no longer fit.
''' </summary>
Public Class funciones_menus
    Public Shared Sub carga_valor_links(ByRef lista_links() As Estructuras_menus.control_desarrollo, ByVal id_idioma As String, ByVal oConP As OleDb.OleDbConnection)

        Dim oAccesoDatos As New Acceso_datos.Acceso_datos
        oAccesoDatos.conexion = oConP
        Dim ds_res As System.Data.DataSet
        Dim error_cons As String
        For i As Integer = 0 To lista_links.Length - 1
            ' id_idioma goes through Val and then CInt, so "2" becomes 2 and text that does not
            ' start with a number becomes 0; the query is built by concatenating the entry's id
            ' with that number.
            ds_res = oAccesoDatos.ejecuta_consulta("SELECT * FROM estados WHERE id_form = " & lista_links(i).id & " AND id_idioma = " & CInt(Val(id_idioma)), error_cons)
            ' When the query reports an error, the entry's valor is left as it was. With no
            ' matching row it is set to 0, and with several rows only the first row's estado is
            ' used.
            If error_cons = "" Then
                If ds_res.Tables(0).Rows.Count > 0 Then
                    lista_links(i).valor = ds_res.Tables(0).Rows(0)("estado")
                Else
                    lista_links(i).valor = 0
                End If
            End If
        Next
        ' Called once, after every entry has been queried, on the access object built around the
        ' connection that was passed in.
        oAccesoDatos.cerrar_conexion()

    End Sub
    Dim fichero As String, directorio As String
    ''' <summary>
    ''' Only a control that has children and whose type name ends in pnlmenudesplegable is
    ''' restacked. Anything else, including such a panel with no children, is searched recursively,
    ''' and the children of a restacked panel are not searched further.
    ''' </summary>
    Public Shared Sub ordenar_collapsiblepanel(ByRef control As Control)

        If control.Controls.Count > 0 And control.GetType.ToString.ToLower.EndsWith("pnlmenudesplegable") Then
            Dim controles() As Control
            Dim pos_actual As Integer = 22
            For Each c As Control In control.Controls
                ' Every visible child except the one named labeltitle is collected, and the array
                ' grows by one slot for each control added.
                If c.Visible And Not c.Name.ToLower = "labeltitle" Then
                    If controles Is Nothing Then
                        ReDim controles(0)
                        controles(0) = c
                    Else
                        ReDim Preserve controles(controles.Length)
                        controles(controles.Length - 1) = c
                    End If
                End If
            Next
            If Not controles Is Nothing Then
                ' Selection sort by Location.Y: for each position i, the control with the smallest
                ' Y among the remaining ones is swapped in (on a tie the earlier one stays) and
                ' placed at once, starting below a 22-pixel top margin.
                For i As Integer = 0 To controles.Length - 1
                    If controles(i).Visible Then
                        Dim c_aux As Control = controles(i)
                        Dim pos As Integer = i
                        For x As Integer = i To controles.Length - 1
                            If c_aux.Location.Y > controles(x).Location.Y And controles(x).Visible Then
                                c_aux = controles(x)
                                pos = x
                            End If
                        Next
                        controles(pos) = controles(i)
                        controles(i) = c_aux

                        ' Labels get a 2-pixel gap, and link labels get 4 pixels when bold and 2
                        ' otherwise; other control types keep their place and add no height. For
                        ' example, a bold link label 15 high followed by a plain one 13 high land
                        ' at Y 26 and 43, leaving pos_actual at 56.
                        If c_aux.GetType.ToString.ToLower = "system.windows.forms.label" Then
                            Dim l As System.Windows.Forms.Label = CType(c_aux, System.Windows.Forms.Label)
                            pos_actual += 2
                            c_aux.Location = New Point(c_aux.Location.X, pos_actual)
                            pos_actual += c_aux.Size.Height
                        ElseIf c_aux.GetType.ToString.ToLower = "system.windows.forms.linklabel" Then
                            If c_aux.Font.Bold Then
                                pos_actual += 4
                            Else
                                pos_actual += 2
                            End If
                            c_aux.Location = New Point(c_aux.Location.X, pos_actual)
                            c_aux.BringToFront()
                            pos_actual += c_aux.Size.Height
                        End If
                    End If
                Next
                ' The panel is only enlarged to fit the stacked controls, never shrunk.
                If control.Size.Height < pos_actual Then
                    control.Size = New System.Drawing.Size(control.Size.Width, pos_actual)
                End If
            End If
        Else
            For Each c As Control In control.Controls
                ordenar_collapsiblepanel(c)
            Next
        End If
    End Sub
End Class
