Imports System.IO
Imports Xunit

''' <summary>
''' The updater (001) on a folder laid out as an installed older version, and the project update
''' (002) on an older project database.
''' </summary>
Public Class ActualizacionTests

    Private ReadOnly raiz As String

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        raiz = Path.Combine(Path.GetTempPath(), "actualizacion_" & Guid.NewGuid.ToString("N"))
    End Sub

    ''' <summary>
    ''' Lays out an install of version 2.0.40: AppStart.exe and AppStart.config at the root, pointing
    ''' at the version folder, which holds version.xml and the program's files.
    ''' </summary>
    Private Sub Instalacion_vella(ByVal tipo_chave As String)
        Dim version As String = Path.Combine(raiz, "2.0.40")
        Directory.CreateDirectory(Path.Combine(version, "idiomas"))
        File.WriteAllText(Path.Combine(raiz, "AppStart.exe"), "")
        File.WriteAllText(Path.Combine(raiz, "AppStart.config"), "<AppStartConfig><AppFolderName>2.0.40</AppFolderName></AppStartConfig>")
        File.WriteAllText(Path.Combine(version, "version.xml"), "<Version><AvailableVersion>2.0.40</AvailableVersion><TipoChave>" & tipo_chave & "</TipoChave></Version>")
        File.WriteAllText(Path.Combine(version, "General.mdb"), "datos")
        File.WriteAllText(Path.Combine(version, "idiomas", "menus.resx"), "menus")
    End Sub

    ''' <summary>
    ''' Starts the updater window on the root, presses Aceptar and answers its dialogs as a user
    ''' would: ticks "Acepto" (or not) in the licence and says No to starting the program. Returns
    ''' the texts of the messages it showed.
    ''' </summary>
    Private Function Actualizar(ByVal aceptar_licencia As Boolean) As List(Of String)
        Dim mensaxes As New List(Of String)
        Dim xanela As New actualizacion_2_0_41.Form_actualizacion
        Dim iniciado As Boolean = False
        Dim reloxo As New Timer With {.Interval = 200}
        AddHandler reloxo.Tick, Sub()
                                    If Not iniciado Then
                                        iniciado = True
                                        xanela.Controls.Find("txt_destino", True)(0).Text = raiz
                                        ' Posted, so that the timer goes on ticking while the click's
                                        ' dialogs are open; the click returns when the update is over.
                                        xanela.BeginInvoke(Sub()
                                                               CType(xanela.Controls.Find("btn_Aceptar", True)(0), Button).PerformClick()
                                                               If Not xanela.IsDisposed Then xanela.Close()
                                                           End Sub)
                                        Return
                                    End If
                                    For Each f As Form In Application.OpenForms
                                        If TypeOf f Is Actualizaciones.Form_aviso_inicial AndAlso f.Visible Then
                                            If aceptar_licencia Then
                                                CType(f.Controls.Find("Quavirix_licencia_si", True)(0), RadioButton).Checked = True
                                                CType(f.Controls.Find("Btn_Aceptar", True)(0), Button).PerformClick()
                                            Else
                                                CType(f.Controls.Find("Btn_cancelar", True)(0), Button).PerformClick()
                                            End If
                                            Exit For
                                        ElseIf TypeOf f Is actualizacion_2_0_41.Form_mensaxe_idioma AndAlso f.Visible Then
                                            mensaxes.Add(CType(f, actualizacion_2_0_41.Form_mensaxe_idioma).mensaxe)
                                            f.DialogResult = DialogResult.Cancel
                                            Exit For
                                        End If
                                    Next
                                End Sub
        reloxo.Start()
        Application.Run(xanela)
        reloxo.Stop()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Return mensaxes
    End Function

    <Fact>
    Public Sub Actualizador_pon_a_version_2_0_41_e_garda_a_vella()
        Instalacion_vella("")
        Try
            Dim mensaxes As List(Of String) = Actualizar(True)
            Assert.Equal({"¿Desea iniciar el programa ahora?"}, mensaxes.ToArray)
            Dim memorias As String = Path.Combine(raiz, "memorias")
            ' The program's files are in "memorias", with the new version and the old one for 002.
            Assert.Equal("datos", File.ReadAllText(Path.Combine(memorias, "General.mdb")))
            Assert.True(File.Exists(Path.Combine(memorias, "idiomas", "menus.resx")))
            Assert.Contains("<AvailableVersion>2.0.41</AvailableVersion>", File.ReadAllText(Path.Combine(memorias, "Version.xml")))
            Assert.Contains("2.0.40", File.ReadAllText(Path.Combine(memorias, "OldVersion.XML")))
            Assert.Contains("<AppFolderName>memorias</AppFolderName>", File.ReadAllText(Path.Combine(raiz, "AppStart.config")))
            ' The copy of the old version keeps its number; the package, temporary folders and logs are gone.
            Assert.Contains("2.0.40", File.ReadAllText(Path.Combine(raiz, "2.0.40", "version.xml")))
            Assert.False(File.Exists(Path.Combine(memorias, "actualizacion_memorias_2_0_41.exe")))
            Assert.Empty(Directory.GetDirectories(raiz, "MemoriasTemp*"))
            Assert.False(File.Exists(Path.Combine(raiz, "LOGEstadoActualizacion_2_0_41.log")))
            Assert.False(File.Exists(Path.Combine(raiz, "LOGActualizacion_2_0_41.log")))
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

    <Fact>
    Public Sub Actualizador_sen_aceptar_a_licencia_nin_con_clave_non_cambia_nada()
        Instalacion_vella("")
        Try
            Actualizar(False)
            Assert.True(Directory.Exists(Path.Combine(raiz, "2.0.40")))
            Assert.False(Directory.Exists(Path.Combine(raiz, "memorias")))
            Assert.Contains("<AppFolderName>2.0.40</AppFolderName>", File.ReadAllText(Path.Combine(raiz, "AppStart.config")))
        Finally
            Directory.Delete(raiz, True)
        End Try
        ' A keyed edition is refused with message 23 before the licence is shown.
        Instalacion_vella("PRO")
        Try
            Assert.Equal({"Esta actualización no es válida para la edición instalada."}, Actualizar(True).ToArray)
            Assert.False(Directory.Exists(Path.Combine(raiz, "memorias")))
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

End Class
