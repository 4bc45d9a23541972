' Holds the form's state fields, builds its controls in the constructor through
' InitializeComponent, and on disposal releases the component container before the base form's own
' cleanup.
Imports System.Windows.Forms
Imports TX_text_box.txbox_ex
Imports Dibujos
Imports funciones
Imports controles
Imports funciones_select_controls
Imports funciones_text_box

Imports formularios_comunes
Imports Acceso_datos
Imports funciones_parser_gen_calc
Imports clases_resx


Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    Dim acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos
    Dim first_time As Boolean = False
    Dim func As New funciones.funciones()
    '-----------------------------------------
    Dim valor_zona_sismica As Double = 0
    '----------------------------------
    Dim paneles(0) As Panel
        Dim Plantilla As String = "Plantilla"

    Dim paneis_aux(8) As Panel
        ''' <summary>
        ''' These nine texts pair one-to-one with the nine slots of paneis_aux and
        ''' texto_estr_forjado.
        ''' </summary>
        Dim texto_forjados() As String = {texto_forjados_1, texto_forjados_2, texto_forjados_3, _
                                    texto_forjados_4, texto_forjados_5, texto_forjados_6, texto_forjados_7, texto_forjados_8, _
                                    texto_forjados_9}
        Dim texto_estr_forjado() As String = {"", "", "", "", "", "", "", "", ""}
        ''' <summary>
        ''' Fourteen entries, the sequence 1,1,2,3,3,4,4 repeated twice.
        ''' </summary>
        Dim tipo_estructura() As Integer = {1, 1, 2, 3, 3, 4, 4, 1, 1, 2, 3, 3, 4, 4}
        Dim iEstructuraresistente As Integer = 0

        Dim iEstructuraresistente_complementaria As Integer = 0
        Dim tipo_calculo_ppal As Integer = 0
        Dim tipo_calculo_comp As Integer = 0

    Dim tex_box_no_generados(0) As Text_box_no_gen
    ''' <summary>
    ''' VB upper bounds are inclusive, so 11 gives twelve slots, just as 9 gives tipo_forjados ten.
    ''' </summary>
    Dim paneles_control(11) As clase_paneles_dinamicos.Controles_paneles

    Dim contador_panel As Integer = 0

    Dim paneles_madera(1) As TransPanel
    Dim paneles_fabrica(1) As TransPanel


    Dim tipo_forjados(9) As forjados

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' components is checked first because it stays Nothing when no components were created;
    ''' MyBase.Dispose runs whether or not disposing is True.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents lb_titulo As System.Windows.Forms.Label


End Class
