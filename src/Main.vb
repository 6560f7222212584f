' Declares the fields of the Main window, a Windows Forms form that holds all of its working state
' and controls. Most members are controls: inputs for composing I2C write and read transactions,
' where the device address, command byte and data byte each appear in hex and binary; a table of
' 48 pairs of register text boxes; a keypad of buttons; rows of key-history labels; GPIO and
' overflow group boxes; menus, dialogs and a status bar. A few private Byte and String fields
' carry state, and mPmBusTrans holds a USB adapter object that stays Nothing until it is assigned.
' Scan_Timer and two Win32 imports, FindWindow and SendMessage, complete the declarations.
Imports System.Threading
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "EVM_Variable_Declaration"

    ''' <summary>
    ''' Holds a display string. As a String field it starts as Nothing, not an empty string, so
    ''' calling a member on it such as Length before the first assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private mstrDisplay As String

    ''' <summary>
    ''' Byte fields hold 0 to 255 and start at 0. With VB's default integer overflow checking,
    ''' assigning a value outside that range, such as 256 or -1, raises OverflowException rather
    ''' than wrapping around.
    ''' </summary>
    Private TCA8418_State As Byte
    ''' <summary>
    ''' Kept as a separate Byte beside TCA8418_State, so the two values can be tracked apart. The
    ''' same 0 to 255 range and overflow rule applies.
    ''' </summary>
    Private TCA8418_Int As Byte

    ''' <summary>
    ''' In VB.NET the trailing As Byte applies to every name in the list, so all three fields are
    ''' Byte and each starts at 0. This differs from VB6, where only the last name would have been
    ''' typed.
    ''' </summary>
    Private Key_Seq_1, Key_Seq_2, Key_Seq_3 As Byte

#End Region
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this control's events. If a new instance is assigned
    ''' to the field, those handlers are detached from the old object and attached to the new one.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' Friend makes the control reachable from any code in the same assembly, not just from Main.
    ''' </summary>
    Friend WithEvents i2cWriteAck As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so code that uses it as an address byte has to convert it.
    ''' Values outside 0 to 255 overflow when converted to Byte.
    ''' </summary>
    Friend WithEvents devAddrI2cWrite As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Text entered here is free-form, so anything that parses it as a byte must be ready for empty
    ''' text or text that is not a number.
    ''' </summary>
    Friend WithEvents i2cWriteData As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The I2C write controls come in two separate sets: this button with rbI2cWrite and its text
    ''' boxes, and the GroupBox_I2C_Write set with the I2C_Write button. A change meant for one set
    ''' does not reach the other.
    ''' </summary>
    Friend WithEvents i2cSend As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RadioButton is only exclusive with the other radio buttons in the same container, so its
    ''' Checked state depends on where it is placed.
    ''' </summary>
    Friend WithEvents rbI2cWrite As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Holds the command value for the first write set, paired with i2cWriteData above.
    ''' </summary>
    Friend WithEvents i2cWriteCommand As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ten buttons, numbered 59 down to 50, declared next to the ten labels Label11 to Label2.
    ''' Nothing in these declarations ties any one button to any one label.
    ''' </summary>
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    ''' <summary>
    ''' A SaveFileDialog's FileName is only meaningful when ShowDialog returns DialogResult.OK. On
    ''' Cancel the previous or empty name remains.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A StatusBarPanel only shows its text once it has been added to the Panels collection of a
    ''' StatusBar such as sb, and that StatusBar's ShowPanels is True.
    ''' </summary>
    Friend WithEvents sbStatus As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sb As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' One of four TabPage fields (Registers, Control, Display, GPIO), declared beside
    ''' TCA8418_TABCONTROL further down.
    ''' </summary>
    Friend WithEvents TabPage_Registers As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Register As System.Windows.Forms.GroupBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes from rega47/regb47 down to rega00/regb00 form 48 a/b pairs, 96 fields in all,
    ''' indexed 00 to 47 with no gaps. Code that walks them by number has to cover 00 through 47 and
    ''' keep the two-digit zero padding, for example rega05 and not rega5.
    ''' </summary>
    Friend WithEvents rega47 As System.Windows.Forms.TextBox
    Friend WithEvents regb47 As System.Windows.Forms.TextBox
    Friend WithEvents rega46 As System.Windows.Forms.TextBox
    Friend WithEvents regb46 As System.Windows.Forms.TextBox
    Friend WithEvents rega45 As System.Windows.Forms.TextBox
    Friend WithEvents regb45 As System.Windows.Forms.TextBox
    Friend WithEvents rega44 As System.Windows.Forms.TextBox
    Friend WithEvents regb44 As System.Windows.Forms.TextBox
    Friend WithEvents rega43 As System.Windows.Forms.TextBox
    Friend WithEvents regb43 As System.Windows.Forms.TextBox
    Friend WithEvents rega42 As System.Windows.Forms.TextBox
    Friend WithEvents regb42 As System.Windows.Forms.TextBox
    Friend WithEvents rega41 As System.Windows.Forms.TextBox
    Friend WithEvents regb41 As System.Windows.Forms.TextBox
    Friend WithEvents rega40 As System.Windows.Forms.TextBox
    Friend WithEvents regb40 As System.Windows.Forms.TextBox
    Friend WithEvents rega39 As System.Windows.Forms.TextBox
    Friend WithEvents regb39 As System.Windows.Forms.TextBox
    Friend WithEvents rega38 As System.Windows.Forms.TextBox
    Friend WithEvents regb38 As System.Windows.Forms.TextBox
    Friend WithEvents rega37 As System.Windows.Forms.TextBox
    Friend WithEvents regb37 As System.Windows.Forms.TextBox
    Friend WithEvents rega36 As System.Windows.Forms.TextBox
    Friend WithEvents regb36 As System.Windows.Forms.TextBox
    Friend WithEvents rega35 As System.Windows.Forms.TextBox
    Friend WithEvents regb35 As System.Windows.Forms.TextBox
    Friend WithEvents rega34 As System.Windows.Forms.TextBox
    Friend WithEvents regb34 As System.Windows.Forms.TextBox
    Friend WithEvents rega33 As System.Windows.Forms.TextBox
    Friend WithEvents regb33 As System.Windows.Forms.TextBox
    Friend WithEvents rega32 As System.Windows.Forms.TextBox
    Friend WithEvents regb32 As System.Windows.Forms.TextBox
    Friend WithEvents rega31 As System.Windows.Forms.TextBox
    Friend WithEvents regb31 As System.Windows.Forms.TextBox
    Friend WithEvents rega30 As System.Windows.Forms.TextBox
    Friend WithEvents regb30 As System.Windows.Forms.TextBox
    Friend WithEvents rega29 As System.Windows.Forms.TextBox
    Friend WithEvents regb29 As System.Windows.Forms.TextBox
    Friend WithEvents rega28 As System.Windows.Forms.TextBox
    Friend WithEvents regb28 As System.Windows.Forms.TextBox
    Friend WithEvents rega27 As System.Windows.Forms.TextBox
    Friend WithEvents regb27 As System.Windows.Forms.TextBox
    Friend WithEvents rega26 As System.Windows.Forms.TextBox
    Friend WithEvents regb26 As System.Windows.Forms.TextBox
    Friend WithEvents rega25 As System.Windows.Forms.TextBox
    Friend WithEvents regb25 As System.Windows.Forms.TextBox
    Friend WithEvents rega24 As System.Windows.Forms.TextBox
    Friend WithEvents regb24 As System.Windows.Forms.TextBox
    Friend WithEvents rega23 As System.Windows.Forms.TextBox
    Friend WithEvents regb23 As System.Windows.Forms.TextBox
    Friend WithEvents rega22 As System.Windows.Forms.TextBox
    Friend WithEvents regb22 As System.Windows.Forms.TextBox
    Friend WithEvents rega21 As System.Windows.Forms.TextBox
    Friend WithEvents regb21 As System.Windows.Forms.TextBox
    Friend WithEvents rega20 As System.Windows.Forms.TextBox
    Friend WithEvents regb20 As System.Windows.Forms.TextBox
    Friend WithEvents rega19 As System.Windows.Forms.TextBox
    Friend WithEvents regb19 As System.Windows.Forms.TextBox
    Friend WithEvents rega18 As System.Windows.Forms.TextBox
    Friend WithEvents regb18 As System.Windows.Forms.TextBox
    Friend WithEvents rega17 As System.Windows.Forms.TextBox
    Friend WithEvents regb17 As System.Windows.Forms.TextBox
    Friend WithEvents rega16 As System.Windows.Forms.TextBox
    Friend WithEvents regb16 As System.Windows.Forms.TextBox
    Friend WithEvents rega15 As System.Windows.Forms.TextBox
    Friend WithEvents regb15 As System.Windows.Forms.TextBox
    Friend WithEvents rega14 As System.Windows.Forms.TextBox
    Friend WithEvents regb14 As System.Windows.Forms.TextBox
    Friend WithEvents rega13 As System.Windows.Forms.TextBox
    Friend WithEvents regb13 As System.Windows.Forms.TextBox
    Friend WithEvents rega12 As System.Windows.Forms.TextBox
    Friend WithEvents regb12 As System.Windows.Forms.TextBox
    Friend WithEvents rega11 As System.Windows.Forms.TextBox
    Friend WithEvents regb11 As System.Windows.Forms.TextBox
    Friend WithEvents rega10 As System.Windows.Forms.TextBox
    Friend WithEvents regb10 As System.Windows.Forms.TextBox
    Friend WithEvents rega09 As System.Windows.Forms.TextBox
    Friend WithEvents regb09 As System.Windows.Forms.TextBox
    Friend WithEvents rega08 As System.Windows.Forms.TextBox
    Friend WithEvents regb08 As System.Windows.Forms.TextBox
    Friend WithEvents rega07 As System.Windows.Forms.TextBox
    Friend WithEvents regb07 As System.Windows.Forms.TextBox
    Friend WithEvents rega06 As System.Windows.Forms.TextBox
    Friend WithEvents regb06 As System.Windows.Forms.TextBox
    Friend WithEvents rega05 As System.Windows.Forms.TextBox
    Friend WithEvents regb05 As System.Windows.Forms.TextBox
    Friend WithEvents rega04 As System.Windows.Forms.TextBox
    Friend WithEvents regb04 As System.Windows.Forms.TextBox
    Friend WithEvents rega03 As System.Windows.Forms.TextBox
    Friend WithEvents regb03 As System.Windows.Forms.TextBox
    Friend WithEvents rega02 As System.Windows.Forms.TextBox
    Friend WithEvents regb02 As System.Windows.Forms.TextBox
    Friend WithEvents rega01 As System.Windows.Forms.TextBox
    Friend WithEvents regb01 As System.Windows.Forms.TextBox
    Friend WithEvents rega00 As System.Windows.Forms.TextBox
    Friend WithEvents regb00 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These labels are numbered non-sequentially, Label105 to Label128 and then Label31 to
    ''' Label104 in mixed order. Their number says nothing about their position or meaning.
    ''' </summary>
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TabPage_Control As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A TabControl shows one TabPage at a time. Controls on pages that are not selected still
    ''' exist and can be read or written from code.
    ''' </summary>
    Friend WithEvents TCA8418_TABCONTROL As System.Windows.Forms.TabControl
    Friend WithEvents Tabpage_Display As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Lock and On state indicators. TCA8418_On_State has numbered copies, TCA8418_On_State2 to
    ''' TCA8418_On_State4, declared further down, so an update made to one is not reflected in the
    ''' others.
    ''' </summary>
    Friend WithEvents TCA8418_Lock_state As System.Windows.Forms.Label
    Friend WithEvents TCA8418_On_State As System.Windows.Forms.Label
    Friend WithEvents GroupBox_I2C_Write As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each value in the write group has two text boxes, one hex and one binary. They are
    ''' independent TextBox controls, so keeping the two representations matched requires updating
    ''' both. For example, a data byte of 0x5A would read 5A in hex and 01011010 in binary.
    ''' </summary>
    Friend WithEvents I2Cwrite_Dat_Byte_HEX As System.Windows.Forms.TextBox
    Friend WithEvents I2Cwrite_Dat_Byte_BIN As System.Windows.Forms.TextBox
    Friend WithEvents I2Cwrite_Com_Byte_HEX As System.Windows.Forms.TextBox
    Friend WithEvents I2Cwrite_Com_Byte_BIN As System.Windows.Forms.TextBox
    Friend WithEvents I2Cwrite_DEV_ADDR_HEX As System.Windows.Forms.TextBox
    Friend WithEvents I2Cwrite_DEV_ADDR_BIN As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button for the GroupBox_I2C_Write set, separate from i2cSend above.
    ''' </summary>
    Friend WithEvents I2C_Write As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Status label for the write group. I2C_Read_Status and I2C_Read_All_Status below report for
    ''' the read side.
    ''' </summary>
    Friend WithEvents I2C_Write_Status As System.Windows.Forms.Label
    Friend WithEvents GroupBox_I2C_Read As System.Windows.Forms.GroupBox
    Friend WithEvents I2C_Read_Status As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents I2C_Read As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' The read group mirrors the write group: device address, command byte and data byte, each as
    ''' hex and binary text boxes. Using the same names with Cwrite replaced by Cread keeps the two
    ''' groups parallel.
    ''' </summary>
    Friend WithEvents I2Cread_Dat_Byte_HEX As System.Windows.Forms.TextBox
    Friend WithEvents I2Cread_Dat_Byte_BIN As System.Windows.Forms.TextBox
    Friend WithEvents I2Cread_Com_Byte_HEX As System.Windows.Forms.TextBox
    Friend WithEvents I2Cread_Com_Byte_BIN As System.Windows.Forms.TextBox
    Friend WithEvents I2Cread_DEV_ADDR_HEX As System.Windows.Forms.TextBox
    Friend WithEvents I2Cread_DEV_ADDR_BIN As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A separate status label from I2C_Read_Status, so a full read and a single read can report
    ''' apart.
    ''' </summary>
    Friend WithEvents I2C_Read_All_Status As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    ''' <summary>
    ''' Key-history group. Its labels are declared below, and Clear_History is the only button
    ''' declared with it.
    ''' </summary>
    Friend WithEvents GroupBox_Key_History As System.Windows.Forms.GroupBox
    Friend WithEvents Clear_History As System.Windows.Forms.Button
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button_State_10 down to Button_State_1 are ten labels, declared in descending order and
    ''' numbered 1 to 10 with no zero entry. Any index-based loop over them should run from 1 to 10.
    ''' </summary>
    Friend WithEvents Button_State_10 As System.Windows.Forms.Label
    Friend WithEvents Button_State_9 As System.Windows.Forms.Label
    Friend WithEvents Button_State_8 As System.Windows.Forms.Label
    Friend WithEvents Button_State_7 As System.Windows.Forms.Label
    Friend WithEvents Button_State_6 As System.Windows.Forms.Label
    Friend WithEvents Button_State_5 As System.Windows.Forms.Label
    Friend WithEvents Button_State_4 As System.Windows.Forms.Label
    Friend WithEvents Button_State_3 As System.Windows.Forms.Label
    Friend WithEvents Button_State_2 As System.Windows.Forms.Label
    Friend WithEvents Button_State_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two group boxes, one for phone control and one for the keypad buttons that follow.
    ''' </summary>
    Friend WithEvents GroupBox_Phone_Control As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Keypad As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The 27 keypad buttons have non-contiguous numeric suffixes: 01 to 19, 27, 70 to 73, 75, 76
    ''' and 80. Mapping a key number to a button by building the name from a counter would hit
    ''' missing names such as key20.
    ''' </summary>
    Friend WithEvents key01 As System.Windows.Forms.Button
    Friend WithEvents key07 As System.Windows.Forms.Button
    Friend WithEvents key08 As System.Windows.Forms.Button
    Friend WithEvents key04 As System.Windows.Forms.Button
    Friend WithEvents key05 As System.Windows.Forms.Button
    Friend WithEvents key06 As System.Windows.Forms.Button
    Friend WithEvents key80 As System.Windows.Forms.Button
    Friend WithEvents key03 As System.Windows.Forms.Button
    Friend WithEvents key02 As System.Windows.Forms.Button
    Friend WithEvents key10 As System.Windows.Forms.Button
    Friend WithEvents key17 As System.Windows.Forms.Button
    Friend WithEvents key09 As System.Windows.Forms.Button
    Friend WithEvents key18 As System.Windows.Forms.Button
    Friend WithEvents key19 As System.Windows.Forms.Button
    Friend WithEvents key14 As System.Windows.Forms.Button
    Friend WithEvents key70 As System.Windows.Forms.Button
    Friend WithEvents key15 As System.Windows.Forms.Button
    Friend WithEvents key73 As System.Windows.Forms.Button
    Friend WithEvents key16 As System.Windows.Forms.Button
    Friend WithEvents key72 As System.Windows.Forms.Button
    Friend WithEvents key11 As System.Windows.Forms.Button
    Friend WithEvents key71 As System.Windows.Forms.Button
    Friend WithEvents key12 As System.Windows.Forms.Button
    Friend WithEvents key76 As System.Windows.Forms.Button
    Friend WithEvents key13 As System.Windows.Forms.Button
    Friend WithEvents key75 As System.Windows.Forms.Button
    Friend WithEvents key27 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second set of ten history labels, Button_State2_10 to Button_State2_1, parallel to
    ''' Button_State_1 to Button_State_10 and indexed the same way from 1 to 10.
    ''' </summary>
    Friend WithEvents Button_State2_10 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_9 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_8 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_7 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_6 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_5 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_4 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_3 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_2 As System.Windows.Forms.Label
    Friend WithEvents Button_State2_1 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label that reports overflow. GroupBox_Overflow is declared separately a few lines below.
    ''' </summary>
    Friend WithEvents Overflow_Status As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Overflow As System.Windows.Forms.GroupBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TCA8418_On_State3 As System.Windows.Forms.Label
    Friend WithEvents TCA8418_On_State2 As System.Windows.Forms.Label
    ''' <summary>
    ''' GPIO tab with separate output (GroupBox_GPO) and input (GroupBox_GPI) groups and their
    ''' labels and pictures.
    ''' </summary>
    Friend WithEvents TabPage_GPIO As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_GPO As System.Windows.Forms.GroupBox
    Friend WithEvents TCA8418_On_State4 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_GPI As System.Windows.Forms.GroupBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared with its full namespace because Imports System.Threading also brings
    ''' System.Threading.Timer into scope, and a bare Timer would be ambiguous. A Windows Forms
    ''' timer raises Tick on the UI thread through the message loop, so a handler can touch controls
    ''' directly. It starts disabled, and Tick is delayed while the UI thread is busy.
    ''' </summary>
    Friend WithEvents Scan_Timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Container for designer-created components such as the timer and dialogs. Disposing the
    ''' container disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' MainMenu and MenuItem are the older Windows Forms menu classes. A MainMenu only appears once
    ''' it is assigned to the form's Menu property.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mmFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mmHelpAbout As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Two OpenFileDialog fields and one SaveFileDialog. As with SaveFileDialog1, their FileName is
    ''' only meaningful after ShowDialog returns OK.
    ''' </summary>
    Friend WithEvents updateUsbFirmwareOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents verifyUsbFirmwareOpenDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Kept apart from SaveFileDialog1, so each keeps its own last-used file name, filter and
    ''' initial directory.
    ''' </summary>
    Friend WithEvents captureDebugSaveDialog As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Private and not WithEvents, so no Handles clause can bind to events of the adapter object.
    ''' It is Nothing until assigned, and any member call made on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private mPmBusTrans As USB_Adapter_Driver.USB_Adapter

    ''' <summary>
    ''' Declare with no Ansi, Unicode or Auto modifier marshals strings as ANSI, which matches the
    ''' A-suffixed entry point named in Alias. Passing Nothing for lpClassName sends a null pointer,
    ''' which makes the class name match any window. The call returns IntPtr.Zero when no top-level
    ''' window matches.
    ''' </summary>
    Public Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    ''' <summary>
    ''' SendMessage is synchronous: it does not return until the target window's procedure has
    ''' handled the message, so calling it on the UI thread blocks this form meanwhile. Declaring
    ''' wParam, lParam and the result as IntPtr keeps them pointer-sized in both 32-bit and 64-bit
    ''' processes.
    ''' </summary>
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

End Class
