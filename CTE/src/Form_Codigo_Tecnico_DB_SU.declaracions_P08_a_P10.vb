' Declares the Friend WithEvents fields for the controls of the P08, P09 and P10 sections of
' Form_Codigo_Tecnico_DB_SU, in a partial class file so the form's other partial files share them
' as one class. Each field is declared WithEvents, so handlers attached through Handles clauses
' follow whichever instance is assigned to the field. No field is initialized here, so each stays
' Nothing until assigned.
Imports formularios
Imports formulario_resx
Imports objetos
Imports procesos
Imports tipos.datos
Imports tipos.errores
Imports General
Imports VB = Microsoft.VisualBasic
Imports CTE_Biblioteca.controles
Imports CTE.CTE_Parametros
Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits form_resx

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Generic numbered labels and link labels sit among the question-specific controls; in
    ''' WinForms, declaration order sets neither layout nor tab order, so reordering these lines
    ''' changes nothing on screen.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' P08 questions 01 to 04 each get a controles.TransPanel, a control_radio_flat pair ending _Si
    ''' and _No, and a control_advertencia, plus three Lkl_P08 link labels and one
    ''' Control_informacion.
    ''' </summary>
    Friend WithEvents TPanel_P08_01 As controles.TransPanel
    Friend WithEvents Lkl_P08_03 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P08_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P08_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Radio_P08_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P08_01_No As controles.control_radio_flat
    Friend WithEvents CAdvertencia_P08_01 As controles.control_advertencia
    Friend WithEvents TPanel_P08_02 As controles.TransPanel
    Friend WithEvents CAdvertencia_P08_02 As controles.control_advertencia
    Friend WithEvents Radio_P08_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P08_02_Si As controles.control_radio_flat
    ''' <summary>
    ''' Question 04 is declared before 03, so search by name rather than position when renaming; any
    ''' Handles clause naming a renamed field must change with it.
    ''' </summary>
    Friend WithEvents TPanel_P08_04 As controles.TransPanel
    Friend WithEvents Radio_P08_04_Si As controles.control_radio_flat
    Friend WithEvents Radio_P08_04_No As controles.control_radio_flat
    Friend WithEvents CAdvertencia_P08_04 As controles.control_advertencia
    Friend WithEvents TPanel_P08_03 As controles.TransPanel
    Friend WithEvents Radio_P08_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P08_03_No As controles.control_radio_flat
    Friend WithEvents CAdvertencia_P08_03 As controles.control_advertencia
    Friend WithEvents CInformacion_P08_01 As controles.Control_informacion
    ''' <summary>
    ''' Panel_DB_SU_08 is a plain System.Windows.Forms.Panel, unlike the TransPanel containers
    ''' around it.
    ''' </summary>
    Friend WithEvents Panel_DB_SU_08 As System.Windows.Forms.Panel
    Friend WithEvents Groupb125 As controles.Groupb
    ''' <summary>
    ''' P09 adds a second level: fields ending _Si_Si and _Si_No, with TPanel_P09_01_01 and
    ''' TPanel_P09_02_01, grouped by controles.Groupb fields.
    ''' </summary>
    Friend WithEvents TPanel_P09_01 As controles.TransPanel
    Friend WithEvents TPanel_P09_02 As controles.TransPanel
    Friend WithEvents Groupb6 As controles.Groupb
    Friend WithEvents Groupb8 As controles.Groupb
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Radio_P09_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P09_01_No As controles.control_radio_flat
    Friend WithEvents Groupb7 As controles.Groupb
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Radio_P09_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P09_02_No As controles.control_radio_flat
    Friend WithEvents Groupb14 As controles.Groupb
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio_P09_02_Si_Si and Radio_P09_02_Si_No are separate fields from Radio_P09_02_Si and
    ''' Radio_P09_02_No, so each pair keeps its own checked state.
    ''' </summary>
    Friend WithEvents Radio_P09_02_Si_Si As controles.control_radio_flat
    Friend WithEvents Radio_P09_02_Si_No As controles.control_radio_flat
    Friend WithEvents Groupb16 As controles.Groupb
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Radio_P09_01_Si_Si As controles.control_radio_flat
    Friend WithEvents Radio_P09_01_Si_No As controles.control_radio_flat
    Friend WithEvents TPanel_P09_02_01 As controles.TransPanel
    Friend WithEvents TPanel_P09_01_01 As controles.TransPanel
    Friend WithEvents CAdvertencia_P09_02 As controles.control_advertencia
    Friend WithEvents CAdvertencia_P09_01 As controles.control_advertencia
    Friend WithEvents CInformacion_P09_01 As controles.Control_informacion
    ''' <summary>
    ''' For P10 this file declares only TPanel_P10_01 and the link labels Lkl_P10_02 and Lkl_P10_03.
    ''' </summary>
    Friend WithEvents TPanel_P10_01 As controles.TransPanel
    Friend WithEvents Lkl_P10_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P10_03 As System.Windows.Forms.LinkLabel
#End Region


End Class
