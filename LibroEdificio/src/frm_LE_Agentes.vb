' Partial Windows Forms class, built on form_resx, that declares this form's controls and the
' fields its other parts share. The controls are section title panels, nine numbered agent panels,
' group boxes, labels, link labels, a progress bar and three buttons. All controls are declared
' WithEvents, and the class exposes the evento_estado event. The shared state is nine RTF name
' constants, three OleDb connections, project path strings, a modified flag, an RTF viewer
' reference, and a panel array with the index of the current panel.
Imports formulario_resx
Imports OleDb
Imports Funciones
Imports forms_comunes
Imports Tipos_de_datos
Imports controles
Imports VisualizadorRTF
Imports System.ComponentModel
Imports Proyecto_Basico
Imports Agentes
Imports Agentes.Agente


Partial Public Class frm_LE_Agentes
    Inherits form_resx

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause on them follows whichever
    ''' control the field holds: assigning a new control moves the handlers from the old control to
    ''' the new one.
    ''' </summary>
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Groupb5 As controles.Groupb
    Friend WithEvents Lkl_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Groupb3 As controles.Groupb
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lb_titulo As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Control_informacion_01 As controles.Control_informacion
    Friend WithEvents Lkl_seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Listeners attach with AddHandler or through a WithEvents field, and its arguments follow the
    ''' evento_estadoEventHandler signature. Raising it while nothing is attached has no effect.
    ''' </summary>
    Public Event evento_estado As evento_estadoEventHandler
    ''' <summary>
    ''' The section title panels are numbered 01 to 08, but they are declared in no particular
    ''' order, so their order here says nothing about their layout.
    ''' </summary>
    Friend WithEvents Panel_Titulo_seccion_06 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_05 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_04 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_03 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_02 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Groupb2 As controles.Groupb
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Groupb1 As controles.Groupb
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The agent panels are numbered 1 to 9 and are declared out of order, like the title panels.
    ''' </summary>
    Friend WithEvents PanelAgente9 As System.Windows.Forms.Panel
    Friend WithEvents PanelAgente8 As System.Windows.Forms.Panel
    Friend WithEvents PanelAgente7 As System.Windows.Forms.Panel
    Friend WithEvents btn_Rematar As System.Windows.Forms.Button
    Friend WithEvents PanelAgente6 As System.Windows.Forms.Panel
    Friend WithEvents btn_Visualizar As System.Windows.Forms.Button
    Friend WithEvents PanelAgente5 As System.Windows.Forms.Panel
    Friend WithEvents PanelAgente4 As System.Windows.Forms.Panel
    Friend WithEvents PanelAgente3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This progress bar is the custom controles.BarraProgreso type, not the standard ProgressBar,
    ''' so its members are those of that class.
    ''' </summary>
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents PanelAgente2 As System.Windows.Forms.Panel
    Friend WithEvents PanelAgente1 As System.Windows.Forms.Panel
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Groupb9 As controles.Groupb
    Friend WithEvents Groupb6 As controles.Groupb
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Groupb4 As controles.Groupb
    Friend WithEvents Groupb8 As controles.Groupb
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_07 As System.Windows.Forms.Panel
    Friend WithEvents Groupb7 As controles.Groupb
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_08 As System.Windows.Forms.Panel
    Friend WithEvents btn_Grabar As System.Windows.Forms.Button
    ''' <summary>
    ''' Container for the form's designer components; disposing the container disposes every
    ''' component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Declaraciones"
    'Ficheros RTF predefinidos
    Private Const RTF_01 As String = "LE_agentes_1"
    ''' <summary>
    ''' Each constant holds only a bare name, with no folder and no extension, and its numeric
    ''' suffix matches its constant's number from 1 to 9.
    ''' </summary>
    Private Const RTF_02 As String = "LE_agentes_2"
    Private Const RTF_03 As String = "LE_agentes_3"
    Private Const RTF_04 As String = "LE_agentes_4"
    Private Const RTF_05 As String = "LE_agentes_5"
    Private Const RTF_06 As String = "LE_agentes_6"
    Private Const RTF_07 As String = "LE_agentes_7"
    Private Const RTF_08 As String = "LE_agentes_8"

    Private Const RTF_09 As String = "LE_agentes_9"

    ''' <summary>
    ''' These connections have no initializer, so each one is Nothing until something assigns it.
    ''' Because they are Public, code outside the form can set or replace them directly.
    ''' </summary>
    Public _conexionP As OleDbConnection
    Public _conexionCat As OleDbConnection
    Public _conexionG As OleDbConnection
    ''' <summary>
    ''' This is Nothing until assigned, like the other path strings below.
    ''' </summary>
    Public ruta_proyecto As String
    Friend fichero As String 'Cadena con el fichero principal (ubicación + nombbre)
    Friend directorio As String 'Cadena con la ubicación de los ficheros del proyecto
    ''' <summary>
    ''' Starts as False, because a Boolean field defaults to False when it has no initializer.
    ''' </summary>
    Private modificado As Boolean

    ''' <summary>
    ''' Stays Nothing until a viewer instance is assigned, so any code that uses it must first make
    ''' sure it has been set.
    ''' </summary>
    Private Form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

#End Region
    ''' <summary>
    ''' Starts with one slot, which Load fills with the first panel. With n panels the valid
    ''' indexes run from 0 to n - 1.
    ''' </summary>
    Private paneles(0) As Panel  'array de apuntadores a los paneles
    ''' <summary>
    ''' Defaults to 0, which is the first valid index of paneles. It must stay between 0 and
    ''' UBound(paneles), or indexing the array throws IndexOutOfRangeException.
    ''' </summary>
    Private panel_actual As Integer  'indice del panel actual
    ''' <summary>
    ''' Public string with no initializer, so it is Nothing until a caller or other code in the
    ''' class sets it.
    ''' </summary>
    Public Plantilla As String

#Region "Funciones Privadas"


#End Region
End Class
