' Builds a scrollable stack of rows: a row at index 0, then plantas rows and then sotanos rows.
' Each row is a bordered control_panel_color holding a name label and four Textbox_num boxes, and
' the boxes are kept in array_controles. creatb is the entry point: it records the counts, sizes
' the array, calls poner_textbox for each row in order and then places the copy and suelo labels
' beside the rows. The two click handlers read and write the boxes only through array_controles,
' so creatb must run first. textos_idioma must hold at least four texts before creatb is called.
Imports idiomas
Public Class control_panel_estructuras
    Inherits System.Windows.Forms.Panel
    ''' <summary>
    ''' Vertical offset added to the Top of every row and label; creatb sets it before any row is
    ''' built.
    ''' </summary>
    Dim desplazamiento As Integer = 0
    Dim desplazamiento_izda As Integer = 8
    ''' <summary>
    ''' The row pitch is separacion + 4 = 28 pixels, but each row is separacion + 6 = 30 tall, so
    ''' neighbouring rows overlap by 2 pixels.
    ''' </summary>
    Dim separacion As Integer = 24
    ''' <summary>
    ''' The side labels go at desplazamiento_izda + ancho + 4 = 728 from the left, which equals the
    ''' row width, so they sit just right of the rows.
    ''' </summary>
    Dim ancho As Integer = 716
    Dim num_plantas As Integer
    Dim num_sotanos As Integer
    Public array_controles() As tb_datos 'array de controles que guardan las cargas
    Public textos_idioma() As String 'nombres de los niveles en el idioma de la ventana


    ''' <summary>
    ''' One entry per row, indexed like the rows; carga1 to carga4 are the boxes from left to right.
    ''' </summary>
    Public Structure tb_datos
        Dim carga1 As Textbox_num
        Dim carga2 As Textbox_num
        Dim carga3 As Textbox_num
        Dim carga4 As Textbox_num

    End Structure
    Public Sub New()

        InitializeComponent()
        ' Lets the panel scroll when the rows run past its height.
        Me.AutoScroll = True
    End Sub

#Region "funciones públicas"
    ''' <summary>
    ''' The Integer count comes back as its text through the String type, e.g. "3".
    ''' </summary>
    Public ReadOnly Property plantas() As String
        Get
            Return num_plantas
        End Get
    End Property

    Public ReadOnly Property sotanos() As String
        Get
            Return num_sotanos
        End Get
    End Property

    Public Sub creatb(ByVal plantas As Integer, ByVal sotanos As Integer)
        '1.Poner antes label de copiar plantas y de copiar sotanos
        Me.Controls.Add(lb_copiar_plantas)
        Me.Controls.Add(lb_copiar_sotanos)
        Me.Controls.Add(lb_suelo)

        ' Rows run from index 0 to plantas + sotanos, so plantas 3 and sotanos 2 give six rows.
        Dim total_plantas = plantas + sotanos
        ' An upper bound of total_plantas gives total_plantas + 1 slots, one per row; Preserve
        ' keeps entries already stored.
        ReDim Preserve array_controles(total_plantas)
        num_plantas = plantas
        num_sotanos = sotanos
        If (total_plantas * 48) < Me.Height Then
            desplazamiento = 0
        Else
            If (total_plantas * 28) < Me.Height Then
                desplazamiento = 0
            Else

                desplazamiento = 0
            End If
        End If
        ' poner_textbox reads num_plantas, num_sotanos and desplazamiento, so they are set above
        ' first; the last iteration also adds the bars below the rows.
        For i As Integer = 0 To total_plantas
            poner_textbox(i)

        Next
        ' With num_plantas 3 and desplazamiento 0 this gives 16 + 4 * 28 = 128, the Top of row 4,
        ' the first sotanos row.
        lb_suelo.Top = 16 + (num_plantas + 1) * (separacion + 4) + desplazamiento
        lb_suelo.Left = desplazamiento_izda + ancho + 4
        If num_plantas > 1 Then
            With lb_copiar_plantas
                ' 20 + 24 = 44, the Top of row 1 (16 + 28), the row the plantas copy reads from.
                .Top = 20 + separacion + desplazamiento
                .Left = desplazamiento_izda + ancho + 4
                .Visible = True
            End With
        Else
            lb_copiar_plantas.Visible = False
        End If

        If num_sotanos > 1 Then

            With lb_copiar_sotanos
                ' This is 4 pixels below the Top of row num_plantas + 1, the row the sotanos copy
                ' reads from.
                .Top = 20 + (num_plantas + 1) * (separacion + 4) + desplazamiento
                .Left = desplazamiento_izda + ancho + 4
                .Visible = True
            End With

        Else
            lb_copiar_sotanos.Visible = False
        End If
    End Sub

