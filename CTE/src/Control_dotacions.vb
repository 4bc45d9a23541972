' Declares the fields of a Windows Forms user control and the events it publishes: flat combo
' boxes, link labels, labels, panels and information controls, plus private state for dotation
' records, room and place names, language, floor count and a current panel. The widgets are
' grouped by the P01, P05, P07 and P08 parts of their names. Listeners subscribe to the public
' events, which use their own handler delegate types. The private fields make up the state that
' the control's methods share.
Imports CTE.General
Imports Tipos_de_datos.Enumerados

Partial Public Class Control_dotacions
   Inherits System.Windows.Forms.UserControl

#Region " Código generado por el Diseñador de Windows Forms "

   ''' <summary>
   ''' Declaring a field Friend WithEvents lets any handler marked with Handles for that field run
   ''' when the field's object raises the event. Putting a new instance into the field moves those
   ''' handlers to that instance, so the field must hold a control before its events are handled.
   ''' </summary>
   Friend WithEvents Ccf_P01_02 As controles.control_combo_flat
   Friend WithEvents TransPanel_02 As controles.TransPanel
   Friend WithEvents Lkl_P01_02 As System.Windows.Forms.LinkLabel
   Friend WithEvents Ccf_P01_03 As controles.control_combo_flat
   Friend WithEvents pnl_elementos As System.Windows.Forms.Panel
   Friend WithEvents Panel_01 As System.Windows.Forms.Panel
   Friend WithEvents Lkl_P01_03 As System.Windows.Forms.LinkLabel
   Friend WithEvents Ccf_P01_04 As controles.control_combo_flat
   ' 2006.12.26 para el evento modificaronse_os_recintos_ou/has_os_locis
   Public Event Evento_modificaronse_os_recintos_ou_os_locis As Evento_modificaronse_os_recintos_ou_os_locisEventHandler
   '///////////////////////////////////////////////////////////////////////////////////////
   ' Procedimientos añadidos a mano
   '///////////////////////////////////////////////////////////////////////////////////////
   Friend WithEvents Ccf_P01_01 As controles.control_combo_flat
   Friend WithEvents Lkl_P01_04 As System.Windows.Forms.LinkLabel
   Friend WithEvents Lkl_P01_01 As System.Windows.Forms.LinkLabel
   ''' <summary>
   ''' This is the P05 group of combo boxes, numbered 01 to 05. The other groups end at 04.
   ''' </summary>
   Friend WithEvents Ccf_P05_04 As controles.control_combo_flat
   Friend WithEvents Ccf_P05_03 As controles.control_combo_flat
   Friend WithEvents Ccf_P05_02 As controles.control_combo_flat
   Friend WithEvents Ccf_P05_01 As controles.control_combo_flat
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Ccf_P05_05 As controles.control_combo_flat
   Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
   ''' <summary>
   ''' This is the P07 group of combo boxes. The rest of the group is declared further down in the
   ''' region, between the link labels.
   ''' </summary>
   Friend WithEvents Ccf_P07_04 As controles.control_combo_flat
   Friend WithEvents Lkl_Eliminar As System.Windows.Forms.LinkLabel
   Friend WithEvents Lkl_Engadir As System.Windows.Forms.LinkLabel
   ' 26/02/2008
   Public Event Evento_modificouse_o_control As Evento_modificouse_o_controlEventHandler
   '///////////////////////////////////////////////////////////////////////////////////////
   ' FIN Procedimientos añadidos a mano
   '///////////////////////////////////////////////////////////////////////////////////////
   Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
   Friend WithEvents Ccf_P07_03 As controles.control_combo_flat
   Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
   Friend WithEvents Ccf_P07_02 As controles.control_combo_flat
   Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
   Friend WithEvents Ccf_P07_01 As controles.control_combo_flat
   Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
   ''' <summary>
   ''' This is the P08 group of combo boxes, declared from 04 down to 01.
   ''' </summary>
   Friend WithEvents Ccf_P08_04 As controles.control_combo_flat
   Friend WithEvents Ccf_P08_03 As controles.control_combo_flat
   Friend WithEvents Ccf_P08_02 As controles.control_combo_flat
   Friend WithEvents Ccf_P08_01 As controles.control_combo_flat
   Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
   Friend WithEvents Label4 As System.Windows.Forms.Label
   ' EVENTO Y PROCEDIMIENTO DE llamada tb utilizado 
    'para el evento engadiuse_elemento
   Public Event Evento_engadiuse_elemento As Evento_engadiuse_elementoEventHandler
   ' evento y procedimiento de llamada tb utilizado 
   ' para el evento eliminouse_elemento
   Public Event Evento_eliminouse_elemento As Evento_eliminouse_elementoEventHandler
   '///////////////////////////////////////////////////////////////////////////////////////
   ' FIN Procedimientos añadidos a mano
   '///////////////////////////////////////////////////////////////////////////////////////
   Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
   ''' <summary>
   ''' This information control belongs to the P05 group. A matching one for P08 is declared at the
   ''' end of the region.
   ''' </summary>
   Friend WithEvents Control_informacion_P05_01 As controles.Control_informacion
   Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
   Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents Control_informacion_P08_01 As controles.Control_informacion
#End Region

   ''' <summary>
   ''' An array field declared with () holds Nothing until it is assigned. Code must test for
   ''' Nothing before reading Length or indexing it, because an empty array and Nothing are
   ''' different states.
   ''' </summary>
   Private _elementos() As Tipos_de_datos.Estructuras.Dotacion  'Dotacions
   Private _recintos As Tipos_de_datos.Estructuras.Recintos_novos 'contén os nomes dos recintos
   Private _locais As Tipos_de_datos.Estructuras.Tipo_locais 'contén os nomes dos lugares


   ''' <summary>
   ''' This array is declared apart from _elementos, so nothing here keeps the two arrays the same
   ''' length. Any link between matching indices must be kept by the code that fills them.
   ''' </summary>
   Private _controis_elementos() As Control_dotacions_datos
   'Variable que mantén no seu valor a posicion do elemento seleccionado actualmente

   'Variable de control interno para saber se os elementos estan sendo carregados no cotrol de forma automatica

   Private _idioma As Idiomas.IdiomasUtilidades.Idiomas

   ''' <summary>
   ''' This Integer starts at 0 until it is assigned, so a 0 can mean it was never set.
   ''' </summary>
   Private _numero_de_plantas_de_la_obra As Integer

   ''' <summary>
   ''' This field stores a reference to a Panel and stays Nothing until one is assigned.
   ''' </summary>
   Private _panel_actual As Panel

   ''' <summary>
   ''' This field holds a single Dotacion of the same type as each entry of _elementos, but it is
   ''' kept outside that array.
   ''' </summary>
   Private _dotacion_xeral As Tipos_de_datos.Estructuras.Dotacion

   ''' <summary>
   ''' This is a component container field, and it stays Nothing until it is assigned.
   ''' </summary>
   Private components As System.ComponentModel.IContainer

End Class
