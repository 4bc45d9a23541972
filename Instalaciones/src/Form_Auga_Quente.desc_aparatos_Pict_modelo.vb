' Declares the records that back the appliance rows, the room list and some individually tracked
' controls, and handles clicks on the model pictures by opening a Vaillant specification sheet.
' Each picture handler follows the same sequence: create a new viewer, center it on screen, set
' rutaImagen to a PNG under documentacion\vaillant, show it modally, then dispose it. Pict_modelo2
' picks its image from whichever indirect-storage radio is checked. The other handlers always open
' one fixed file.
Partial Public Class Form_Auga_Quente
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' ArrayAparatos stores one of these per appliance row. The three controls live on
    ''' Panel_aparatos, and Link_eliminar_aparato removes and disposes them when it drops a row.
    ''' </summary>
    Friend Structure desc_aparatos
        Friend aparato As System.Windows.Forms.TextBox
        Friend ubicacion As controles.control_combo_flat
        Friend caudal As controles.Textbox_num
        ''' <summary>
        ''' cambio_local stores -1 here when the row's location combo has no selection. Otherwise it
        ''' stores the id of the ArrayLocales entry at the combo's SelectedIndex.
        ''' </summary>
        Friend id_local As Integer
    End Structure
    ''' <summary>
    ''' The items of ArrayLocales. cambio_local reads them by combo position, so their order must
    ''' match the order of the location combo's items.
    ''' </summary>
    Friend Structure desc_locales
        Friend id As Integer
        Friend id_planta As Integer
        Friend sNombre As String
    End Structure


    Structure Text_box_no_gen
        Dim textbox As System.Windows.Forms.TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure

    ''' <summary>
    ''' This has the same fields as Text_box_no_gen but is a distinct type, so values of one cannot
    ''' be assigned to the other.
    ''' </summary>
    Structure Text_box_no_gen_vaillant
        Dim textbox As System.Windows.Forms.TextBox
        Dim nombre As String
        Dim tabla As String
    End Structure

    ''' <summary>
    ''' Holds the same nombre and tabla pair as the text box records, plus a texto string, for a
    ''' flat combo.
    ''' </summary>
    Structure ccf_no_gen
        Dim ccf As controles.control_combo_flat
        Dim nombre As String
        Dim tabla As String
        Dim texto As String
    End Structure

    Structure radio_no_gen
        Dim radio As controles.control_radio_flat
        Dim nombre As String
        Dim tabla As String
        Dim texto As String
    End Structure

    Public Delegate Sub evento_imagenEventHandler(ByVal memoria As String, ByVal valor As Integer)	'Delegado necesario para definir el evento
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)


    ''' <summary>
    ''' Every viewer path is resolved against the process working directory at click time, not the
    ''' executable's folder, so documentacion\vaillant must exist under whatever directory is
    ''' current when the click happens.
    ''' </summary>
    Private Sub Pict_modelo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo2.Click
        ' The viewer is disposed explicitly because a form shown with ShowDialog is not disposed
        ' when it closes.
        Dim obj As New Form_visor_caracteristicas_Vaillant
        obj.StartPosition = FormStartPosition.CenterScreen
        ' If neither radio button is checked, rutaImagen is left unset when the viewer opens.
        If radio_acumulador_indirecto_cobre.Checked Then
            ' With a working directory of C:\app on Windows, the path becomes
            ' C:\app\documentacion\vaillant\VAC2.png. The copper radio also fills ccf_modelo_2
            ' with the VAC range, so the sheet matches the listed models.
            obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "VAC2.png"
        ElseIf radio_acumulador_indirecto_acero.Checked Then
            ' This is the steel option, and its sheet matches the uniSTOR range that the steel
            ' radio loads into ccf_modelo_2.
            obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "uniSTOR VIH.png"
        End If
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub Pict_modelo3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo3.Click
        Dim obj As New Form_visor_caracteristicas_Vaillant
        obj.StartPosition = FormStartPosition.CenterScreen
        ' The ecoTEC sheet matches the range that cargarCombosModelos queries for generator type
        ' 3.
        obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "ecoTEC.png"
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub Pict_modelo4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo4.Click
        Dim obj As New Form_visor_caracteristicas_Vaillant
        obj.StartPosition = FormStartPosition.CenterScreen
        ' The mixed-storage sheet is the same file that Pict_modelo5 opens.
        obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "acumulacion_mixtas.png"
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    ''' <summary>
    ''' This opens the same sheet as Pict_modelo4; both show acumulacion_mixtas.png.
    ''' </summary>
    Private Sub Pict_modelo5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo5.Click
        Dim obj As New Form_visor_caracteristicas_Vaillant
        obj.StartPosition = FormStartPosition.CenterScreen
        obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "acumulacion_mixtas.png"
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub Pict_modelo6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo6.Click
        Dim obj As New Form_visor_caracteristicas_Vaillant
        obj.StartPosition = FormStartPosition.CenterScreen
        ' The atmoSTOR3 sheet matches the atmoSTOR range that cargarCombosModelos queries for
        ' generator type 7.
        obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "atmoSTOR3.png"
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    ''' <summary>
    ''' This opens the same sheet as Pict_modelo6; both show atmoSTOR3.png.
    ''' </summary>
    Private Sub Pict_modelo7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_modelo7.Click
        Dim obj As New Form_visor_caracteristicas_Vaillant
        obj.StartPosition = FormStartPosition.CenterScreen
        obj.rutaImagen = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "documentacion" & System.IO.Path.DirectorySeparatorChar & "vaillant" & System.IO.Path.DirectorySeparatorChar & "atmoSTOR3.png"
        obj.ShowDialog()
        obj.Dispose()
    End Sub
End Class
