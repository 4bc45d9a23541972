Public Class SplashmemoriasTests

    <Fact>
    Public Sub O_splash_amosase_ao_arrancar_e_pechase_so()
        Using principal As New Form
            principal.Show()
            Dim splash As New Splash_memorias.SplashLauncher
            splash.from_padre(principal)
            Dim reloxo As Stopwatch = Stopwatch.StartNew()
            splash.intro_datos()
            ' It stays on screen for its five seconds, then closes by itself.
            Assert.InRange(reloxo.ElapsedMilliseconds, 4500L, 30000L)
        End Using
    End Sub
End Class
