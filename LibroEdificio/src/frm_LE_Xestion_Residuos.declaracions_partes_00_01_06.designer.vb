Partial Class frm_LE_Xestion_Residuos
	Inherits formulario_resx.form_resx

	Friend WithEvents Label72 As System.Windows.Forms.Label
	Friend WithEvents Label73 As System.Windows.Forms.Label

#Region "Secuencia/parte_06/_Auto_4.vb" 
	Friend WithEvents Label74 As System.Windows.Forms.Label
	Friend WithEvents Label75 As System.Windows.Forms.Label
#End Region

#Region "Secuencia/parte_06/_Auto_5.vb" 
	Friend WithEvents Panel8 As System.Windows.Forms.Panel
#End Region

#Region "Secuencia/parte_06/_Contadores_1_n.vb" 
	Friend WithEvents lb_Titulo_parte_06_11 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_10 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_09 As System.Windows.Forms.Label
	Public WithEvents Label80 As System.Windows.Forms.Label
	Friend WithEvents Label79 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_08 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_07 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_05 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_04 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_03 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_02 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_06 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_06_01 As System.Windows.Forms.Label
	Friend WithEvents Panel_09_medidas As System.Windows.Forms.Panel
	Friend WithEvents TextControl_012 As controles.TextControl_01
	Friend WithEvents TextControl_015 As controles.TextControl_01
	Friend WithEvents lb_Titulo_parte_00_11 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_00_10 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_00_09 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_00_08 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_00_07 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_01_11 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_01_10 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_01_09 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_01_08 As System.Windows.Forms.Label
	Friend WithEvents lb_Titulo_parte_01_07 As System.Windows.Forms.Label
#End Region

#Region "Secuencia/parte_06/_Label2_1.vb" 
	Friend WithEvents Label76 As System.Windows.Forms.Label
#End Region

#Region "Secuencia/parte_06/_Label2_3.vb" 
	Friend WithEvents Label77 As System.Windows.Forms.Label
	Friend WithEvents Label78 As System.Windows.Forms.Label
#End Region

#Region "Secuencia/parte_06/_Ir_a_1_n.vb" 
	Friend WithEvents Control_ir_a1 As controles.Control_ir_a
#End Region

#Region "Secuencia/parte_00/_Auto_4.vb" 
	Public WithEvents Label47 As System.Windows.Forms.Label
#End Region

#Region "Secuencia/parte_06/_Auto_9.vb" 
    Friend WithEvents Panel_agentes As System.Windows.Forms.Panel
    Friend WithEvents Control_lista_axentes_arquitecto As Agentes.Control_lista_axentes
    Friend WithEvents Control_lista_axentes_cliente As Agentes.Control_lista_axentes
#End Region

#Region "Secuencia/parte_06/_Auto_8.vb" 
    Friend WithEvents Groupb7 As controles.Groupb
#End Region

End Class
