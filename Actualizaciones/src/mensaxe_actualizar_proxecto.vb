''' <summary>
''' Result of a project update (Actualizar_Proxecto.actualizar_proxecto and each of its steps).
''' </summary>
Public Enum mensaxe_actualizar_proxecto
    actualizacion_exitosa
    fallo_na_actualizacion
    version_proxecto_superior
End Enum

''' <summary>
''' Parts of the technical code that the main window's Normativa menu opens by number.
''' </summary>
Public Enum codigo_tecnico_tipo
    CodigoTecnico12 = 12
End Enum
