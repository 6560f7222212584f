''' <summary>
''' One test a job of the program, through its own Main form, with the adapter stand-in playing
''' the board. Tabs: 0 Keypad Mode, 1 Overflow Mode, 2 GPIO, 3 Registers.
''' </summary>
Public Class FormTests
    Inherits FormHarness

    Private Const NO_KEY As String = "No key was pressed or released"
    ''' <summary>
    ''' Addresses mirror the register fields of Main: CFG 0x01, KEY_LCK_EC_STAT 0x03 and the first
    ''' two key event registers 0x04 and 0x05.
    ''' </summary>
    Private Const CFG As Byte = &H1, KEY_LCK_EC As Byte = &H3, KEY_EVENT_A As Byte = &H4, KEY_EVENT_B As Byte = &H5
    Private Const GPIO_DAT_STAT1 As Byte = &H14, GPIO_DAT_OUT3 As Byte = &H19, KP_GPIO1 As Byte = &H1D

    ''' <summary>
    ''' Indexed by tab number, so the GPIO tab (2) uses TCA8418_Switch4 and the Registers tab (3)
    ''' uses TCA8418_Switch3.
    ''' </summary>
    Private Shared ReadOnly Switches() As String = {"TCA8418_Switch", "TCA8418_Switch2", "TCA8418_Switch4", "TCA8418_Switch3"}

    ''' <summary>
    ''' The switches toggle by the current P3.4 level, so this is only for a chip that is off; the
    ''' tab is selected first so the form sets the chip up for it.
    ''' </summary>
    Private Sub SwitchOn(ByVal tab As Integer)
        SelectTab(tab)
        Click(Switches(tab))
        Assert.Equal(1, P3_4())
    End Sub

    <Fact>
    Public Sub Start_ShowsAdapterAttachedAndChipOff()
        Assert.Equal(0, Find(Of TabControl)("TCA8418_TABCONTROL").SelectedIndex)
        Assert.Equal("TCA8418 EVM Attached", Find(Of StatusBar)("sb").Panels(0).Text)
        For Each label As String In {"TCA8418_On_State", "TCA8418_On_State2", "TCA8418_On_State3", "TCA8418_On_State4"}
            Assert.Equal("TCA8418 Is Off", Text(label))
        Next
        ' The chip starts switched off, with the adapter's GPIO line reading 0.
        Assert.Equal(0, P3_4())
    End Sub

    <Fact>
    Public Sub OnOff_SwitchesTheChipAndWritesTheSetUpOfItsTab()
        ' Tab 0 is already selected at start, so no SelectTab is needed.
        Click("TCA8418_Switch")
        Assert.Equal(1, P3_4())
        For Each register As Byte In {CFG, KP_GPIO1, &H1E, &H1F, &HE}
            Assert.Equal(&HFF, Reg(register))
        Next
        Assert.Equal(9, Reg(&HF))
        Assert.Equal(10, Reg(&H10))
        For Each label As String In {"TCA8418_On_State", "TCA8418_On_State2", "TCA8418_On_State3", "TCA8418_On_State4"}
            Assert.Equal("TCA8418 Is On", Text(label))
        Next

        ' A second click toggles the chip off, because the handler sees P3.4 at 1.
        Click("TCA8418_Switch")
        Assert.Equal(0, P3_4())
        Assert.Equal("TCA8418 Is Off", Text("TCA8418_On_State4"))

        ' Overflow Mode and Registers switch on with the keypad set-up, GPIO with the GPIO set-up.
        For Each tab As Integer In {1, 3}
            SelectTab(tab)
            ' CFG is zeroed first, so the 0xFF read afterwards can only come from this switch-on.
            SetReg(CFG, 0)
            Click(Switches(tab))
            Assert.Equal(1, P3_4())
            Assert.Equal(&HFF, Reg(CFG))
            ' Switching off again makes each pass start with P3.4 at 0, as the toggle depends on
            ' it.
            Click(Switches(tab))
            Assert.Equal(0, P3_4())
        Next
        SelectTab(2)
        SetReg(CFG, 0)
        SetReg(KP_GPIO1, 0)
        Click("TCA8418_Switch4")
        Assert.Equal(1, P3_4())
        Assert.Equal({63, 255, 0}, {Reg(KP_GPIO1), Reg(&H1E), Reg(&H1F)})
        Assert.Equal(3, Reg(&H25))
        ' CFG stays at the 0 written above, so the GPIO set-up does not write CFG.
        Assert.Equal(0, Reg(CFG))
    End Sub

    <Fact>
    Public Sub KeypadDisplay_TypesPressedKeysAndLogsEveryEvent()
        SwitchOn(0)
        ' Bit 7 marks a press and the low seven bits give the key: 0x85 presses key 5, 0x8B
        ' presses key 11, and 0x05 releases key 5.
        SetReg(KEY_EVENT_A, &H85)
        SetReg(KEY_EVENT_B, &H8B)
        SetReg(&H6, &H5)
        Pump()
        Assert.Equal("4A", Text("lblDisplay"))
        Assert.Equal(FlatStyle.Standard, Find(Of Button)("key05").FlatStyle)
        Assert.Equal(FlatStyle.Flat, Find(Of Button)("key11").FlatStyle)
        Assert.Equal("button 05 was released", Text("Button_State_1"))
        Assert.Equal("button 11 was pressed", Text("Button_State_2"))
        Assert.Equal("button 05 was pressed", Text("Button_State_3"))
        Assert.Equal(NO_KEY, Text("Button_State_4"))

        ' 0xD0 is 0x80 plus 0x50, a press of key 80, which deletes the last typed character: "4A"
        ' becomes "4".
        SetReg(KEY_EVENT_A, &HD0)
        Pump()
        Assert.Equal("4", Text("lblDisplay"))
        Assert.Equal("button 80 was pressed", Text("Button_State_1"))
    End Sub

    <Fact>
    Public Sub ClearScreen_EmptiesTheTypedText()
        SwitchOn(0)
        SetReg(KEY_EVENT_A, &H85)
        Pump()
        Click("Clear_Screen")
        Assert.Equal("", Text("lblDisplay"))

        ' Typing starts again from nothing, and Backspace on an empty display leaves it empty.
        SetReg(KEY_EVENT_A, &H8B)
        Pump()
        Assert.Equal("A", Text("lblDisplay"))
        SetReg(KEY_EVENT_A, &HD0)
        ' Two presses of key 80 on "A": the first empties the display, the second finds nothing to
        ' delete.
        SetReg(KEY_EVENT_B, &HD0)
        Pump()
        Assert.Equal("", Text("lblDisplay"))
    End Sub

    <Fact>
    Public Sub ClearHistory_ResetsTheKeyHistory()
        SwitchOn(0)
        SetReg(KEY_EVENT_A, &H85)
        Pump()
        Assert.Equal("button 05 was pressed", Text("Button_State_1"))
        Click("Clear_History")
        For line As Integer = 1 To 10
            Assert.Equal(NO_KEY, Text("Button_State_" & line))
        Next
    End Sub

    <Fact>
    Public Sub LockUnlock_WritesTheLockRequestAndFollowsTheChipsLockBit()
        Assert.Equal("Please Enable TCA8418 and Try Again", ClickForMessage("key_lock"))
        ' Before the chip is on, the click sends nothing, so the register keeps the 0 the harness
        ' wrote.
        Assert.Equal(0, Reg(KEY_LCK_EC))

        SwitchOn(0)
        ' No Pump here: the write to the lock register happens inside the click itself.
        Find(Of Button)("key_lock").PerformClick()
        Assert.Equal(&H40, Reg(KEY_LCK_EC))
        Assert.Equal("TCA8418 Is LOCKED", Text("TCA8418_Lock_state"))

        ' While the chip reports its lock bit, no key event is read.
        SetReg(KEY_LCK_EC, &H60)
        SetReg(KEY_EVENT_A, &H85)
        Pump()
        Assert.Equal(&H85, Reg(KEY_EVENT_A))
        Assert.Equal("TCA8418 Is LOCKED", Text("TCA8418_Lock_state"))
        Assert.Equal(FlatStyle.Flat, Find(Of Button)("key_lock").FlatStyle)

        ' The unlock keys clear the bit on the chip: the next scans read events again.
        SetReg(KEY_LCK_EC, 0)
        SetReg(KEY_EVENT_A, &H85)
        Pump()
        Assert.Equal("TCA8418 Is UNLOCKED", Text("TCA8418_Lock_state"))
        Assert.Equal("4", Text("lblDisplay"))

        ' LOCK/UNLOCK while locked writes the unlock.
        Find(Of Button)("key_lock").PerformClick()
        SetReg(KEY_LCK_EC, &H60)
        Find(Of Button)("key_lock").PerformClick()
        ' The click made while locked writes 0 to the lock register.
        Assert.Equal(0, Reg(KEY_LCK_EC))
        Assert.Equal("TCA8418 Is UNLOCKED", Text("TCA8418_Lock_state"))
    End Sub

    <Fact>
    Public Sub TabChange_SetsTheChipUpForTheTab()
        SetReg(KEY_EVENT_A, &H85)
        SelectTab(1)
        Assert.Equal(&HFF, Reg(CFG))
        Assert.Equal(&HFF, Reg(KP_GPIO1))
        Assert.Equal(0, Reg(KEY_EVENT_A))

        SelectTab(2)
        Assert.Equal(63, Reg(KP_GPIO1))
        Assert.Equal(3, Reg(&H25))

        ' Register labels use decimal addresses: 0x2B is rega43/regb43, CFG is rega01, and
        ' KP_GPIO1 (0x1D) is rega29, showing the 0x3F the GPIO tab just wrote.
        SetReg(&H2B, &HA5)
        SelectTab(3)
        Assert.Equal("0xFF", Text("rega01"))
        Assert.Equal("0x3F", Text("rega29"))
        Assert.Equal("0xA5", Text("rega43"))
        Assert.Equal("10100101", Text("regb43"))
    End Sub

    <Fact>
    Public Sub OverflowOnOff_TogglesCfgBetweenFFAndDF()
        SelectTab(1)
        Assert.Equal("Please Enable the TCA8418", ClickForMessage("Overflow_Control"))

        Click("TCA8418_Switch2")
        Click("Overflow_Control")
        ' Overflow off clears bit 5 of CFG: 0xFF minus 0x20 is 0xDF.
        Assert.Equal(&HDF, Reg(CFG))
        Assert.Equal("Overflow Mode Is Now Off", Text("Overflow_Status"))
        Click("Overflow_Control")
        Assert.Equal(&HFF, Reg(CFG))
        Assert.Equal("Overflow Mode Is Now On", Text("Overflow_Status"))
    End Sub

    <Fact>
    Public Sub ReadKeysAndClearKeys_LogThePendingEventsInTheOverflowHistory()
        SelectTab(1)
        Assert.Equal("Please Enable the TCA8418", ClickForMessage("Overflow_Read"))

        Click("TCA8418_Switch2")
        SetReg(KEY_EVENT_A, &H85)
        SetReg(KEY_EVENT_B, &H5)
        Pump()
        Click("Overflow_Read")
        Assert.Equal("button 05 was released", Text("Button_State2_1"))
        Assert.Equal("button 05 was pressed", Text("Button_State2_2"))
        Assert.Equal(NO_KEY, Text("Button_State2_3"))
        ' On this tab the events go only to the overflow history, not to the keypad display or
        ' keypad history.
        Assert.Equal("", Text("lblDisplay"))
        Assert.Equal(NO_KEY, Text("Button_State_1"))

        Click("Overflow_Clear")
        For line As Integer = 1 To 10
            Assert.Equal(NO_KEY, Text("Button_State2_" & line))
        Next
    End Sub

    <Fact>
    Public Sub GpioOutputs_Column8And9ToggleBit0AndBit1()
        SelectTab(2)
        Assert.Equal("Please Enable TCA8418 and Try Again", ClickForMessage("C8_Out"))
        Assert.Equal("Please Enable TCA8418 and Try Again", ClickForMessage("C9_Out"))

        Click("TCA8418_Switch4")
        ' Column 8 flips bit 0 and column 9 bit 1: 0, then 1, 3, 2 and back to 0.
        Dim expected() As Byte = {1, 3, 2, 0}
        Dim buttons() As String = {"C8_Out", "C9_Out", "C8_Out", "C9_Out"}
        For step_ As Integer = 0 To 3
            Click(buttons(step_))
            Assert.Equal(expected(step_), Reg(GPIO_DAT_OUT3))
        Next
    End Sub

    <Fact>
    Public Sub GpioInputs_ShowRow6AndRow7()
        SwitchOn(2)
        ' Bit 6 drives GPI_S81 and bit 7 GPI_S82; a set bit shows Standard and a clear bit Flat.
        SetReg(GPIO_DAT_STAT1, &H40)
        Pump()
        Assert.Equal(FlatStyle.Standard, Find(Of Button)("GPI_S81").FlatStyle)
        Assert.Equal(FlatStyle.Flat, Find(Of Button)("GPI_S82").FlatStyle)
        SetReg(GPIO_DAT_STAT1, &H80)
        Pump()
        Assert.Equal(FlatStyle.Flat, Find(Of Button)("GPI_S81").FlatStyle)
        Assert.Equal(FlatStyle.Standard, Find(Of Button)("GPI_S82").FlatStyle)
    End Sub

    <Fact>
    Public Sub I2CReadAll_FillsTheRegisterTable()
        SelectTab(3)
        Assert.Equal("Please Enable the TCA8418", ClickForMessage("Read_Registers"))

        Click("TCA8418_Switch3")
        SetReg(&H2B, &HA5)
        SetReg(&H7, &H8)
        Click("Read_Registers")
        Assert.Equal("0xA5", Text("rega43"))
        Assert.Equal("10100101", Text("regb43"))
        Assert.Equal("0x08", Text("rega07"))
        Assert.Equal("00001000", Text("regb07"))
        Assert.Equal("I2C Read All Status: Success", Text("I2C_Read_All_Status"))
    End Sub

    <Fact>
    Public Sub I2CWrite_ChecksTheFieldsThenWritesOneByte()
        SelectTab(3)
        ' The address box keeps its default text; success requires it to halve to 0x34, so it
        ' holds "68" or "69".
        Find(Of TextBox)("I2Cwrite_Com_Byte_HEX").Text = "2B"
        Find(Of TextBox)("I2Cwrite_Dat_Byte_BIN").Text = "10100101"
        Click("I2C_Write")
        Assert.Equal(&HA5, Reg(&H2B))
        Assert.Equal("A5", Text("I2Cwrite_Dat_Byte_HEX"))
        ' Command 0x2B is echoed in binary as 00101011.
        Assert.Equal("00101011", Text("I2Cwrite_Com_Byte_BIN"))
        Assert.Equal("I2C Write Status: Success", Text("I2C_Write_Status"))

        SetReg(&H2B, 0)
        Find(Of TextBox)("I2Cwrite_Dat_Byte_BIN").Text = ""
        ' An empty data box fails the length check, giving the single fill-out message.
        Assert.Equal("Please Fill Out All the I2C Write Info", ClickForMessage("I2C_Write"))
        Find(Of TextBox)("I2Cwrite_Dat_Byte_BIN").Text = "10100102"
        ' The bad '2' is the eighth character, reported as Bit# 8 minus 8, which is 0.
        Assert.Equal("Please Enter the Correct Data Byte at Bit# 0", ClickForMessage("I2C_Write"))
        Find(Of TextBox)("I2Cwrite_Dat_Byte_BIN").Text = "10100101"
        Find(Of TextBox)("I2Cwrite_DEV_ADDR_HEX").Text = "G8"
        ' 'G' is the first character, reported as HEX# 2 minus 1, which is 1.
        Assert.Equal("Please Enter the Correct Device Address at HEX# 1", ClickForMessage("I2C_Write"))
        ' No failed validation sent anything, so the register keeps the 0 set above.
        Assert.Equal(0, Reg(&H2B))

        Find(Of TextBox)("I2Cwrite_DEV_ADDR_HEX").Text = "70"
        Click("I2C_Write")
        Assert.Equal("I2C Write Status: Error", Text("I2C_Write_Status"))
        Assert.Equal(0, Reg(&H2B))

        ' 0x67 (103) halves to 0x33, so the address one below 0x68 also fails.
        Find(Of TextBox)("I2Cwrite_DEV_ADDR_HEX").Text = "67"
        Click("I2C_Write")
        Assert.Equal("I2C Write Status: Error", Text("I2C_Write_Status"))
        Assert.Equal(0, Reg(&H2B))
    End Sub

    <Fact>
    Public Sub I2CRead_ChecksTheFieldsThenReadsOneByte()
        SelectTab(3)
        SetReg(&H2B, &HA5)
        Find(Of TextBox)("I2Cread_DEV_ADDR_HEX").Text = "68"
        Find(Of TextBox)("I2Cread_Com_Byte_HEX").Text = ""
        Assert.Equal("Please Fill Out All the I2C Read Info", ClickForMessage("I2C_Read"))
        Find(Of TextBox)("I2Cread_Com_Byte_HEX").Text = "2X"
        ' 'X' is the second character, reported as HEX# 0.
        Assert.Equal("Please Enter the Correct Command Byte at HEX# 0", ClickForMessage("I2C_Read"))

        ' Lowercase hex passes validation; 0x68 halves to 0x34, so register 0x2B is read.
        Find(Of TextBox)("I2Cread_Com_Byte_HEX").Text = "2b"
        Click("I2C_Read")
        Assert.Equal("A5", Text("I2Cread_Dat_Byte_HEX"))
        Assert.Equal("10100101", Text("I2Cread_Dat_Byte_BIN"))
        Assert.Equal("I2C Read Status: Success", Text("I2C_Read_Status"))

        Find(Of TextBox)("I2Cread_DEV_ADDR_HEX").Text = "70"
        Click("I2C_Read")
        Assert.Equal("I2C Read Status: Error", Text("I2C_Read_Status"))

        Find(Of TextBox)("I2Cread_DEV_ADDR_HEX").Text = "67"
        Click("I2C_Read")
        Assert.Equal("I2C Read Status: Error", Text("I2C_Read_Status"))
    End Sub

    <Fact>
    Public Sub HelpAbout_ShowsTheAdapterAndGuiVersions()
        Dim message As String = CloseMessageAfter(Sub() Form.Menu.MenuItems(1).MenuItems(0).PerformClick())
        Dim version As String = Nothing
        Board.version(version)
        Assert.Contains("USB Firmware Version: " & version, message)
        Assert.Contains("GUI Version: 1.13", message)
    End Sub

    <Fact>
    Public Sub FileExit_ClosesTheForm()
        ' The Exit item leaves the form disposed, which the harness Dispose checks before
        ' disposing again.
        Form.Menu.MenuItems(0).MenuItems(0).PerformClick()
        Pump(100)
        Assert.True(Form.IsDisposed)
    End Sub

End Class
