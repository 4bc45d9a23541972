Imports System.Threading

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx


#Region "CONSTANTES"
    'Constante que contendrá el valor para abrir el form_informacion_rtf_saida_para_uso_habitual_discapacitados en el apartado 2.1 referente a la justificación del DB-SI
    Private Const VALOR_MENSAXE_ADVERTENCIA As Integer = 188  '188 'cSeguridadEnCasoDeIncendio 


    'Constante que permite abrir la ventana cSeguridadEnCasoDeIncendio para el sector en relación a la resistencia al fuego de las paredes y techos que lo delimitan
    Private Const VALOR_MENSAXE_ADVERTENCIA_RESISTENCIA_FOGO_SECTOR As Integer = 201  '201 'cSeguridadEnCasoDeIncendio 


    'Constante que permite abrir la ventana cSeguridadEnCasoDeIncendio parala puerta en relación a la resistencia al fuego que esta nos interesa
    Private Const VALOR_MENSAXE_ADVERTENCIA_RESISTENCIA_FOGO_PORTA As Integer = 202  '202 'cSeguridadEnCasoDeIncendio


    'Constante que permite abrir la ventana cSeguridadEnCasoDeIncendio en relación a la clase de condiciones superficiales
    Private Const VALOR_MENSAXE_ADVERTENCIA_2 As Integer = 230  '230 'cSeguridadEnCasoDeIncendio 


    'Constante que permite abrir la ventana del formulario de la pregunta 26 1 de la sección 5.1 
    Private Const VALOR_MENSAXE_ADVERTENCIA_3 As Integer = 229  '229 ' Información - Accesibilidad por fachada 


    'Constante que permite abrir la ventana de la pregunta 28_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_4 As Integer = 227  '227 ' 'cSeguridadEnCasoDeIncendio
   

    'Constante que permite abrir la ventana de la pregunta 28_02
    Private Const VALOR_MENSAXE_ADVERTENCIA_5 As Integer = 228  '228 ' 'cSeguridadEnCasoDeIncendio


    'Constante que permite abrir la ventana de la pregunta 30_02
    Private Const VALOR_MENSAXE_ADVERTENCIA_6 As Integer = 227  '227 'cSeguridadEnCasoDeIncendio


    'Constante que permitirá abrir la ventana informativa correspondiente a la pregunta 31_02 y a la tabla 6_2_Resistencia 
    Private Const VALOR_MENSAXE_ADVERTENCIA_7 As Integer = 231  '231 'cSeguridadEnCasoDeIncendio


    'Constate que va ser utilizada con el panel de sector para abrir el formulario rtf de las razones aceptables de proyecto 4_4_1_1
    Private Const VALOR_MENSAXE_ADVERTENCIA_8 As Integer = 242  '242 'cEficienciaEnergetica,Ventilacion


    'Constante que se utiliza para abrir la advertencia 3 del panel_3 para el form process_auto
    Private Const VALOR_MENSAXE_ADVERTENCIA_9 As Integer = 247  '247 'cEficienciaEnergetica,Ventilacion


    'Constante que se utiliza para abrir la advertencia 4 del panel 3 para el form process_auto
    Private Const VALOR_MENSAXE_ADVERTENCIA_10 As Integer = 242  '242 'cEficienciaEnergetica,Ventilacion


    'Constante que se utiliza para abrir la advertencia 1 del panel 4 para el form proces_auto
    Private Const VALOR_MENSAXE_ADVERTENCIA_11 As Integer = 247 '247 'cEficienciaEnergetica,Ventilacion


    'Constante que se utilizara para abrir la ventana de advertencia de clase de reacción ante el fuego de los diferentes elemento constructivos con clausula de excepcion segundo CTE
    Private Const VALOR_MENSAXE_ADVERTENCIA_14 As Integer = 351  '  10_0 dcInformacionRtf


    'Constante que se utilizara para abrir la ventana de advertencia del riesco de propagación lateral correspondiente a las fachadas
    Private Const VALOR_MENSAXE_ADVERTENCIA_19 As Integer = 383 ' cAccesibilidad


    'Constante que se utilizara para abrir la ventana de advertencia del riesco de propagación lateral correspondiente a las medianeiras
    Private Const VALOR_MENSAXE_ADVERTENCIA_20 As Integer = 382 ' cAccesibilidad


    'Constante que se utilizará para abrir la ventana de advertencia que permite definir la personalización de una pregunta del formulario
    Private Const VALOR_MENSAXE_ADVERTENCIA_21 As Integer = 381 ' cAccesibilidad


    'Constante a utilizar como valor de abertura de la cSeguridadEnCasoDeIncendio.rtf que indica a continuación de qué forma podemos diferenciar las diferentes zonas
    'cumple con los cinco apartados antecedentes.
    Private Const VALOR_MENSAXE_ADVERTENCIA_22 As Integer = 385 ' cAccesibilidad


    'Constante a utilizar como valor de abertura de la cSeguridadEnCasoDeIncendio.rtf que indica a continuación de qué forma podemos diferenciar las diferentes zonas
    'distinguir zonas contemplando para ello cinco enunciados
    Private Const VALOR_MENSAXE_ADVERTENCIA_23 As Integer = 387 ' cAccesibilidad
    ''' <summary>
    ''' This constant holds the same number, 387, as VALOR_MENSAXE_ADVERTENCIA_23. They are separate
    ''' constants, so changing one leaves the other at 387.
    ''' </summary>
    Private Const VALOR_MENSAXE_ADVERTENCIA_18 As Integer = 387


    'Constante para abrir la pantalla de visualización de la ventana cSeguridadEnCasoDeIncendio, apartado 5_4_1_1 espacio exterior accesible
    Private Const VALOR_MENSAXE_ADVERTENCIA_P20_02 As Integer = 389 '  cSeguridadEnCasoDeIncendio


    'Constante para abrir la pantalla de visualización de la ventana cSeguridadEnCasoDeIncendio, apartado 5_4_1_1 espacio exterior accesible
    Private Const VALOR_MENSAXE_ADVERTENCIA_P20_03 As Integer = 390 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana de advertencia que indica que únicamente serán consideradas como plantas bajo rasante aquellas que cumplan
    'que la altura entre rasante y todo punto de evacuación es mayor que diez metros.
    Private Const VALOR_MENSAXE_ADVERTENCIA_P21_01 As Integer = 393 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P23_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_P23_01 As Integer = 395 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P24_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_P24_01 As Integer = 396 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P25_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_P25_01 As Integer = 399 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P25_02
    Private Const VALOR_MENSAXE_ADVERTENCIA_P25_02 As Integer = 398 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P26_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_P26_01 As Integer = 401 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P26_02
    Private Const VALOR_MENSAXE_ADVERTENCIA_P26_02 As Integer = 402 '  cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana en relación a la pregunta P27_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_P27_01 As Integer = 404 ' cSeguridadEnCasoDeIncendio

    'Constante que se utilizara para abrir la ventana en relación a la pregunta P30_01
    Private Const VALOR_MENSAXE_ADVERTENCIA_P30_01 As Integer = 406 ' cSeguridadEnCasoDeIncendio


    'Constante que se utilizara para abrir la ventana de interrogación ofrecida con carácter general
    Private Const VALOR_INTERROGACION_1 As Integer = 350 ' dcInterrogacion

    'Constante que se utilizara para abrir la ventana de interrogación ofrecida con carácter general
    Private Const VALOR_INTERROGACION_4_1_1 As Integer = 384 ' dcInterrogacion

    'Constante que se utilizara para abrir la ventana de interrogación ofrecida con carácter general
    Private Const VALOR_INTERROGACION_4_1_2 As Integer = 391 ' dcInterrogacion

    'Constante que se utilizara para abrir la ventana de interrogación ofrecida con carácter general
    Private Const VALOR_INTERROGACION_4_1_6 As Integer = 392 ' dcInterrogacion

