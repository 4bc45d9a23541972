' Stand-in for the release package actualizacion_memorias_2_0_41.exe, which the updater carries as an
' embedded resource, writes into the "memorias" folder, runs there and deletes (steps 10 to 12 of
' Form_actualizacion). The real package unpacks the 2.0.41 program files; it can't be had, and this
' build's program files are laid out by the build, so the stand-in only runs and ends.
Module actualizacion_memorias_2_0_41
    Sub Main()
    End Sub
End Module
