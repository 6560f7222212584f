Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mmFileExit = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mmHelpAbout = New System.Windows.Forms.MenuItem
        Me.updateUsbFirmwareOpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.verifyUsbFirmwareOpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.captureDebugSaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.i2cWriteAck = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.devAddrI2cWrite = New System.Windows.Forms.NumericUpDown
        Me.i2cWriteData = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.i2cSend = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.rbI2cWrite = New System.Windows.Forms.RadioButton
        Me.i2cWriteCommand = New System.Windows.Forms.TextBox
        Me.Scan_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.sbStatus = New System.Windows.Forms.StatusBarPanel
        Me.sb = New System.Windows.Forms.StatusBar
        Me.TabPage_Registers = New System.Windows.Forms.TabPage
        Me.TCA8418_On_State3 = New System.Windows.Forms.Label
        Me.I2C_Read_All_Status = New System.Windows.Forms.Label
        Me.TCA8418_Switch3 = New System.Windows.Forms.Button
        Me.GroupBox_I2C_Read = New System.Windows.Forms.GroupBox
        Me.I2C_Read_Status = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.I2C_Read = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.I2Cread_Dat_Byte_HEX = New System.Windows.Forms.TextBox
        Me.I2Cread_Dat_Byte_BIN = New System.Windows.Forms.TextBox
        Me.I2Cread_Com_Byte_HEX = New System.Windows.Forms.TextBox
        Me.I2Cread_Com_Byte_BIN = New System.Windows.Forms.TextBox
        Me.I2Cread_DEV_ADDR_HEX = New System.Windows.Forms.TextBox
        Me.I2Cread_DEV_ADDR_BIN = New System.Windows.Forms.TextBox
        Me.GroupBox_I2C_Write = New System.Windows.Forms.GroupBox
        Me.I2C_Write_Status = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.I2C_Write = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.I2Cwrite_Dat_Byte_HEX = New System.Windows.Forms.TextBox
        Me.I2Cwrite_Dat_Byte_BIN = New System.Windows.Forms.TextBox
        Me.I2Cwrite_Com_Byte_HEX = New System.Windows.Forms.TextBox
        Me.I2Cwrite_Com_Byte_BIN = New System.Windows.Forms.TextBox
        Me.I2Cwrite_DEV_ADDR_HEX = New System.Windows.Forms.TextBox
        Me.I2Cwrite_DEV_ADDR_BIN = New System.Windows.Forms.TextBox
        Me.Read_Registers = New System.Windows.Forms.Button
        Me.GroupBox_Register = New System.Windows.Forms.GroupBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.rega47 = New System.Windows.Forms.TextBox
        Me.regb47 = New System.Windows.Forms.TextBox
        Me.rega46 = New System.Windows.Forms.TextBox
        Me.regb46 = New System.Windows.Forms.TextBox
        Me.rega45 = New System.Windows.Forms.TextBox
        Me.regb45 = New System.Windows.Forms.TextBox
        Me.rega44 = New System.Windows.Forms.TextBox
        Me.regb44 = New System.Windows.Forms.TextBox
        Me.rega43 = New System.Windows.Forms.TextBox
        Me.regb43 = New System.Windows.Forms.TextBox
        Me.rega42 = New System.Windows.Forms.TextBox
        Me.regb42 = New System.Windows.Forms.TextBox
        Me.rega41 = New System.Windows.Forms.TextBox
        Me.regb41 = New System.Windows.Forms.TextBox
        Me.rega40 = New System.Windows.Forms.TextBox
        Me.regb40 = New System.Windows.Forms.TextBox
        Me.rega39 = New System.Windows.Forms.TextBox
        Me.regb39 = New System.Windows.Forms.TextBox
        Me.rega38 = New System.Windows.Forms.TextBox
        Me.regb38 = New System.Windows.Forms.TextBox
        Me.rega37 = New System.Windows.Forms.TextBox
        Me.regb37 = New System.Windows.Forms.TextBox
        Me.rega36 = New System.Windows.Forms.TextBox
        Me.regb36 = New System.Windows.Forms.TextBox
        Me.rega35 = New System.Windows.Forms.TextBox
        Me.regb35 = New System.Windows.Forms.TextBox
        Me.rega34 = New System.Windows.Forms.TextBox
        Me.regb34 = New System.Windows.Forms.TextBox
        Me.rega33 = New System.Windows.Forms.TextBox
        Me.regb33 = New System.Windows.Forms.TextBox
        Me.rega32 = New System.Windows.Forms.TextBox
        Me.regb32 = New System.Windows.Forms.TextBox
        Me.rega31 = New System.Windows.Forms.TextBox
        Me.regb31 = New System.Windows.Forms.TextBox
        Me.rega30 = New System.Windows.Forms.TextBox
        Me.regb30 = New System.Windows.Forms.TextBox
        Me.rega29 = New System.Windows.Forms.TextBox
        Me.regb29 = New System.Windows.Forms.TextBox
        Me.rega28 = New System.Windows.Forms.TextBox
        Me.regb28 = New System.Windows.Forms.TextBox
        Me.rega27 = New System.Windows.Forms.TextBox
        Me.regb27 = New System.Windows.Forms.TextBox
        Me.rega26 = New System.Windows.Forms.TextBox
        Me.regb26 = New System.Windows.Forms.TextBox
        Me.rega25 = New System.Windows.Forms.TextBox
        Me.regb25 = New System.Windows.Forms.TextBox
        Me.rega24 = New System.Windows.Forms.TextBox
        Me.regb24 = New System.Windows.Forms.TextBox
        Me.rega23 = New System.Windows.Forms.TextBox
        Me.regb23 = New System.Windows.Forms.TextBox
        Me.rega22 = New System.Windows.Forms.TextBox
        Me.regb22 = New System.Windows.Forms.TextBox
        Me.rega21 = New System.Windows.Forms.TextBox
        Me.regb21 = New System.Windows.Forms.TextBox
        Me.rega20 = New System.Windows.Forms.TextBox
        Me.regb20 = New System.Windows.Forms.TextBox
        Me.rega19 = New System.Windows.Forms.TextBox
        Me.regb19 = New System.Windows.Forms.TextBox
        Me.rega18 = New System.Windows.Forms.TextBox
        Me.regb18 = New System.Windows.Forms.TextBox
        Me.rega17 = New System.Windows.Forms.TextBox
        Me.regb17 = New System.Windows.Forms.TextBox
        Me.rega16 = New System.Windows.Forms.TextBox
        Me.regb16 = New System.Windows.Forms.TextBox
        Me.rega15 = New System.Windows.Forms.TextBox
        Me.regb15 = New System.Windows.Forms.TextBox
        Me.rega14 = New System.Windows.Forms.TextBox
        Me.regb14 = New System.Windows.Forms.TextBox
        Me.rega13 = New System.Windows.Forms.TextBox
        Me.regb13 = New System.Windows.Forms.TextBox
        Me.rega12 = New System.Windows.Forms.TextBox
        Me.regb12 = New System.Windows.Forms.TextBox
        Me.rega11 = New System.Windows.Forms.TextBox
        Me.regb11 = New System.Windows.Forms.TextBox
        Me.rega10 = New System.Windows.Forms.TextBox
        Me.regb10 = New System.Windows.Forms.TextBox
        Me.rega09 = New System.Windows.Forms.TextBox
        Me.regb09 = New System.Windows.Forms.TextBox
        Me.rega08 = New System.Windows.Forms.TextBox
        Me.regb08 = New System.Windows.Forms.TextBox
        Me.rega07 = New System.Windows.Forms.TextBox
        Me.regb07 = New System.Windows.Forms.TextBox
        Me.rega06 = New System.Windows.Forms.TextBox
        Me.regb06 = New System.Windows.Forms.TextBox
        Me.rega05 = New System.Windows.Forms.TextBox
        Me.regb05 = New System.Windows.Forms.TextBox
        Me.rega04 = New System.Windows.Forms.TextBox
        Me.regb04 = New System.Windows.Forms.TextBox
        Me.rega03 = New System.Windows.Forms.TextBox
        Me.regb03 = New System.Windows.Forms.TextBox
        Me.rega02 = New System.Windows.Forms.TextBox
        Me.regb02 = New System.Windows.Forms.TextBox
        Me.rega01 = New System.Windows.Forms.TextBox
        Me.regb01 = New System.Windows.Forms.TextBox
        Me.rega00 = New System.Windows.Forms.TextBox
        Me.regb00 = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage_Control = New System.Windows.Forms.TabPage
        Me.TCA8418_Switch2 = New System.Windows.Forms.Button
        Me.TCA8418_On_State2 = New System.Windows.Forms.Label
        Me.GroupBox_Overflow = New System.Windows.Forms.GroupBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Button_State2_10 = New System.Windows.Forms.Label
        Me.Button_State2_9 = New System.Windows.Forms.Label
        Me.Button_State2_8 = New System.Windows.Forms.Label
        Me.Button_State2_7 = New System.Windows.Forms.Label
        Me.Button_State2_6 = New System.Windows.Forms.Label
        Me.Button_State2_5 = New System.Windows.Forms.Label
        Me.Button_State2_4 = New System.Windows.Forms.Label
        Me.Button_State2_3 = New System.Windows.Forms.Label
        Me.Button_State2_2 = New System.Windows.Forms.Label
        Me.Button_State2_1 = New System.Windows.Forms.Label
        Me.Overflow_Clear = New System.Windows.Forms.Button
        Me.Overflow_Control = New System.Windows.Forms.Button
        Me.Overflow_Read = New System.Windows.Forms.Button
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Overflow_Status = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.TCA8418_TABCONTROL = New System.Windows.Forms.TabControl
        Me.Tabpage_Display = New System.Windows.Forms.TabPage
        Me.Label172 = New System.Windows.Forms.Label
        Me.Clear_Screen = New System.Windows.Forms.Button
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.GroupBox_Phone_Control = New System.Windows.Forms.GroupBox
        Me.TCA8418_Switch = New System.Windows.Forms.Button
        Me.TCA8418_On_State = New System.Windows.Forms.Label
        Me.key_lock = New System.Windows.Forms.Button
        Me.TCA8418_Lock_state = New System.Windows.Forms.Label
        Me.GroupBox_Keypad = New System.Windows.Forms.GroupBox
        Me.key01 = New System.Windows.Forms.Button
        Me.key07 = New System.Windows.Forms.Button
        Me.key08 = New System.Windows.Forms.Button
        Me.key04 = New System.Windows.Forms.Button
        Me.key05 = New System.Windows.Forms.Button
        Me.key06 = New System.Windows.Forms.Button
        Me.key80 = New System.Windows.Forms.Button
        Me.key03 = New System.Windows.Forms.Button
        Me.key02 = New System.Windows.Forms.Button
        Me.key10 = New System.Windows.Forms.Button
        Me.key17 = New System.Windows.Forms.Button
        Me.key09 = New System.Windows.Forms.Button
        Me.key18 = New System.Windows.Forms.Button
        Me.key19 = New System.Windows.Forms.Button
        Me.key14 = New System.Windows.Forms.Button
        Me.key70 = New System.Windows.Forms.Button
        Me.key15 = New System.Windows.Forms.Button
        Me.key73 = New System.Windows.Forms.Button
        Me.key16 = New System.Windows.Forms.Button
        Me.key72 = New System.Windows.Forms.Button
        Me.key11 = New System.Windows.Forms.Button
        Me.key71 = New System.Windows.Forms.Button
        Me.key12 = New System.Windows.Forms.Button
        Me.key76 = New System.Windows.Forms.Button
        Me.key13 = New System.Windows.Forms.Button
        Me.key75 = New System.Windows.Forms.Button
        Me.key27 = New System.Windows.Forms.Button
        Me.key74 = New System.Windows.Forms.Button
        Me.key28 = New System.Windows.Forms.Button
        Me.key79 = New System.Windows.Forms.Button
        Me.key29 = New System.Windows.Forms.Button
        Me.key78 = New System.Windows.Forms.Button
        Me.key24 = New System.Windows.Forms.Button
        Me.key77 = New System.Windows.Forms.Button
        Me.key25 = New System.Windows.Forms.Button
        Me.key60 = New System.Windows.Forms.Button
        Me.key26 = New System.Windows.Forms.Button
        Me.key63 = New System.Windows.Forms.Button
        Me.key21 = New System.Windows.Forms.Button
        Me.key62 = New System.Windows.Forms.Button
        Me.key22 = New System.Windows.Forms.Button
        Me.key61 = New System.Windows.Forms.Button
        Me.key23 = New System.Windows.Forms.Button
        Me.key66 = New System.Windows.Forms.Button
        Me.key20 = New System.Windows.Forms.Button
        Me.key65 = New System.Windows.Forms.Button
        Me.key37 = New System.Windows.Forms.Button
        Me.key64 = New System.Windows.Forms.Button
        Me.key38 = New System.Windows.Forms.Button
        Me.key69 = New System.Windows.Forms.Button
        Me.key39 = New System.Windows.Forms.Button
        Me.key68 = New System.Windows.Forms.Button
        Me.key34 = New System.Windows.Forms.Button
        Me.key67 = New System.Windows.Forms.Button
        Me.key35 = New System.Windows.Forms.Button
        Me.key50 = New System.Windows.Forms.Button
        Me.key36 = New System.Windows.Forms.Button
        Me.key53 = New System.Windows.Forms.Button
        Me.key31 = New System.Windows.Forms.Button
        Me.key52 = New System.Windows.Forms.Button
        Me.key32 = New System.Windows.Forms.Button
        Me.key51 = New System.Windows.Forms.Button
        Me.key33 = New System.Windows.Forms.Button
        Me.key56 = New System.Windows.Forms.Button
        Me.key30 = New System.Windows.Forms.Button
        Me.key55 = New System.Windows.Forms.Button
        Me.key47 = New System.Windows.Forms.Button
        Me.key54 = New System.Windows.Forms.Button
        Me.key48 = New System.Windows.Forms.Button
        Me.key59 = New System.Windows.Forms.Button
        Me.key49 = New System.Windows.Forms.Button
        Me.key58 = New System.Windows.Forms.Button
        Me.key44 = New System.Windows.Forms.Button
        Me.key57 = New System.Windows.Forms.Button
        Me.key45 = New System.Windows.Forms.Button
        Me.key40 = New System.Windows.Forms.Button
        Me.key46 = New System.Windows.Forms.Button
        Me.key43 = New System.Windows.Forms.Button
        Me.key41 = New System.Windows.Forms.Button
        Me.key42 = New System.Windows.Forms.Button
        Me.GroupBox_Key_History = New System.Windows.Forms.GroupBox
        Me.Clear_History = New System.Windows.Forms.Button
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Button_State_10 = New System.Windows.Forms.Label
        Me.Button_State_9 = New System.Windows.Forms.Label
        Me.Button_State_8 = New System.Windows.Forms.Label
        Me.Button_State_7 = New System.Windows.Forms.Label
        Me.Button_State_6 = New System.Windows.Forms.Label
        Me.Button_State_5 = New System.Windows.Forms.Label
        Me.Button_State_4 = New System.Windows.Forms.Label
        Me.Button_State_3 = New System.Windows.Forms.Label
        Me.Button_State_2 = New System.Windows.Forms.Label
        Me.Button_State_1 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.lblDisplay = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage_GPIO = New System.Windows.Forms.TabPage
        Me.GroupBox_GPI = New System.Windows.Forms.GroupBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.GPI_S82 = New System.Windows.Forms.Button
        Me.GPI_S81 = New System.Windows.Forms.Button
        Me.Label158 = New System.Windows.Forms.Label
        Me.GroupBox_GPO = New System.Windows.Forms.GroupBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.C9_Out = New System.Windows.Forms.Button
        Me.C8_Out = New System.Windows.Forms.Button
        Me.TCA8418_On_State4 = New System.Windows.Forms.Label
        Me.TCA8418_Switch4 = New System.Windows.Forms.Button
        Me.Label161 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label171 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        CType(Me.devAddrI2cWrite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Registers.SuspendLayout()
        Me.GroupBox_I2C_Read.SuspendLayout()
        Me.GroupBox_I2C_Write.SuspendLayout()
        Me.GroupBox_Register.SuspendLayout()
        Me.TabPage_Control.SuspendLayout()
        Me.GroupBox_Overflow.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TCA8418_TABCONTROL.SuspendLayout()
        Me.Tabpage_Display.SuspendLayout()
        Me.GroupBox_Phone_Control.SuspendLayout()
        Me.GroupBox_Keypad.SuspendLayout()
        Me.GroupBox_Key_History.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_GPIO.SuspendLayout()
        Me.GroupBox_GPI.SuspendLayout()
        Me.GroupBox_GPO.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem4})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mmFileExit})
        Me.MenuItem1.Text = "&File"
        '
        'mmFileExit
        '
        Me.mmFileExit.Index = 0
        Me.mmFileExit.Text = "E&xit"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mmHelpAbout})
        Me.MenuItem4.Text = "Help"
        '
        'mmHelpAbout
        '
        Me.mmHelpAbout.Index = 0
        Me.mmHelpAbout.Text = "About..."
        '
        'updateUsbFirmwareOpenDialog
        '
        Me.updateUsbFirmwareOpenDialog.DefaultExt = "*.bin"
        Me.updateUsbFirmwareOpenDialog.Filter = "Hex Files|*.bin|All Files|*.*"
        Me.updateUsbFirmwareOpenDialog.Title = "Update USB Adapter"
        '
        'verifyUsbFirmwareOpenDialog
        '
        Me.verifyUsbFirmwareOpenDialog.Filter = "Hex Files|*.bin|All Files|*.*"
        Me.verifyUsbFirmwareOpenDialog.Title = "Verify hex file"
        '
        'captureDebugSaveDialog
        '
        Me.captureDebugSaveDialog.DefaultExt = "*.txt"
        Me.captureDebugSaveDialog.FileName = "debugOutput.txt"
        Me.captureDebugSaveDialog.Filter = "Text Files|*.txt|All Files|*.*"
        Me.captureDebugSaveDialog.Title = "Debug output filename"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'i2cWriteAck
        '
        Me.i2cWriteAck.Enabled = False
        Me.i2cWriteAck.Location = New System.Drawing.Point(429, 28)
        Me.i2cWriteAck.Name = "i2cWriteAck"
        Me.i2cWriteAck.Size = New System.Drawing.Size(48, 16)
        Me.i2cWriteAck.TabIndex = 4
        Me.i2cWriteAck.Text = "n/a"
        Me.i2cWriteAck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(254, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Data"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(400, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "ACK/NACK"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label17
        '
        Me.Label17.Enabled = False
        Me.Label17.Location = New System.Drawing.Point(407, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "h"
        '
        'devAddrI2cWrite
        '
        Me.devAddrI2cWrite.Enabled = False
        Me.devAddrI2cWrite.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.devAddrI2cWrite.Location = New System.Drawing.Point(101, 30)
        Me.devAddrI2cWrite.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.devAddrI2cWrite.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.devAddrI2cWrite.Name = "devAddrI2cWrite"
        Me.devAddrI2cWrite.Size = New System.Drawing.Size(40, 20)
        Me.devAddrI2cWrite.TabIndex = 1
        Me.devAddrI2cWrite.Value = New Decimal(New Integer() {69, 0, 0, 0})
        '
        'i2cWriteData
        '
        Me.i2cWriteData.Enabled = False
        Me.i2cWriteData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.i2cWriteData.Location = New System.Drawing.Point(253, 20)
        Me.i2cWriteData.Multiline = True
        Me.i2cWriteData.Name = "i2cWriteData"
        Me.i2cWriteData.Size = New System.Drawing.Size(152, 30)
        Me.i2cWriteData.TabIndex = 25
        Me.i2cWriteData.Text = "00"
        '
        'Label27
        '
        Me.Label27.Enabled = False
        Me.Label27.Location = New System.Drawing.Point(208, 33)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "h"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Device Address"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'i2cSend
        '
        Me.i2cSend.Location = New System.Drawing.Point(505, 20)
        Me.i2cSend.Name = "i2cSend"
        Me.i2cSend.Size = New System.Drawing.Size(56, 24)
        Me.i2cSend.TabIndex = 15
        Me.i2cSend.Text = "Send"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(168, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Cmd"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'rbI2cWrite
        '
        Me.rbI2cWrite.Checked = True
        Me.rbI2cWrite.Location = New System.Drawing.Point(15, 34)
        Me.rbI2cWrite.Name = "rbI2cWrite"
        Me.rbI2cWrite.Size = New System.Drawing.Size(80, 16)
        Me.rbI2cWrite.TabIndex = 1
        Me.rbI2cWrite.TabStop = True
        Me.rbI2cWrite.Text = "I2C Write"
        '
        'i2cWriteCommand
        '
        Me.i2cWriteCommand.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.i2cWriteCommand.Location = New System.Drawing.Point(170, 30)
        Me.i2cWriteCommand.Name = "i2cWriteCommand"
        Me.i2cWriteCommand.Size = New System.Drawing.Size(32, 20)
        Me.i2cWriteCommand.TabIndex = 26
        Me.i2cWriteCommand.Text = "01"
        '
        'Scan_Timer
        '
        Me.Scan_Timer.Interval = 50
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(583, 133)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "256 ms"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(337, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "256 ms"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(226, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "256 ms"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(135, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "256 ms"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 133)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "256 ms"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(561, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 13)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "2nd Fully Off Time"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(314, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "1st Fully Off Time"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(221, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Fade Off Time"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(116, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Fully On Time"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Fade On Time"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(560, 68)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(75, 23)
        Me.Button59.TabIndex = 38
        Me.Button59.Text = "Decrease"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(560, 29)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(75, 23)
        Me.Button58.TabIndex = 37
        Me.Button58.Text = "Increase"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(317, 29)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(75, 23)
        Me.Button57.TabIndex = 36
        Me.Button57.Text = "Increase"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(317, 68)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(75, 23)
        Me.Button56.TabIndex = 35
        Me.Button56.Text = "Decrease"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(216, 68)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(75, 23)
        Me.Button55.TabIndex = 34
        Me.Button55.Text = "Decrease"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(216, 29)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(75, 23)
        Me.Button54.TabIndex = 33
        Me.Button54.Text = "Increase"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(115, 68)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(75, 23)
        Me.Button53.TabIndex = 32
        Me.Button53.Text = "Decrease"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(115, 29)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(75, 23)
        Me.Button52.TabIndex = 31
        Me.Button52.Text = "Increase"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(21, 68)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(75, 23)
        Me.Button51.TabIndex = 30
        Me.Button51.Text = "Decrease"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(21, 29)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(75, 23)
        Me.Button50.TabIndex = 29
        Me.Button50.Text = "Increase"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'sbStatus
        '
        Me.sbStatus.Name = "sbStatus"
        Me.sbStatus.Text = "USB Bridge not found"
        Me.sbStatus.Width = 650
        '
        'sb
        '
        Me.sb.Location = New System.Drawing.Point(0, 727)
        Me.sb.Name = "sb"
        Me.sb.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbStatus})
        Me.sb.ShowPanels = True
        Me.sb.Size = New System.Drawing.Size(954, 25)
        Me.sb.TabIndex = 4
        '
        'TabPage_Registers
        '
        Me.TabPage_Registers.Controls.Add(Me.TCA8418_On_State3)
        Me.TabPage_Registers.Controls.Add(Me.I2C_Read_All_Status)
        Me.TabPage_Registers.Controls.Add(Me.TCA8418_Switch3)
        Me.TabPage_Registers.Controls.Add(Me.GroupBox_I2C_Read)
        Me.TabPage_Registers.Controls.Add(Me.GroupBox_I2C_Write)
        Me.TabPage_Registers.Controls.Add(Me.Read_Registers)
        Me.TabPage_Registers.Controls.Add(Me.GroupBox_Register)
        Me.TabPage_Registers.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Registers.Name = "TabPage_Registers"
        Me.TabPage_Registers.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Registers.Size = New System.Drawing.Size(939, 687)
        Me.TabPage_Registers.TabIndex = 1
        Me.TabPage_Registers.Text = "Registers"
        Me.TabPage_Registers.UseVisualStyleBackColor = True
        '
        'TCA8418_On_State3
        '
        Me.TCA8418_On_State3.AutoSize = True
        Me.TCA8418_On_State3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_On_State3.Location = New System.Drawing.Point(823, 44)
        Me.TCA8418_On_State3.Name = "TCA8418_On_State3"
        Me.TCA8418_On_State3.Size = New System.Drawing.Size(94, 13)
        Me.TCA8418_On_State3.TabIndex = 340
        Me.TCA8418_On_State3.Text = "TCA8418 Is Off"
        '
        'I2C_Read_All_Status
        '
        Me.I2C_Read_All_Status.AutoSize = True
        Me.I2C_Read_All_Status.Location = New System.Drawing.Point(764, 637)
        Me.I2C_Read_All_Status.Name = "I2C_Read_All_Status"
        Me.I2C_Read_All_Status.Size = New System.Drawing.Size(139, 13)
        Me.I2C_Read_All_Status.TabIndex = 338
        Me.I2C_Read_All_Status.Text = "I2C Read All Status:  Ready"
        '
        'TCA8418_Switch3
        '
        Me.TCA8418_Switch3.BackColor = System.Drawing.SystemColors.Control
        Me.TCA8418_Switch3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCA8418_Switch3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCA8418_Switch3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TCA8418_Switch3.Location = New System.Drawing.Point(748, 34)
        Me.TCA8418_Switch3.Name = "TCA8418_Switch3"
        Me.TCA8418_Switch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCA8418_Switch3.Size = New System.Drawing.Size(61, 33)
        Me.TCA8418_Switch3.TabIndex = 339
        Me.TCA8418_Switch3.Text = "On/Off"
        Me.TCA8418_Switch3.UseVisualStyleBackColor = False
        '
        'GroupBox_I2C_Read
        '
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2C_Read_Status)
        Me.GroupBox_I2C_Read.Controls.Add(Me.Label15)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2C_Read)
        Me.GroupBox_I2C_Read.Controls.Add(Me.Label23)
        Me.GroupBox_I2C_Read.Controls.Add(Me.Label24)
        Me.GroupBox_I2C_Read.Controls.Add(Me.Label26)
        Me.GroupBox_I2C_Read.Controls.Add(Me.Label28)
        Me.GroupBox_I2C_Read.Controls.Add(Me.Label29)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2Cread_Dat_Byte_HEX)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2Cread_Dat_Byte_BIN)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2Cread_Com_Byte_HEX)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2Cread_Com_Byte_BIN)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2Cread_DEV_ADDR_HEX)
        Me.GroupBox_I2C_Read.Controls.Add(Me.I2Cread_DEV_ADDR_BIN)
        Me.GroupBox_I2C_Read.Location = New System.Drawing.Point(736, 334)
        Me.GroupBox_I2C_Read.Name = "GroupBox_I2C_Read"
        Me.GroupBox_I2C_Read.Size = New System.Drawing.Size(195, 217)
        Me.GroupBox_I2C_Read.TabIndex = 124
        Me.GroupBox_I2C_Read.TabStop = False
        Me.GroupBox_I2C_Read.Text = "I2C Single Byte Read"
        '
        'I2C_Read_Status
        '
        Me.I2C_Read_Status.AutoSize = True
        Me.I2C_Read_Status.Location = New System.Drawing.Point(34, 190)
        Me.I2C_Read_Status.Name = "I2C_Read_Status"
        Me.I2C_Read_Status.Size = New System.Drawing.Size(125, 13)
        Me.I2C_Read_Status.TabIndex = 337
        Me.I2C_Read_Status.Text = "I2C Read Status:  Ready"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(166, 13)
        Me.Label15.TabIndex = 336
        Me.Label15.Text = "Chip Address is the Write Address"
        '
        'I2C_Read
        '
        Me.I2C_Read.BackColor = System.Drawing.SystemColors.Control
        Me.I2C_Read.Cursor = System.Windows.Forms.Cursors.Default
        Me.I2C_Read.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Read.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I2C_Read.Location = New System.Drawing.Point(25, 149)
        Me.I2C_Read.Name = "I2C_Read"
        Me.I2C_Read.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I2C_Read.Size = New System.Drawing.Size(145, 33)
        Me.I2C_Read.TabIndex = 335
        Me.I2C_Read.Text = "I2C Read"
        Me.I2C_Read.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(9, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 334
        Me.Label23.Text = "Data"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 13)
        Me.Label24.TabIndex = 333
        Me.Label24.Text = "Command"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 13)
        Me.Label26.TabIndex = 332
        Me.Label26.Text = "Chip Address"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(139, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 331
        Me.Label28.Text = "Binary"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(87, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 13)
        Me.Label29.TabIndex = 330
        Me.Label29.Text = "HEX"
        '
        'I2Cread_Dat_Byte_HEX
        '
        Me.I2Cread_Dat_Byte_HEX.Location = New System.Drawing.Point(84, 89)
        Me.I2Cread_Dat_Byte_HEX.MaxLength = 2
        Me.I2Cread_Dat_Byte_HEX.Name = "I2Cread_Dat_Byte_HEX"
        Me.I2Cread_Dat_Byte_HEX.ReadOnly = True
        Me.I2Cread_Dat_Byte_HEX.Size = New System.Drawing.Size(36, 20)
        Me.I2Cread_Dat_Byte_HEX.TabIndex = 284
        Me.I2Cread_Dat_Byte_HEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cread_Dat_Byte_BIN
        '
        Me.I2Cread_Dat_Byte_BIN.Location = New System.Drawing.Point(126, 89)
        Me.I2Cread_Dat_Byte_BIN.MaxLength = 8
        Me.I2Cread_Dat_Byte_BIN.Name = "I2Cread_Dat_Byte_BIN"
        Me.I2Cread_Dat_Byte_BIN.ReadOnly = True
        Me.I2Cread_Dat_Byte_BIN.Size = New System.Drawing.Size(64, 20)
        Me.I2Cread_Dat_Byte_BIN.TabIndex = 283
        Me.I2Cread_Dat_Byte_BIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cread_Com_Byte_HEX
        '
        Me.I2Cread_Com_Byte_HEX.Location = New System.Drawing.Point(84, 63)
        Me.I2Cread_Com_Byte_HEX.MaxLength = 2
        Me.I2Cread_Com_Byte_HEX.Name = "I2Cread_Com_Byte_HEX"
        Me.I2Cread_Com_Byte_HEX.Size = New System.Drawing.Size(36, 20)
        Me.I2Cread_Com_Byte_HEX.TabIndex = 282
        Me.I2Cread_Com_Byte_HEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cread_Com_Byte_BIN
        '
        Me.I2Cread_Com_Byte_BIN.Location = New System.Drawing.Point(126, 63)
        Me.I2Cread_Com_Byte_BIN.MaxLength = 8
        Me.I2Cread_Com_Byte_BIN.Name = "I2Cread_Com_Byte_BIN"
        Me.I2Cread_Com_Byte_BIN.ReadOnly = True
        Me.I2Cread_Com_Byte_BIN.Size = New System.Drawing.Size(64, 20)
        Me.I2Cread_Com_Byte_BIN.TabIndex = 281
        Me.I2Cread_Com_Byte_BIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cread_DEV_ADDR_HEX
        '
        Me.I2Cread_DEV_ADDR_HEX.AcceptsTab = True
        Me.I2Cread_DEV_ADDR_HEX.Location = New System.Drawing.Point(84, 37)
        Me.I2Cread_DEV_ADDR_HEX.MaxLength = 2
        Me.I2Cread_DEV_ADDR_HEX.Name = "I2Cread_DEV_ADDR_HEX"
        Me.I2Cread_DEV_ADDR_HEX.Size = New System.Drawing.Size(36, 20)
        Me.I2Cread_DEV_ADDR_HEX.TabIndex = 280
        Me.I2Cread_DEV_ADDR_HEX.Text = "68"
        Me.I2Cread_DEV_ADDR_HEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cread_DEV_ADDR_BIN
        '
        Me.I2Cread_DEV_ADDR_BIN.Location = New System.Drawing.Point(126, 37)
        Me.I2Cread_DEV_ADDR_BIN.MaxLength = 8
        Me.I2Cread_DEV_ADDR_BIN.Name = "I2Cread_DEV_ADDR_BIN"
        Me.I2Cread_DEV_ADDR_BIN.ReadOnly = True
        Me.I2Cread_DEV_ADDR_BIN.Size = New System.Drawing.Size(64, 20)
        Me.I2Cread_DEV_ADDR_BIN.TabIndex = 279
        Me.I2Cread_DEV_ADDR_BIN.Text = "01101000"
        Me.I2Cread_DEV_ADDR_BIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_I2C_Write
        '
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2C_Write_Status)
        Me.GroupBox_I2C_Write.Controls.Add(Me.Label22)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2C_Write)
        Me.GroupBox_I2C_Write.Controls.Add(Me.Label20)
        Me.GroupBox_I2C_Write.Controls.Add(Me.Label19)
        Me.GroupBox_I2C_Write.Controls.Add(Me.Label18)
        Me.GroupBox_I2C_Write.Controls.Add(Me.Label12)
        Me.GroupBox_I2C_Write.Controls.Add(Me.Label13)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2Cwrite_Dat_Byte_HEX)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2Cwrite_Dat_Byte_BIN)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2Cwrite_Com_Byte_HEX)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2Cwrite_Com_Byte_BIN)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2Cwrite_DEV_ADDR_HEX)
        Me.GroupBox_I2C_Write.Controls.Add(Me.I2Cwrite_DEV_ADDR_BIN)
        Me.GroupBox_I2C_Write.Location = New System.Drawing.Point(736, 105)
        Me.GroupBox_I2C_Write.Name = "GroupBox_I2C_Write"
        Me.GroupBox_I2C_Write.Size = New System.Drawing.Size(195, 217)
        Me.GroupBox_I2C_Write.TabIndex = 123
        Me.GroupBox_I2C_Write.TabStop = False
        Me.GroupBox_I2C_Write.Text = "I2C Single Byte Write"
        '
        'I2C_Write_Status
        '
        Me.I2C_Write_Status.AutoSize = True
        Me.I2C_Write_Status.Location = New System.Drawing.Point(34, 190)
        Me.I2C_Write_Status.Name = "I2C_Write_Status"
        Me.I2C_Write_Status.Size = New System.Drawing.Size(124, 13)
        Me.I2C_Write_Status.TabIndex = 337
        Me.I2C_Write_Status.Text = "I2C Write Status:  Ready"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(166, 13)
        Me.Label22.TabIndex = 336
        Me.Label22.Text = "Chip Address is the Write Address"
        '
        'I2C_Write
        '
        Me.I2C_Write.BackColor = System.Drawing.SystemColors.Control
        Me.I2C_Write.Cursor = System.Windows.Forms.Cursors.Default
        Me.I2C_Write.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2C_Write.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I2C_Write.Location = New System.Drawing.Point(25, 149)
        Me.I2C_Write.Name = "I2C_Write"
        Me.I2C_Write.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I2C_Write.Size = New System.Drawing.Size(145, 33)
        Me.I2C_Write.TabIndex = 335
        Me.I2C_Write.Text = "I2C Write"
        Me.I2C_Write.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 334
        Me.Label20.Text = "Data"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 66)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 333
        Me.Label19.Text = "Command"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 13)
        Me.Label18.TabIndex = 332
        Me.Label18.Text = "Chip Address"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(139, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 331
        Me.Label12.Text = "Binary"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(87, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 330
        Me.Label13.Text = "HEX"
        '
        'I2Cwrite_Dat_Byte_HEX
        '
        Me.I2Cwrite_Dat_Byte_HEX.Location = New System.Drawing.Point(84, 89)
        Me.I2Cwrite_Dat_Byte_HEX.MaxLength = 2
        Me.I2Cwrite_Dat_Byte_HEX.Name = "I2Cwrite_Dat_Byte_HEX"
        Me.I2Cwrite_Dat_Byte_HEX.ReadOnly = True
        Me.I2Cwrite_Dat_Byte_HEX.Size = New System.Drawing.Size(36, 20)
        Me.I2Cwrite_Dat_Byte_HEX.TabIndex = 284
        Me.I2Cwrite_Dat_Byte_HEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cwrite_Dat_Byte_BIN
        '
        Me.I2Cwrite_Dat_Byte_BIN.Location = New System.Drawing.Point(126, 89)
        Me.I2Cwrite_Dat_Byte_BIN.MaxLength = 8
        Me.I2Cwrite_Dat_Byte_BIN.Name = "I2Cwrite_Dat_Byte_BIN"
        Me.I2Cwrite_Dat_Byte_BIN.Size = New System.Drawing.Size(64, 20)
        Me.I2Cwrite_Dat_Byte_BIN.TabIndex = 283
        Me.I2Cwrite_Dat_Byte_BIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2Cwrite_Com_Byte_HEX
        '
        Me.I2Cwrite_Com_Byte_HEX.Location = New System.Drawing.Point(84, 63)
        Me.I2Cwrite_Com_Byte_HEX.MaxLength = 2
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region

End Class
