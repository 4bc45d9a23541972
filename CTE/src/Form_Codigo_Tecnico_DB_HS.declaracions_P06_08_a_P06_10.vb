' Declares the panels, group boxes, labels, flat radio pairs, warning and information controls for
' sections 06_08 to 06_10 of this partial form class. No field is assigned in this part, so each
' stays Nothing until an instance is assigned to it, and reading a member through it before then
' throws a NullReferenceException. Every partial declaration of this class that names a base class
' must name the same one, formulario_resx.form_resx here.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' These fields are declared WithEvents so that any Handles clause naming them attaches its
    ''' handler automatically. Assigning a different control to one of them moves those handlers to
    ''' the new control and detaches them from the old one. A field's name must stay in step with
    ''' every Handles clause that uses it, or the project will not compile.
    ''' </summary>
    Friend WithEvents Radio_P06_08_01_Si_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P06_08_01_01_01 As controles.TransPanel
    Friend WithEvents Groupb126 As controles.Groupb
    Friend WithEvents Control_advertencia_P06_08_01 As controles.control_advertencia
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_08_01_Si_01_Si_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_08_01_Si_01_Si_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Control_informacion_P06_08_02 As controles.Control_informacion
    ''' <summary>
    ''' Being Friend, each control can be read or changed by any code in the same assembly, not only
    ''' by this form.
    ''' </summary>
    Friend WithEvents Panel_DB_HS_06_09 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Sequence-numbered names such as Label114 and Groupb127 carry no meaning in the code shown.
    ''' They must only stay unique across every partial file of this class, because all the parts
    ''' form one type.
    ''' </summary>
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Groupb127 As controles.Groupb
    Friend WithEvents Groupb128 As controles.Groupb
    Friend WithEvents Groupb129 As controles.Groupb
    Friend WithEvents TPanel_P06_09_01 As controles.TransPanel
    Friend WithEvents Groupb130 As controles.Groupb
    Friend WithEvents Control_advertencia_P06_09_01 As controles.control_advertencia
    Friend WithEvents Radio_P06_09_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_09_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents Groupb131 As controles.Groupb
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_09_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_09_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P06_09_02 As controles.TransPanel
    Friend WithEvents Groupb132 As controles.Groupb
    Friend WithEvents Control_advertencia_P06_09_02 As controles.control_advertencia
    ''' <summary>
    ''' The _Si_02_ and _Si_03_ radio pairs keep the 06_09_01 prefix, while the panels and warning
    ''' controls declared beside them are numbered 06_09_02 and 06_09_03. Any code that matches
    ''' controls by the number in their names has to allow for this.
    ''' </summary>
    Friend WithEvents Radio_P06_09_01_Si_02_Si As controles.control_radio_flat
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_09_01_Si_02_No As controles.control_radio_flat
    Friend WithEvents TPanel_P06_09_03 As controles.TransPanel
    Friend WithEvents Groupb133 As controles.Groupb
    Friend WithEvents Control_advertencia_P06_09_03 As controles.control_advertencia
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Radio_P06_09_01_Si_03_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_09_01_Si_03_No As controles.control_radio_flat
    ''' <summary>
    ''' Information controls follow their own numbering. Here 06_09_01 and 06_09_02 appear, while
    ''' the 06_08 section has an information control numbered 06_08_02 beside a warning numbered
    ''' 06_08_01.
    ''' </summary>
    Friend WithEvents Control_informacion_P06_09_01 As controles.Control_informacion
    Friend WithEvents Control_informacion_P06_09_02 As controles.Control_informacion
    Friend WithEvents Panel_DB_HS_06_10 As System.Windows.Forms.Panel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Groupb134 As controles.Groupb
    Friend WithEvents Groupb135 As controles.Groupb
    Friend WithEvents Groupb136 As controles.Groupb
    Friend WithEvents Groupb139 As controles.Groupb
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Groupb140 As controles.Groupb
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Groupb137 As controles.Groupb
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Groupb141 As controles.Groupb
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TPanel_P06_10_01 As controles.TransPanel
    Friend WithEvents Radio_P06_10_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_10_01_Si_01_No As controles.control_radio_flat
    Friend WithEvents TPanel_P06_10_01_01 As controles.TransPanel
    Friend WithEvents Control_advertencia_P06_10_01 As controles.control_advertencia
    ''' <summary>
    ''' Each added _Si_01_ segment extends the name of the pair before it, so 06_10_01_Si_01_Si_01
    ''' grows from 06_10_01_Si_01. These are plain identifiers, and the compiler checks none of this
    ''' structure.
    ''' </summary>
    Friend WithEvents Radio_P06_10_01_Si_01_Si_01_Si As controles.control_radio_flat
    Friend WithEvents Radio_P06_10_01_Si_01_Si_01_No As controles.control_radio_flat
End Class
