Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        Me.TPanel_P35_03 = New controles.TransPanel(Me.components)
        Me.Groupb234 = New controles.Groupb
        Me.Control_advertencia_P35_03 = New controles.control_advertencia
        Me.Radio_P35_01_Si_03_Si = New controles.control_radio_flat
        Me.Radio_P35_01_Si_03_No = New controles.control_radio_flat
        Me.Label261 = New System.Windows.Forms.Label
        Me.TPanel_P35_01 = New controles.TransPanel(Me.components)
        Me.Groupb176 = New controles.Groupb
        Me.Control_informacion_P35_01 = New controles.Control_informacion
        Me.Control_advertencia_P35_01 = New controles.control_advertencia
        Me.Radio_P35_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P35_01_Si_01_No = New controles.control_radio_flat
        Me.Label187 = New System.Windows.Forms.Label
        Me.Groupb178 = New controles.Groupb
        Me.Radio_P35_01_Si = New controles.control_radio_flat
        Me.Radio_P35_01_No = New controles.control_radio_flat
        Me.Label188 = New System.Windows.Forms.Label
        Me.TPanel_P35_02 = New controles.TransPanel(Me.components)
        Me.Groupb179 = New controles.Groupb
        Me.Control_informacion_P35_02 = New controles.Control_informacion
        Me.Control_advertencia_P35_02 = New controles.control_advertencia
        Me.Radio_P35_01_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P35_01_Si_02_No = New controles.control_radio_flat
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Groupb175 = New controles.Groupb
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Groupb177 = New controles.Groupb
        Me.Panel_DB_HS3_36 = New System.Windows.Forms.Panel
        Me.Label192 = New System.Windows.Forms.Label
        Me.Groupb183 = New controles.Groupb
        Me.Ctrl_locais_aberturas_ventilacion_HS3 = New CTE.Control_locais_aberturas_ventilacion_HS3
        Me.Panel_DB_HS3_37 = New System.Windows.Forms.Panel
        Me.Label193 = New System.Windows.Forms.Label
        Me.Groupb184 = New controles.Groupb
        Me.Groupb185 = New controles.Groupb
        Me.Ctrl_cond_extraccion_hib_HS3 = New CTE.Control_cond_extraccion_hib_HS3
        Me.Panel_Db_HS3_38 = New System.Windows.Forms.Panel
        Me.Label194 = New System.Windows.Forms.Label
        Me.Groupb186 = New controles.Groupb
        Me.Groupb187 = New controles.Groupb
        Me.Ctrl_cond_extraccion_mec_HS3 = New CTE.Control_cond_extraccion_mec_HS3
        Me.Panel_DB_HS3_39 = New System.Windows.Forms.Panel
        Me.Label195 = New System.Windows.Forms.Label
        Me.Groupb188 = New controles.Groupb
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Pct_P39_01 = New System.Windows.Forms.PictureBox
        Me.TPanel_P39_01 = New controles.TransPanel(Me.components)
        Me.Groupb189 = New controles.Groupb
        Me.Control_advertencia_P39_01 = New controles.control_advertencia
        Me.Radio_P39_01_Si = New controles.control_radio_flat
        Me.Radio_p39_01_No = New controles.control_radio_flat
        Me.Label196 = New System.Windows.Forms.Label
        Me.TPanel_P39_02 = New controles.TransPanel(Me.components)
        Me.Groupb190 = New controles.Groupb
        Me.Control_advertencia_P39_02 = New controles.control_advertencia
        Me.Radio_P39_02_Si = New controles.control_radio_flat
        Me.Radio_P39_02_No = New controles.control_radio_flat
        Me.Label197 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_40 = New System.Windows.Forms.Panel
        Me.Label198 = New System.Windows.Forms.Label
        Me.Groupb191 = New controles.Groupb
        Me.Ctrl_locais_ventas_portas_HS3 = New CTE.Control_locais_ventas_portas_HS3
        Me.Panel_DB_HS3_41 = New System.Windows.Forms.Panel
        Me.Label199 = New System.Windows.Forms.Label
        Me.Groupb192 = New controles.Groupb
        Me.Groupb198 = New controles.Groupb
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Radio_P41_01_Si = New controles.control_radio_flat
        Me.Radio_P41_01_No = New controles.control_radio_flat
        Me.Label203 = New System.Windows.Forms.Label
        Me.Control_advertencia_P41_01 = New controles.control_advertencia
        Me.TPanel_P41_01 = New controles.TransPanel(Me.components)
        Me.Groupb194 = New controles.Groupb
        Me.Radio_P41_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P41_02_Si_01_No = New controles.control_radio_flat
        Me.Label200 = New System.Windows.Forms.Label
        Me.Groupb195 = New controles.Groupb
        Me.Radio_P41_02_Si = New controles.control_radio_flat
        Me.Radio_P41_02_No = New controles.control_radio_flat
        Me.Label201 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_42 = New System.Windows.Forms.Panel
        Me.Label209 = New System.Windows.Forms.Label
        Me.Groupb193 = New controles.Groupb
        Me.Groupb196 = New controles.Groupb
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_43 = New System.Windows.Forms.Panel
        Me.Groupb200 = New controles.Groupb
        Me.Groupb201 = New controles.Groupb
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Groupb197 = New controles.Groupb
        Me.Groupb199 = New controles.Groupb
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Panel_Db_HS3_44 = New System.Windows.Forms.Panel
        Me.Groupb203 = New controles.Groupb
        Me.Groupb207 = New controles.Groupb
        Me.TPanel_P44_01 = New controles.TransPanel(Me.components)
        Me.Groupb217 = New controles.Groupb
        Me.Control_advertencia_P44_05 = New controles.control_advertencia
        Me.Radio_P44_05_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P44_05_Si_01_No = New controles.control_radio_flat
        Me.Label242 = New System.Windows.Forms.Label
        Me.Groupb213 = New controles.Groupb
        Me.Radio_P44_04_Si = New controles.control_radio_flat
        Me.Radio_P44_04_No = New controles.control_radio_flat
        Me.Label237 = New System.Windows.Forms.Label
        Me.Control_advertencia_P44_04 = New controles.control_advertencia
        Me.Groupb210 = New controles.Groupb
        Me.Radio_P44_01_Si = New controles.control_radio_flat
        Me.Radio_P44_01_No = New controles.control_radio_flat
        Me.Label232 = New System.Windows.Forms.Label
        Me.Control_advertencia_P44_01 = New controles.control_advertencia
        Me.Groupb211 = New controles.Groupb
        Me.Radio_P44_02_Si = New controles.control_radio_flat
        Me.Radio_P44_02_No = New controles.control_radio_flat
        Me.Label233 = New System.Windows.Forms.Label
        Me.Control_advertencia_P44_02 = New controles.control_advertencia
        Me.Groupb212 = New controles.Groupb
        Me.Radio_P44_03_Si = New controles.control_radio_flat
        Me.Radio_P44_03_No = New controles.control_radio_flat
        Me.Label234 = New System.Windows.Forms.Label
        Me.Control_advertencia_P44_03 = New controles.control_advertencia
        Me.Groupb216 = New controles.Groupb
        Me.Control_informacion_P44_01 = New controles.Control_informacion
        Me.Radio_P44_05_Si = New controles.control_radio_flat
        Me.Radio_P44_05_No = New controles.control_radio_flat
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_45 = New System.Windows.Forms.Panel
        Me.Groupb208 = New controles.Groupb
        Me.Groupb209 = New controles.Groupb
        Me.TPanel_P45_03 = New controles.TransPanel(Me.components)
        Me.Groupb219 = New controles.Groupb
        Me.Radio_P45_03_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P45_03_Si_01_No = New controles.control_radio_flat
        Me.Label243 = New System.Windows.Forms.Label
        Me.Groupb214 = New controles.Groupb
        Me.TPanel_P45_02 = New controles.TransPanel(Me.components)
        Me.Groupb215 = New controles.Groupb
        Me.Radio_P45_02_Si = New controles.control_radio_flat
        Me.Radio_P45_02_No = New controles.control_radio_flat
        Me.Control_advertencia_P45_02 = New controles.control_advertencia
        Me.Label227 = New System.Windows.Forms.Label
        Me.Ckb_P45_02 = New System.Windows.Forms.CheckBox
        Me.Ckb_P45_01 = New System.Windows.Forms.CheckBox
        Me.Label239 = New System.Windows.Forms.Label
        Me.TPanel_P45_01 = New controles.TransPanel(Me.components)
        Me.Groupb218 = New controles.Groupb
        Me.Radio_P45_01_Si = New controles.control_radio_flat
        Me.Radio_P45_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P45_01 = New controles.control_advertencia
        Me.Label238 = New System.Windows.Forms.Label
        Me.Groupb220 = New controles.Groupb
        Me.Radio_P45_03_Si = New controles.control_radio_flat
        Me.Radio_P45_03_No = New controles.control_radio_flat
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_46 = New System.Windows.Forms.Panel
        Me.Groupb221 = New controles.Groupb
        Me.Groupb222 = New controles.Groupb
        Me.TransPanel10 = New controles.TransPanel(Me.components)
        Me.Groupb225 = New controles.Groupb
        Me.Control_advertencia_P46_03 = New controles.control_advertencia
        Me.Radio_P46_03_Si = New controles.control_radio_flat
        Me.Radio_P46_03_No = New controles.control_radio_flat
        Me.Label247 = New System.Windows.Forms.Label
        Me.TransPanel9 = New controles.TransPanel(Me.components)
        Me.Groupb224 = New controles.Groupb
        Me.Control_advertencia_P46_02 = New controles.control_advertencia
        Me.Radio_P46_02_Si = New controles.control_radio_flat
        Me.Radio_P46_02_No = New controles.control_radio_flat
        Me.Label246 = New System.Windows.Forms.Label
        Me.TransPanel8 = New controles.TransPanel(Me.components)
        Me.Groupb223 = New controles.Groupb
        Me.Control_advertencia_P46_01 = New controles.control_advertencia
        Me.Radio_P46_01_Si = New controles.control_radio_flat
        Me.Radio_P46_01_No = New controles.control_radio_flat
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_47 = New System.Windows.Forms.Panel
        Me.Groupb228 = New controles.Groupb
        Me.Groupb229 = New controles.Groupb
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Groupb226 = New controles.Groupb
        Me.Groupb227 = New controles.Groupb
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_48 = New System.Windows.Forms.Panel
        Me.Groupb232 = New controles.Groupb
        Me.TransPanel7 = New controles.TransPanel(Me.components)
        Me.PctBox_P48_01 = New System.Windows.Forms.PictureBox
        Me.Groupb230 = New controles.Groupb
        Me.Control_advertencia_P48_01 = New controles.control_advertencia
        Me.Radio_P48_01_Si = New controles.control_radio_flat
        Me.Radio_P48_01_No = New controles.control_radio_flat
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_49 = New System.Windows.Forms.Panel
        Me.Groupb231 = New controles.Groupb
        Me.Groupb233 = New controles.Groupb
        Me.Control_informacion_P49_01 = New controles.Control_informacion
        Me.Radio_P49_01_Si = New controles.control_radio_flat
        Me.Radio_P49_01_No = New controles.control_radio_flat
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Panel_DB_HS3_43_b = New System.Windows.Forms.Panel
        Me.Groupb235 = New controles.Groupb
        Me.Groupb236 = New controles.Groupb
        Me.TPanel_P43_01 = New controles.TransPanel(Me.components)
        Me.Groupb204 = New controles.Groupb
        Me.Control_advertencia_P43_01 = New controles.control_advertencia
        Me.Radio_P43_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P43_01_Si_01_No = New controles.control_radio_flat
        Me.Label228 = New System.Windows.Forms.Label
        Me.TPanel_P43_02 = New controles.TransPanel(Me.components)
        Me.Groupb206 = New controles.Groupb
        Me.Radio_P43_01_Si_02_Si = New controles.control_radio_flat
        Me.Radio_P43_01_Si_02_No = New controles.control_radio_flat
        Me.Label230 = New System.Windows.Forms.Label
        Me.Control_advertencia_P43_02 = New controles.control_advertencia
        Me.Groupb205 = New controles.Groupb
        Me.Radio_P43_01_Si = New controles.control_radio_flat
        Me.Radio_P43_01_No = New controles.control_radio_flat
        Me.Label229 = New System.Windows.Forms.Label
        Me.TPanel_P43_03 = New controles.TransPanel(Me.components)
        Me.Groupb237 = New controles.Groupb
        Me.Control_advertencia_P43_03 = New controles.control_advertencia
        Me.Radio_P43_02_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P43_02_Si_01_No = New controles.control_radio_flat
        Me.Label264 = New System.Windows.Forms.Label
        Me.Groupb242 = New controles.Groupb
        Me.Radio_P43_02_Si = New controles.control_radio_flat
        Me.Radio_P43_02_No = New controles.control_radio_flat
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Lbl_info_sig_ant = New System.Windows.Forms.Label
        Me.WinRoundPanel1.SuspendLayout()
        Me.Panel_DB_HS3_01.SuspendLayout()
        Me.Groupb_P78_01.SuspendLayout()
        Me.Groupb_P78_01_01.SuspendLayout()
        Me.Panel_DB_HS3_00_indice.SuspendLayout()
        Me.Panel_indice_P77.SuspendLayout()
        Me.Panel_DB_HS3_02.SuspendLayout()
        Me.Gbx_tipo_justificacion.SuspendLayout()
        Me.TPanel_P01_01_01.SuspendLayout()
        Me.Panel_DB_HS3_03.SuspendLayout()
        Me.Groupb28.SuspendLayout()
        Me.Groupb29.SuspendLayout()
        Me.Panel_DB_HS3_04.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.TPanel_P04_02.SuspendLayout()
        Me.Groupb33.SuspendLayout()
        Me.TPanel_P04_01.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Panel_DB_HS3_05.SuspendLayout()
        Me.Groupb10.SuspendLayout()
        Me.Groupb11.SuspendLayout()
        Me.TPanel_P05_04_01.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.TPanel_P05_03.SuspendLayout()
        Me.Groupb22.SuspendLayout()
        Me.TPanel_P05_04.SuspendLayout()
        Me.Groupb19.SuspendLayout()
        Me.TPanel_P05_01.SuspendLayout()
        Me.Groupb18.SuspendLayout()
        Me.TPanel_P05_02.SuspendLayout()
        Me.Groupb20.SuspendLayout()
        Me.Panel_DB_HS3_06.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.TPanel_P06_03.SuspendLayout()
        Me.Groupb14.SuspendLayout()
        Me.TPanel_P06_02.SuspendLayout()
        Me.Groupb8.SuspendLayout()
        Me.TPanel_P06_01.SuspendLayout()
        Me.Groupb12.SuspendLayout()
        Me.TPanel_P06_01_02.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.TPanel_P06_01_02_01.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.TPanel_P06_01_01.SuspendLayout()
        Me.Groupb376.SuspendLayout()
        Me.TPanel_P06_01_01_01.SuspendLayout()
        Me.Groupb13.SuspendLayout()
        Me.Panel_DB_HS3_07.SuspendLayout()
        Me.Groupb15.SuspendLayout()
        Me.Groupb16.SuspendLayout()
        Me.TPanel_P07_05.SuspendLayout()
        Me.Groupb375.SuspendLayout()
        Me.TPanel_P07_05_01.SuspendLayout()
        Me.Groupb23.SuspendLayout()
        Me.TPanel_P07_04.SuspendLayout()
        Me.Groupb21.SuspendLayout()
        Me.TPanel_P07_03.SuspendLayout()
        Me.Groupb17.SuspendLayout()
        Me.TPanel_P07_01.SuspendLayout()
        Me.Groupb25.SuspendLayout()
        Me.TPanel_P07_02.SuspendLayout()
        Me.Groupb26.SuspendLayout()
        Me.Panel_DB_HS3_08.SuspendLayout()
        Me.Groupb24.SuspendLayout()
        Me.Groupb27.SuspendLayout()
        Me.TPanel_P08_02.SuspendLayout()
        Me.Groupb34.SuspendLayout()
        Me.TPanel_P08_02_01.SuspendLayout()
        Me.Groupb30.SuspendLayout()
        Me.TPanel_P08_02_01_01.SuspendLayout()
        Me.Groupb31.SuspendLayout()
        Me.TPanel_P08_01.SuspendLayout()
        Me.Groupb35.SuspendLayout()
        Me.Panel_DB_HS3_09.SuspendLayout()
        Me.Groupb32.SuspendLayout()
        Me.Groupb49.SuspendLayout()
        Me.Groupb40.SuspendLayout()
        Me.TPanel_P09_01.SuspendLayout()
        Me.Groupb36.SuspendLayout()
        Me.Panel_DB_HS3_10.SuspendLayout()
        Me.Groupb37.SuspendLayout()
        Me.Groupb38.SuspendLayout()
        Me.TPanel_P10_01_01.SuspendLayout()
        Me.Groupb42.SuspendLayout()
        Me.TPanel_P10_02_01.SuspendLayout()
        Me.Groupb43.SuspendLayout()
        Me.TPanel_P10_01.SuspendLayout()
        Me.Groupb44.SuspendLayout()
        Me.TPanel_P10_02.SuspendLayout()
        Me.Groupb45.SuspendLayout()
        Me.Panel_DB_HS3_11.SuspendLayout()
        Me.Groupb39.SuspendLayout()
        Me.Groupb41.SuspendLayout()
        Me.TPanel_P11_02_03.SuspendLayout()
        Me.Groupb52.SuspendLayout()
        Me.TPanel_P11_02_02.SuspendLayout()
        Me.Groupb51.SuspendLayout()
        Me.TPanel_P11_01_01.SuspendLayout()
        Me.Groupb46.SuspendLayout()
        Me.TPanel_P11_02_01.SuspendLayout()
        Me.Groupb47.SuspendLayout()
        Me.TPanel_P11_01.SuspendLayout()
        Me.Groupb48.SuspendLayout()
        Me.TPanel_P11_02.SuspendLayout()
        Me.Groupb50.SuspendLayout()
        Me.Panel_DB_HS3_12.SuspendLayout()
        Me.Groupb53.SuspendLayout()
        Me.Groupb54.SuspendLayout()
        Me.TPanel_P12_01_02.SuspendLayout()
        Me.Groupb56.SuspendLayout()
        Me.TPanel_P12_01_01.SuspendLayout()
        Me.Groupb58.SuspendLayout()
        Me.TPanel_P12_01.SuspendLayout()
        Me.Groupb60.SuspendLayout()
        Me.Panel_DB_HS3_14.SuspendLayout()
        Me.Groupb55.SuspendLayout()
        Me.Groupb57.SuspendLayout()
        Me.TPanel_P14_01_02.SuspendLayout()
        Me.Groupb59.SuspendLayout()
        Me.TPanel_P14_01_01.SuspendLayout()
        Me.Groupb61.SuspendLayout()
        Me.TPanel_P14_01.SuspendLayout()
        Me.Groupb62.SuspendLayout()
        Me.Panel_DB_HS3_13.SuspendLayout()
        Me.Groupb63.SuspendLayout()
        Me.Groupb64.SuspendLayout()
        Me.TPanel_P13_02_03.SuspendLayout()
        Me.Groupb65.SuspendLayout()
        Me.TPanel_P13_02_02.SuspendLayout()
        Me.Groupb66.SuspendLayout()
        Me.TPanel_P13_01_01.SuspendLayout()
        Me.Groupb67.SuspendLayout()
        Me.TPanel_P13_02_01.SuspendLayout()
        Me.Groupb68.SuspendLayout()
        Me.TPanel_P13_01.SuspendLayout()
        Me.Groupb69.SuspendLayout()
        Me.TPanel_P13_02.SuspendLayout()
        Me.Groupb70.SuspendLayout()
        Me.Panel_DB_HS3_15.SuspendLayout()
        Me.Groupb71.SuspendLayout()
        Me.Groupb72.SuspendLayout()
        Me.Groupb73.SuspendLayout()
        Me.Tpanel_P15_01.SuspendLayout()
        Me.Groupb74.SuspendLayout()
        Me.Panel_DB_HS3_invisible.SuspendLayout()
        Me.Panel_DB_HS3_16.SuspendLayout()
        Me.Groupb75.SuspendLayout()
        Me.Groupb76.SuspendLayout()
        Me.TPanel_P16_03_01.SuspendLayout()
        Me.Groupb77.SuspendLayout()
        Me.TPanel_P16_03.SuspendLayout()
        Me.Groupb78.SuspendLayout()
        Me.TPanel_P16_02_01.SuspendLayout()
        Me.Groupb80.SuspendLayout()
        Me.TPanel_P16_01.SuspendLayout()
        Me.Groupb81.SuspendLayout()
        Me.TPanel_P16_02.SuspendLayout()
        Me.Groupb82.SuspendLayout()
        Me.Panel_DB_HS3_17.SuspendLayout()
        Me.Groupb79.SuspendLayout()
        Me.Groupb83.SuspendLayout()
        Me.TPanel_P17_01_02.SuspendLayout()
        Me.Groupb90.SuspendLayout()
        Me.TPanel_P17_01_01.SuspendLayout()
        Me.Groupb89.SuspendLayout()
        Me.TPanel_P17_02_01.SuspendLayout()
        Me.Groupb84.SuspendLayout()
        Me.TPanel_P17_02.SuspendLayout()
        Me.Groupb85.SuspendLayout()
        Me.TPanel_P17_01.SuspendLayout()
        Me.Groupb87.SuspendLayout()
        Me.Panel_DB_HS3_18.SuspendLayout()
        Me.Groupb86.SuspendLayout()
        Me.Groupb91.SuspendLayout()
        Me.TPanel_P18_04_01.SuspendLayout()
        Me.Groupb167.SuspendLayout()
        Me.TPanel_P18_04.SuspendLayout()
        Me.Groupb202.SuspendLayout()
        Me.TPanel_P18_03.SuspendLayout()
        Me.Groupb92.SuspendLayout()
        Me.TPanel_P18_02.SuspendLayout()
        Me.Groupb93.SuspendLayout()
        Me.TPanel_P18_01.SuspendLayout()
        Me.Groupb97.SuspendLayout()
        Me.Panel_DB_HS3_19.SuspendLayout()
        Me.Groupb88.SuspendLayout()
        Me.Groupb94.SuspendLayout()
        Me.TPanel_P19_01_02.SuspendLayout()
        Me.Groupb95.SuspendLayout()
        Me.TPanel_P19_01_01.SuspendLayout()
        Me.Groupb96.SuspendLayout()
        Me.TPanel_P19_02_01.SuspendLayout()
        Me.Groupb98.SuspendLayout()
        Me.TPanel_P19_02.SuspendLayout()
        Me.Groupb99.SuspendLayout()
        Me.TPanel_P19_01.SuspendLayout()
        Me.Groupb100.SuspendLayout()
        Me.Panel_DB_HS3_20.SuspendLayout()
        Me.Groupb101.SuspendLayout()
        Me.Groupb102.SuspendLayout()
        Me.TransPanel3.SuspendLayout()
        Me.Groupb103.SuspendLayout()
        Me.TransPanel4.SuspendLayout()
        Me.Groupb104.SuspendLayout()
        Me.TransPanel5.SuspendLayout()
        Me.Groupb105.SuspendLayout()
        Me.Panel_DB_HS3_21.SuspendLayout()
        Me.Groupb106.SuspendLayout()
        Me.Groupb107.SuspendLayout()
        Me.TPanel_P21_01.SuspendLayout()
        Me.Groupb_P79_01_01_01.SuspendLayout()
        Me.Groupb108.SuspendLayout()
        Me.TPanel_P21_02.SuspendLayout()
        Me.Groupb109.SuspendLayout()
        Me.Panel_DB_HS3_22.SuspendLayout()
        Me.Groupb110.SuspendLayout()
        Me.Groupb111.SuspendLayout()
        Me.TPanel_P22_01.SuspendLayout()
        Me.Groupb114.SuspendLayout()
        Me.TPanel_P22_03.SuspendLayout()
        Me.Groupb116.SuspendLayout()
        Me.TPanel_P22_01_02.SuspendLayout()
        Me.Groupb113.SuspendLayout()
        Me.TPanel_P22_01_02_01.SuspendLayout()
        Me.Groupb115.SuspendLayout()
        Me.TPanel_P22_01_01.SuspendLayout()
        Me.Groupb112.SuspendLayout()
        Me.Panel_DB_HS3_23.SuspendLayout()
        Me.Groupb117.SuspendLayout()
        Me.Groupb118.SuspendLayout()
        Me.TPanel_P23_02_01.SuspendLayout()
        Me.Groupb124.SuspendLayout()
        Me.TPanel_P23_03.SuspendLayout()
        Me.Groupb119.SuspendLayout()
        Me.TPanel_P23_01_01.SuspendLayout()
        Me.Groupb120.SuspendLayout()
        Me.TPanel_P23_02.SuspendLayout()
        Me.Groupb122.SuspendLayout()
        Me.TPanel_P23_01.SuspendLayout()
        Me.Groupb123.SuspendLayout()
        Me.Panel_DB_HS3_24.SuspendLayout()
        Me.Groupb126.SuspendLayout()
        Me.Groupb127.SuspendLayout()
        Me.TPanel_P24_01_01.SuspendLayout()
        Me.Groupb128.SuspendLayout()
        Me.TPanel_P24_03.SuspendLayout()
        Me.Groupb130.SuspendLayout()
        Me.TPanel_P24_01.SuspendLayout()
        Me.Groupb132.SuspendLayout()
        Me.TPanel_P24_02.SuspendLayout()
        Me.Groupb134.SuspendLayout()
        Me.Panel_DB_HS3_25.SuspendLayout()
        Me.Groupb121.SuspendLayout()
        Me.Groupb125.SuspendLayout()
        Me.GBox_P25_02.SuspendLayout()
        Me.Tpanel_P25_01.SuspendLayout()
        Me.Groupb131.SuspendLayout()
        Me.GBox_P25_01.SuspendLayout()
        Me.Panel_DB_HS3_26.SuspendLayout()
        Me.Groupb129.SuspendLayout()
        Me.Groupb133.SuspendLayout()
        Me.GBox_P26_04.SuspendLayout()
        Me.TPanel_P26_01.SuspendLayout()
        Me.GBox_P26_03.SuspendLayout()
        Me.GBox_P26_01.SuspendLayout()
        Me.TPanel_P26_02.SuspendLayout()
        Me.GBox_P26_02.SuspendLayout()
        Me.Panel_DB_HS3_27.SuspendLayout()
        Me.Groupb135.SuspendLayout()
        Me.Groupb136.SuspendLayout()
        Me.Groupb138.SuspendLayout()
        Me.Panel_DB_HS3_28.SuspendLayout()
        Me.Groupb137.SuspendLayout()
        Me.Groupb139.SuspendLayout()
        Me.Tpanel_P28_01.SuspendLayout()
        Me.Groupb140.SuspendLayout()
        Me.Tpanel_P28_02.SuspendLayout()
        Me.Groupb142.SuspendLayout()
        Me.Panel_DB_HS3_29.SuspendLayout()
        Me.Groupb141.SuspendLayout()
        Me.Groupb143.SuspendLayout()
        Me.TPanel_P29_03_02.SuspendLayout()
        Me.Groupb154.SuspendLayout()
        Me.TPanel_P29_03_03.SuspendLayout()
        Me.Groupb153.SuspendLayout()
        Me.TPanel_P29_03_01.SuspendLayout()
        Me.Groupb147.SuspendLayout()
        Me.Tpanel_P29_03.SuspendLayout()
        Me.Groupb146.SuspendLayout()
        Me.TPanel_P29_01.SuspendLayout()
        Me.Groupb144.SuspendLayout()
        Me.TPanel_P29_02.SuspendLayout()
        Me.Groupb145.SuspendLayout()
        Me.Panel_DB_HS3_30.SuspendLayout()
        Me.Groupb149.SuspendLayout()
        Me.Groupb150.SuspendLayout()
        Me.TPanel_P30_03.SuspendLayout()
        Me.Groupb155.SuspendLayout()
        Me.TPanel_P30_02.SuspendLayout()
        Me.Groupb148.SuspendLayout()
        Me.TPanel_P30_01.SuspendLayout()
        Me.Groupb151.SuspendLayout()
        Me.Panel_DB_HS3_31.SuspendLayout()
        Me.Groupb152.SuspendLayout()
        Me.Groupb156.SuspendLayout()
        Me.TPanel_P31_03.SuspendLayout()
        Me.Groupb160.SuspendLayout()
        Me.TPanel_P31_01.SuspendLayout()
        Me.Groupb161.SuspendLayout()
        Me.TPanel_P31_02.SuspendLayout()
        Me.Groupb162.SuspendLayout()
        Me.Panel_DB_HS3_32.SuspendLayout()
        Me.Groupb157.SuspendLayout()
        Me.Groupb158.SuspendLayout()
        Me.TPanel_P32_03.SuspendLayout()
        Me.Groupb169.SuspendLayout()
        Me.TPanel_P32_02_01.SuspendLayout()
        Me.Groupb159.SuspendLayout()
        Me.TPanel_P32_01.SuspendLayout()
        Me.Groupb163.SuspendLayout()
        Me.TPanel_P32_02.SuspendLayout()
        Me.Groupb164.SuspendLayout()
        Me.Panel_DB_HS3_33.SuspendLayout()
        Me.Groupb165.SuspendLayout()
        Me.Groupb166.SuspendLayout()
        Me.TransPanel12.SuspendLayout()
        Me.Groupb168.SuspendLayout()
        Me.Panel_DB_HS3_34.SuspendLayout()
        Me.Groupb170.SuspendLayout()
        Me.Groupb171.SuspendLayout()
        Me.TPanel_P34_01.SuspendLayout()
        Me.Groupb173.SuspendLayout()
        Me.TPanel_P34_01_01.SuspendLayout()
        Me.Groupb253.SuspendLayout()
        Me.Panel_DB_HS3_35.SuspendLayout()
        Me.Groupb172.SuspendLayout()
        Me.Groupb180.SuspendLayout()
        Me.TPanel_P35_04.SuspendLayout()
        Me.Groupb181.SuspendLayout()
        Me.Groupb182.SuspendLayout()
        Me.Groupb174.SuspendLayout()
        Me.TPanel_P35_03.SuspendLayout()
        Me.Groupb234.SuspendLayout()
        Me.TPanel_P35_01.SuspendLayout()
        Me.Groupb176.SuspendLayout()
        Me.Groupb178.SuspendLayout()
        Me.TPanel_P35_02.SuspendLayout()
        Me.Groupb179.SuspendLayout()
        Me.Panel_DB_HS3_36.SuspendLayout()
        Me.Groupb183.SuspendLayout()
        Me.Panel_DB_HS3_37.SuspendLayout()
        Me.Groupb184.SuspendLayout()
        Me.Groupb185.SuspendLayout()
        Me.Panel_Db_HS3_38.SuspendLayout()
        Me.Groupb186.SuspendLayout()
        Me.Groupb187.SuspendLayout()
        Me.Panel_DB_HS3_39.SuspendLayout()
        Me.Groupb188.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TPanel_P39_01.SuspendLayout()
        Me.Groupb189.SuspendLayout()
        Me.TPanel_P39_02.SuspendLayout()
        Me.Groupb190.SuspendLayout()
        Me.Panel_DB_HS3_40.SuspendLayout()
        Me.Groupb191.SuspendLayout()
        Me.Panel_DB_HS3_41.SuspendLayout()
        Me.Groupb192.SuspendLayout()
        Me.Groupb198.SuspendLayout()
        Me.TPanel_P41_01.SuspendLayout()
        Me.Groupb194.SuspendLayout()
        Me.Groupb195.SuspendLayout()
        Me.Panel_DB_HS3_42.SuspendLayout()
        Me.Groupb193.SuspendLayout()
        Me.Groupb196.SuspendLayout()
        Me.Panel_DB_HS3_43.SuspendLayout()
        Me.Groupb200.SuspendLayout()
        Me.Groupb201.SuspendLayout()
        Me.Groupb197.SuspendLayout()
        Me.Groupb199.SuspendLayout()
        Me.Panel_Db_HS3_44.SuspendLayout()
        Me.Groupb203.SuspendLayout()
        Me.Groupb207.SuspendLayout()
        Me.TPanel_P44_01.SuspendLayout()
        Me.Groupb217.SuspendLayout()
        Me.Groupb213.SuspendLayout()
        Me.Groupb210.SuspendLayout()
        Me.Groupb211.SuspendLayout()
        Me.Groupb212.SuspendLayout()
        Me.Groupb216.SuspendLayout()
        Me.Panel_DB_HS3_45.SuspendLayout()
        Me.Groupb208.SuspendLayout()
        Me.Groupb209.SuspendLayout()
        Me.TPanel_P45_03.SuspendLayout()
        Me.Groupb219.SuspendLayout()
        Me.Groupb214.SuspendLayout()
        Me.TPanel_P45_02.SuspendLayout()
        Me.Groupb215.SuspendLayout()
        Me.TPanel_P45_01.SuspendLayout()
        Me.Groupb218.SuspendLayout()
        Me.Groupb220.SuspendLayout()
        Me.Panel_DB_HS3_46.SuspendLayout()
        Me.Groupb221.SuspendLayout()
        Me.Groupb222.SuspendLayout()
        Me.TransPanel10.SuspendLayout()
        Me.Groupb225.SuspendLayout()
        Me.TransPanel9.SuspendLayout()
        Me.Groupb224.SuspendLayout()
        Me.TransPanel8.SuspendLayout()
        Me.Groupb223.SuspendLayout()
        Me.Panel_DB_HS3_47.SuspendLayout()
        Me.Groupb228.SuspendLayout()
        Me.Groupb229.SuspendLayout()
        Me.Groupb226.SuspendLayout()
        Me.Groupb227.SuspendLayout()
        Me.Panel_DB_HS3_48.SuspendLayout()
        Me.Groupb232.SuspendLayout()
        Me.TransPanel7.SuspendLayout()
        Me.Groupb230.SuspendLayout()
        Me.Panel_DB_HS3_49.SuspendLayout()
        Me.Groupb231.SuspendLayout()
        Me.Groupb233.SuspendLayout()
        Me.Panel_DB_HS3_43_b.SuspendLayout()
        Me.Groupb235.SuspendLayout()
        Me.Groupb236.SuspendLayout()
        Me.TPanel_P43_01.SuspendLayout()
        Me.Groupb204.SuspendLayout()
        Me.TPanel_P43_02.SuspendLayout()
        Me.Groupb206.SuspendLayout()
        Me.Groupb205.SuspendLayout()
        Me.TPanel_P43_03.SuspendLayout()
        Me.Groupb237.SuspendLayout()
        Me.Groupb242.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_titulo
        '
        Me.lbl_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lbl_titulo.TabIndex = 2
        Me.lbl_titulo.Text = "Memoria justificativa del cumplimiento del DB-HS (Protección frente a la humedad)" & _
            ""
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 50
        '
        'Btn_rematar
        '
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        '
        'btn_grabar_datos
        '
        Me.btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.btn_grabar_datos.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.btn_grabar_datos.Name = "btn_grabar_datos"
        Me.btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.btn_grabar_datos.TabIndex = 42
        Me.btn_grabar_datos.Text = "grabar datos"
        '
        'Btn_visualizar
        '
        Me.Btn_visualizar.BackColor = System.Drawing.Color.White
        Me.Btn_visualizar.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Btn_visualizar.Name = "Btn_visualizar"
        Me.Btn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_visualizar.TabIndex = 44
        Me.Btn_visualizar.Text = "Visualizar"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Cursor = System.Windows.Forms.Cursors.Default
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(705, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 352
        '
        'Panel_DB_HS3_01
        '
        Me.Panel_DB_HS3_01.Controls.Add(Me.Label_P78_01)
        Me.Panel_DB_HS3_01.Controls.Add(Me.Groupb_P78_01)
        Me.Panel_DB_HS3_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_01.Name = "Panel_DB_HS3_01"
        Me.Panel_DB_HS3_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_01.TabIndex = 500
        '
        'Label_P78_01
        '
        Me.Label_P78_01.BackColor = System.Drawing.Color.White
        Me.Label_P78_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_P78_01.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P78_01.ForeColor = System.Drawing.Color.Black
        Me.Label_P78_01.Location = New System.Drawing.Point(5, 8)
        Me.Label_P78_01.Name = "Label_P78_01"
        Me.Label_P78_01.Size = New System.Drawing.Size(807, 40)
        Me.Label_P78_01.TabIndex = 155
        Me.Label_P78_01.Text = "Sección HS 3 Calidad del aire interior"
        Me.Label_P78_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb_P78_01
        '
        Me.Groupb_P78_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P78_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P78_01.Controls.Add(Me.Groupb_P78_01_01)
        Me.Groupb_P78_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P78_01.Location = New System.Drawing.Point(4, 60)
        Me.Groupb_P78_01.Name = "Groupb_P78_01"
        Me.Groupb_P78_01.Size = New System.Drawing.Size(809, 456)
        Me.Groupb_P78_01.TabIndex = 154
        Me.Groupb_P78_01.TabStop = False
        Me.Groupb_P78_01.Text = Nothing
        '
        'Groupb_P78_01_01
        '
        Me.Groupb_P78_01_01.BackColor = System.Drawing.Color.White
        Me.Groupb_P78_01_01.BorderColor = System.Drawing.Color.Black
        Me.Groupb_P78_01_01.Controls.Add(Me.Control_advertencia_P01_01)
        Me.Groupb_P78_01_01.Controls.Add(Me.Label_P78_02)
        Me.Groupb_P78_01_01.Controls.Add(Me.Radio_P01_01_No)
        Me.Groupb_P78_01_01.Controls.Add(Me.Radio_P01_01_Si)
        Me.Groupb_P78_01_01.Controls.Add(Me.Control_informacion_P01_01)
        Me.Groupb_P78_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb_P78_01_01.ForeColor = System.Drawing.Color.Black
        Me.Groupb_P78_01_01.Location = New System.Drawing.Point(4, 20)
        Me.Groupb_P78_01_01.Name = "Groupb_P78_01_01"
        Me.Groupb_P78_01_01.Size = New System.Drawing.Size(380, 95)
        Me.Groupb_P78_01_01.TabIndex = 143
        Me.Groupb_P78_01_01.TabStop = False
        Me.Groupb_P78_01_01.Text = Nothing
        '
        'Control_advertencia_P01_01
        '
        Me.Control_advertencia_P01_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P01_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P01_01.Location = New System.Drawing.Point(352, 68)
        Me.Control_advertencia_P01_01.mensaxe = "ADVERTENCIA: ""Ha marcado que la sección HS3  no es de aplicación y durante el de" & _
            "sarrollo de la memoria ha indicado algunos criterios que supondrían que sí es de" & _
            " aplicación"""
        Me.Control_advertencia_P01_01.Name = "Control_advertencia_P01_01"
        Me.Control_advertencia_P01_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P01_01.TabIndex = 48
        Me.Control_advertencia_P01_01.Visible = False
        '
        'Label_P78_02
        '
        Me.Label_P78_02.BackColor = System.Drawing.Color.White
        Me.Label_P78_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P78_02.ForeColor = System.Drawing.Color.Black
        Me.Label_P78_02.Location = New System.Drawing.Point(8, 12)
        Me.Label_P78_02.Name = "Label_P78_02"
        Me.Label_P78_02.Size = New System.Drawing.Size(328, 36)
        Me.Label_P78_02.TabIndex = 46
    End Sub

End Class
