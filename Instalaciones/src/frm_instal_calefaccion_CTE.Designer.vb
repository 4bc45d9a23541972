Partial Class frm_instal_calefaccion_CTE
    Inherits formulario_resx.form_resx

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private bentra As Boolean = False
    Public ruta_proyecto As String
    Private modificado As Boolean = False
    Public error_txt As String
    Private paneles(0) As System.Windows.Forms.Panel
    Private panel_actual As Integer
    Public id_proyecto As Integer
    Public Tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras
    Public Plantilla As String = ""
    Private text_box_estaticos(4) As Text_box_no_gen
    Private paneles_control(11) As funciones.clase_paneles_dinamicos.Controles_paneles
    Private paneles_estaticos(1) As funciones.clase_paneles_dinamicos.Controles_paneles
    Private contador_panel As Integer = 0
    Private contador_grupo1 As Integer = 0
    Private contador_grupo2 As Integer = 0
    Private contador_grupo3 As Integer = 0
    Private contador_grupo4 As Integer = 0
    Public promotor As String
    Public ubicacion As String
    Friend array_cerramientos(15) As caract_cerramientos
    Private sSp_cerramiento As String
    Private sUbic_cerramiento As String
    Private iPosicion_cerr As Integer
    Friend array_locales(-1) As caract_locales
    Private iPosicion_local As Integer
    Private iModificar_indice As Integer
    Private acceso_bd_P As New Acceso_datos.Acceso_datos
    Private acceso_bd_G As New Acceso_datos.Acceso_datos
    Private acceso_bd_Cat As New Acceso_datos.Acceso_datos
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Private f As New funciones.funciones
    Private prog_necesidades As Proyecto_Basico.Form_Proyecto_Basico_programa_necesidades
    Private frm_visualizadorRTF As VisualizadorRTF.visualizadorRTF
    Private panel_din As funciones.clase_paneles_dinamicos
    Private arrayImaxes_peches() As Tipos_de_datos.Estructuras.imaxes_peches
    Private temp_ext As Integer
    Private temp_int As Integer
    Private temp_terreno As Integer
    Private temp_no_calef As Integer
    Private temp_grados_dia As Integer
    Private zona_grados_dia As String = ""
    Private temp_modificadas As Boolean = False
    Private form_axuda As New controles.Form_Informacion_Locales_no_Calefactados
    Private form_axuda_GradosAnuais As New controles.form_informacion_grados_anuais
    Private const_dir_imaxes_peches_obra As String = ""
    Private tablas_val_creadas(56) As String

    Public Event evento_estado As evento_estadoEventHandler
    Public Event evento_imagen As evento_imagenEventHandler

    Public Sub New(ByVal id As Integer, ByVal conexionP As OleDb.OleDbConnection, ByVal conexionG As OleDb.OleDbConnection, ByVal conexionCAT As OleDb.OleDbConnection)
        MyBase.New()
        id_proyecto = id
        InitializeComponent()
        oConn_Cat = conexionCAT
        oConn_G = conexionG
        oConn_P = conexionP
        Dim sCampos_locales As String
        Dim sCampos_cerramientos As String = "( Id counter , Id_local int , cerramiento text(255)NULL ,Ubicacion text(255) NULL , "
        sCampos_cerramientos &= "Superficie text(255)NULL, Coeficiente text(255)NULL, Orientacion text(255)NULL, Descripcion text(255)NULL,iUbicacion int,iExterior int)"
        sCampos_locales = "( Id counter "
        sCampos_locales &= ", Id_local int"
        sCampos_locales &= ", Local_CTE text(255)NULL "
        sCampos_locales &= ", superficie DOUBLE "
        sCampos_locales &= ", volumen DOUBLE "
        sCampos_locales &= ", demanda DOUBLE "
        sCampos_locales &= ", Num_renov DOUBLE "
        sCampos_locales &= ", Num_personas int "
        sCampos_locales &= ", Actividad text(255) NULL "
        sCampos_locales &= ", Tipo_ilum text(255) NULL "
        sCampos_locales &= ", Uso_local text(255) NULL , "
        sCampos_locales &= " Perdida double , Ganancia double , nombre_emisor text(255) NULL, w_emitidos double , num_elementos int , tipo_trabajo text(255) NULL , modif int , id_marca int , nombre_marca_emisor text(255) NULL )"
        funciones.funciones.compruebaExisteTabla("Ins_Cal_Loc_Tab_CTE ", oConn_P, sCampos_locales)
        funciones.funciones.compruebaExisteTabla("Ins_Cal_Cer_Tab_CTE ", oConn_P, sCampos_cerramientos)
        crea_taboas_val()
        If Not oConn_P Is Nothing Then const_dir_imaxes_peches_obra = funciones.funciones.cargar_dir_imaxes_peches_obra(oConn_P)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents WinRoundPanel1 As controles.PanelRedondeado
    Friend WithEvents WinButton2 As System.Windows.Forms.Button
    Friend WithEvents WinButton1 As System.Windows.Forms.Button
    Friend WithEvents progressCaracteristicas As controles.BarraProgreso
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Descripcion_Edif As System.Windows.Forms.Label
    Friend WithEvents Panel_destino_viv As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel_tipo_edif As System.Windows.Forms.Panel
    Friend WithEvents Label_destino_vivienda As System.Windows.Forms.Label
    Friend WithEvents Label_tipo_edif As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbox_elementos As System.Windows.Forms.ListBox
    Friend WithEvents Lbox_local As System.Windows.Forms.ListBox
    Friend WithEvents panel_locales As System.Windows.Forms.Panel
    Friend WithEvents TextControl_011 As controles.TextControl_01
    Friend WithEvents Lkl_Seguinte As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_perdidas As System.Windows.Forms.Panel
    Friend WithEvents Control_ir_a_01 As controles.Control_ir_a
    Friend WithEvents lb_sup_construida As System.Windows.Forms.Label
    Friend WithEvents lb_sup_util As System.Windows.Forms.Label
    Friend WithEvents WinButton3 As System.Windows.Forms.Button
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents lb_tabla_calef As System.Windows.Forms.Label
    Friend WithEvents lb_sup_info As System.Windows.Forms.Label
    Friend WithEvents lbl_exterior_temp_exterior As System.Windows.Forms.Label
    Friend WithEvents Label_temp_ext As System.Windows.Forms.Label
    Friend WithEvents Label_temp_int As System.Windows.Forms.Label
    Friend WithEvents txt_exterior_temp_grados_dia As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_exterior_temp_grados_dia As System.Windows.Forms.Label
    Friend WithEvents Label_superficies As System.Windows.Forms.Label
    Friend WithEvents txt_interior_local_calefactado As System.Windows.Forms.TextBox
    Friend WithEvents lbl_exterior_temp_terreno As System.Windows.Forms.Label
    Friend WithEvents txt_exterior_temp_locales_no_calefactados As System.Windows.Forms.TextBox
    Friend WithEvents lbl_exterior_temp_locales_no_calefactados As System.Windows.Forms.Label
    Friend WithEvents lbl_interior_local_calefactado As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Panel_sist_calefaccion As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label_sistema_calefaccion As System.Windows.Forms.Label
    Friend WithEvents Label_sistema_emision As System.Windows.Forms.Label
    Friend WithEvents Control_ir_a_02 As controles.Control_ir_a
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_exterior_temp_exterior As System.Windows.Forms.TextBox
    Friend WithEvents LabelPlanos As System.Windows.Forms.Label
    Friend WithEvents Label_vaso_expansion As System.Windows.Forms.Label
    Friend WithEvents Panel_vaso_expansion As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_chimeneas As System.Windows.Forms.Label
    Friend WithEvents txt_exterior_temp_terreno As System.Windows.Forms.TextBox
    Friend WithEvents Ins_Cal_Con_Ext As System.Windows.Forms.Panel
    Friend WithEvents Ins_Cal_Con_Int As System.Windows.Forms.Panel
    Friend WithEvents Ctrl_interrogacion_02 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_interrogacion_03 As System.Windows.Forms.Label
    Friend WithEvents Ctrl_interrogacion_01 As System.Windows.Forms.Label
    Friend WithEvents Panel_chimeneas As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Lkl_Anterior As System.Windows.Forms.LinkLabel
    Friend WithEvents tb_EditableList As System.Windows.Forms.TextBox
    Friend WithEvents TPanel As controles.TransPanel
    Friend WithEvents Gbx_tipo_justificacion As controles.Groupb
    Friend WithEvents Radio_01_asistencia As controles.control_radio_flat
    Friend WithEvents Radio_01_texto As controles.control_radio_flat
    Friend WithEvents TextControl_08_invisible As controles.TextControl_01
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P06_01 As System.Windows.Forms.Label
    Friend WithEvents Label_justificacion As System.Windows.Forms.Label
    Friend WithEvents Panel_justificacion_eleccion As System.Windows.Forms.Panel
    Friend WithEvents Label_combustible As System.Windows.Forms.Label
    Friend WithEvents Panel_redes_tuberias As System.Windows.Forms.Panel
    Friend WithEvents Label_normativa As System.Windows.Forms.Label
    Friend WithEvents Label_redes_tuberias As System.Windows.Forms.Label
    Friend WithEvents Panel_generacion_calor As System.Windows.Forms.Panel
    Friend WithEvents Panel_normativa As System.Windows.Forms.Panel
    Friend WithEvents Pnl_08_invisible As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label_calculo_potencia As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Lbox_modelo As System.Windows.Forms.ListBox
    Friend WithEvents Panel_combustible As System.Windows.Forms.Panel
    Friend WithEvents Panel_pot_calef As System.Windows.Forms.Panel
    Friend WithEvents Label_bombas_aceleradoras As System.Windows.Forms.Label
    Friend WithEvents Panel_bombas As System.Windows.Forms.Panel
    Friend WithEvents lb_cierra_form As System.Windows.Forms.Label
    Friend WithEvents Label_generacion_calor As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel_superficies As System.Windows.Forms.Panel

End Class
