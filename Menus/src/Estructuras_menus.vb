''' <summary>
''' Clase que engloba todas las estructuras propias del espacio de nombres, 
''' para facilitar su utilización
''' </summary>
Public Class Estructuras_menus
#Region "Estructuras"
    ''' <summary>
    ''' Estructura que almacena los controles que provocan el desarrollo de un menú
    ''' </summary>
    Public Structure control_desarrollo
        ''' <summary>
        ''' Link de expansión del menú
        ''' </summary>
        Public link As LinkLabel
        ''' <summary>
        ''' Valor de expansión del menú
        ''' </summary>
        Public valor As Integer
        ''' <summary>
        ''' Panel del menú que va a expandir
        ''' </summary>
        Public panel As PnlMenuDesplegable
        ''' <summary>
        ''' Identificador
        ''' </summary>
        Public id As Integer
        ''' <summary>
        ''' Nivel en el que se encuentra la opción
        ''' </summary>
        Public nivel As Integer
    End Structure
#End Region

End Class
