' Declares the controls for question pages 9 through 22 as Friend WithEvents fields of the form.
' These include flat radio buttons, TransPanels, Groupb frames, warning, question and information
' icons, a label and two plain page panels. Only declarations are here. Properties, nesting and
' visibility are set in InitializeComponentPart methods, as the page 56 and 57 initializer does
' for its own controls. Each field is Nothing until a control is assigned to it, so touching one
' earlier raises an error.
Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses in this partial class bind to
    ''' them. Assigning a new control to one of these fields moves those handlers to the new
    ''' instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Radio_P09_03_No As controles.control_radio_flat
    ''' <summary>
    ''' GBox_P10_02 and GBox_P10_01 use the Groupb type, which the page 57 initializer places at
    ''' (-1, -8) inside each TransPanel as that question's bordered frame.
    ''' </summary>
    Friend WithEvents GBox_P10_02 As controles.Groupb
    Friend WithEvents GBox_P10_01 As controles.Groupb
    ''' <summary>
    ''' The Windows Forms designer rewrites this region whenever the form is edited, so hand edits
    ''' to these declarations can be lost. Renaming a field here also stops any Handles clause that
    ''' still uses the old name from compiling.
    ''' </summary>
    Friend WithEvents TPanel_P11_01 As controles.TransPanel
    ''' <summary>
    ''' Names ending _Si_01_Si follow the page 56 scheme. There the Si radio's sPanel string names a
    ''' hidden TPanel_..._01 holding a follow-up pair like this one, with Tag "1" on Si and "2" on
    ''' No.
    ''' </summary>
    Friend WithEvents Radio_P11_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P11_01_Si_01_No As controles.control_radio_flat
    ''' <summary>
    ''' In the page 56 initializer, each warning icon starts with Visible = False and its text is
    ''' set through mensaxe. A No radio's sAdvertencia string names the icon; for example,
    ''' Radio_P56_01_Si_01_No names Control_advertencia_P56_01.
    ''' </summary>
    Friend WithEvents Control_advertencia_P11_01 As controles.control_advertencia
    Friend WithEvents Radio_P12_03_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P12_03_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P12_03 As controles.control_advertencia
    Friend WithEvents Radio_P12_02_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P12_02_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P12_02 As controles.control_advertencia
    Friend WithEvents Radio_P12_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P12_03_No As controles.control_radio_flat
    Friend WithEvents Control_advertencia_P13_01 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P15_02 As controles.control_advertencia
    Friend WithEvents Control_interrogacion_P15_01 As controles.Control_interrogacion
    Friend WithEvents Control_interrogacion_P17_01 As controles.Control_interrogacion
    Friend WithEvents Control_informacion_P17_01 As controles.Control_informacion
    Friend WithEvents Control_interrogacion_P17_02 As controles.Control_interrogacion
    ''' <summary>
    ''' Panel_DB_HS4_18 and Panel_DB_HS4_19 are plain Windows Forms panels, not controles types. In
    ''' the page 57 initializer, the matching panel is 817 by 520 and holds a Groupb section frame.
    ''' </summary>
    Friend WithEvents Panel_DB_HS4_18 As System.Windows.Forms.Panel
    Friend WithEvents Control_interrogacion_P19_01 As controles.Control_interrogacion
    Friend WithEvents Control_interrogacion_P19_02 As controles.Control_interrogacion
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls, so changing their
    ''' type or removing one can affect callers outside this form.
    ''' </summary>
    Friend WithEvents Groupb70 As controles.Groupb
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Control_informacion_P19_01 As controles.Control_informacion
    Friend WithEvents TPanel_P18_02 As controles.TransPanel
    Friend WithEvents TPanel_P18_01 As controles.TransPanel
    ''' <summary>
    ''' The controls for one question are not always declared together. Radio_P18_01_Si is here and
    ''' Radio_P18_01_No is further down, so look fields up by name, not by position.
    ''' </summary>
    Friend WithEvents Radio_P18_01_Si As controles.control_radio_flat
    Friend WithEvents Panel_DB_HS4_19 As System.Windows.Forms.Panel
    Friend WithEvents TPanel_P19_05 As controles.TransPanel
    Friend WithEvents Control_advertencia_P19_05 As controles.control_advertencia
    Friend WithEvents Radio_P19_05_No As controles.control_radio_flat
    Friend WithEvents Radio_P19_05_Si As controles.control_radio_flat
    Friend WithEvents TPanel_P19_04 As controles.TransPanel
    Friend WithEvents Control_advertencia_P19_04 As controles.control_advertencia
    Friend WithEvents Radio_P19_04_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_04_No As controles.control_radio_flat
    Friend WithEvents TPanel_P19_03 As controles.TransPanel
    Friend WithEvents Control_advertencia_P19_03 As controles.control_advertencia
    Friend WithEvents Radio_P19_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_03_No As controles.control_radio_flat
    Friend WithEvents TPanel_P19_02 As controles.TransPanel
    Friend WithEvents Control_advertencia_P19_02 As controles.control_advertencia
    Friend WithEvents Radio_P19_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_02_No As controles.control_radio_flat
    Friend WithEvents TPanel_P19_01 As controles.TransPanel
    Friend WithEvents Control_advertencia_P19_01 As controles.control_advertencia
    Friend WithEvents Radio_P19_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P19_01_No As controles.control_radio_flat
    ''' <summary>
    ''' Controls are linked to each other by name strings (sPanel, sAdvertencia), not by field
    ''' reference. Renaming one of these needs the same change to its Name property and to every
    ''' string that refers to it, or the strings no longer match any control's name.
    ''' </summary>
    Friend WithEvents Control_advertencia_P18_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P18_01 As controles.control_advertencia
    Friend WithEvents Radio_P18_02_Si As controles.control_radio_flat
    Friend WithEvents Radio_P18_02_No As controles.control_radio_flat
    Friend WithEvents Radio_P18_01_No As controles.control_radio_flat
    ''' <summary>
    ''' TPanel_P20_01_01 uses the _01 suffix that, on page 56, marks a follow-up panel. That panel
    ''' starts hidden at x = 418, beside its parent question panel at x = 5.
    ''' </summary>
    Friend WithEvents TPanel_P20_01_01 As controles.TransPanel
    Friend WithEvents Control_advertencia_P20_02 As controles.control_advertencia
    Friend WithEvents TPanel_P20_02 As controles.TransPanel
    Friend WithEvents TPanel_P20_01 As controles.TransPanel
    Friend WithEvents Control_advertencia_P20_01 As controles.control_advertencia
    Friend WithEvents Control_interrogacion_P20_01 As controles.Control_interrogacion
    Friend WithEvents Control_interrogacion_P20_02 As controles.Control_interrogacion
    Friend WithEvents Control_advertencia_P21_05 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P21_03 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P21_02 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P21_01 As controles.control_advertencia
    Friend WithEvents Control_interrogacion_P21_01 As controles.Control_interrogacion
    Friend WithEvents Control_interrogacion_P21_02 As controles.Control_interrogacion
    Friend WithEvents Control_advertencia_P21_04 As controles.control_advertencia
    Friend WithEvents Control_advertencia_P22_04 As controles.control_advertencia
    ''' <summary>
    ''' The page 56 instances of control_advertencia are 24 by 24 icons anchored bottom-right with a
    ''' hand cursor, sitting at x = 351 in a 380-wide frame.
    ''' </summary>
    Friend WithEvents Control_advertencia_P22_03 As controles.control_advertencia
#End Region
End Class
