' Declares the controls for part of a partial form class that inherits form_resx, grouped into
' regions by question codes such as P04_05_01 or P05_01_01. Questions are mostly answered through
' flat radio buttons named with Si and No suffixes, often with a control_advertencia warning
' control beside them and, for some, a TransPanel. Every field is Friend WithEvents, so Handles
' clauses in this class can bind to these controls, and assigning a new control to a field moves
' those bindings to it. The fields themselves hold no answers; the answer state lives in the
' controls they reference.
Imports formulario_resx
Imports funciones.exportar_plantillas
Imports System.math
#Region "HOJA S DB HOJA SEGURIDAD"
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits form_resx
#Region "Instalaciones y servicios constructivos"
#Region "03 Evacuacion de agua"
#Region "04_05_03"
    Friend WithEvents Radio_P04_05_03_No As controles.control_radio_flat
#End Region
#End Region
#Region "02 Hidratación"
#Region "04_05_02"
    ''' <summary>
    ''' Question P04_05_02 has a plain Si and No pair with its own warning control and no panel or
    ''' sub-question fields.
    ''' </summary>
    Friend WithEvents Control_advertencia_P04_05_02 As controles.control_advertencia
    Friend WithEvents Radio_P04_05_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_05_02_No As controles.control_radio_flat
#End Region
#End Region
#Region "01 ventilacion"
#Region "04_05_01"

    ''' <summary>
    ''' Question P04_05_01 has two radio pairs: the plain Si and No, and a second pair whose names
    ''' add the sub-question number 01 after the main question's Si.
    ''' </summary>
    Friend WithEvents TPanel_P04_05_01 As controles.TransPanel
    Friend WithEvents Control_advertencia_P04_05_01 As controles.control_advertencia
    Friend WithEvents Radio_P04_05_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_05_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Radio_P04_05_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_05_01_No As controles.control_radio_flat
#End Region
#End Region
#End Region
#Region "04_08_01"
    ''' <summary>
    ''' The numbered Label and Groupb fields in this section carry no question code in their names,
    ''' so only their placement identifies which question they belong to.
    ''' </summary>
    Friend WithEvents Panel_DB_HS_04_08 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Groupb45 As controles.Groupb
    Friend WithEvents Groupb46 As controles.Groupb
    Friend WithEvents Groupb47 As controles.Groupb

    Friend WithEvents TPanel_P04_08_01 As controles.TransPanel
    Friend WithEvents Groupb49 As controles.Groupb
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia_P04_08_01 As controles.control_advertencia
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' These radios follow the same pattern as P04_05_01, with a sub-question 01 pair attached to
    ''' the Si answer of P04_08_01.
    ''' </summary>
    Friend WithEvents Radio_P04_08_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_08_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Groupb50 As controles.Groupb
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Radio_P04_08_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P04_08_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P04_07_01 As controles.control_advertencia
#End Region
#Region "05 Gestión de combustible"
#Region "05_01_01"
    ''' <summary>
    ''' Panel_DB_HS_05_01 holds the first fuel management question, which has one Si and No pair and
    ''' its own warning control.
    ''' </summary>
    Friend WithEvents Panel_DB_HS_05_01 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Groupb51 As controles.Groupb
    Friend WithEvents Groupb52 As controles.Groupb
    Friend WithEvents Groupb55 As controles.Groupb
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Radio_P05_01_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P05_01_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P05_01_01 As controles.control_advertencia
#End Region
#Region "05_01_02"
    Friend WithEvents Panel_DB_HS_05_02 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Groupb58 As controles.Groupb
    Friend WithEvents Groupb59 As controles.Groupb
    Friend WithEvents Groupb53 As controles.Groupb
    Friend WithEvents Groupb56 As controles.Groupb
    ''' <summary>
    ''' Unlike the radio pairs, each CheckBox in this section toggles its own Checked state
    ''' independently of the others.
    ''' </summary>
    Friend WithEvents Ckb_P05_01_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Groupb57 As controles.Groupb
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Groupb54 As controles.Groupb
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Groupb60 As controles.Groupb
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three TransPanels extend the P05_02_01 code with the suffixes 01 and 02.
    ''' </summary>
    Friend WithEvents TPanel_P05_02_01 As controles.TransPanel
    Friend WithEvents TPanel_P05_02_01_01 As controles.TransPanel
    Friend WithEvents TPanel_P05_02_01_02 As controles.TransPanel
    Friend WithEvents Ckb_P05_01_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Radio_P05_02_01_Si_01_Si As controles.control_radio_flat
#End Region
#End Region
End Class
#End Region