#End Region

    ''' <summary>
    ''' The sector bounds run from 195 to 198. Counting both ends, that is 4 values (198 - 195 + 1).
    ''' The door range begins at 199, right after the sector range ends, so the two ranges do not
    ''' overlap.
    ''' </summary>
    Private Const INICIO_VALORES_RESISTENCIA_SECTOR As Integer = 195
    Private Const FIN_VALORES_RESISTENCIA_SECTOR As Integer = 198
    ''' <summary>
    ''' The door bounds run from 199 to 200. Counting both ends, that is 2 values. Constants 201 and
    ''' 202 for sector and door resistance sit just above this range. Moving these bounds up would
    ''' make them collide with those numbers.
    ''' </summary>
    Private Const INICIO_VALORES_RESISTENCIA_PORTA As Integer = 199
    Private Const FIN_VALORES_RESISTENCIA_PORTA As Integer = 200


    ''' <summary>
    ''' This is a fixed number, not computed from the length of paneles. It is counted separately
    ''' from NUMERO_DE_PANEIS_ESTATICOS.
    ''' </summary>
    Private Const NUMERO_DE_PANEIS As Integer = 2

    ''' <summary>
    ''' This is a fixed count of 15. It is independent of NUMERO_DE_PANEIS, and nothing here keeps
    ''' the two in step.
    ''' </summary>
    Private Const NUMERO_DE_PANEIS_ESTATICOS As Integer = 15


    'Constantes relativas a los archivos de riquetextbox
    Private Const RTF_TABOA_2_1 As String = "Rtf_1_2_locais_e_zonas_de_risco_especial"
    ''' <summary>
    ''' The name contains spaces and has no folder or extension. Anything that turns it into a path
    ''' must keep the spaces intact and add the rest.
    ''' </summary>
    Private Const RTF_TABLA_4_1 As String = "Tabla_4_1 Clases de reaccion al fuego de los elementos constructivos"
    ''' <summary>
    ''' Like RTF_TABLA_4_1, this contains spaces and is a bare name rather than a full path.
    ''' </summary>
    Private Const RTF_TABLA_1_2 As String = "Tabla_1_2_Resistencia al fuego de las paredes_techos_y_puertas"
    ''' <summary>
    ''' This is a bare file name with no extension. The text must match the stored name exactly,
    ''' letter case included if the store is case-sensitive.
    ''' </summary>
    Private Const RTF_3_3_1 As String = "Rtf_saida_do_edificio_espacio_exterior_seguro"
    Private Const RTF_3_3_2 As String = "Rtf_Necesidade_dunha_saida_por_planta"
    Private Const RTF_3_6_1 As String = "Rtf_tabla_4_1_Criterios_para_a_asignacion_dos_ocupantes"
    Private Const RTF_3_8_1 As String = "Rtf_Aparcamento_aberto"
    Private Const RTF_3_8_2 As String = "Rtf_Sistemas_de_control_de_fume"
    Private Const RTF_4_1_1 As String = "Rtf_4_1_Extintores_portatiles"
    Private Const RTF_4_1_2 As String = "Rtf_4_1_Ascensor_de_emergencia"
    Private Const RTF_4_1_3 As String = "Rtf_4_1_Caracteristicas_do_ascensor"
    Private Const RTF_4_1_4 As String = "Rtf_4_1_Hidrante_exterior"
    Private Const RTF_4_1_5 As String = "Rtf_4_1_Instalacion_automatica_de_extincion"
    ''' <summary>
    ''' This is a bare name like the others in this group. It carries no folder or extension.
    ''' </summary>
    Private Const RTF_P01 As String = "RTF_DB_SI_Info"
    Private Const RTF_P21_01 As String = "Rtf_4_1_Aparcamento"
    Private Const RTF_P22_01 As String = "Rtf_4_1_Aparcamentos_robotizados"
    Private Const RTF_P25_01 As String = "Rtf_5_1_Zonas_edificadas_limitrofes_ou_interiores_a_areas_forestais"
    Private Const RTF_P26_01 As String = "Rtf_5_1_Condicions_dun_espazo_de_manobra"
    Private Const RTF_P27_01 As String = "Rtf_5_1_Accesibilidade_por_fachada"
    Private Const RTF_P28_01 As String = "Rtf_6_1_Taboa_3_1_e_Taboa_3_2"
    Private Const RTF_P28_02 As String = "Rtf_6_3_Valor_caracteristico_da_densidade_de_carga_de_lume"
    Private Const RTF_P30_01 As String = "Rtf_6_1_Escaleira_especialmente_protexida_e_vestibulo_de_independencia"
    Private Const RTF_P30_02 As String = "Rtf_6_1_Condicions_esixibles_aos_elementos_secundarios"
    Private Const RTF_P31_01 As String = "Rtf_6_1_Determinacion_dos_efectos_das_accions_durante_o_incendio"
    Private Const RTF_P31_02 As String = "Rtf_6_1_Determinacion_da_resistencia_ao_fogo"


    '  Declaracion de variables

    ''' <summary>
    ''' Both indexes start at 0 until set. When used to index paneles, they must stay between 0 and
    ''' paneles.Length - 1, or the access throws IndexOutOfRangeException.
    ''' </summary>
    Private panel_actual As Integer
    Private panel_anterior As Integer

    ' Declara un objeto de interface de pantalla de información relevante 

    ' Indica el tipo de obras seleccionadas, si son obras nuevas o existents 
    'tendrá valores dicotómicos correspondientes a 
    '   Tipo_de_obra_existente = 0
    '   Tipo_de_obra_nueva = 1

    'Variable que almacena la posición del recinto que se ha seleccionado.


    'Produce como resultado el hecho de que se visualice el aparcamiento del tipo robotizado.

    'Variable que indica si ya se ha producido la carga de los valores para los sectores


    ' Conterá el valor da ruta do cartafol onde se encontra o proxecto en proceso

    ' Define a interface que servirá para mostrar información relevante en anotacións 
    Private form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    ' Conmuntador de modificación no formulario

    ' Guarda o número inicial do valor de persoas no proxecto
    Private _numero_de_persoas As Integer

    ' Desactiva a detección de valores modificados cando é necesario.

    ' Conmuntador utilizado para visualizar algún panel concreto, como por exemplo as instruccións a seguir 

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' Array que contiene los INDICE_VALORES para la resistencia al fuego relativa a sectores


    ''' <summary>
    ''' Controls of Windows Forms may only be read or changed on the thread that created them. Any
    ''' work running on Fio that updates the form or its panels has to go through Invoke or
    ''' BeginInvoke; touching a control directly from Fio can raise InvalidOperationException.
    ''' </summary>
    Private Fio As Thread
    Private F As controles.Form_Mensaxe_Estado
#End Region

#Region " Atributos "

    Friend WithEvents Control_radio_flat26 As controles.control_radio_flat
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat27 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat28 As controles.control_radio_flat
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat29 As controles.control_radio_flat
    Friend WithEvents Control_advertencia11 As controles.control_advertencia
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Panel_Titulo_seccion_05 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_04 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_03 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_02 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Titulo_seccion_01 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_P32_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P17_02 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P17_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lkl_P14_01 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents btn_visualizar As System.Windows.Forms.Button
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    ''' <summary>
    ''' LinkClicked fires only when the link area is clicked. Click fires for any click on the
    ''' label.
    ''' </summary>
    Friend WithEvents LinkLabel_anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_siguiente As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat2 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat3 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat4 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat5 As controles.control_radio_flat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Groupb102 As controles.Groupb
    Friend WithEvents Control_radio_flat1 As controles.control_radio_flat
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Control_radio_flat24 As controles.control_radio_flat
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Pnl_Jus_Inc_Ext_Med_Ver_Rie As controles.TransPanel
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat25 As controles.control_radio_flat
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia6 As controles.control_advertencia
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia5 As controles.control_advertencia
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Control_advertencia4 As controles.control_advertencia
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button Click also fires from the keyboard when the button has focus, through Enter or Space.
    ''' </summary>
    Friend WithEvents btn_grabar_datos As System.Windows.Forms.Button
    Friend WithEvents btn_finalizar As System.Windows.Forms.Button
    ''' <summary>
    ''' In Visual Basic, RaiseEvent does nothing when there are no subscribers, so raising
    ''' evento_estado needs no check for handlers. Handlers run on the thread that raises the event.
    ''' If it is raised from Fio, subscribers that touch controls must marshal back to the UI
    ''' thread.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Event evento_estado As evento_estadoEventHandler
    Friend WithEvents Control_advertencia3 As controles.control_advertencia
    Friend WithEvents Control_radio_flat9 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat8 As controles.control_radio_flat
    Friend WithEvents Control_advertencia2 As controles.control_advertencia
    Friend WithEvents Control_radio_flat14 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat13 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat12 As controles.control_radio_flat
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat11 As controles.control_radio_flat
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Control_radio_flat6 As controles.control_radio_flat
    Friend WithEvents Control_radio_flat7 As controles.control_radio_flat

#End Region

End Class
