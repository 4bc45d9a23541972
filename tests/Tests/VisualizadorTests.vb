Public Class VisualizadorTests

    ''' <summary>A document as a job leaves it: &lt;document&gt;_gen.rtf, ANSI, in the project's folder.</summary>
    Private Shared Function Documento_xerado(ByVal texto As String) As String
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "visualizador_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim ruta As String = Path.Combine(carpeta, "memoria_gen.rtf")
        File.WriteAllText(ruta, "{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0\fs20 " & texto & "\par}", Text.Encoding.GetEncoding(1252))
        Return ruta
    End Function

    Private Shared Function Agardar(ByVal condicion As Func(Of Boolean)) As Boolean
        Dim reloxo As Stopwatch = Stopwatch.StartNew()
        While Not condicion() And reloxo.ElapsedMilliseconds < 10000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condicion()
    End Function

    ''' <summary>
    ''' The editor's window opens the file named on the command line when it loads; under the test runner that is the
    ''' runner's own arguments, which name no document: the viewer says so in a message box, closed here.
    ''' </summary>
    Private Shared Function Editor_aberto() As Visualizador_RTF_XT.Form_Visualizador_RTF_TXC
        Dim pecha_mensaxes As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler pecha_mensaxes.Tick, Sub()
                                            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                If f.Modal Then f.Close()
                                            Next
                                        End Sub
        Dim editor As New Visualizador_RTF_XT.Form_Visualizador_RTF_TXC
        editor.Show()
        pecha_mensaxes.Dispose()
        Return editor
    End Function

    <Fact>
    Public Sub A_barra_do_editor_garda_o_documento_aberto()
        Dim ruta As String = Documento_xerado("Memoria de proba")
        Using editor As Visualizador_RTF_XT.Form_Visualizador_RTF_TXC = Editor_aberto()
            Dim barra As ToolBar = editor.Controls.OfType(Of ToolBar)().Single(Function(b) b.GetType() Is GetType(ToolBar))
            Dim botons As New Visualizador_RTF_XT.ToolbarHandler With {.MainForm = editor, .MainFormToolbar = barra}
            ' With no document open, Save (button 2) and Print preview (button 4) are off.
            botons.EnableToolbarButtons()
            Assert.False(barra.Buttons(2).Enabled)
            Assert.False(barra.Buttons(4).Enabled)

            editor.Fichero = ruta
            Assert.True(Agardar(Function() editor.ActiveMdiChild IsNot Nothing AndAlso editor.ActiveMdiChild.Controls(0).Text.Contains("Memoria de proba")))
            botons.EnableToolbarButtons()
            Assert.True(barra.Buttons(2).Enabled)
            Assert.True(barra.Buttons(4).Enabled)

            ' The button whose image is 2 saves the edited document to its file, as RTF.
            editor.ActiveMdiChild.Controls(0).Text = "Memoria corrixida"
            botons.ToolbarClickEventHandler(2)
            Dim gardado As String = File.ReadAllText(ruta)
            Assert.StartsWith("{\rtf", gardado)
            Assert.Contains("Memoria corrixida", gardado)
        End Using
    End Sub

    <Fact>
    Public Sub O_visor_mostra_o_documento_sen_as_marcas_das_suas_imaxes()
        ' A building book's document with a scanned page put in its mark's place, as the legal situation window does, shown by
        ' Visualizar's viewer: its text around the picture, and no placeholder of the picture.
        Dim ruta As String = Documento_xerado("Escritura:\par @escritura! \par Fin do documento")
        Dim imaxe As String = Path.Combine(Path.GetDirectoryName(ruta), "escritura.png")
        Using b As New Bitmap(60, 80)
            b.Save(imaxe, ImageFormat.Png)
        End Using
        Dim etiquetas(0) As Tipos_de_datos.Estructuras.imaxes_peches
        etiquetas(0).tag = "@escritura!"
        etiquetas(0).ruta = imaxe
        funciones.funciones.insertar_imagenes_en_etiquetas(ruta, etiquetas)
        Using visor As New VisualizadorRTF.visualizadorRTF
            visor.fichero = ruta
            visor.Show()
            Dim texto As Control = visor.Controls.OfType(Of AxSHDocVw.AxWebBrowser)().Single().Controls(0)
            Assert.True(Agardar(Function() texto.Text.Contains("Fin do documento")))
            Assert.StartsWith("Escritura:", texto.Text)
            Assert.DoesNotContain("[imaxe_", texto.Text)
        End Using
    End Sub
End Class
