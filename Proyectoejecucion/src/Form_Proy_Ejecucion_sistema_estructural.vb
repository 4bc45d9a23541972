' Declares the state for one part of a partial form class based on form_resx: a public status
' event, three OleDb connections, the project id and path, floor and basement counts, wind and
' seismic zone strings, and string fields grouped under slab, foundation and calculation headings.
' With no methods of its own, it gives the rest of the class fields whose values persist between
' calls.
Imports funciones
Imports controles
Imports Acceso_datos
Imports VisualizadorRTF
Imports Visualizador_RTF_XT
Imports OleDb
Imports formularios
Imports Textos
Imports Mapas
Imports Proyecto_Instalaciones_Basico
Imports clases_resx.html_resx
Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    Public Event evento_estado As evento_estadoEventHandler

    ''' <summary>
    ''' These are public, so code outside the form can assign them. Nothing here creates or opens
    ''' them.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection

    Public ruta_proyecto As String
    Dim modificado As Boolean
    Dim panel_din As funciones.clase_paneles_dinamicos
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Friend fichero, directorio As String
    Dim numero_plantas As Integer
    Dim numero_sotanos As Integer
    ''' <summary>
    ''' These are kept apart from numero_plantas and numero_sotanos, so two values for the same
    ''' counts can exist at once.
    ''' </summary>
    Dim plantas_bd As Integer
    Dim sotanos_bd As Integer
    Dim cubierta_bd As Integer
    Dim zona_eolica As String
    Dim zona_sismica As String

    Private panel_actual As Integer

    Private error_txt As String
    Public id_proyecto As Integer

    'textos forjados
    Dim texto_forjados_1 As String
    Dim texto_forjados_2 As String
    Dim texto_forjados_3 As String
    Dim texto_forjados_4 As String
    Dim texto_forjados_5 As String
    Dim texto_forjados_6 As String
    Dim texto_forjados_7 As String
    Dim texto_forjados_8 As String
    Dim texto_forjados_9 As String

    Dim sCim_complementaria As String
    Dim sCimentacion As String
    'texto cimentación
    Dim texto_cimentacion As String
    Dim texto_cimentacion_comp As String
    Dim nombre_cimentacion As String

    'cálculos
    Dim texto_tipo_calculo1 As String
    Dim texto_tipo_calculo2 As String
    Dim texto_tipo_calculo3 As String
    Dim texto_tipo_calculo4 As String
    Dim texto_tipo_calculo5 As String
    Dim texto_tipo_calculo6 As String


    Dim texto_tipo_calculo_comp2 As String
    Dim texto_tipo_calculo_comp3 As String
    Dim texto_tipo_calculo_comp4 As String
    Dim texto_tipo_calculo_comp5 As String
    Dim texto_tipo_calculo_comp6 As String


    'calculo ppal
    Dim Panel_calculo_ppal As Panel
    Dim lb_calculo_ppal As Label
    Dim lb_titulo_est_ppal As Label
    'calculo ppal

    'calculo comp
    Dim Panel_calculo_comp As Panel
    Dim lb_calculo_comp As Label
    Dim lb_titulo_est_comp As Label
    'calculo comp

    'funciones genéricas
    'funciones genéricas

    Public promotor, ubicacion As String

    ''' <summary>
    ''' Declared without bounds, this array stays Nothing until some code sizes or assigns it.
    ''' </summary>
    Dim nombre_forjados() As String

    ''' <summary>
    ''' This array is also Nothing until assigned, and each element is a datos_planta.
    ''' </summary>
    Dim array_plantas() As datos_planta

End Class
