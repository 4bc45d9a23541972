Imports OleDb
Module var_global
    ''' <summary>
    ''' Relative file names resolve against the current working directory; Jet 4.0 loads only in
    ''' 32-bit processes.
    ''' </summary>
    Public oConexion_CAT As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=CAT.mdb")
    Public oConexion_G As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=General.mdb")
    Public oConexion_P As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=P_000001.mdb")
    Public ruta_proyectos As String = ""
    Public oConexion_Proyecto As OleDbConnection
    Public colexios(19) As Char
    Private c(19) As BitArray
End Module

Module Module1
    Public form_ppal As frmPrincipal
    Public validando As struct_valida.Valida

    ''' <summary>
    ''' The program's start. The copy must be activated first: FormValidaMemorias closes once it has
    ''' stored a key, and LeeClaveId reads it back; without one the main window does not open.
    ''' </summary>
    Sub Main()
        Application.EnableVisualStyles()
        validando = New struct_valida.Valida
        validando.Unidad = System.IO.Directory.GetDirectoryRoot(System.IO.Directory.GetCurrentDirectory)
        If Not validando.LeeClaveId(2) Then
            Application.Run(New FormValidaMemorias)
            If Not validando.LeeClaveId(2) Then Exit Sub
        End If
        form_ppal = New frmPrincipal
        Application.Run(form_ppal)
    End Sub
End Module
