' Stand-in for the Office and VBA interop assemblies (Microsoft.Office.Core, Microsoft.Vbe.Interop), which no registry here serves.
' word2002.cs names both namespaces in using aliases and uses nothing in them, so each namespace holds one empty type only.
Namespace Microsoft.Office.Core
    Friend Class Espazo_de_nomes
    End Class
End Namespace

Namespace Microsoft.Vbe.Interop
    Friend Class Espazo_de_nomes
    End Class
End Namespace
