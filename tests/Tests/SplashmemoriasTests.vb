''' <summary>
''' Checks that the loading splash raised by the agents link is owned by the main window and closes
''' on its own. A timer samples the open forms every 100 ms, keeping any splash and its owner, while
''' the test waits up to 20 seconds for that splash to be disposed.
''' </summary>
Public Class SplashmemoriasTests

    <Fact>
    Public Sub O_aviso_de_carga_sae_sobre_a_xanela_principal_e_pechase_so()
        Using principal As New Programa
            principal.Novo_proxecto("Obra do aviso")
            Dim aviso As Form = Nothing
            Dim dono As Form = Nothing
            Dim reloxo As New Timer With {.Interval = 100}
            AddHandler reloxo.Tick, Sub()
                                        For Each x As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If TypeOf x Is Splash_memorias.frm_inicio_cat Then aviso = x : dono = x.Owner
                                        Next
                                    End Sub
            reloxo.Start()
            ' The project's agents link loads them behind the splash.
            principal.Abrir("lb_agentes", "Lkl_Agentes")
            Dim espera As Stopwatch = Stopwatch.StartNew()
            While (aviso Is Nothing OrElse Not aviso.IsDisposed) AndAlso espera.ElapsedMilliseconds < 20000
                ' The timer's Tick only runs while messages are pumped, so this loop is what lets
                ' it see the splash and lets the splash close.
                Application.DoEvents()
            End While
            reloxo.Stop()
            Assert.Same(principal.f, dono)
            Assert.True(aviso.IsDisposed)
        End Using
    End Sub
End Class
