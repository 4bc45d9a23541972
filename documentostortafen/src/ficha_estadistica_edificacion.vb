' Declares the state of a partial form class and its constructor, which builds the designer
' controls, then sizes the fixed arrays of panels, phases, checks and dwelling records, creates
' one data access object and fills the month names. Every array slot starts as Nothing or False,
' so code must fill a slot before reading it.
Imports Proyecto_Basico
Imports Agentes
Imports Idiomas
Imports VisualizadorRTF
Imports OleDb

Partial Public Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    Public Event evento_estado As ficha_estadistica_edificacion.evento_estadoEventHandler

#Region "Propiedades"

#Region "conexiones"
    Public oConexionG As OleDb.OleDbConnection
    Public oConexionP As OleDb.OleDbConnection
    Public oConn_CAT As OleDb.OleDbConnection
#End Region

    Private error_txt As String
    Private oData_set As DataSet
    Private oData_set_p As DataSet
    Private oData_set2_p As DataSet
    Private oData_set_proy As DataSet
    Dim oAcceso_datos As Acceso_datos.Acceso_datos
    Private fichero As String
    Private directorio As String

    Private meses As String()
    Private fases As Boolean()
    Private fases_paneles As Panel()

    Private paneles As Panel()
    Private panel_actual As Integer
    Private contador_panel As Integer
    Private array_checks As checks()

    Private caracteristicas_viviendas_nueva As caract_viv_nueva()
    Private caracteristicas_viviendas_rehab As caract_viv_rehab()
    Private nueva_tipo_edif As tipo_edif()

    Public ruta_proyecto As String
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Private presupuesto As Form_Proyecto_Basico_presupuesto
#End Region

    Private array_controles_paneles() As controles_paneles
    Private modificado As Boolean
    Private components As System.ComponentModel.IContainer


    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' ReDim takes the upper bound, not the count: paneles(2) holds three slots (0 to 2),
        ' fases(7) holds eight, and indexing one past the bound throws.
        ReDim paneles(2)
        ReDim fases_paneles(7)
        ReDim fases(7)
        ReDim array_controles_paneles(10)
        ReDim array_checks(34)
        ReDim caracteristicas_viviendas_nueva(19)
        ReDim caracteristicas_viviendas_rehab(9)
        ReDim nueva_tipo_edif(7)
        oAcceso_datos = New Acceso_datos.Acceso_datos
        ' Twelve entries in calendar order, indexed 0 to 11.
        meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
    End Sub
End Class
