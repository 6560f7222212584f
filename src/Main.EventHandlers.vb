' Runs the main window of a Windows Forms tool that talks to a TCA8418 keypad chip over I2C
' through a USB adapter held in mPmBusTrans. Form load builds the key_map table, registers the
' adapter and starts Scan_Timer. On each tick, the timer refreshes the shared on/off state in
' TCA8418_State. Depending on the selected tab, it then reads ten bytes of the key event queue
' into TCA8418_FIFO or one GPIO status byte, and turns them into button styles, a typed string and
' a rolling history. Click handlers re-read TCA8418_State before touching the chip, and most of
' them refuse to act while it is not TCA8418_Enable.
Option Explicit On

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents TCA8418_Switch As System.Windows.Forms.Button
    ''' <summary>
    ''' Toggles the lock; its flat or standard look is refreshed by Scan_Timer_Tick from
    ''' TCA8418_LOCKED.
    ''' </summary>
    Public WithEvents key_lock As System.Windows.Forms.Button
    Public WithEvents lblDisplay As System.Windows.Forms.Label
#End Region

#Region " Variables"

    'this class instance is available globally

#End Region

#Region " Initialization procedure "
    ''' <summary>
    ''' Everything the timer and handlers rely on is set up here, so this must run before the first
    ''' Scan_Timer tick.
    ''' </summary>
    Private Sub Main_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The single adapter instance that every I2C and GPIO call in this form goes through.
        mPmBusTrans = New USB_Adapter_Driver.USB_Adapter

        ' key_map is indexed by the key number in the low 7 bits of an event byte, so slots 1
        ' through 79 are filled. pushGUIButton reads this table for any key number below 80, and
        ' key 80 is handled there as a backspace.
        key_map(1) = "0"
        key_map(2) = "1"
        key_map(3) = "2"
        key_map(4) = "3"
        key_map(5) = "4"
        key_map(6) = "5"
        key_map(7) = "6"
        key_map(8) = "7"
        key_map(9) = "8"
        key_map(10) = "9"
        key_map(11) = "A"
        key_map(12) = "B"
        key_map(13) = "C"
        key_map(14) = "D"
        key_map(15) = "E"
        key_map(16) = "F"
        key_map(17) = "G"
        key_map(18) = "H"
        key_map(19) = "I"
        key_map(20) = "J"
        key_map(21) = "K"
        key_map(22) = "L"
        key_map(23) = "M"
        key_map(24) = "N"
        key_map(25) = "O"
        key_map(26) = "P"
        key_map(27) = "Q"
        key_map(28) = "R"
        key_map(29) = "S"
        key_map(30) = "T"
        key_map(31) = "U"
        key_map(32) = "V"
        key_map(33) = "W"
        key_map(34) = "X"
        key_map(35) = "Y"
        key_map(36) = "Z"
        key_map(37) = "~"
        key_map(38) = "!"
        key_map(39) = "@"
        key_map(40) = "#"
        key_map(41) = "$"
        key_map(42) = "%"
        key_map(43) = "^"
        key_map(44) = "&"
        key_map(45) = "*"
        key_map(46) = "("
        key_map(47) = ")"
        key_map(48) = "_"
        key_map(49) = "+"
        key_map(50) = "`"
        key_map(51) = "-"
        key_map(52) = "="
        key_map(53) = "{"
        key_map(54) = "}"
        key_map(55) = "|"
        key_map(56) = "["
        key_map(57) = "]"
        key_map(58) = "\"
        key_map(59) = ":"
        key_map(60) = "'"
        key_map(61) = """"
        key_map(62) = ";"
        key_map(63) = ","
        key_map(64) = "."
        key_map(65) = "/"
        key_map(66) = "<"
        key_map(67) = ">"
        key_map(68) = "?"
        key_map(69) = "a"
        key_map(70) = "b"
        key_map(71) = "c"
        key_map(72) = "d"
        key_map(73) = "e"
        key_map(74) = "f"
        key_map(75) = "g"
        key_map(76) = "h"
        key_map(77) = "i"
        key_map(78) = "j"
        ' Key 79 types a space.
        key_map(79) = " "

        ' A failed registration only reports the error. The bus speed, GPIO write and timer start
        ' below still run either way.
        If mPmBusTrans.register = USB_Adapter_Driver.USB_Adapter.Status.Success Then
            sb.Panels(0).Text = "TCA8418 EVM Attached"
        Else
            System.Windows.Forms.MessageBox.Show("Error connecting to EVM. Check to see that EVM is attached and restart program.")
            sb.Panels(0).Text = "Error connecting to EVM"
        End If

        mPmBusTrans.setBusSpeed(USB_Adapter_Driver.USB_Adapter.BusSpeed.eI2C_STANDARD)
        ' The chip is switched off at start. It is only configured later, when one of the switch
        ' buttons enables it and runs TCA8418_Initi or TCA8418_GPIO_Initi.
        mPmBusTrans.gpioWrite(TCA8418_Disable)
        Scan_Timer.Start()
    End Sub

#End Region

#Region " Menus and Help"
    Private Sub mmFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mmFileExit.Click
        Me.Close()
    End Sub

    Public Sub updateStatusBar(ByVal text As String)
        sb.Panels(0).Text = text
    End Sub

    ''' <summary>
    ''' Gives the 8-digit binary form shown in the regb controls, e.g. &amp;H3C gives "00111100".
    ''' </summary>
    Public Function Conv2Bin(ByVal hex_num As Byte) As String

        Return Convert.ToString(hex_num, 2).PadLeft(8, "0"c) 'Convert hex into binary and fills the blank with 0

    End Function

    ''' <summary>
    ''' Hex gives no leading zero, so padding to two digits turns 5 into "0x05" and &amp;H3C into
    ''' "0x3C".
    ''' </summary>
    Public Function Conv2Hex(ByVal hex_num As Byte) As String

        Return "0x" & Hex(hex_num).PadLeft(2, "0"c)

    End Function

    ''' <summary>
    ''' Finds the two display controls for a register by building their names from the zero-padded
    ''' decimal address. For example, address 7 becomes "07", so the value lands in "rega07" as hex
    ''' and in "regb07" as binary. Only the first two characters are used, which fits the 0 to 47
    ''' range the callers loop over.
    ''' </summary>
    Public Sub write2RegTab(ByVal data As Byte, ByVal address_byte As Byte)
        Dim char1, char2 As Char
        Dim tempstring As String


        tempstring = Convert.ToString(address_byte).PadLeft(2, "0"c)
        char1 = GetChar(tempstring, 1)
        char2 = GetChar(tempstring, 2)
        GroupBox_Register.Controls("rega" & char1 & char2).Text = Conv2Hex(data)
        GroupBox_Register.Controls("regb" & char1 & char2).Text = Conv2Bin(data)

    End Sub

    ''' <summary>
    ''' Decodes one key event byte. Bit 7 is press (1) or release (0), and bits 0 to 6 are the key
    ''' number. A zero byte is ignored, so empty FIFO slots change nothing.
    ''' </summary>
    Public Sub pushGUIButton(ByVal data As Byte)
        Dim flag As Integer
        Dim Button As Button
        Dim button_number As Integer
        Dim char1, char2 As Char
        Dim tempstring As String
        Dim state_text As String

        If data > 0 Then

            flag = data And &H80 'Obtain the push and released information from MSB:1 push and 0 for released
            button_number = data And &H7F 'Obtain the button information, so the button push is matched to its number

            ' Example: data &H85 gives flag &H80 and key 5. The name becomes "key05", the key is
            ' styled flat, and key_map(5) = "4" is appended to the display. Data &H05 would
            ' instead restore key05 to the standard style and log a release.
            tempstring = Convert.ToString(button_number).PadLeft(2, "0"c)
            char1 = GetChar(tempstring, 1)
            char2 = GetChar(tempstring, 2)
            ' Assumes a control named key plus the two-digit number exists in GroupBox_Keypad; the
            ' lookup result is used without a check.
            Button = CType(GroupBox_Keypad.Controls("key" & char1 & char2), Button)

            If flag = &H80 Then 'There is a button pressed
                state_text = " was pressed"
                Button.FlatStyle = FlatStyle.Flat

                ' Only presses edit the typed text, and releases never do.
                If button_number < 80 Then
                    mstrDisplay = mstrDisplay & key_map(button_number)
                    Me.lblDisplay.Text = mstrDisplay
                ElseIf button_number = 80 Then
                    ' Key 80 acts as backspace. On an empty string nothing happens, otherwise the
                    ' last character is dropped, e.g. "AB" becomes "A".
                    If Len(mstrDisplay) <= 0 Then
                        ' do nothing
                    Else
                        mstrDisplay = Strings.Left(mstrDisplay, (Len(mstrDisplay) - 1))
                        Me.lblDisplay.Text = mstrDisplay
                    End If
                End If

            Else 'Button is released
                state_text = " was released"
                Button.FlatStyle = FlatStyle.Standard
            End If

            ' Shifts the ten-line history down by one before writing the newest event on top, so
            ' the oldest line (Button_State_10) is lost.
            Button_State_10.Text = Button_State_9.Text
            Button_State_9.Text = Button_State_8.Text
            Button_State_8.Text = Button_State_7.Text
            Button_State_7.Text = Button_State_6.Text
            Button_State_6.Text = Button_State_5.Text
            Button_State_5.Text = Button_State_4.Text
            Button_State_4.Text = Button_State_3.Text
            Button_State_3.Text = Button_State_2.Text
            Button_State_2.Text = Button_State_1.Text
            Button_State_1.Text = "button " & char1 & char2 & state_text


        End If

    End Sub
    ''' <summary>
    ''' Same press/release decoding as pushGUIButton, but it only logs to the second history
    ''' (Button_State2_*). It does not restyle keys or edit the typed text. Zero bytes are skipped.
    ''' Although data is ByRef, it is never changed.
    ''' </summary>
    Public Sub Overflow_Key(ByRef data As Byte)
        Dim flag As Byte
        Dim button_number As Integer
        Dim char1, char2 As Char
        Dim tempstring As String
        Dim state_text As String

        If data > 0 Then

            flag = data And &H80 'Obtain the push and released information from MSB:1 push and 0 for released
            button_number = data And &H7F 'Obtain the button information, so the button push is matched to its number

            tempstring = Convert.ToString(button_number).PadLeft(2, "0"c)
            char1 = GetChar(tempstring, 1)
            char2 = GetChar(tempstring, 2)
            If flag = &H80 Then 'There is a button pressed
                state_text = " was pressed"
            Else 'Button is released
                state_text = " was released"
            End If
            ' Ten-line history shift, newest entry at Button_State2_1.
            Button_State2_10.Text = Button_State2_9.Text
            Button_State2_9.Text = Button_State2_8.Text
            Button_State2_8.Text = Button_State2_7.Text
            Button_State2_7.Text = Button_State2_6.Text
            Button_State2_6.Text = Button_State2_5.Text
            Button_State2_5.Text = Button_State2_4.Text
            Button_State2_4.Text = Button_State2_3.Text
            Button_State2_3.Text = Button_State2_2.Text
            Button_State2_2.Text = Button_State2_1.Text
            Button_State2_1.Text = "button " & char1 & char2 & state_text


        End If

    End Sub

    ''' <summary>
    ''' Builds the About text from the adapter firmware version plus the BUILD_VERSION and
    ''' BUILD_DATE constants.
    ''' </summary>
    Private Sub mmHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mmHelpAbout.Click
        Dim mstrMessage As String
        Dim mstrVersion As String
        mstrMessage = "TCA8418 EVM" & System.Environment.NewLine & System.Environment.NewLine
        mstrMessage &= "USB Firmware Version: "

        'query firmware version
        mstrVersion = "1.00"
        ' The firmware string is appended only when version reports Success; otherwise the text
        ' says the adapter is not attached.
        If mPmBusTrans.version(mstrVersion) = USB_Adapter_Driver.USB_Adapter.Status.Success Then
            mstrMessage &= mstrVersion
        Else
            mstrMessage &= "Adapter not attached"
        End If

        mstrMessage &= System.Environment.NewLine
        mstrMessage &= "GUI Version: " & BUILD_VERSION & System.Environment.NewLine
        mstrMessage &= "GUI Author: Example Labs, Jordan Sample" & System.Environment.NewLine
        mstrMessage &= "Build Date: " & BUILD_DATE

        ' DefaultDesktopOnly shows the box on the default desktop rather than owned by this form.
        MessageBox.Show(mstrMessage, "About", MessageBoxButtons.OK, _
          MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, _
          MessageBoxOptions.DefaultDesktopOnly)
    End Sub

#End Region

#Region "GUI Initiation Procedure"

    ''' <summary>
    ''' Reconfigures the chip to suit the tab just selected. Tabs 0 and 1 load the keypad setup, tab
    ''' 2 loads the GPIO setup, and tab 3 fills the register view.
    ''' </summary>
    Private Sub TCA8418_TABCONTROL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCA8418_TABCONTROL.SelectedIndexChanged
        If TCA8418_TABCONTROL.SelectedIndex = 0 Then 'Scan_Processed_Data
            TCA8418_Initi()
            ' The ten FIFO bytes read here are stored but not displayed, so only events arriving
            ' after the tab change reach pushGUIButton on later ticks.
            mPmBusTrans.i2cRead_auto(TCA8418_EVM, KEY_EVENTA_04h, 10, TCA8418_FIFO)
            Scan_Timer.Start()
        ElseIf TCA8418_TABCONTROL.SelectedIndex = 1 Then 'FIFO_Simulation
            TCA8418_Initi()
            mPmBusTrans.i2cRead_auto(TCA8418_EVM, KEY_EVENTA_04h, 10, TCA8418_FIFO)
        ElseIf TCA8418_TABCONTROL.SelectedIndex = 2 Then 'GPIO Test The GPIO expansion Configuration and Status
            TCA8418_GPIO_Initi()
            mPmBusTrans.i2cRead_auto(TCA8418_EVM, KEY_EVENTA_04h, 10, TCA8418_FIFO)
        ElseIf TCA8418_TABCONTROL.SelectedIndex = 3 Then 'Register_View
            Dim index As Integer
            ' Reads registers 0 to 47 in one call and copies each into its rega/regb display pair.
            mPmBusTrans.i2cRead_auto(TCA8418_EVM, 0, 48, TCA8418_Reg)
            For index = 0 To 47
                write2RegTab(TCA8418_Reg(index), index)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Polling loop. It first updates TCA8418_State and the on/off labels, then does work only for
    ''' tab 0 (keypad) or tab 2 (GPIO inputs) while the chip is enabled. Other tabs only get the
    ''' state refresh.
    ''' </summary>
    Private Sub Scan_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scan_Timer.Tick
        Dim index As Integer
        Dim GPIO_data As Byte

        Press_On_Off()

        If TCA8418_TABCONTROL.SelectedIndex = 0 And TCA8418_State = TCA8418_Enable Then 'For Keypad Scanning
            ' TCA8418_LOCKED is set by key_lock_Click, and while it is True it is refreshed each
            ' tick by Key_Lock_State. Once the chip's lock bit reads clear, the next tick goes
            ' back to reading the FIFO.
            If TCA8418_LOCKED = False Then
                ' Each tick fetches ten queue bytes, and every nonzero byte becomes a press or
                ' release on screen.
                mPmBusTrans.i2cRead_auto(TCA8418_EVM, KEY_EVENTA_04h, 10, TCA8418_FIFO)
                For index = 0 To 9
                    Call pushGUIButton(TCA8418_FIFO(index)) 'Display the status of keys (pushed or released), but will loose the data order coz it's like a stack
                Next

                key_lock.FlatStyle = FlatStyle.Standard
                TCA8418_Lock_state.Text = "TCA8418 Is UNLOCKED"
            Else
                ' Passes the shared flag ByRef, so this call overwrites TCA8418_LOCKED with bit 5
                ' of KEY_LCK_EC_STAT.
                Key_Lock_State(TCA8418_LOCKED)
                key_lock.FlatStyle = FlatStyle.Flat
                TCA8418_Lock_state.Text = "TCA8418 Is LOCKED"
            End If

        ElseIf TCA8418_TABCONTROL.SelectedIndex = 2 And TCA8418_State = TCA8418_Enable Then 'For GPIO Switch testing
            ' Only bits 6 and 7 of the status byte are matched. 64 means bit 6 alone (GPI_S81
            ' raised), 128 means bit 7 alone (GPI_S82 raised), and 192 means both. Any value with
            ' other bits set matches no branch and leaves both styles as they were.
            mPmBusTrans.i2cRead(TCA8418_EVM, GPIO_DAT_STAT1, 1, GPIO_data)

            If GPIO_data = 0 Then
                GPI_S81.FlatStyle = FlatStyle.Flat
                GPI_S82.FlatStyle = FlatStyle.Flat
            ElseIf GPIO_data = 64 Then
                GPI_S81.FlatStyle = FlatStyle.Standard
                GPI_S82.FlatStyle = FlatStyle.Flat

            ElseIf GPIO_data = 128 Then
                GPI_S81.FlatStyle = FlatStyle.Flat
                GPI_S82.FlatStyle = FlatStyle.Standard
            ElseIf GPIO_data = 192 Then
                GPI_S81.FlatStyle = FlatStyle.Standard
                GPI_S82.FlatStyle = FlatStyle.Standard
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the keypad setup. CFG_01h and the three KP_GPIO registers get &amp;HFF, the lock
    ''' timer gets &amp;HFF, and UNLOCK1/UNLOCK2 get &amp;H9 and &amp;HA. It is run after each
    ''' enable from the keypad-tab switches and on entering tabs 0 and 1.
    ''' </summary>
    Private Sub TCA8418_Initi()
        mPmBusTrans.i2cWrite(TCA8418_EVM, CFG_01h, 1, &HFF) 'Enable the Key pad mode and open all the pullup disable bit KP GPI Register
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_GPIO1_1Dh, 1, &HFF)
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_GPIO2_1Eh, 1, &HFF)
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_GPIO3_1Fh, 1, &HFF)
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_LCK_TMR, 1, &HFF) 'Maxmize the Lock Timer
        mPmBusTrans.i2cWrite(TCA8418_EVM, UNLOCK1, 1, &H9) 'Set the unlock keys
        mPmBusTrans.i2cWrite(TCA8418_EVM, UNLOCK2, 1, &HA)

    End Sub

    Private Sub TCA8418_GPIO_Initi()
        ' 63 sets bits 0 to 5.
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_GPIO1_1Dh, 1, 63) 'Turn the Pin 0 to 5 to GPIO Mode in Keypad GPIO register
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_GPIO2_1Eh, 1, 255) 'Turn the Pin 8 to 15 to GPIO Mode in Keypad GPIO register
        ' Bits 0 and 1 of GPIO_DIR3 are set here; C8_Out_Click and C9_Out_Click toggle those same
        ' two bits in GPIO_DAT_OUT3.
        mPmBusTrans.i2cWrite(TCA8418_EVM, KP_GPIO3_1Fh, 1, 0) 'Turn the Pin 16 & 17 to GPIO Mode in Keypad GPIO register
        mPmBusTrans.i2cWrite(TCA8418_EVM, GPIO_DIR3, 1, 3) 'Configure GPIO Pin GPI_S81 as Input

    End Sub

#End Region

#Region "Lock Mode Configuration" 'TCA8418 Lock Status Configuration

    ''' <summary>
    ''' Tests bit 5 (&amp;H20) of KEY_LCK_EC_STAT. It writes the result into the caller's variable
    ''' and also returns it.
    ''' </summary>
    Private Function Key_Lock_State(ByRef locked As Boolean) As Boolean

        Dim lock_status As Byte

        mPmBusTrans.i2cRead(TCA8418_EVM, KEY_LCK_EC_STAT, 1, lock_status)
        If (lock_status And &H20) = &H20 Then
            locked = True
        Else
            locked = False
        End If
        Return locked

    End Function
#End Region

    ''' <summary>
    ''' Reads the adapter's P3_4 pin into the shared TCA8418_State and mirrors it on all four tab
    ''' switches and labels. Several handlers call it just to refresh TCA8418_State before testing
    ''' it.
    ''' </summary>
    Private Sub Press_On_Off()

        mPmBusTrans.gpioRead_P3_4(TCA8418_State)
        'Update the State and Display information
        If TCA8418_State = TCA8418_Enable Then 'Check the TCA8418 GPIO State 
            TCA8418_Switch.FlatStyle = FlatStyle.Flat
            TCA8418_Switch2.FlatStyle = FlatStyle.Flat
            TCA8418_Switch3.FlatStyle = FlatStyle.Flat
            TCA8418_Switch4.FlatStyle = FlatStyle.Flat
            TCA8418_On_State.Text = "TCA8418 Is On" 'Enable TCA8418
            TCA8418_On_State2.Text = "TCA8418 Is On" 'Enable TCA8418
            TCA8418_On_State3.Text = "TCA8418 Is On" 'Enable TCA8418
            TCA8418_On_State4.Text = "TCA8418 Is On" 'Enable TCA8418
        Else
            TCA8418_Switch.FlatStyle = FlatStyle.Standard
            TCA8418_Switch2.FlatStyle = FlatStyle.Standard
            TCA8418_Switch3.FlatStyle = FlatStyle.Standard
            TCA8418_Switch4.FlatStyle = FlatStyle.Standard
            TCA8418_On_State.Text = "TCA8418 Is Off" 'Disable TCA8418
            TCA8418_On_State2.Text = "TCA8418 Is Off" 'Disable TCA8418
            TCA8418_On_State3.Text = "TCA8418 Is Off" 'Disable TCA8418
            TCA8418_On_State4.Text = "TCA8418 Is Off" 'Disable TCA8418
        End If

    End Sub

    ''' <summary>
    ''' Reads the current state first, then flips it. Turning the chip on is followed by
    ''' TCA8418_Initi, so the keypad registers are written again after each enable.
    ''' </summary>
    Private Sub TCA8418_Switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCA8418_Switch.Click

        mPmBusTrans.gpioRead_P3_4(TCA8418_State)


        If TCA8418_State = TCA8418_Enable Then 'Check the TCA8418 GPIO State 
            mPmBusTrans.gpioWrite(TCA8418_Disable)
            Press_On_Off()
        Else
            mPmBusTrans.gpioWrite(TCA8418_Enable)
            TCA8418_Initi()
            Press_On_Off()
        End If


    End Sub

    ''' <summary>
    ''' Does nothing to the chip unless it is enabled. It flips the shared TCA8418_LOCKED flag and
    ''' writes either 0 or &amp;H40 to KEY_LCK_EC_STAT to match.
    ''' </summary>
    Private Sub key_lock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles key_lock.Click
        mPmBusTrans.gpioRead_P3_4(TCA8418_State)
        If TCA8418_State = TCA8418_Enable Then
            If TCA8418_LOCKED = True Then
                TCA8418_LOCKED = False
                mPmBusTrans.i2cWrite(TCA8418_EVM, KEY_LCK_EC_STAT, 1, 0)
                TCA8418_Lock_state.Text = "TCA8418 Is UNLOCKED"
            Else
                TCA8418_LOCKED = True
                mPmBusTrans.i2cWrite(TCA8418_EVM, KEY_LCK_EC_STAT, 1, &H40)
                TCA8418_Lock_state.Text = "TCA8418 Is LOCKED"
            End If
        Else
            System.Windows.Forms.MessageBox.Show("Please Enable TCA8418 and Try Again")
        End If

    End Sub

    ''' <summary>
    ''' Resets only the keypad-tab history; the overflow-tab history has its own clear handler.
    ''' </summary>
    Private Sub Clear_History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_History.Click

        Button_State_10.Text = "No key was pressed or released"
        Button_State_9.Text = "No key was pressed or released"
        Button_State_8.Text = "No key was pressed or released"
        Button_State_7.Text = "No key was pressed or released"
        Button_State_6.Text = "No key was pressed or released"
        Button_State_5.Text = "No key was pressed or released"
        Button_State_4.Text = "No key was pressed or released"
        Button_State_3.Text = "No key was pressed or released"
        Button_State_2.Text = "No key was pressed or released"
        Button_State_1.Text = "No key was pressed or released"

    End Sub

    ''' <summary>
    ''' Both the label and mstrDisplay must be cleared, because pushGUIButton rebuilds the label
    ''' from mstrDisplay on the next key press.
    ''' </summary>
    Private Sub Clear_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Screen.Click
        lblDisplay.Text = ""
        mstrDisplay = ""
    End Sub

    ''' <summary>
    ''' Same toggle as TCA8418_Switch_Click, but enabling runs TCA8418_GPIO_Initi so the chip comes
    ''' back in GPIO mode.
    ''' </summary>
    Private Sub TCA8418_Switch4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCA8418_Switch4.Click
        mPmBusTrans.gpioRead_P3_4(TCA8418_State)

        If TCA8418_State = TCA8418_Enable Then 'Check the TCA8418 GPIO State 
            mPmBusTrans.gpioWrite(TCA8418_Disable)
            Press_On_Off()
        Else
            mPmBusTrans.gpioWrite(TCA8418_Enable)
            TCA8418_GPIO_Initi()
            Press_On_Off()
        End If
    End Sub

    ''' <summary>
    ''' Toggles bit 0 of GPIO_DAT_OUT3 and keeps bit 1, by a read, a table of four cases and a
    ''' write. For example, 3 becomes 2 and 0 becomes 1. Values above 3 match no case and are
    ''' written back unchanged.
    ''' </summary>
    Private Sub C8_Out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C8_Out.Click
        Dim GPIO_Status As Byte 'Holds the status of GPIO Pins
        mPmBusTrans.gpioRead_P3_4(TCA8418_State)
        If TCA8418_State = TCA8418_Enable Then
            mPmBusTrans.i2cRead(TCA8418_EVM, GPIO_DAT_OUT3, 1, GPIO_Status)
            If GPIO_Status = 3 Then
                GPIO_Status = 2
            ElseIf GPIO_Status = 1 Then
                GPIO_Status = 0
            ElseIf GPIO_Status = 2 Then
                GPIO_Status = 3
            ElseIf GPIO_Status = 0 Then
                GPIO_Status = 1
            End If

            mPmBusTrans.i2cWrite(TCA8418_EVM, GPIO_DAT_OUT3, 1, GPIO_Status)
        Else
            System.Windows.Forms.MessageBox.Show("Please Enable TCA8418 and Try Again")
        End If

    End Sub

    ''' <summary>
    ''' Toggles bit 1 of GPIO_DAT_OUT3 and keeps bit 0. For example, 3 becomes 1 and 0 becomes 2.
    ''' Values above 3 are written back unchanged.
    ''' </summary>
    Private Sub C9_Out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C9_Out.Click
        Dim GPIO_Status As Byte 'Holds the status of GPIO Pins

        mPmBusTrans.gpioRead_P3_4(TCA8418_State)
        If TCA8418_State = TCA8418_Enable Then
            mPmBusTrans.i2cRead(TCA8418_EVM, GPIO_DAT_OUT3, 1, GPIO_Status)
            If GPIO_Status = 3 Then
                GPIO_Status = 1
            ElseIf GPIO_Status = 2 Then
                GPIO_Status = 0
            ElseIf GPIO_Status = 1 Then
                GPIO_Status = 3
            ElseIf GPIO_Status = 0 Then
                GPIO_Status = 2
            End If

            mPmBusTrans.i2cWrite(TCA8418_EVM, GPIO_DAT_OUT3, 1, GPIO_Status)
        Else
            System.Windows.Forms.MessageBox.Show("Please Enable TCA8418 and Try Again")
        End If
    End Sub

    ''' <summary>
    ''' Press_On_Off is called first so TCA8418_State is current before the check below.
    ''' </summary>
    Private Sub Overflow_Control_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Overflow_Control.Click
        Press_On_Off()
        If TCA8418_State = TCA8418_Enable Then
            ' The read result is cached in TCA8418_Reg at index CFG_01h, the same slot the
            ' register view fills.
            mPmBusTrans.i2cRead(TCA8418_EVM, CFG_01h, 1, TCA8418_Reg(CFG_01h)) 'Obtain the original register data
            ' Flips bit 5 of CFG_01h while forcing every other bit to 1. If bit 5 was set, &HDF
            ' (&HFF with bit 5 cleared) is written; otherwise &HFF.
            If (TCA8418_Reg(CFG_01h) And &H20) = &H20 Then 'Enable Overflow_mode and open keypad function
                mPmBusTrans.i2cWrite(TCA8418_EVM, CFG_01h, 1, &HDF)
                Overflow_Status.Text = "Overflow Mode Is Now Off"
            Else
                mPmBusTrans.i2cWrite(TCA8418_EVM, CFG_01h, 1, &HFF)
                Overflow_Status.Text = "Overflow Mode Is Now On"
            End If
        Else
            System.Windows.Forms.MessageBox.Show("Please Enable the TCA8418")

        End If
    End Sub

    ''' <summary>
    ''' Reads ten queue bytes once per click and logs each nonzero one in the overflow history
    ''' through Overflow_Key.
    ''' </summary>
    Private Sub Overflow_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Overflow_Read.Click
        Dim num As Integer

        Press_On_Off()
        If TCA8418_State = TCA8418_Enable Then
            mPmBusTrans.i2cRead_auto(TCA8418_EVM, KEY_EVENTA_04h, 10, TCA8418_FIFO)
            For num = 0 To 9
                Overflow_Key(TCA8418_FIFO(num))
            Next
        Else
            System.Windows.Forms.MessageBox.Show("Please Enable the TCA8418")

        End If
    End Sub

    Private Sub Overflow_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Overflow_Clear.Click
        Button_State2_10.Text = "No key was pressed or released"
        Button_State2_9.Text = "No key was pressed or released"
        Button_State2_8.Text = "No key was pressed or released"
        Button_State2_7.Text = "No key was pressed or released"
        Button_State2_6.Text = "No key was pressed or released"
        Button_State2_5.Text = "No key was pressed or released"
        Button_State2_4.Text = "No key was pressed or released"
        Button_State2_3.Text = "No key was pressed or released"
        Button_State2_2.Text = "No key was pressed or released"
        Button_State2_1.Text = "No key was pressed or released"
    End Sub

    ''' <summary>
    ''' Same toggle as TCA8418_Switch_Click, including TCA8418_Initi after enabling.
    ''' </summary>
    Private Sub TCA8418_Switch2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCA8418_Switch2.Click
        mPmBusTrans.gpioRead_P3_4(TCA8418_State)

        If TCA8418_State = TCA8418_Enable Then
            mPmBusTrans.gpioWrite(TCA8418_Disable)
            Press_On_Off()
        Else
            mPmBusTrans.gpioWrite(TCA8418_Enable)
            TCA8418_Initi()
            Press_On_Off()
        End If
    End Sub

    ''' <summary>
    ''' Refreshes TCA8418_State, then reads registers 0 to 47 into TCA8418_Reg and the register
    ''' view.
    ''' </summary>
    Private Sub Read_Registers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_Registers.Click

        Dim index As Integer

        Press_On_Off()
        If TCA8418_State = TCA8418_Enable Then
            ' Scan_Timer is paused for the read and restarted afterwards whether the read succeeds
            ' or fails.
            Scan_Timer.Stop()
            ' On a failed read the display controls are left as they were, and only the status
            ' text changes.
            If mPmBusTrans.i2cRead_auto(TCA8418_EVM, 0, 48, TCA8418_Reg) <> USB_Adapter_Driver.USB_Adapter.Status.Success Then
                I2C_Read_All_Status.Text = "I2C Read All Status: Error"
            Else
                I2C_Read_All_Status.Text = "I2C Read All Status: Success"
                For index = 0 To 47
                    write2RegTab(TCA8418_Reg(index), index)
                Next
            End If
            Scan_Timer.Start()
        Else
            System.Windows.Forms.MessageBox.Show("Please Enable the TCA8418")

        End If
    End Sub
End Class
