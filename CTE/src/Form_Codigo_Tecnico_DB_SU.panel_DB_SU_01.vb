Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

#Region " Código xerado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SU))

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.

        Me.Lkl_P37_04 = New System.Windows.Forms.LinkLabel()
        Me.TPanel_P37_00 = New controles.TransPanel(Me.components)
        Me.Groupb133 = New controles.Groupb()
        Me.TPanel_P37_01 = New controles.TransPanel(Me.components)
        Me.Groupb137 = New controles.Groupb()
        Me.Lkl_P37_03 = New System.Windows.Forms.LinkLabel()
        Me.Ckb_P37_03 = New System.Windows.Forms.CheckBox()
        Me.Lkl_P37_02 = New System.Windows.Forms.LinkLabel()
        Me.Ckb_P37_02 = New System.Windows.Forms.CheckBox()
        Me.Lkl_P37_01 = New System.Windows.Forms.LinkLabel()
        Me.Ckb_P37_01 = New System.Windows.Forms.CheckBox()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Groupb134 = New controles.Groupb()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Radio_P37_02_Si = New controles.control_radio_flat()
        Me.Radio_P37_02_No = New controles.control_radio_flat()
        Me.Panel_DB_SU_02 = New System.Windows.Forms.Panel()
        Me.Groupb154 = New controles.Groupb()
        Me.Gbox_P02_01 = New controles.Groupb()
        Me.Lbl_P02_02 = New System.Windows.Forms.Label()
        Me.Radio_P02_01_Si = New controles.control_radio_flat()
        Me.Radio_P02_01_No = New controles.control_radio_flat()
        Me.TPanel_P02_01 = New controles.TransPanel(Me.components)
        Me.Gbox_P02_01_02 = New controles.Groupb()
        Me.CAdvertencia_P02_01 = New controles.control_advertencia()
        Me.Lbl_P02_02_01 = New System.Windows.Forms.Label()
        Me.Radio_P02_01_Si_Si = New controles.control_radio_flat()
        Me.Radio_P02_01_Si_No = New controles.control_radio_flat()
        Me.TPanel_P02_02 = New controles.TransPanel(Me.components)
        Me.Gbox_P02_02_01 = New controles.Groupb()
        Me.CAdvertencia_P02_03 = New controles.control_advertencia()
        Me.Lbl_P02_03_07 = New System.Windows.Forms.Label()
        Me.Lbl_P02_03_08 = New System.Windows.Forms.Label()
        Me.Lbl_P02_03_04 = New System.Windows.Forms.Label()
        Me.Lbl_P02_03_03 = New System.Windows.Forms.Label()
        Me.Lbl_P02_03_02 = New System.Windows.Forms.Label()
        Me.Lbl_P02_03_01 = New System.Windows.Forms.Label()
        Me.Radio_P02_02_Si_Si = New controles.control_radio_flat()
        Me.Radio_P02_02_Si_No = New controles.control_radio_flat()
        Me.Lkl_P02_03 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_P02_02 = New System.Windows.Forms.LinkLabel()
        Me.Lkl_P02_01 = New System.Windows.Forms.LinkLabel()
        Me.Gbox_P02_02 = New controles.Groupb()
        Me.Lbl_P02_03 = New System.Windows.Forms.Label()
        Me.Radio_P02_02_Si = New controles.control_radio_flat()
        Me.Radio_P02_02_No = New controles.control_radio_flat()
        Me.Groupb158 = New controles.Groupb()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Control_radio_flat1 = New controles.control_radio_flat()
        Me.Control_radio_flat2 = New controles.control_radio_flat()
        Me.Control_advertencia1 = New controles.control_advertencia()
        Me.Panel_Titulo_seccion_01 = New System.Windows.Forms.Panel()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Panel_indice_01 = New System.Windows.Forms.Panel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_02 = New System.Windows.Forms.Panel()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Panel_indice_02 = New System.Windows.Forms.Panel()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_03 = New System.Windows.Forms.Panel()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Panel_indice_03 = New System.Windows.Forms.Panel()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_04 = New System.Windows.Forms.Panel()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Panel_indice_04 = New System.Windows.Forms.Panel()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_05 = New System.Windows.Forms.Panel()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Panel_indice_05 = New System.Windows.Forms.Panel()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_06 = New System.Windows.Forms.Panel()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Panel_indice_06 = New System.Windows.Forms.Panel()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_07 = New System.Windows.Forms.Panel()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Panel_indice_07 = New System.Windows.Forms.Panel()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Panel_Titulo_seccion_08 = New System.Windows.Forms.Panel()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.Panel_indice_08 = New System.Windows.Forms.Panel()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Panel_DB_SU_00 = New System.Windows.Forms.Panel()
        Me.Groupb162 = New controles.Groupb()
        Me.Rtb_P00_01 = New System.Windows.Forms.RichTextBox()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Groupb164 = New controles.Groupb()
        Me.Groupb165 = New controles.Groupb()
        Me.Control_informacion_P01 = New controles.Control_informacion()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Radio_P01_No = New controles.control_radio_flat()
        Me.Radio_P01_Si = New controles.control_radio_flat()
        Me.WinRoundPanel1.SuspendLayout()

        Me.Panel_DB_SU_01.SuspendLayout()
        Me.Gbox_P01_02.SuspendLayout()
        Me.Gbox_P01_02_01.SuspendLayout()
        Me.Gbox_P01_01.SuspendLayout()
        Me.TPanel_P01_01.SuspendLayout()
        Me.Gbox_P01_01_02.SuspendLayout()
        Me.Gbox_P01_01_01.SuspendLayout()

        Me.Panel_DB_SU_03.SuspendLayout()
        Me.GBox_P03_01.SuspendLayout()
        Me.GBox_P03_01_02.SuspendLayout()
        Me.TPanel_P03_01.SuspendLayout()
        Me.GBox_P03_01_01_01.SuspendLayout()
        Me.GBox_P03_01_01.SuspendLayout()

        Me.Panel_DB_SU_04.SuspendLayout()
        Me.GBox_P04_01.SuspendLayout()
        Me.GBox_P04_01_02.SuspendLayout()
        Me.GBox_P04_01_02_01.SuspendLayout()
        Me.GBox_P04_01_01.SuspendLayout()
        Me.GBox_P04_01_01_01.SuspendLayout()

        Me.Panel_DB_SU_05.SuspendLayout()
        Me.GBox_P05_01.SuspendLayout()
        Me.Groupb77.SuspendLayout()
        Me.GBox_P05_01_01_02.SuspendLayout()
        Me.TPanel_P05_03.SuspendLayout()
        Me.GBox_P05_01_01_02_01.SuspendLayout()
        Me.GBox_P05_01_01.SuspendLayout()
        Me.GBox_P05_01_01_01.SuspendLayout()
        Me.TPanel_P05_01.SuspendLayout()
        Me.GBox_P05_01_01_01_01.SuspendLayout()
        Me.TPanel_P05_02.SuspendLayout()
        Me.GBox_P05_01_01_01_02.SuspendLayout()

        Me.Panel_DB_SU_06.SuspendLayout()
        Me.Groupb119.SuspendLayout()
        Me.TPanel_P06_04.SuspendLayout()
        Me.Groupb166.SuspendLayout()
        Me.TPanel_P06_03.SuspendLayout()
        Me.Groupb123.SuspendLayout()
        Me.TPanel_P06_02.SuspendLayout()
        Me.Groupb122.SuspendLayout()
        Me.TPanel_P06_01.SuspendLayout()
        Me.Groupb120.SuspendLayout()

        Me.Panel_DB_SU_07.SuspendLayout()
        Me.Groupb124.SuspendLayout()
        Me.TPanel_P07_pedanhos.SuspendLayout()
        Me.Groupb157.SuspendLayout()
        Me.TPanel_P07_04.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.TPanel_P07_02.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.TPanel_P07_01_A.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.TPanel_P07_01_B.SuspendLayout()
        Me.Gb_escaleras_uso_general_escuelas_si_peldaños.SuspendLayout()
        Me.TPanel_P07_tramos.SuspendLayout()
        Me.Groupb156.SuspendLayout()
        Me.TPanel_P07_03.SuspendLayout()
        Me.Groupb11.SuspendLayout()
        Me.TPanel_P07_03_01.SuspendLayout()
        Me.Groupb12.SuspendLayout()

        Me.Panel_DB_SU_08.SuspendLayout()
        Me.Groupb10.SuspendLayout()
        Me.Groupb155.SuspendLayout()
        Me.TPanel_P08_04.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.TPanel_P08_03.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.TPanel_P08_02.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.TPanel_P08_01.SuspendLayout()
        Me.Groupb13.SuspendLayout()

        Me.Panel_DB_SU_09.SuspendLayout()
        Me.Groupb125.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.TPanel_P09_02_01.SuspendLayout()
        Me.Groupb14.SuspendLayout()
        Me.TPanel_P09_01_01.SuspendLayout()
        Me.Groupb16.SuspendLayout()
        Me.TPanel_P09_02.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.TPanel_P09_01.SuspendLayout()
        Me.Groupb8.SuspendLayout()

        Me.Panel_DB_SU_10.SuspendLayout()
        Me.Groupb126.SuspendLayout()
        Me.Groupb17.SuspendLayout()
        Me.TPanel_P10_01.SuspendLayout()
        Me.Groupb20.SuspendLayout()

        Me.Panel_DB_SU_11.SuspendLayout()
        Me.Groupb127.SuspendLayout()
        Me.Groupb15.SuspendLayout()
        Me.TPanel_P11_01.SuspendLayout()
        Me.Groupb18.SuspendLayout()

        Me.Panel_DB_SU_12.SuspendLayout()
        Me.Groupb128.SuspendLayout()
        Me.Groupb129.SuspendLayout()
        Me.TransPanel4.SuspendLayout()
        Me.Groupb22.SuspendLayout()
        Me.TransPanel3.SuspendLayout()
        Me.Groupb23.SuspendLayout()
        Me.TransPanel2.SuspendLayout()
        Me.Groupb21.SuspendLayout()

        Me.Panel_DB_SU_13.SuspendLayout()
        Me.Groupb19.SuspendLayout()
        Me.Groupb130.SuspendLayout()
        Me.TPanel_P13_01_02.SuspendLayout()
        Me.Groupb26.SuspendLayout()
        Me.TPanel_P13_01_03.SuspendLayout()
        Me.Groupb25.SuspendLayout()
        Me.TPanel_P13_01_01.SuspendLayout()
        Me.Groupb27.SuspendLayout()
        Me.TPanel_P13_01.SuspendLayout()
        Me.Groupb28.SuspendLayout()

        Me.Panel_DB_SU_14.SuspendLayout()
        Me.Groupb24.SuspendLayout()
        Me.Groupb131.SuspendLayout()
        Me.TPanel_P14_01_01_02.SuspendLayout()
        Me.Groupb32.SuspendLayout()
        Me.TPanel_P14_01_01_03.SuspendLayout()
        Me.Groupb31.SuspendLayout()
        Me.TPanel_P14_01_01_01.SuspendLayout()
        Me.Groupb33.SuspendLayout()
        Me.TPanel_P14_01.SuspendLayout()
        Me.Groupb34.SuspendLayout()
        Me.TPanel_P14_01_01.SuspendLayout()
        Me.Groupb35.SuspendLayout()

        Me.Panel_DB_SU_15.SuspendLayout()
        Me.Groupb132.SuspendLayout()
        Me.TPanel_P15_01.SuspendLayout()
        Me.Groupb143.SuspendLayout()
        Me.TPanel_P15_01_01.SuspendLayout()
        Me.Groupb37.SuspendLayout()
        Me.TPanel_P15_01_02.SuspendLayout()
        Me.Groupb29.SuspendLayout()

        Me.Panel_DB_SU_16.SuspendLayout()
        Me.Groupb30.SuspendLayout()
        Me.TPanel_P16_01.SuspendLayout()
        Me.Groupb39.SuspendLayout()

        Me.Panel_DB_SU_17.SuspendLayout()
        Me.Groupb138.SuspendLayout()
        Me.TPanel_P17_01.SuspendLayout()
        Me.Groupb46.SuspendLayout()
        Me.TPanel_P17_03.SuspendLayout()
        Me.Groupb38.SuspendLayout()
        Me.Groupb40.SuspendLayout()
        Me.TPanel_P17_04.SuspendLayout()
        Me.Groupb36.SuspendLayout()
        Me.TPanel_P17_05.SuspendLayout()
        Me.Groupb163.SuspendLayout()
        Me.TPanel_P17_02.SuspendLayout()
        Me.Groupb43.SuspendLayout()

        Me.Panel_DB_SU_18.SuspendLayout()
        Me.Groupb139.SuspendLayout()
        Me.TPanel_P18_01.SuspendLayout()
        Me.Groupb42.SuspendLayout()
        Me.TPanel_P18_03.SuspendLayout()
        Me.Groupb47.SuspendLayout()
        Me.TPanel_P18_02.SuspendLayout()
        Me.Groupb41.SuspendLayout()
        Me.Groupb45.SuspendLayout()
        Me.Groupb48.SuspendLayout()

        Me.Panel_DB_SU_19.SuspendLayout()
        Me.Groupb142.SuspendLayout()
        Me.Groupb55.SuspendLayout()
        Me.TPanel_P19_02.SuspendLayout()
        Me.Groupb167.SuspendLayout()
        Me.Groupb54.SuspendLayout()
        Me.TPanel_P19_03.SuspendLayout()
        Me.Groupb53.SuspendLayout()
        Me.Groupb140.SuspendLayout()
        Me.Groupb141.SuspendLayout()
        Me.TPanel_P19_01.SuspendLayout()
        Me.Groupb148.SuspendLayout()

        Me.Panel_DB_SU_20.SuspendLayout()
        Me.Groupb44.SuspendLayout()
        Me.Groupb51.SuspendLayout()
        Me.TPanel_P20_02.SuspendLayout()
        Me.Groupb58.SuspendLayout()
        Me.TPanel_P20_03.SuspendLayout()
        Me.Groupb59.SuspendLayout()
        Me.Groupb52.SuspendLayout()
        Me.TPanel_P20_01.SuspendLayout()
        Me.Groupb56.SuspendLayout()
        Me.TPanel_P20_04.SuspendLayout()
        Me.Groupb57.SuspendLayout()

        Me.Panel_DB_SU_21.SuspendLayout()
        Me.Groupb49.SuspendLayout()
        Me.Groupb62.SuspendLayout()
        Me.Groupb65.SuspendLayout()
        Me.TPanel_P21_03.SuspendLayout()
        Me.Groupb66.SuspendLayout()
        Me.TPanel_P21_01.SuspendLayout()
        Me.Groupb60.SuspendLayout()
        Me.TPanel_P21_02.SuspendLayout()
        Me.Groupb61.SuspendLayout()
        Me.TPanel_P21_04.SuspendLayout()
        Me.Groupb63.SuspendLayout()
        Me.TPanel_P21_05.SuspendLayout()
        Me.Groupb64.SuspendLayout()

        Me.Panel_DB_SU_22.SuspendLayout()
        Me.Groupb144.SuspendLayout()
        Me.TPanel_P22_01.SuspendLayout()
        Me.Groupb71.SuspendLayout()
        Me.Groupb73.SuspendLayout()
        Me.TPanel_P22_02.SuspendLayout()
        Me.Groupb72.SuspendLayout()
        Me.Groupb74.SuspendLayout()

        Me.Panel_DB_SU_23.SuspendLayout()
        Me.Groupb145.SuspendLayout()
        Me.TPanel_P23_01.SuspendLayout()
        Me.Groupb69.SuspendLayout()
        Me.Groupb70.SuspendLayout()
        Me.Groupb68.SuspendLayout()
        Me.Groupb67.SuspendLayout()

        Me.Panel_DB_SU_24.SuspendLayout()
        Me.Groupb146.SuspendLayout()
        Me.Groupb75.SuspendLayout()
        Me.Groupb78.SuspendLayout()
        Me.GBox_P24_03.SuspendLayout()

        Me.Panel_DB_SU_25.SuspendLayout()
        Me.Groupb147.SuspendLayout()
        Me.TPanel_P25_04.SuspendLayout()
        Me.Groupb79.SuspendLayout()
        Me.TPanel_P25_03.SuspendLayout()
        Me.Groupb76.SuspendLayout()
        Me.TPanel_P25_02.SuspendLayout()
        Me.Groupb83.SuspendLayout()
        Me.TPanel_P25_01.SuspendLayout()
        Me.Groupb80.SuspendLayout()

        Me.Panel_DB_SU_26.SuspendLayout()
        Me.Groupb149.SuspendLayout()
        Me.TPanel_P26_01.SuspendLayout()
        Me.Groupb82.SuspendLayout()

        Me.Panel_DB_SU_27.SuspendLayout()
        Me.Groupb150.SuspendLayout()
        Me.TPanel_P27_02.SuspendLayout()
        Me.Groupb87.SuspendLayout()
        Me.TPanel_P27_01.SuspendLayout()
        Me.Groupb86.SuspendLayout()

        Me.Panel_DB_SU_28.SuspendLayout()
        Me.Groupb151.SuspendLayout()
        Me.TPanel_P28_02.SuspendLayout()
        Me.Groupb85.SuspendLayout()
        Me.TPanel_P28_01.SuspendLayout()
        Me.Groupb84.SuspendLayout()
        Me.Groupb81.SuspendLayout()

        Me.Panel_DB_SU_29.SuspendLayout()
        Me.Groupb90.SuspendLayout()
        Me.Groupb91.SuspendLayout()
        Me.Groupb92.SuspendLayout()
        Me.Groupb88.SuspendLayout()
        Me.Groupb93.SuspendLayout()
        Me.Groupb94.SuspendLayout()

        Me.Panel_DB_SU_30.SuspendLayout()
        Me.Groupb100.SuspendLayout()
        Me.Groupb101.SuspendLayout()
        Me.Groupb102.SuspendLayout()
        Me.Groupb103.SuspendLayout()
        Me.Groupb104.SuspendLayout()
        Me.Groupb105.SuspendLayout()

        Me.Panel_DB_SU_31.SuspendLayout()
        Me.Groupb95.SuspendLayout()
        Me.Groupb97.SuspendLayout()
        Me.Groupb96.SuspendLayout()
        Me.Groupb99.SuspendLayout()
        Me.Groupb98.SuspendLayout()

        Me.Panel_DB_SU_32.SuspendLayout()
        Me.Groupb89.SuspendLayout()
        Me.Groupb106.SuspendLayout()
        Me.TPanel_P32_01.SuspendLayout()
        Me.Groupb109.SuspendLayout()

        Me.Panel_DB_SU_33.SuspendLayout()
        Me.Groupb152.SuspendLayout()
        Me.Groupb159.SuspendLayout()
        Me.TPanel_P33_03.SuspendLayout()
        Me.Groupb113.SuspendLayout()
        Me.TPanel_P33_02.SuspendLayout()
        Me.Groupb110.SuspendLayout()
        Me.TPanel_P33_04.SuspendLayout()
        Me.Groupb108.SuspendLayout()
        Me.TPanel_P33_01.SuspendLayout()
        Me.Groupb112.SuspendLayout()

        Me.Panel_DB_SU_34.SuspendLayout()
        Me.Groupb111.SuspendLayout()
        Me.TransPanel6.SuspendLayout()
        Me.Groupb114.SuspendLayout()
        Me.TransPanel5.SuspendLayout()
        Me.Groupb117.SuspendLayout()
        Me.Groupb107.SuspendLayout()
        Me.TransPanel8.SuspendLayout()
        Me.Groupb116.SuspendLayout()
        Me.TransPanel7.SuspendLayout()
        Me.Groupb115.SuspendLayout()

        Me.Panel_DB_SU_35.SuspendLayout()
        Me.TPanel_P35_02_01.SuspendLayout()
        Me.TPanel_P35_01_01.SuspendLayout()
        Me.Groupb121.SuspendLayout()
        Me.TPanel_P35_02.SuspendLayout()
        Me.Groupb161.SuspendLayout()
        Me.TPanel_P35_01.SuspendLayout()
        Me.Groupb160.SuspendLayout()
        Me.Gbx_P35_01.SuspendLayout()

        Me.Panel_Db_SU_36.SuspendLayout()
        Me.Groupb118.SuspendLayout()

        Me.Panel_DB_SU_37.SuspendLayout()
        Me.Groupb153.SuspendLayout()
        Me.Groupb135.SuspendLayout()
        Me.Groupb136.SuspendLayout()
        Me.TPanel_P37_00.SuspendLayout()
        Me.Groupb133.SuspendLayout()
        Me.TPanel_P37_01.SuspendLayout()
        Me.Groupb137.SuspendLayout()
        Me.Groupb134.SuspendLayout()

        Me.Panel_DB_SU_02.SuspendLayout()
        Me.Groupb154.SuspendLayout()
        Me.Gbox_P02_01.SuspendLayout()
        Me.TPanel_P02_01.SuspendLayout()
        Me.Gbox_P02_01_02.SuspendLayout()
        Me.TPanel_P02_02.SuspendLayout()
        Me.Gbox_P02_02_01.SuspendLayout()
        Me.Gbox_P02_02.SuspendLayout()
        Me.Groupb158.SuspendLayout()

        Me.Panel_Titulo_seccion_01.SuspendLayout()
        Me.Panel_indice_01.SuspendLayout()
        Me.Panel_Titulo_seccion_02.SuspendLayout()
        Me.Panel_indice_02.SuspendLayout()
        Me.Panel_Titulo_seccion_03.SuspendLayout()
        Me.Panel_indice_03.SuspendLayout()
        Me.Panel_Titulo_seccion_04.SuspendLayout()
        Me.Panel_indice_04.SuspendLayout()
        Me.Panel_Titulo_seccion_05.SuspendLayout()
        Me.Panel_indice_05.SuspendLayout()
        Me.Panel_Titulo_seccion_06.SuspendLayout()
        Me.Panel_indice_06.SuspendLayout()
        Me.Panel_Titulo_seccion_07.SuspendLayout()
        Me.Panel_indice_07.SuspendLayout()
        Me.Panel_Titulo_seccion_08.SuspendLayout()
        Me.Panel_indice_08.SuspendLayout()
        Me.Panel_DB_SU_00.SuspendLayout()
        Me.Groupb162.SuspendLayout()

        Me.Panel_01.SuspendLayout()
        Me.Groupb164.SuspendLayout()
        Me.Groupb165.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_pecha_DB_SU
        '
        Me.Lbl_pecha_DB_SU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_pecha_DB_SU.Image = CType(resources.GetObject("Lbl_pecha_DB_SU.Image"), System.Drawing.Image)
        Me.Lbl_pecha_DB_SU.Location = New System.Drawing.Point(705, 12)
        Me.Lbl_pecha_DB_SU.Name = "Lbl_pecha_DB_SU"
        Me.Lbl_pecha_DB_SU.Size = New System.Drawing.Size(120, 16)
        Me.Lbl_pecha_DB_SU.TabIndex = 340
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(4, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(825, 24)
        Me.lb_titulo.TabIndex = 339
        Me.lb_titulo.Text = "Memoria justificativa del cumplimiento del DB-SU (Seguridad de utilización)"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Grabar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(162, 183, 201)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 344
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 44
        Me.btn_Rematar.Text = "Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 41
        Me.btn_Visualizar.Text = "Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 43
        Me.btn_Grabar.Text = "Grabar"
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Lkl_seguinte.Location = New System.Drawing.Point(150, 596)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 343
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Lkl_anterior.Location = New System.Drawing.Point(14, 596)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 342
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.Visible = False
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(121, 147, 169)
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 25
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 341
        '
        'Panel_DB_SU_01
        '
        Me.Panel_DB_SU_01.Controls.Add(Me.Gbox_P01_02)
        Me.Panel_DB_SU_01.Controls.Add(Me.Gbox_P01_01)
        Me.Panel_DB_SU_01.Controls.Add(Me.Lbl_P01_01)
        Me.Panel_DB_SU_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_01.Name = "Panel_DB_SU_01"
        Me.Panel_DB_SU_01.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_01.TabIndex = 345
        '
        'Gbox_P01_02
        '
        Me.Gbox_P01_02.BackColor = System.Drawing.Color.White
        Me.Gbox_P01_02.BorderColor = System.Drawing.Color.Black
        Me.Gbox_P01_02.Controls.Add(Me.Gbox_P01_02_01)
        Me.Gbox_P01_02.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P01_02.Location = New System.Drawing.Point(4, 217)
        Me.Gbox_P01_02.Name = "Gbox_P01_02"
        Me.Gbox_P01_02.Size = New System.Drawing.Size(809, 299)
        Me.Gbox_P01_02.TabIndex = 141
        Me.Gbox_P01_02.TabStop = False
        Me.Gbox_P01_02.Text = "Discontinuidades en el pavimento (artículo 2)"
        '
        'Gbox_P01_02_01
        '
        Me.Gbox_P01_02_01.BackColor = System.Drawing.Color.White
        Me.Gbox_P01_02_01.BorderColor = System.Drawing.Color.Black
        Me.Gbox_P01_02_01.Controls.Add(Me.Lbl_P01_09)
        Me.Gbox_P01_02_01.Controls.Add(Me.Lbl_P01_07)
        Me.Gbox_P01_02_01.Controls.Add(Me.Lbl_P01_05)
        Me.Gbox_P01_02_01.Controls.Add(Me.Radio_P01_03_Si)
        Me.Gbox_P01_02_01.Controls.Add(Me.Radio_P01_03_No)
        Me.Gbox_P01_02_01.Controls.Add(Me.Lbl_P01_10)
        Me.Gbox_P01_02_01.Controls.Add(Me.Lbl_P01_08)
        Me.Gbox_P01_02_01.Controls.Add(Me.Lbl_P01_06)
        Me.Gbox_P01_02_01.Controls.Add(Me.CAdvertencia_P01_02)
        Me.Gbox_P01_02_01.Controls.Add(Me.Lkl_P01_03)
        Me.Gbox_P01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P01_02_01.Location = New System.Drawing.Point(8, 25)
        Me.Gbox_P01_02_01.Name = "Gbox_P01_02_01"
        Me.Gbox_P01_02_01.Size = New System.Drawing.Size(380, 208)
        Me.Gbox_P01_02_01.TabIndex = 136
        Me.Gbox_P01_02_01.TabStop = False
        Me.Gbox_P01_02_01.Text = Nothing
        '
        'Lbl_P01_09
        '
        Me.Lbl_P01_09.Location = New System.Drawing.Point(13, 114)
        Me.Lbl_P01_09.Name = "Lbl_P01_09"
        Me.Lbl_P01_09.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P01_09.TabIndex = 62
        Me.Lbl_P01_09.Text = "c)"
        '
        'Lbl_P01_07
        '
        Me.Lbl_P01_07.Location = New System.Drawing.Point(16, 80)
        Me.Lbl_P01_07.Name = "Lbl_P01_07"
        Me.Lbl_P01_07.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P01_07.TabIndex = 61
        Me.Lbl_P01_07.Text = "b)"
        '
        'Lbl_P01_05
        '
        Me.Lbl_P01_05.Location = New System.Drawing.Point(16, 46)
        Me.Lbl_P01_05.Name = "Lbl_P01_05"
        Me.Lbl_P01_05.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P01_05.TabIndex = 60
        Me.Lbl_P01_05.Text = "a)"
        '
        'Radio_P01_03_Si
        '
        Me.Radio_P01_03_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P01_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_03_Si.Checked = True
        Me.Radio_P01_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_03_Si.Location = New System.Drawing.Point(16, 166)
        Me.Radio_P01_03_Si.Name = "Radio_P01_03_Si"
        Me.Radio_P01_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_03_Si.TabIndex = 3
        Me.Radio_P01_03_Si.TabStop = True
        Me.Radio_P01_03_Si.Tag = "1"
        Me.Radio_P01_03_Si.Text = "Si"
        '
        'Radio_P01_03_No
        '
        Me.Radio_P01_03_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P01_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P01_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P01_03_No.Location = New System.Drawing.Point(16, 183)
        Me.Radio_P01_03_No.Name = "Radio_P01_03_No"
        Me.Radio_P01_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P01_03_No.TabIndex = 2
        Me.Radio_P01_03_No.Tag = "2"
        Me.Radio_P01_03_No.Text = "No"
        '
        'Lbl_P01_10
        '
        Me.Lbl_P01_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P01_10.Location = New System.Drawing.Point(30, 114)
        Me.Lbl_P01_10.Name = "Lbl_P01_10"
        Me.Lbl_P01_10.Size = New System.Drawing.Size(336, 46)
        Me.Lbl_P01_10.TabIndex = 59
        Me.Lbl_P01_10.Text = "En zonas interiores para circulación de personas, el suelo no presentará perforaciones o huecos por los que pueda introducirse una esfera de 15 mm de diámetro."
        '
        'Lbl_P01_08
        '
        Me.Lbl_P01_08.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P01_08.Location = New System.Drawing.Point(30, 80)
        Me.Lbl_P01_08.Name = "Lbl_P01_08"
        Me.Lbl_P01_08.Size = New System.Drawing.Size(336, 36)
        Me.Lbl_P01_08.TabIndex = 58
        Me.Lbl_P01_08.Text = "Los desniveles que no excedan de 50 mm se resolverán con una pendiente que no exceda el 25 %."
        '
        'Lbl_P01_06
        '
        Me.Lbl_P01_06.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P01_06.Location = New System.Drawing.Point(30, 46)
        Me.Lbl_P01_06.Name = "Lbl_P01_06"
        Me.Lbl_P01_06.Size = New System.Drawing.Size(336, 32)
        Me.Lbl_P01_06.TabIndex = 57
        Me.Lbl_P01_06.Text = "No presentará imperfecciones o irregularidades que supongan una diferencia de nivel de más de 6 mm."
        '
        'CAdvertencia_P01_02
        '
        Me.CAdvertencia_P01_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P01_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P01_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P01_02.Location = New System.Drawing.Point(350, 179)
        Me.CAdvertencia_P01_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P01_02.Name = "CAdvertencia_P01_02"
        Me.CAdvertencia_P01_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P01_02.TabIndex = 120
        Me.CAdvertencia_P01_02.Visible = False
        '
        'Lkl_P01_03
        '
        Me.Lkl_P01_03.ActiveLinkColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Lkl_P01_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P01_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P01_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P01_03.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P01_03.Name = "Lkl_P01_03"
        Me.Lkl_P01_03.Size = New System.Drawing.Size(360, 32)
        Me.Lkl_P01_03.TabIndex = 138
        Me.Lkl_P01_03.TabStop = True
        Me.Lkl_P01_03.Text = "¿En las zonas que no sean de uso restringido, el suelo cumple estas condiciones?:"
        Me.Lkl_P01_03.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Gbox_P01_01
        '
        Me.Gbox_P01_01.BackColor = System.Drawing.Color.White
        Me.Gbox_P01_01.BorderColor = System.Drawing.Color.Black
        Me.Gbox_P01_01.Controls.Add(Me.TPanel_P01_01)
        Me.Gbox_P01_01.Controls.Add(Me.Gbox_P01_01_01)
        Me.Gbox_P01_01.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P01_01.Location = New System.Drawing.Point(4, 60)
        Me.Gbox_P01_01.Name = "Gbox_P01_01"
        Me.Gbox_P01_01.Size = New System.Drawing.Size(809, 147)
        Me.Gbox_P01_01.TabIndex = 140
        Me.Gbox_P01_01.TabStop = False
        Me.Gbox_P01_01.Text = "Resbaladicidad de los suelos (artículo 1)"
        '
        'TPanel_P01_01
        '
        Me.TPanel_P01_01.Alto_fijo = 106
        Me.TPanel_P01_01.Ancho_fijo = 379
        Me.TPanel_P01_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P01_01.Controls.Add(Me.Gbox_P01_01_02)
        Me.TPanel_P01_01.DATO10 = Nothing
        Me.TPanel_P01_01.DATO11 = Nothing
        Me.TPanel_P01_01.DATO11a = Nothing
        Me.TPanel_P01_01.DATO12 = Nothing
        Me.TPanel_P01_01.DATO3 = Nothing
        Me.TPanel_P01_01.DATO8 = Nothing
        Me.TPanel_P01_01.DATO9 = Nothing
        Me.TPanel_P01_01.Location = New System.Drawing.Point(421, 33)
        Me.TPanel_P01_01.Name = "TPanel_P01_01"
        Me.TPanel_P01_01.Size = New System.Drawing.Size(379, 106)
        Me.TPanel_P01_01.TabIndex = 137
        Me.TPanel_P01_01.Visible = False
        '
        'Gbox_P01_01_02
        '
        Me.Gbox_P01_01_02.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
    End Sub
#End Region

End Class
