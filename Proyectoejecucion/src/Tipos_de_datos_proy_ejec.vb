' Declares a list entry grouping a link label, checkbox and panel with arrays of nested and
' enclosing entries.
Imports controles

Public Class Tipos_de_datos_proy_ejec
#Region "Estructuras_generales"
    Public Structure Elem_lista_pliego_cte
        Dim LklLabel As LinkLabel
        Dim Ckbox As CheckBox
        Dim Tpanel As TransPanel
        ''' <summary>
        ''' Same-type arrays let entries form a hierarchy; each stays Nothing until assigned.
        ''' </summary>
        Dim SubListas() As Elem_lista_pliego_cte
        Dim SuperListas() As Elem_lista_pliego_cte
    End Structure

#End Region

End Class
