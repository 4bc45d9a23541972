''' <summary>
''' Values the program's tables use as codes.
''' </summary>
Public Class constantes

    ''' <summary>
    ''' Datos_Agentes.id_tipo of an agent (the updater's table of controls lists 1 architect, 2
    ''' quantity surveyor, 3 company, 4 client, 5 representative, 6 builder).
    ''' </summary>
    Public Enum tipos_agentes
        arquitecto = 1
        aparejador = 2
        promotor = 4
    End Enum

End Class

''' <summary>
''' estados.estado of a window (the menus paint 1 as started and 2 as finished); GRABADO is what
''' a window's grabar_estado_finalizar records, as its siblings record 2.
''' </summary>
Public Enum ESTADO_FORM
    GRABADO = 2
End Enum
