''' <summary>
''' The main program (WindowsApplication3) behind its activation, as the job tests use it: frmPrincipal as the start builds it on a
''' temporary copy of the shipped General.mdb whose projects folder is a temporary one, a new work made through the
''' new-work window, and the windows its toolbar labels and menu links open on that work.
''' </summary>
Friend Class Programa
    Implements IDisposable

    Public ReadOnly proxectos As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Public ReadOnly xeral As OleDb.OleDbConnection
    Public ReadOnly f As WindowsApplication3.frmPrincipal
    ''' <summary>The folder of the work made last by Novo_proxecto.</summary>
    Public ruta As String

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        IO.Directory.CreateDirectory(proxectos)
        xeral = BD_temporal.Copia("General.mdb", "UPDATE Datos_Programa_Memorias SET ruta_proxectos = '" & proxectos & "'")
        GetType(WindowsApplication3.frmPrincipal).Assembly.GetType("WindowsApplication3.var_global").GetField("oConexion_G").SetValue(Nothing, xeral)
        f = New WindowsApplication3.frmPrincipal
        f.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not f.IsDisposed Then f.Dispose()
    End Sub

    ''' <summary>The open work's database, P_000001.mdb in its folder.</summary>
    Public Function P() As OleDb.OleDbConnection
        Return New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(ruta, "P_000001.mdb"))
    End Function

    ''' <summary>A menu item of the main window's menu bar (MenuItemArquivoSair, ...).</summary>
    Public Function Elemento(ByVal nome As String) As MenuItem
        Return CType(GetType(WindowsApplication3.frmPrincipal).GetProperty(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MenuItem)
    End Function

    ''' <summary>Clicks a menu item whose window opens modally; con runs on each open form until the window is closed.</summary>
    Public Sub Menu_modal(ByVal nome As String, ByVal con As Action(Of Form))
        Dim reloxo As New Timer With {.Interval = 100}
        AddHandler reloxo.Tick, Sub()
                                    For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        ' A window the start's splash disables takes no click, and Mono drops its Close: it waits,
                                        ' and the splash, still up on a slow machine, closes by itself.
                                        If x.Modal AndAlso x.Enabled AndAlso x.GetType().Name <> "frm_inicio_cat" Then con(x)
                                    Next
                                End Sub
        reloxo.Start()
        Elemento(nome).PerformClick()
        reloxo.Stop()
    End Sub

    Public Shared Function Control(ByVal pai As Control, ByVal nome As String) As Control
        Return pai.Controls.Find(nome, True)(0)
    End Function

    ''' <summary>Clicks a label or another control as the user does, through its Click event.</summary>
    Public Shared Sub Clic(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A new work as the new-work window's Aceptar hands it to the main window; it stays open.</summary>
    Public Function Novo_proxecto(ByVal nome As String, Optional ByVal provincia As String = "Lugo", Optional ByVal municipio As String = "Lugo", Optional ByVal direccion As String = "Rúa Nova") As String
        Premer(f.ofrm_menu_inicio, "Linklb_nuevo")
        Dim tipo As Form = CType(GetType(WindowsApplication3.frmPrincipal).GetField("ofrmtipo_obra", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Form)
        Control(tipo, "txt_nome_proxecto").Text = nome
        Control(tipo, "TextBox2").Text = "Vivenda unifamiliar"
        Control(tipo, "TextBox3").Text = direccion
        Control(tipo, "TextBox4").Text = "3"
        Control(tipo, "lbl_provincia").Text = provincia
        Control(tipo, "lbl_valor_municipio").Text = municipio
        Control(tipo, "tb_num_plantas").Text = "2"
        Control(tipo, "tb_num_sotanos").Text = "0"
        f.nueva_obra("aceptar")
        ruta = Control(tipo, "txt_ruta").Text
        ' The new-work window's map saves the zones of its default point (A Coruña), which a user moves to the site; this work's site is typed,
        ' so its degree-day and minimum-temperature zones stay unknown, as in a work not placed on the map
        BD_temporal.Executar(P(), "UPDATE Datos_Localizacion SET zona_temp_grados_dia = '', zona_temp_minima = ''")
        Return ruta
    End Function

    ''' <summary>Clicks a toolbar label (lb_proyecto_basico, lb_proyecto_ejecucion, ...) and then a link of the stage
    ''' menu it shows, and gives the window the link opened beside the menu.</summary>
    Public Function Abrir(ByVal etiqueta As String, ByVal ligazon As String) As Form
        Clic(Control(f, etiqueta))
        Premer(f.m_frmmenu_actual, ligazon)
        Application.DoEvents()
        Return f.m_frm_actual
    End Function

    ''' <summary>Closes the window a link opened, as its close box does (its closing saves run), and opens it again.</summary>
    Public Function Volver_abrir(ByVal etiqueta As String, ByVal ligazon As String) As Form
        If f.m_frm_actual IsNot Nothing Then f.m_frm_actual.Close()
        Application.DoEvents()
        Return Abrir(etiqueta, ligazon)
    End Function

    ''' <summary>The text of a document the program generated, as RTF.</summary>
    Public Shared Function Documento(ByVal arquivo As String) As String
        Return IO.File.ReadAllText(arquivo, Text.Encoding.Default)
    End Function
End Class
