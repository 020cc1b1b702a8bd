Option Strict Off
Option Explicit On
Partial Public Class iIIIview
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TicTimer = New System.Windows.Forms.Timer(Me.components)
        Me.COMbox = New System.Windows.Forms.ComboBox()
        Me.ComButtun1 = New System.Windows.Forms.CheckBox()
        Me.TabPage = New System.Windows.Forms.TabControl()
        Me.Pulse_Ctrl = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me._TMain_P_8 = New System.Windows.Forms.TextBox()
        Me._TMain_P_7 = New System.Windows.Forms.TextBox()
        Me._CSel_P_1 = New System.Windows.Forms.ComboBox()
        Me._LSel_P_1 = New System.Windows.Forms.Label()
        Me._RCOM_1 = New System.Windows.Forms.RadioButton()
        Me._LMain_P_0 = New System.Windows.Forms.Label()
        Me._RCOM_0 = New System.Windows.Forms.RadioButton()
        Me._L2Sel_P_1 = New System.Windows.Forms.Label()
        Me._L2Sel_P_0 = New System.Windows.Forms.Label()
        Me._LSel_P_0 = New System.Windows.Forms.Label()
        Me._TMain_P_0 = New System.Windows.Forms.TextBox()
        Me._CSel_P_0 = New System.Windows.Forms.ComboBox()
        Me._L2Main_P_0 = New System.Windows.Forms.Label()
        Me.ParamTab = New System.Windows.Forms.TabControl()
        Me.Basic = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me._TMain_VI_7 = New System.Windows.Forms.TextBox()
        Me._TMain_VI_5 = New System.Windows.Forms.TextBox()
        Me._TMain_VI_6 = New System.Windows.Forms.TextBox()
        Me._TMain_VI_4 = New System.Windows.Forms.TextBox()
        Me._LMain_VI_4 = New System.Windows.Forms.Label()
        Me._L2Main_VI_4 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me._LMain_VI_7 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me._LMain_VI_5 = New System.Windows.Forms.Label()
        Me._L2Main_VI_6 = New System.Windows.Forms.Label()
        Me._LMain_VI_6 = New System.Windows.Forms.Label()
        Me._L2Main_VI_7 = New System.Windows.Forms.Label()
        Me._L2Main_VI_5 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me._TMain_VI_0 = New System.Windows.Forms.TextBox()
        Me._TMain_VI_1 = New System.Windows.Forms.TextBox()
        Me._TMain_VI_2 = New System.Windows.Forms.TextBox()
        Me._TMain_VI_3 = New System.Windows.Forms.TextBox()
        Me._Lname_0 = New System.Windows.Forms.Label()
        Me._LMain_VI_0 = New System.Windows.Forms.Label()
        Me._L2Main_VI_0 = New System.Windows.Forms.Label()
        Me._L2Main_VI_1 = New System.Windows.Forms.Label()
        Me._LMain_VI_1 = New System.Windows.Forms.Label()
        Me._Lname_1 = New System.Windows.Forms.Label()
        Me._LMain_VI_2 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me._L2Main_VI_2 = New System.Windows.Forms.Label()
        Me._L2Main_VI_3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._LMain_VI_3 = New System.Windows.Forms.Label()
        Me.PIO = New System.Windows.Forms.TabPage()
        Me.ControlPara_P = New System.Windows.Forms.GroupBox()
        Me._TMain_PI_3 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_8 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_4 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_0 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_5 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_7 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_1 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_2 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_6 = New System.Windows.Forms.TextBox()
        Me._LMain_PI_0 = New System.Windows.Forms.Label()
        Me._LMain_PI_3 = New System.Windows.Forms.Label()
        Me._L2posi_0 = New System.Windows.Forms.Label()
        Me._L2posi_1 = New System.Windows.Forms.Label()
        Me._LMain_PI_8 = New System.Windows.Forms.Label()
        Me._L2Main_PI_7 = New System.Windows.Forms.Label()
        Me._L2Main_PI_8 = New System.Windows.Forms.Label()
        Me._LMain_PI_4 = New System.Windows.Forms.Label()
        Me._L2posi_2 = New System.Windows.Forms.Label()
        Me._LMain_PI_2 = New System.Windows.Forms.Label()
        Me._L2Main_PI_0 = New System.Windows.Forms.Label()
        Me._L2Main_PI_6 = New System.Windows.Forms.Label()
        Me._LMain_PI_5 = New System.Windows.Forms.Label()
        Me._L2posi_3 = New System.Windows.Forms.Label()
        Me._LMain_PI_6 = New System.Windows.Forms.Label()
        Me._L2Main_PI_1 = New System.Windows.Forms.Label()
        Me._L2Main_PI_5 = New System.Windows.Forms.Label()
        Me._LMain_PI_7 = New System.Windows.Forms.Label()
        Me._L2posi_4 = New System.Windows.Forms.Label()
        Me._L2posi_7 = New System.Windows.Forms.Label()
        Me._LMain_PI_1 = New System.Windows.Forms.Label()
        Me._L2Main_PI_4 = New System.Windows.Forms.Label()
        Me._L2Main_PI_2 = New System.Windows.Forms.Label()
        Me._L2posi_5 = New System.Windows.Forms.Label()
        Me._L2Main_PI_3 = New System.Windows.Forms.Label()
        Me._L2posi_6 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me._TMain_PI_12 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_10 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_11 = New System.Windows.Forms.TextBox()
        Me._TMain_PI_9 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._L2Main_PI_12 = New System.Windows.Forms.Label()
        Me._LMain_PI_9 = New System.Windows.Forms.Label()
        Me._LMain_PI_12 = New System.Windows.Forms.Label()
        Me._L2Main_PI_9 = New System.Windows.Forms.Label()
        Me._L2Main_PI_11 = New System.Windows.Forms.Label()
        Me._LMain_PI_11 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me._LMain_PI_10 = New System.Windows.Forms.Label()
        Me._L2Main_PI_10 = New System.Windows.Forms.Label()
        Me.Comm = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me._TMain_P_2 = New System.Windows.Forms.TextBox()
        Me.UART_Cancel = New System.Windows.Forms.Button()
        Me._TMain_P_6 = New System.Windows.Forms.TextBox()
        Me.UART_SET = New System.Windows.Forms.Button()
        Me._TMain_P_5 = New System.Windows.Forms.TextBox()
        Me._UART_G_3 = New System.Windows.Forms.GroupBox()
        Me._CSel_P_5 = New System.Windows.Forms.ComboBox()
        Me._UART_G_1 = New System.Windows.Forms.GroupBox()
        Me._CSel_P_3 = New System.Windows.Forms.ComboBox()
        Me._LMain_P_1 = New System.Windows.Forms.Label()
        Me._LSel_P_3 = New System.Windows.Forms.Label()
        Me._TMain_P_1 = New System.Windows.Forms.TextBox()
        Me._UART_G_2 = New System.Windows.Forms.GroupBox()
        Me._CSel_P_4 = New System.Windows.Forms.ComboBox()
        Me._LSel_P_2 = New System.Windows.Forms.Label()
        Me._LMain_P_2 = New System.Windows.Forms.Label()
        Me._L2Sel_P_2 = New System.Windows.Forms.Label()
        Me._CSel_P_2 = New System.Windows.Forms.ComboBox()
        Me._L2Main_P_2 = New System.Windows.Forms.Label()
        Me._L2Main_P_1 = New System.Windows.Forms.Label()
        Me._L2Sel_P_3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.alarm = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me._Lname_4 = New System.Windows.Forms.Label()
        Me._CAlarmMask_7 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_0 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_3 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_6 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_5 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_4 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_2 = New System.Windows.Forms.CheckBox()
        Me._CAlarmMask_1 = New System.Windows.Forms.CheckBox()
        Me._TMain_M_3 = New System.Windows.Forms.TextBox()
        Me._TMain_M_0 = New System.Windows.Forms.TextBox()
        Me._TMain_M_1 = New System.Windows.Forms.TextBox()
        Me._TMain_M_2 = New System.Windows.Forms.TextBox()
        Me._LMain_M_0 = New System.Windows.Forms.Label()
        Me._LMain_M_1 = New System.Windows.Forms.Label()
        Me._LMain_M_2 = New System.Windows.Forms.Label()
        Me.AlarmMask = New System.Windows.Forms.Label()
        Me._LMain_M_3 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me._L2Main_M_3 = New System.Windows.Forms.Label()
        Me._L2Main_M_2 = New System.Windows.Forms.Label()
        Me._L2Main_M_1 = New System.Windows.Forms.Label()
        Me._L2Main_M_0 = New System.Windows.Forms.Label()
        Me.Motor = New System.Windows.Forms.TabPage()
        Me.demo_step1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BaseStepDeg2 = New System.Windows.Forms.TextBox()
        Me._Tdemo_S1_3 = New System.Windows.Forms.TextBox()
        Me._Tdemo_S1_2 = New System.Windows.Forms.TextBox()
        Me._Tdemo_S1_1 = New System.Windows.Forms.TextBox()
        Me._Tdemo_S1_0 = New System.Windows.Forms.TextBox()
        Me._Ldemo_S1_3 = New System.Windows.Forms.Label()
        Me._Ldemo_S1_2 = New System.Windows.Forms.Label()
        Me._Ldemo_S1_1 = New System.Windows.Forms.Label()
        Me._Ldemo_S1_0 = New System.Windows.Forms.Label()
        Me._L2demo_S1_3 = New System.Windows.Forms.Label()
        Me._Lname_5 = New System.Windows.Forms.Label()
        Me._L2demo_S1_1 = New System.Windows.Forms.Label()
        Me._L2demo_S1_0 = New System.Windows.Forms.Label()
        Me._L2demo_S1_2 = New System.Windows.Forms.Label()
        Me.SaveButtun2 = New System.Windows.Forms.Button()
        Me.Driver = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me._TMain_M_13 = New System.Windows.Forms.TextBox()
        Me._LMain_M_13 = New System.Windows.Forms.Label()
        Me._L2Main_M_13 = New System.Windows.Forms.Label()
        Me._TMain_M_12 = New System.Windows.Forms.TextBox()
        Me._LMain_M_12 = New System.Windows.Forms.Label()
        Me._L2Main_M_12 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me._TMain_M_11 = New System.Windows.Forms.TextBox()
        Me._TMain_M_10 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me._TMain_M_9 = New System.Windows.Forms.TextBox()
        Me._TMain_M_8 = New System.Windows.Forms.TextBox()
        Me._TMain_M_7 = New System.Windows.Forms.TextBox()
        Me._TMain_M_6 = New System.Windows.Forms.TextBox()
        Me._TMain_M_5 = New System.Windows.Forms.TextBox()
        Me._TMain_M_4 = New System.Windows.Forms.TextBox()
        Me._LMain_M_11 = New System.Windows.Forms.Label()
        Me._LMain_M_10 = New System.Windows.Forms.Label()
        Me._LMain_M_9 = New System.Windows.Forms.Label()
        Me._LMain_M_8 = New System.Windows.Forms.Label()
        Me._LMain_M_7 = New System.Windows.Forms.Label()
        Me._LMain_M_6 = New System.Windows.Forms.Label()
        Me._LMain_M_5 = New System.Windows.Forms.Label()
        Me._L2Main_M_11 = New System.Windows.Forms.Label()
        Me._LMain_M_4 = New System.Windows.Forms.Label()
        Me._L2Main_M_7 = New System.Windows.Forms.Label()
        Me._L2Main_M_6 = New System.Windows.Forms.Label()
        Me._L2Main_M_9 = New System.Windows.Forms.Label()
        Me._L2Main_M_4 = New System.Windows.Forms.Label()
        Me._L2Main_M_10 = New System.Windows.Forms.Label()
        Me._L2Main_M_5 = New System.Windows.Forms.Label()
        Me._L2Main_M_8 = New System.Windows.Forms.Label()
        Me.Orign = New System.Windows.Forms.TabPage()
        Me._L2demo_S2_8 = New System.Windows.Forms.Label()
        Me._L2demo_S2_9 = New System.Windows.Forms.Label()
        Me._TMain_P_10 = New System.Windows.Forms.TextBox()
        Me._TMain_P_3 = New System.Windows.Forms.TextBox()
        Me._TMain_P_4 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me._LMain_P_10 = New System.Windows.Forms.Label()
        Me._LMain_P_3 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me._TMain_P_9 = New System.Windows.Forms.TextBox()
        Me._L2Sel_P_8 = New System.Windows.Forms.Label()
        Me.homing_L = New System.Windows.Forms.Label()
        Me.PIOCancel = New System.Windows.Forms.Button()
        Me._LMain_P_9 = New System.Windows.Forms.Label()
        Me._L2Sel_P_9 = New System.Windows.Forms.Label()
        Me.PIOSet = New System.Windows.Forms.Button()
        Me._CSel_P_8 = New System.Windows.Forms.ComboBox()
        Me._CSel_P_7 = New System.Windows.Forms.ComboBox()
        Me._L2Sel_P_7 = New System.Windows.Forms.Label()
        Me._L2Sel_P_6 = New System.Windows.Forms.Label()
        Me._CSel_P_14 = New System.Windows.Forms.ComboBox()
        Me._CSel_P_9 = New System.Windows.Forms.ComboBox()
        Me._CSel_P_6 = New System.Windows.Forms.ComboBox()
        Me._LMain_P_4 = New System.Windows.Forms.Label()
        Me._L2Main_P_5 = New System.Windows.Forms.Label()
        Me._L2Main_P_4 = New System.Windows.Forms.Label()
        Me._L2Main_P_3 = New System.Windows.Forms.Label()
        Me.InitButtun = New System.Windows.Forms.Button()
        Me.SaveButtun = New System.Windows.Forms.Button()
        Me.debug = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Cancel1 = New System.Windows.Forms.Button()
        Me._Bid_7 = New System.Windows.Forms.Button()
        Me._Bid_0 = New System.Windows.Forms.Button()
        Me._Bid_1 = New System.Windows.Forms.Button()
        Me._Bid_2 = New System.Windows.Forms.Button()
        Me._Bid_4 = New System.Windows.Forms.Button()
        Me._Bid_5 = New System.Windows.Forms.Button()
        Me._Bid_6 = New System.Windows.Forms.Button()
        Me._Bid_3 = New System.Windows.Forms.Button()
        Me._TidL_4 = New System.Windows.Forms.TextBox()
        Me._TidL_3 = New System.Windows.Forms.TextBox()
        Me._TidL_2 = New System.Windows.Forms.TextBox()
        Me._TidL_1 = New System.Windows.Forms.TextBox()
        Me._TidL_0 = New System.Windows.Forms.TextBox()
        Me._Tid16_7 = New System.Windows.Forms.TextBox()
        Me._Tidc_7 = New System.Windows.Forms.TextBox()
        Me._Tid16_4 = New System.Windows.Forms.TextBox()
        Me._Tid16_6 = New System.Windows.Forms.TextBox()
        Me._Tidc_6 = New System.Windows.Forms.TextBox()
        Me._Tid16_3 = New System.Windows.Forms.TextBox()
        Me._Tid16_5 = New System.Windows.Forms.TextBox()
        Me._Tidc_4 = New System.Windows.Forms.TextBox()
        Me._Tid16_2 = New System.Windows.Forms.TextBox()
        Me._Tid10_7 = New System.Windows.Forms.TextBox()
        Me._Tidc_5 = New System.Windows.Forms.TextBox()
        Me._Tid16_1 = New System.Windows.Forms.TextBox()
        Me._Tidc_3 = New System.Windows.Forms.TextBox()
        Me._Tid10_4 = New System.Windows.Forms.TextBox()
        Me._Tid10_6 = New System.Windows.Forms.TextBox()
        Me._Tidc_2 = New System.Windows.Forms.TextBox()
        Me._Tid10_3 = New System.Windows.Forms.TextBox()
        Me._Tid10_5 = New System.Windows.Forms.TextBox()
        Me._Tidc_1 = New System.Windows.Forms.TextBox()
        Me._Tid16_0 = New System.Windows.Forms.TextBox()
        Me._Tid10_2 = New System.Windows.Forms.TextBox()
        Me._Tidc_0 = New System.Windows.Forms.TextBox()
        Me._Tid_7 = New System.Windows.Forms.TextBox()
        Me._Tid_4 = New System.Windows.Forms.TextBox()
        Me._Tid_6 = New System.Windows.Forms.TextBox()
        Me._Tid10_1 = New System.Windows.Forms.TextBox()
        Me._Tid_3 = New System.Windows.Forms.TextBox()
        Me._Tid_5 = New System.Windows.Forms.TextBox()
        Me._Tid_2 = New System.Windows.Forms.TextBox()
        Me._Tid10_0 = New System.Windows.Forms.TextBox()
        Me._Tid_1 = New System.Windows.Forms.TextBox()
        Me._Tid_0 = New System.Windows.Forms.TextBox()
        Me.DemoControl = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.demo_step2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Mode1 = New System.Windows.Forms.RadioButton()
        Me.Mode2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.T_DemoP_P = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.T_DemoS_S = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me._Tdemo_S2_5 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me._Lname_3 = New System.Windows.Forms.Label()
        Me.Trial_Start = New System.Windows.Forms.Button()
        Me._Lname_2 = New System.Windows.Forms.Label()
        Me._Tdemo_S2_4 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me._Tdemo_S2_3 = New System.Windows.Forms.TextBox()
        Me.trial_Stop = New System.Windows.Forms.Button()
        Me._Ldemo_S2_4 = New System.Windows.Forms.Label()
        Me._L2demo_S2_4 = New System.Windows.Forms.Label()
        Me._Ldemo_S2_3 = New System.Windows.Forms.Label()
        Me._Ldemo_S2_2 = New System.Windows.Forms.Label()
        Me._Tdemo_S2_2 = New System.Windows.Forms.TextBox()
        Me._L2demo_S2_5 = New System.Windows.Forms.Label()
        Me._L2demo_S2_3 = New System.Windows.Forms.Label()
        Me._L2demo_S2_2 = New System.Windows.Forms.Label()
        Me._Ldemo_S2_5 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me._Tdemo_S2_1 = New System.Windows.Forms.TextBox()
        Me._Tdemo_S2_7 = New System.Windows.Forms.TextBox()
        Me._Tdemo_S2_0 = New System.Windows.Forms.TextBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me._L2demo_S2_1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.OriginSearchStop = New System.Windows.Forms.Button()
        Me._Ldemo_S2_7 = New System.Windows.Forms.Label()
        Me._Ldemo_S2_1 = New System.Windows.Forms.Label()
        Me._Ldemo_S2_0 = New System.Windows.Forms.Label()
        Me.OriginSearch = New System.Windows.Forms.Button()
        Me.L_OriginStop = New System.Windows.Forms.Label()
        Me._L2demo_S2_6 = New System.Windows.Forms.Label()
        Me._L2demo_S2_0 = New System.Windows.Forms.Label()
        Me._CSel_P_15 = New System.Windows.Forms.ComboBox()
        Me.homing_L2 = New System.Windows.Forms.GroupBox()
        Me.PIOSet2 = New System.Windows.Forms.Button()
        Me.PIOCancel2 = New System.Windows.Forms.Button()
        Me._L2Sel_P_10 = New System.Windows.Forms.Label()
        Me._L2Sel_P_12 = New System.Windows.Forms.Label()
        Me._L2Sel_P_11 = New System.Windows.Forms.Label()
        Me._CSel_P_11 = New System.Windows.Forms.ComboBox()
        Me._CSel_P_12 = New System.Windows.Forms.ComboBox()
        Me._CSel_P_10 = New System.Windows.Forms.ComboBox()
        Me._CSel_P_13 = New System.Windows.Forms.ComboBox()
        Me._L2Sel_P_13 = New System.Windows.Forms.Label()
        Me._L2demo_S2_7 = New System.Windows.Forms.Label()
        Me.Communication = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me._TMain_C_1 = New System.Windows.Forms.TextBox()
        Me._TMain_C_0 = New System.Windows.Forms.TextBox()
        Me._LMain_C_1 = New System.Windows.Forms.Label()
        Me._LMain_C_0 = New System.Windows.Forms.Label()
        Me._L2Main_C_0 = New System.Windows.Forms.Label()
        Me._L2Main_C_1 = New System.Windows.Forms.Label()
        Me._L2Main_C_10 = New System.Windows.Forms.Label()
        Me._L2Main_C_11 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me._TMain_C_11 = New System.Windows.Forms.TextBox()
        Me._TMain_C_10 = New System.Windows.Forms.TextBox()
        Me._LMain_C_11 = New System.Windows.Forms.Label()
        Me._LMain_C_10 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me._TMain_C_9 = New System.Windows.Forms.TextBox()
        Me._TMain_C_7 = New System.Windows.Forms.TextBox()
        Me._TMain_C_8 = New System.Windows.Forms.TextBox()
        Me._TMain_C_6 = New System.Windows.Forms.TextBox()
        Me._TMain_C_3 = New System.Windows.Forms.TextBox()
        Me._TMain_C_5 = New System.Windows.Forms.TextBox()
        Me._TMain_C_4 = New System.Windows.Forms.TextBox()
        Me._TMain_C_2 = New System.Windows.Forms.TextBox()
        Me._LMain_C_3 = New System.Windows.Forms.Label()
        Me._LMain_C_5 = New System.Windows.Forms.Label()
        Me._LMain_C_9 = New System.Windows.Forms.Label()
        Me._LMain_C_7 = New System.Windows.Forms.Label()
        Me._LMain_C_8 = New System.Windows.Forms.Label()
        Me._LMain_C_6 = New System.Windows.Forms.Label()
        Me._LMain_C_2 = New System.Windows.Forms.Label()
        Me._L2Main_C_3 = New System.Windows.Forms.Label()
        Me._LMain_C_4 = New System.Windows.Forms.Label()
        Me._L2Main_C_9 = New System.Windows.Forms.Label()
        Me._L2Main_C_5 = New System.Windows.Forms.Label()
        Me._L2Main_C_7 = New System.Windows.Forms.Label()
        Me._L2Main_C_8 = New System.Windows.Forms.Label()
        Me._L2Main_C_6 = New System.Windows.Forms.Label()
        Me._L2Main_C_4 = New System.Windows.Forms.Label()
        Me._L2Main_C_2 = New System.Windows.Forms.Label()
        Me.Designer = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SaveButtun3 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BaseStepDeg3 = New System.Windows.Forms.TextBox()
        Me._TMain_D_2 = New System.Windows.Forms.TextBox()
        Me._TMain_D_5 = New System.Windows.Forms.TextBox()
        Me._TMain_D_4 = New System.Windows.Forms.TextBox()
        Me._TMain_D_3 = New System.Windows.Forms.TextBox()
        Me._TMain_D_1 = New System.Windows.Forms.TextBox()
        Me._LMain_D_2 = New System.Windows.Forms.Label()
        Me._LMain_D_5 = New System.Windows.Forms.Label()
        Me._LMain_D_4 = New System.Windows.Forms.Label()
        Me._LMain_D_3 = New System.Windows.Forms.Label()
        Me._LMain_D_1 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me._TMain_D_0 = New System.Windows.Forms.TextBox()
        Me._LMain_D_0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._UART_G_0 = New System.Windows.Forms.GroupBox()
        Me._RCOM_2 = New System.Windows.Forms.RadioButton()
        Me._LSel_P_17 = New System.Windows.Forms.Label()
        Me.Lang_Set = New System.Windows.Forms.Button()
        Me.Frame14 = New System.Windows.Forms.GroupBox()
        Me.Message = New System.Windows.Forms.TextBox()
        Me.AlarmNoL = New System.Windows.Forms.Label()
        Me.Label_ctrl = New System.Windows.Forms.Label()
        Me._CSvCmd_0 = New System.Windows.Forms.Button()
        Me._CSvCmd_1 = New System.Windows.Forms.Button()
        Me._CSvCmd_2 = New System.Windows.Forms.Button()
        Me._CSvCmd_3 = New System.Windows.Forms.Button()
        Me._CSvCmd_4 = New System.Windows.Forms.Button()
        Me._CSvCmd_5 = New System.Windows.Forms.Button()
        Me._CSvCmd_6 = New System.Windows.Forms.Button()
        Me._CSvCmd_7 = New System.Windows.Forms.Button()
        Me._CSvCmd_8 = New System.Windows.Forms.Button()
        Me._CSvCmd_9 = New System.Windows.Forms.Button()
        Me._CSvCmd_10 = New System.Windows.Forms.Button()
        Me._CSvCmd_11 = New System.Windows.Forms.Button()
        Me._CSvCmd_12 = New System.Windows.Forms.Button()
        Me._CSvCmd_13 = New System.Windows.Forms.Button()
        Me._CSvCmd_14 = New System.Windows.Forms.Button()
        Me._CSvCmd_15 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LMoniDt_Mode = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me._LDigitalOut_0 = New System.Windows.Forms.Label()
        Me._LDigitalIn_3 = New System.Windows.Forms.Label()
        Me._LDigitalIn_2 = New System.Windows.Forms.Label()
        Me._LDigitalIn_4 = New System.Windows.Forms.Label()
        Me._LDigitalIn_1 = New System.Windows.Forms.Label()
        Me._LDigitalIn_0 = New System.Windows.Forms.Label()
        Me._LMoniDt_0 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me._LMoniDt_1 = New System.Windows.Forms.Label()
        Me._LMoniDt_2 = New System.Windows.Forms.Label()
        Me._LMoniDt_3 = New System.Windows.Forms.Label()
        Me._LMoniDt_4 = New System.Windows.Forms.Label()
        Me._LMoniDt_6 = New System.Windows.Forms.Label()
        Me._LMoniDt_5 = New System.Windows.Forms.Label()
        Me._LMoni_0 = New System.Windows.Forms.Label()
        Me._LMoni_2 = New System.Windows.Forms.Label()
        Me._LMoni_1 = New System.Windows.Forms.Label()
        Me._LMoni_6 = New System.Windows.Forms.Label()
        Me._LMoni_5 = New System.Windows.Forms.Label()
        Me._LMoni_4 = New System.Windows.Forms.Label()
        Me._LMoni_3 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.AlarmNoL2 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me._LStatus_0 = New System.Windows.Forms.Label()
        Me._LStatus_1 = New System.Windows.Forms.Label()
        Me._LStatus_2 = New System.Windows.Forms.Label()
        Me._LStatus_8 = New System.Windows.Forms.Label()
        Me._LStatus_15 = New System.Windows.Forms.Label()
        Me._LStatus_6 = New System.Windows.Forms.Label()
        Me._LStatus_3 = New System.Windows.Forms.Label()
        Me._LStatus_9 = New System.Windows.Forms.Label()
        Me._LStatus_10 = New System.Windows.Forms.Label()
        Me._LStatus_11 = New System.Windows.Forms.Label()
        Me._LStatus_12 = New System.Windows.Forms.Label()
        Me._LStatus_14 = New System.Windows.Forms.Label()
        Me._LStatus_4 = New System.Windows.Forms.Label()
        Me._LStatus_5 = New System.Windows.Forms.Label()
        Me._LStatus_7 = New System.Windows.Forms.Label()
        Me._LStatus_13 = New System.Windows.Forms.Label()
        Me._LDigitalIn_7 = New System.Windows.Forms.Label()
        Me._LDigitalIn_6 = New System.Windows.Forms.Label()
        Me._LDigitalIn_5 = New System.Windows.Forms.Label()
        Me._Label1_7 = New System.Windows.Forms.Label()
        Me._Label1_6 = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me._LDigitalOut_3 = New System.Windows.Forms.Label()
        Me._LDigitalOut_2 = New System.Windows.Forms.Label()
        Me._LDigitalOut_1 = New System.Windows.Forms.Label()
        Me._Label1_11 = New System.Windows.Forms.Label()
        Me._Label1_10 = New System.Windows.Forms.Label()
        Me._Label1_9 = New System.Windows.Forms.Label()
        Me.Ctrl_List = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.MotorInfo = New System.Windows.Forms.CheckBox()
        Me.DataDownload = New System.Windows.Forms.OpenFileDialog()
        Me.DataSave = New System.Windows.Forms.SaveFileDialog()
        Me.Debug_View = New System.Windows.Forms.GroupBox()
        Me._TidL_5 = New System.Windows.Forms.TextBox()
        Me._Tid_bit_7 = New System.Windows.Forms.TextBox()
        Me._Tid_bit_0 = New System.Windows.Forms.TextBox()
        Me.HistoryLoad = New System.Windows.Forms.Button()
        Me._Tid_bit_6 = New System.Windows.Forms.TextBox()
        Me.HistorySave = New System.Windows.Forms.Button()
        Me._Tid_bit_1 = New System.Windows.Forms.TextBox()
        Me._Tid_bit_5 = New System.Windows.Forms.TextBox()
        Me._Tid_bit_2 = New System.Windows.Forms.TextBox()
        Me._Tid_bit_4 = New System.Windows.Forms.TextBox()
        Me._Tid_bit_3 = New System.Windows.Forms.TextBox()
        Me.LoadButtun = New System.Windows.Forms.Button()
        Me.FsaveButton = New System.Windows.Forms.Button()
        Me.FLoadButton = New System.Windows.Forms.Button()
        Me.PortOpen = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Cancel2 = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_7 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_4 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_6 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_3 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_5 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_2 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_1 = New System.Windows.Forms.TextBox()
        Me._TP_IDC2_0 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me._TP_IDL_0 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_7 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_7 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_4 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_6 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_6 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_3 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_5 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_4 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_2 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_7 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_5 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_1 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_4 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_3 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_6 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_3 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_2 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_5 = New System.Windows.Forms.TextBox()
        Me._TP_ID16_0 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_1 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_2 = New System.Windows.Forms.TextBox()
        Me._TP_ID_7 = New System.Windows.Forms.TextBox()
        Me._TP_IDC_0 = New System.Windows.Forms.TextBox()
        Me._TP_ID_4 = New System.Windows.Forms.TextBox()
        Me._TP_ID_6 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_1 = New System.Windows.Forms.TextBox()
        Me._TP_ID_3 = New System.Windows.Forms.TextBox()
        Me._TP_ID_5 = New System.Windows.Forms.TextBox()
        Me._TP_ID_2 = New System.Windows.Forms.TextBox()
        Me._TP_ID10_0 = New System.Windows.Forms.TextBox()
        Me._TP_ID_1 = New System.Windows.Forms.TextBox()
        Me._TP_ID_0 = New System.Windows.Forms.TextBox()
        Me.ParaBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HistoryClear = New System.Windows.Forms.Button()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage.SuspendLayout()
        Me.Pulse_Ctrl.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.ParamTab.SuspendLayout()
        Me.Basic.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.PIO.SuspendLayout()
        Me.ControlPara_P.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Comm.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me._UART_G_3.SuspendLayout()
        Me._UART_G_1.SuspendLayout()
        Me._UART_G_2.SuspendLayout()
        Me.alarm.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Motor.SuspendLayout()
        Me.demo_step1.SuspendLayout()
        Me.Driver.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Orign.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.debug.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.DemoControl.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.demo_step2.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.homing_L2.SuspendLayout()
        Me.Communication.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Designer.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Debug_View.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'TicTimer
        '
        Me.TicTimer.Interval = 40
        '
        'COMbox
        '
        Me.COMbox.BackColor = System.Drawing.Color.Beige
        Me.COMbox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMbox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.COMbox.FormattingEnabled = True
        Me.COMbox.Location = New System.Drawing.Point(10, 10)
        Me.COMbox.Name = "COMbox"
        Me.COMbox.Size = New System.Drawing.Size(84, 21)
        Me.COMbox.TabIndex = 2
        '
        'ComButtun1
        '
        Me.ComButtun1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ComButtun1.BackColor = System.Drawing.Color.Beige
        Me.ComButtun1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButtun1.Location = New System.Drawing.Point(100, 7)
        Me.ComButtun1.Name = "ComButtun1"
        Me.ComButtun1.Size = New System.Drawing.Size(66, 57)
        Me.ComButtun1.TabIndex = 4
        Me.ComButtun1.Text = "COM Start"
        Me.ComButtun1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComButtun1.UseVisualStyleBackColor = False
        '
        'TabPage
        '
        Me.TabPage.Controls.Add(Me.Pulse_Ctrl)
        Me.TabPage.Controls.Add(Me.debug)
        Me.TabPage.Controls.Add(Me.DemoControl)
        Me.TabPage.Controls.Add(Me.Communication)
        Me.TabPage.Controls.Add(Me.Designer)
        Me.TabPage.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage.ItemSize = New System.Drawing.Size(280, 20)
        Me.TabPage.Location = New System.Drawing.Point(10, 246)
        Me.TabPage.Name = "TabPage"
        Me.TabPage.SelectedIndex = 0
        Me.TabPage.Size = New System.Drawing.Size(901, 436)
        Me.TabPage.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabPage.TabIndex = 7
        '
        'Pulse_Ctrl
        '
        Me.Pulse_Ctrl.AutoScroll = True
        Me.Pulse_Ctrl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Pulse_Ctrl.Controls.Add(Me.GroupBox13)
        Me.Pulse_Ctrl.Controls.Add(Me.ParamTab)
        Me.Pulse_Ctrl.Controls.Add(Me.InitButtun)
        Me.Pulse_Ctrl.Controls.Add(Me.SaveButtun)
        Me.Pulse_Ctrl.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pulse_Ctrl.Location = New System.Drawing.Point(4, 24)
        Me.Pulse_Ctrl.Name = "Pulse_Ctrl"
        Me.Pulse_Ctrl.Padding = New System.Windows.Forms.Padding(3)
        Me.Pulse_Ctrl.Size = New System.Drawing.Size(893, 408)
        Me.Pulse_Ctrl.TabIndex = 0
        Me.Pulse_Ctrl.Text = "Parameters"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me._TMain_P_8)
        Me.GroupBox13.Controls.Add(Me._TMain_P_7)
        Me.GroupBox13.Controls.Add(Me._CSel_P_1)
        Me.GroupBox13.Controls.Add(Me._LSel_P_1)
        Me.GroupBox13.Controls.Add(Me._RCOM_1)
        Me.GroupBox13.Controls.Add(Me._LMain_P_0)
        Me.GroupBox13.Controls.Add(Me._RCOM_0)
        Me.GroupBox13.Controls.Add(Me._L2Sel_P_1)
        Me.GroupBox13.Controls.Add(Me._L2Sel_P_0)
        Me.GroupBox13.Controls.Add(Me._LSel_P_0)
        Me.GroupBox13.Controls.Add(Me._TMain_P_0)
        Me.GroupBox13.Controls.Add(Me._CSel_P_0)
        Me.GroupBox13.Controls.Add(Me._L2Main_P_0)
        Me.GroupBox13.Location = New System.Drawing.Point(21, -2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(632, 114)
        Me.GroupBox13.TabIndex = 114
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Primary"
        '
        '_TMain_P_8
        '
        Me._TMain_P_8.BackColor = System.Drawing.Color.Beige
        Me._TMain_P_8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_P_8.Location = New System.Drawing.Point(220, 48)
        Me._TMain_P_8.Name = "_TMain_P_8"
        Me._TMain_P_8.Size = New System.Drawing.Size(106, 23)
        Me._TMain_P_8.TabIndex = 158
        Me._TMain_P_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_P_7
        '
        Me._TMain_P_7.BackColor = System.Drawing.Color.Beige
        Me._TMain_P_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TMain_P_7.Location = New System.Drawing.Point(220, 18)
        Me._TMain_P_7.Name = "_TMain_P_7"
        Me._TMain_P_7.Size = New System.Drawing.Size(106, 23)
        Me._TMain_P_7.TabIndex = 157
        Me._TMain_P_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CSel_P_1
        '
        Me._CSel_P_1.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_1.FormattingEnabled = True
        Me._CSel_P_1.Location = New System.Drawing.Point(349, 49)
        Me._CSel_P_1.Name = "_CSel_P_1"
        Me._CSel_P_1.Size = New System.Drawing.Size(246, 21)
        Me._CSel_P_1.TabIndex = 73
        '
        '_LSel_P_1
        '
        Me._LSel_P_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LSel_P_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LSel_P_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LSel_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LSel_P_1.Location = New System.Drawing.Point(6, 50)
        Me._LSel_P_1.Name = "_LSel_P_1"
        Me._LSel_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LSel_P_1.Size = New System.Drawing.Size(22, 18)
        Me._LSel_P_1.TabIndex = 68
        Me._LSel_P_1.Text = "1"
        Me._LSel_P_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_RCOM_1
        '
        Me._RCOM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me._RCOM_1.BackColor = System.Drawing.Color.White
        Me._RCOM_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._RCOM_1.Location = New System.Drawing.Point(478, 17)
        Me._RCOM_1.Name = "_RCOM_1"
        Me._RCOM_1.Size = New System.Drawing.Size(110, 25)
        Me._RCOM_1.TabIndex = 0
        Me._RCOM_1.TabStop = True
        Me._RCOM_1.Text = "2：速度"
        Me._RCOM_1.UseVisualStyleBackColor = False
        '
        '_LMain_P_0
        '
        Me._LMain_P_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LMain_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LMain_P_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LMain_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LMain_P_0.Location = New System.Drawing.Point(6, 80)
        Me._LMain_P_0.Name = "_LMain_P_0"
        Me._LMain_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LMain_P_0.Size = New System.Drawing.Size(22, 18)
        Me._LMain_P_0.TabIndex = 66
        Me._LMain_P_0.Text = "2"
        Me._LMain_P_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_RCOM_0
        '
        Me._RCOM_0.Appearance = System.Windows.Forms.Appearance.Button
        Me._RCOM_0.BackColor = System.Drawing.Color.White
        Me._RCOM_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._RCOM_0.Location = New System.Drawing.Point(349, 17)
        Me._RCOM_0.Name = "_RCOM_0"
        Me._RCOM_0.Size = New System.Drawing.Size(110, 25)
        Me._RCOM_0.TabIndex = 0
        Me._RCOM_0.TabStop = True
        Me._RCOM_0.Text = "1：位置"
        Me._RCOM_0.UseVisualStyleBackColor = False
        '
        '_L2Sel_P_1
        '
        Me._L2Sel_P_1.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Sel_P_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Sel_P_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Sel_P_1.ForeColor = System.Drawing.Color.Black
        Me._L2Sel_P_1.Location = New System.Drawing.Point(30, 50)
        Me._L2Sel_P_1.Name = "_L2Sel_P_1"
        Me._L2Sel_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Sel_P_1.Size = New System.Drawing.Size(195, 18)
        Me._L2Sel_P_1.TabIndex = 108
        Me._L2Sel_P_1.Text = "パルス指令モード"
        Me._L2Sel_P_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_L2Sel_P_0
        '
        Me._L2Sel_P_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Sel_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Sel_P_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Sel_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Sel_P_0.Location = New System.Drawing.Point(30, 20)
        Me._L2Sel_P_0.Name = "_L2Sel_P_0"
        Me._L2Sel_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Sel_P_0.Size = New System.Drawing.Size(195, 18)
        Me._L2Sel_P_0.TabIndex = 108
        Me._L2Sel_P_0.Text = "動作モード"
        Me._L2Sel_P_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_LSel_P_0
        '
        Me._LSel_P_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._LSel_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LSel_P_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._LSel_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LSel_P_0.Location = New System.Drawing.Point(6, 20)
        Me._LSel_P_0.Name = "_LSel_P_0"
        Me._LSel_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LSel_P_0.Size = New System.Drawing.Size(22, 18)
        Me._LSel_P_0.TabIndex = 68
        Me._LSel_P_0.Text = "0"
        Me._LSel_P_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_TMain_P_0
        '
        Me._TMain_P_0.BackColor = System.Drawing.Color.Beige
        Me._TMain_P_0.Location = New System.Drawing.Point(220, 78)
        Me._TMain_P_0.Name = "_TMain_P_0"
        Me._TMain_P_0.Size = New System.Drawing.Size(106, 22)
        Me._TMain_P_0.TabIndex = 74
        Me._TMain_P_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CSel_P_0
        '
        Me._CSel_P_0.BackColor = System.Drawing.Color.Beige
        Me._CSel_P_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._CSel_P_0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CSel_P_0.FormattingEnabled = True
        Me._CSel_P_0.Location = New System.Drawing.Point(799, 98)
        Me._CSel_P_0.Name = "_CSel_P_0"
        Me._CSel_P_0.Size = New System.Drawing.Size(135, 23)
        Me._CSel_P_0.TabIndex = 73
        Me._CSel_P_0.Visible = False
        '
        '_L2Main_P_0
        '
        Me._L2Main_P_0.BackColor = System.Drawing.Color.LightSteelBlue
        Me._L2Main_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L2Main_P_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._L2Main_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L2Main_P_0.Location = New System.Drawing.Point(30, 80)
        Me._L2Main_P_0.Name = "_L2Main_P_0"
        Me._L2Main_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2Main_P_0.Size = New System.Drawing.Size(195, 18)
        Me._L2Main_P_0.TabIndex = 109
        Me._L2Main_P_0.Text = "マイクロステップ倍率"
        Me._L2Main_P_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ParamTab
        '
        Me.ParamTab.Controls.Add(Me.Basic)
        Me.ParamTab.Controls.Add(Me.PIO)
        Me.ParamTab.Controls.Add(Me.Comm)
        Me.ParamTab.Controls.Add(Me.alarm)
        Me.ParamTab.Controls.Add(Me.Motor)
        Me.ParamTab.Controls.Add(Me.Driver)
        Me.ParamTab.Controls.Add(Me.Orign)
        Me.ParamTab.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ParamTab.ItemSize = New System.Drawing.Size(123, 18)
        Me.ParamTab.Location = New System.Drawing.Point(12, 120)
        Me.ParamTab.Name = "ParamTab"
        Me.ParamTab.SelectedIndex = 0
        Me.ParamTab.Size = New System.Drawing.Size(875, 285)
        Me.ParamTab.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.ParamTab.TabIndex = 659
        '
        'Basic
        '
        Me.Basic.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Basic.Controls.Add(Me.GroupBox15)
        Me.Basic.Controls.Add(Me.GroupBox12)
        Me.Basic.Location = New System.Drawing.Point(4, 22)
        Me.Basic.Name = "Basic"
        Me.Basic.Padding = New System.Windows.Forms.Padding(3)
        Me.Basic.Size = New System.Drawing.Size(867, 259)
        Me.Basic.TabIndex = 0
        Me.Basic.Text = "Basic"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me._TMain_VI_7)
        Me.GroupBox15.Controls.Add(Me._TMain_VI_5)
        Me.GroupBox15.Controls.Add(Me._TMain_VI_6)
        Me.GroupBox15.Controls.Add(Me._TMain_VI_4)
        Me.GroupBox15.Controls.Add(Me._LMain_VI_4)
        Me.GroupBox15.Controls.Add(Me._L2Main_VI_4)
        Me.GroupBox15.Controls.Add(Me.Label82)
        Me.GroupBox15.Controls.Add(Me.Label106)
        Me.GroupBox15.Controls.Add(Me.Label139)
        Me.GroupBox15.Controls.Add(Me._LMain_VI_7)
        Me.GroupBox15.Controls.Add(Me.Label140)
        Me.GroupBox15.Controls.Add(Me._LMain_VI_5)
        Me.GroupBox15.Controls.Add(Me._L2Main_VI_6)
        Me.GroupBox15.Controls.Add(Me._LMain_VI_6)
        Me.GroupBox15.Controls.Add(Me._L2Main_VI_7)
        Me.GroupBox15.Controls.Add(Me._L2Main_VI_5)
        Me.GroupBox15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(436, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(430, 150)
        Me.GroupBox15.TabIndex = 113
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Profile Parameters"
        '
        '_TMain_VI_7
        '
        Me._TMain_VI_7.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me._TMain_VI_7.Location = New System.Drawing.Point(220, 108)
        Me._TMain_VI_7.Name = "_TMain_VI_7"
        Me._TMain_VI_7.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_7.TabIndex = 78
        Me._TMain_VI_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_VI_5
        '
        Me._TMain_VI_5.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me._TMain_VI_5.Location = New System.Drawing.Point(220, 48)
        Me._TMain_VI_5.Name = "_TMain_VI_5"
        Me._TMain_VI_5.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_5.TabIndex = 78
        Me._TMain_VI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_VI_6
        '
        Me._TMain_VI_6.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me._TMain_VI_6.Location = New System.Drawing.Point(220, 78)
        Me._TMain_VI_6.Name = "_TMain_VI_6"
        Me._TMain_VI_6.Size = New System.Drawing.Size(106, 23)
        Me._TMain_VI_6.TabIndex = 78
        Me._TMain_VI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TMain_VI_4
        '
        Me._TMain_VI_4.BackColor = System.Drawing.Color.Beige
        Me._TMain_VI_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me._TMain_VI_4.Location = New System.Drawing.Point(220, 18)
        Me._TMain_VI_4.Name = "_TMain_VI_4"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
    End Sub
#End Region
End Class