#End Region
#Region "métodos privados"
    ''' <summary>
    ''' Builds row posicion as its own control_panel_color, stores its four boxes in
    ''' array_controles(posicion) and adds the row to this panel; that array index must already
    ''' exist.
    ''' </summary>
    Private Sub poner_textbox(ByVal posicion As Integer)
        'colocar el textbox en la posicion del vector de controles --> se almacene ahí
        Dim bc_relleno, bc_literal As Color
        Dim panel_base As New control_panel_color

        Dim arriba As Integer = 4
        Dim lb_base As New Label
        Dim texto As String
        ' With num_plantas=3, rows 1, 2 and 3 read "Planta 2", "Planta 1" and "Baja".
        If posicion = 0 Then
            texto = textos_idioma(0)
        Else
            If posicion < num_plantas Then
                texto = textos_idioma(1) & " " & (num_plantas - posicion).ToString
            ElseIf posicion = num_plantas Then
                texto = textos_idioma(3)
            Else
                texto = textos_idioma(2) & " -" & (posicion - num_plantas).ToString
            End If

        End If

        With lb_base
            ' The label sits at 8 inside the row, while the boxes sit at arriba = 4.
            .Top = arriba + 4
            .Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .Left = 4
            .Height = 16
            .Width = 64
            .Text = texto
            .ForeColor = Color.FromArgb(46, 94, 124)
        End With
        panel_base.Controls.Add(lb_base)

        panel_base.color_borde = Color.FromArgb(46, 94, 124)
        panel_base.grosor_borde = 3
        panel_base.Height = separacion + 6
        panel_base.Width = 728


        ' With desplazamiento 0, row 2 gets 16 + 2 * 28 = 72.
        panel_base.Top = 16 + posicion * (separacion + 4) + desplazamiento
        panel_base.Left = 0

        If posicion = 0 Then
            ' Row 0's border matches the panel's default white fill, so no border shows.
            panel_base.color_borde = Color.White
        End If

        Dim textbox_sup As New Textbox_num
        With textbox_sup
            .numero_digitos = 3
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .Width = 60
            .Height = 24
            .Text = "0"
            .Multiline = True
            .TextAlign = HorizontalAlignment.Center
            .BackColor = bc_relleno
            .ForeColor = bc_literal
            .Top = arriba
            ' The four boxes are 60 wide at Left 112, 216, 320 and 424 (8 plus 104, 208, 312 and
            ' 416), one every 104 pixels.
            .Left = desplazamiento_izda + 104
        End With
        array_controles(posicion).carga1 = textbox_sup
        panel_base.Controls.Add(textbox_sup)


        'Controles de TextBox
        Dim tb As New Textbox_num
        With tb
            .numero_digitos = 3
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .Width = 60
            .Height = 24
            .Text = "0"
            .Multiline = True
            .TextAlign = HorizontalAlignment.Center
            .ForeColor = bc_literal
            .BackColor = bc_relleno
            .Top = arriba
            .Left = desplazamiento_izda + 208
        End With
        array_controles(posicion).carga2 = tb
        panel_base.Controls.Add(tb)
    
        'Controles de TextBox
        Dim tb4 As New Textbox_num
        With tb4
            .numero_digitos = 3
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .Width = 60
            .Height = 24
            .Text = "0"
            .Multiline = True
            .TextAlign = HorizontalAlignment.Center
            .ForeColor = bc_literal
            .BackColor = bc_relleno
            .Top = arriba
            .Left = desplazamiento_izda + 312
        End With
        array_controles(posicion).carga3 = tb4
        panel_base.Controls.Add(tb4)

        'Controles de TextBox
        Dim tb2 As New Textbox_num
        With tb2
            .numero_digitos = 3
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .Width = 60
            .Height = 24
            .Text = "0"
            .TextAlign = HorizontalAlignment.Center
            .ForeColor = bc_literal
            .BackColor = bc_relleno
            .Multiline = True
            .Top = arriba
            .Left = desplazamiento_izda + 416
        End With
        array_controles(posicion).carga4 = tb2
        panel_base.Controls.Add(tb2)

        Me.Controls.Add(panel_base)
        ' Refresh paints the new row at once instead of waiting for the next paint.
        panel_base.Refresh()
        If posicion = (num_plantas + num_sotanos) Then 'crear los demás label en la última iteración
            Dim c_suelo As System.Windows.Forms.Label
            Dim c_1 As System.Windows.Forms.Label
            Dim c_2 As System.Windows.Forms.Label
            Dim c_3 As System.Windows.Forms.Label
            Dim c_4 As System.Windows.Forms.Label
            ' crea_lb_cim returns a new label, so the unassigned variable passed in is not used;
            ' the five bars sit at Left 1, 180, 360, 540 and 720.
            c_suelo = Me.crea_lb_cim(c_suelo, 1)
            c_1 = Me.crea_lb_cim(c_1, 180)
            c_2 = Me.crea_lb_cim(c_2, 360)
            c_3 = Me.crea_lb_cim(c_3, 540)
            c_4 = Me.crea_lb_cim(c_4, 720)
            Me.Controls.Add(c_suelo)
            Me.Controls.Add(c_1)
            Me.Controls.Add(c_2)
            Me.Controls.Add(c_3)
            Me.Controls.Add(c_4)
        End If
      
    End Sub
    ''' <summary>
    ''' Makes an 8 by 24 bar one row below the last row: with 3 plantas, 2 sotanos and
    ''' desplazamiento 0, Top = 16 + 6 * 28 = 184.
    ''' </summary>
    Private Function crea_lb_cim(ByVal lb As System.Windows.Forms.Label, ByVal pos As Integer) As System.Windows.Forms.Label
        lb = New System.Windows.Forms.Label
        With lb
            .Height = 24
            .Width = 8
            .BackColor = Color.FromArgb(46, 94, 124)
            .Top = 16 + (num_plantas + num_sotanos + 1) * (separacion + 4) + desplazamiento
            .Left = pos
        End With
        Return lb
    End Function

#End Region

#Region "nuevos eventos"

    Private Sub lb_copiar_sotanos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_copiar_sotanos.Click
        ' Copies the four texts of row num_plantas + 1, the first sotanos row, onto every row
        ' after it up to the array end; with 3 plantas and 2 sotanos, row 5 takes row 4's values.
        For t As Integer = num_plantas + 1 To array_controles.Length - 1
            array_controles(t).carga1.Text = array_controles(num_plantas + 1).carga1.Text
            array_controles(t).carga2.Text = array_controles(num_plantas + 1).carga2.Text
            array_controles(t).carga3.Text = array_controles(num_plantas + 1).carga3.Text
            array_controles(t).carga4.Text = array_controles(num_plantas + 1).carga4.Text
        Next
    End Sub

    Private Sub lb_copiar_plantas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_copiar_plantas.Click
        ' Copies row 1 onto rows 2 to num_plantas, including the row named by textos_idioma(3);
        ' row 0 and the sotanos rows keep their values.
        For t As Integer = 1 To num_plantas
            array_controles(t).carga1.Text = array_controles(1).carga1.Text
            array_controles(t).carga2.Text = array_controles(1).carga2.Text
            array_controles(t).carga3.Text = array_controles(1).carga3.Text
            array_controles(t).carga4.Text = array_controles(1).carga4.Text
        Next
    End Sub


#End Region

End Class
