''' <summary>
''' The updater (actualizacion2041) on a folder laid out as an installed older version, and the project update
''' (Actualizaciones) on an older project database.
''' </summary>
Public Class ActualizacionTests

    Private ReadOnly raiz As String
    ''' <summary>Whether the updater's window closed itself when the click on Aceptar was over.</summary>
    Private pechada As Boolean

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
        ' The updater is a program of its own: its window is taken from the exe beside the tests.
        Dim actualizador As Reflection.Assembly = Reflection.Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "actualizacion2041.exe"))
        Dim xanela As Form = CType(Activator.CreateInstance(actualizador.GetType("actualizacion_2_0_41.Form_actualizacion")), Form)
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
                                                               pechada = xanela.IsDisposed
                                                               If Not xanela.IsDisposed Then xanela.Close()
                                                           End Sub)
                                        Return
                                    End If
                                    For Each f As Form In Application.OpenForms
                                        If TypeOf f Is Actualizaciones.Form_aviso_inicial AndAlso f.Visible Then
                                            If aceptar_licencia Then
                                                CType(f.Controls.Find("Radio_licencia_si", True)(0), RadioButton).Checked = True
                                                CType(f.Controls.Find("Btn_Aceptar", True)(0), Button).PerformClick()
                                            Else
                                                CType(f.Controls.Find("Btn_cancelar", True)(0), Button).PerformClick()
                                            End If
                                            Exit For
                                        ElseIf f.GetType.Name = "Form_mensaxe_idioma" AndAlso f.Visible Then
                                            Dim mensaxe As Object = f
                                            mensaxes.Add(mensaxe.mensaxe)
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
            Assert.True(pechada)
            Dim memorias As String = Path.Combine(raiz, "memorias")
            ' The program's files are in "memorias", with the new version and the old one for 002.
            Assert.Equal("datos", File.ReadAllText(Path.Combine(memorias, "General.mdb")))
            Assert.True(File.Exists(Path.Combine(memorias, "idiomas", "menus.resx")))
            Assert.Contains("<AvailableVersion>2.0.41</AvailableVersion>", File.ReadAllText(Path.Combine(memorias, "version.xml")))
            Assert.Contains("2.0.40", File.ReadAllText(Path.Combine(memorias, "OldVersion.xml")))
            Assert.Contains("<AppFolderName>memorias</AppFolderName>", File.ReadAllText(Path.Combine(raiz, "AppStart.config")))
            ' The copy of the old version keeps its number; the package, temporary folders and logs are gone.
            Assert.Contains("2.0.40", File.ReadAllText(Path.Combine(raiz, "2.0.40", "version.xml")))
            Assert.False(File.Exists(Path.Combine(memorias, "actualizacion_memorias_2_0_41.exe")))
            Assert.Empty(Directory.GetDirectories(raiz, "MemoriasTemp*"))
            Assert.False(File.Exists(Path.Combine(raiz, "LOGEstadoActualizacion_2_0_41.log")))
            Assert.False(File.Exists(Path.Combine(raiz, "LOGActualizacion_2_0_41.log")))
            ' Run again, the updater finds 2.0.41 installed.
            Assert.Equal({"La versión instalada ya es la 2.0.41. ¿Desea actualizarla de nuevo?"}, Actualizar(True).ToArray)
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

    <Fact>
    Public Sub Actualizador_continua_unha_actualizacion_interrompida()
        ' Stopped after step 9: the copy in MemoriasTemp, the launcher pointed at it, the old
        ' version renamed to "memorias", and the state file at the next step (5, copy the package).
        Instalacion_vella("")
        Try
            Dim temporal As String = Path.Combine(raiz, "MemoriasTemp")
            My.Computer.FileSystem.CopyDirectory(Path.Combine(raiz, "2.0.40"), temporal)
            Directory.Move(Path.Combine(raiz, "2.0.40"), Path.Combine(raiz, "memorias"))
            ' Only in "memorias": starting again from step 7 would replace that folder by the copy.
            File.WriteAllText(Path.Combine(raiz, "memorias", "marca.txt"), "")
            File.WriteAllText(Path.Combine(raiz, "AppStart.config"), "<AppStartConfig><AppFolderName>MemoriasTemp</AppFolderName></AppStartConfig>")
            File.WriteAllText(Path.Combine(raiz, "LOGEstadoActualizacion_2_0_41.log"), "5 | " & temporal)
            Assert.Equal({"¿Desea iniciar el programa ahora?"}, Actualizar(True).ToArray)
            Assert.Contains("<AvailableVersion>2.0.41</AvailableVersion>", File.ReadAllText(Path.Combine(raiz, "memorias", "version.xml")))
            Assert.Contains("2.0.40", File.ReadAllText(Path.Combine(raiz, "memorias", "OldVersion.xml")))
            Assert.True(File.Exists(Path.Combine(raiz, "memorias", "marca.txt")))
            Assert.Contains("2.0.40", File.ReadAllText(Path.Combine(raiz, "2.0.40", "version.xml")))
            Assert.False(Directory.Exists(temporal))
            Assert.Contains("<AppFolderName>memorias</AppFolderName>", File.ReadAllText(Path.Combine(raiz, "AppStart.config")))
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

    <Fact>
    Public Sub Actualizador_compara_as_versions_por_numeros()
        ' 2.0.9 is older than 2.0.41, though it sorts after it as text.
        Instalacion_vella("")
        Try
            File.WriteAllText(Path.Combine(raiz, "2.0.40", "version.xml"), "<Version><AvailableVersion>2.0.9</AvailableVersion><TipoChave></TipoChave></Version>")
            Assert.Equal({"¿Desea iniciar el programa ahora?"}, Actualizar(True).ToArray)
            Assert.Contains("<AvailableVersion>2.0.41</AvailableVersion>", File.ReadAllText(Path.Combine(raiz, "memorias", "version.xml")))
            Assert.Contains("2.0.9", File.ReadAllText(Path.Combine(raiz, "memorias", "OldVersion.xml")))
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

    ''' <summary>
    ''' A project folder holding a copy of the working folder's project database, run through the
    ''' given SQL to make it look as an older project had it.
    ''' </summary>
    Private Function Proxecto_vello(ByVal ParamArray sql() As String) As String
        Directory.CreateDirectory(raiz)
        File.Copy("P_000001.mdb", Path.Combine(raiz, "P_000001.mdb"))
        Dim conexion As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & Path.Combine(raiz, "P_000001.mdb"))
        conexion.Open()
        For Each orde As String In sql
            Dim comando As New OleDb.OleDbCommand(orde, conexion)
            comando.ExecuteNonQuery()
        Next
        conexion.Close()
        Return raiz
    End Function

    Private Function Consulta(ByVal sql As String) As DataTable
        Dim datos As New DataSet
        Dim adaptador As New OleDb.OleDbDataAdapter(sql, New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & Path.Combine(raiz, "P_000001.mdb")))
        adaptador.Fill(datos)
        Return datos.Tables(0)
    End Function

    Private Function Actualizar_proxecto(ByVal version As String) As Actualizaciones.mensaxe_actualizar_proxecto
        Dim actualizar As New Actualizaciones.Actualizar_Proxecto(version, "2.0.41", raiz, Nothing, Nothing, Environment.CurrentDirectory)
        Return actualizar.actualizar_proxecto()
    End Function

    <Fact>
    Public Sub Proxecto_2_0_31_pasa_a_2_0_41_coas_taboas_novas()
        ' A work of then keeps its agents in a table of its own.
        Proxecto_vello("DROP VIEW Datos_Agentes", "CREATE TABLE Datos_Agentes (id COUNTER, id_tipo INT, Nombre TEXT(255), sexo TEXT(50), Delegacion TEXT(255), Representante TEXT(255))", "DROP TABLE Agentes_LOE", "DROP TABLE Agentes_Documentos_LOE", "DROP TABLE planos_libro_edificio", "DROP TABLE Datos_Norm_Urb_valencia",
                       "INSERT INTO Datos_Proyecto (id_proyecto, version) VALUES (1, '2.0.31')",
                       "INSERT INTO Datos_Agentes (id_tipo, Nombre) VALUES (1, 'Ana')",
                       "INSERT INTO Agentes_Documentos (id_agente, nom_documento) VALUES (1, 'final_obra_mayor_autor')")
        Try
            Assert.Equal(Actualizaciones.mensaxe_actualizar_proxecto.actualizacion_exitosa, Actualizar_proxecto("2.0.31"))
            Assert.Equal("2.0.41", Consulta("SELECT version FROM Datos_Proyecto").Rows(0)("version"))
            ' 2.0.40: the project's agents as LOE agents, their documents with the list that shows them.
            Dim axente As DataRow = Consulta("SELECT Nombre, AgenteLOE_9 FROM Agentes_LOE").Rows(0)
            Assert.Equal("Ana", axente("Nombre"))
            Assert.True(CBool(axente("AgenteLOE_9")))
            Dim documento As DataRow = Consulta("SELECT nom_documento, nom_control FROM Agentes_Documentos_LOE").Rows(0)
            Assert.Equal("frm_final_direcc_obra_mayor", documento("nom_documento"))
            Assert.Equal("Control_lista_axentes_arquitecto_autor", documento("nom_control"))
            Assert.Equal(15, Consulta("SELECT * FROM Datos_Norm_Urb_valencia").Rows.Count)
            Assert.False(File.Exists(Path.Combine(raiz, "LogActualizacionProxecto.log")))
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

    <Fact>
    Public Sub Proxecto_mais_novo_non_cambia_e_un_fallo_queda_no_log()
        Proxecto_vello("INSERT INTO Datos_Proyecto (id_proyecto, version) VALUES (1, '2.0.50')")
        Try
            Assert.Equal(Actualizaciones.mensaxe_actualizar_proxecto.version_proxecto_superior, Actualizar_proxecto("2.0.50"))
            Assert.Equal("2.0.50", Consulta("SELECT version FROM Datos_Proyecto").Rows(0)("version"))
        Finally
            Directory.Delete(raiz, True)
        End Try
        ' With no Datos_Proyecto table the version can't be recorded: the chain stops and says why.
        Proxecto_vello("DROP TABLE Datos_Proyecto")
        Try
            Assert.Equal(Actualizaciones.mensaxe_actualizar_proxecto.fallo_na_actualizacion, Actualizar_proxecto("2.0.40"))
            Assert.Contains("2.0.41", File.ReadAllText(Path.Combine(raiz, "LogActualizacionProxecto.log")))
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

    <Fact>
    Public Sub Proxecto_2_0_30_cun_sector_sen_nome_pasa_a_2_0_41()
        ' A sector left without a name is not copied into the rebuilt table.
        Proxecto_vello("DROP TABLE DB_SI_Sectores", "CREATE TABLE DB_SI_Sectores (Nome TEXT(255))", "INSERT INTO DB_SI_Sectores (Nome) VALUES (NULL)",
                       "INSERT INTO Datos_Proyecto (id_proyecto, version) VALUES (1, '2.0.30')")
        Try
            Assert.Equal(Actualizaciones.mensaxe_actualizar_proxecto.actualizacion_exitosa, Actualizar_proxecto("2.0.30"))
            Assert.Equal("2.0.41", Consulta("SELECT version FROM Datos_Proyecto").Rows(0)("version"))
            Assert.Equal(0, Consulta("SELECT iPosicion_sector FROM DB_SI_Sectores").Rows.Count)
        Finally
            Directory.Delete(raiz, True)
        End Try
    End Sub

    <Fact>
    Public Sub Tras_actualizar_o_programa_as_bases_de_datos_pasan_de_2_0_31_a_2_0_41()
        ' The program folder after the updater, with General.mdb as 2.0.31 had it, and the copy of it
        ' (General_bak.mdb) that the old program left on closing, the one the steps migrate.
        Dim programa As String = AppDomain.CurrentDomain.BaseDirectory
        My.Computer.FileSystem.CopyDirectory(programa, raiz)
        For Each orde As String() In {New String() {"General.mdb", "DROP TABLE Agentes_LOE"},
                                      New String() {"General.mdb", "INSERT INTO Datos_Agentes (id_tipo, Nombre) VALUES (2, 'Brais')"},
                                      New String() {"General.mdb", "UPDATE Datos_Programa_Memorias SET ruta_proxectos = '" & raiz & "'"},
                                      New String() {"General materiales.mdb", "INSERT INTO Materiales_nuevos (Nombre, en_norma, Tipo_Material, Conductividad, densidad, cp) VALUES ('Bloque de proba', 1, 'Fábricas', 0.5, '1200', '1000')"}}
            Dim conexion As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & Path.Combine(raiz, orde(0)))
            conexion.Open()
            Dim comando As New OleDb.OleDbCommand(orde(1), conexion)
            comando.ExecuteNonQuery()
            conexion.Close()
        Next
        File.Copy(Path.Combine(raiz, "General.mdb"), Path.Combine(raiz, "General_bak.mdb"))
        File.WriteAllText(Path.Combine(raiz, "OldVersion.xml"), "<Version_Antigua>2.0.31</Version_Antigua>")
        Environment.CurrentDirectory = raiz
        ' The program's own connection to General.mdb in its folder, as it starts.
        GetType(WindowsApplication3.frmPrincipal).Assembly.GetType("WindowsApplication3.var_global").GetField("oConexion_G").SetValue(Nothing, New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb"))
        Try
            ' The program starts there, as the launcher starts it after an update.
            Using principal As New WindowsApplication3.frmPrincipal
                principal.Show()
                Application.DoEvents()
                Assert.False(principal.ErroNaActualizacion)
            End Using
            Dim datos As New DataSet
            Dim xeral As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
            Call New OleDb.OleDbDataAdapter("SELECT Nombre, AgenteLOE_9 FROM Agentes_LOE WHERE Nombre = 'Brais'", xeral).Fill(datos, "axentes")
            Call New OleDb.OleDbDataAdapter("SELECT cp FROM Materiales_nuevos WHERE Nombre = 'Bloque de proba'", xeral).Fill(datos, "materiais")
            Assert.True(CBool(datos.Tables("axentes").Rows(0)("AgenteLOE_9")))
            Assert.Equal("1000", CStr(datos.Tables("materiais").Rows(0)("cp")))
            ' The merged source, the log and the old version's mark go.
            Assert.False(File.Exists("General materiales.mdb"))
            Assert.False(File.Exists("IncidenciasNaActualizacionMemorias.log"))
            Assert.False(File.Exists("OldVersion.xml"))
        Finally
            Environment.CurrentDirectory = programa
            Directory.Delete(raiz, True)
        End Try
    End Sub

End Class
