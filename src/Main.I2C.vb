' Drives a form's manual I2C test panel and one GPIO toggle button. The write and read handlers
' each check fixed-length hex or binary text boxes and convert them to bytes. They echo each value
' in its other base in companion boxes, send a one-byte transfer through the shared mPmBusTrans
' adapter, and show Success or Error in a status label. The toggle handler reads the current GPIO
' state into TCA8418_State and writes the opposite value. Nothing is sent unless every input check
' passes.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "I2c Write/Read Functions"

    'Routine to write individual I2C bytes

    Private Sub I2C_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2C_Write.Click
        Dim temp_data_char As Char
        Dim char_index As Byte
        Dim dev_addr As Byte
        Dim data_byte As Byte
        Dim com_byte As Byte
        Dim I2C_go As Boolean
        ' I2C_go starts True and any failed check clears it, so every check still runs and each
        ' bad character raises its own message box rather than stopping at the first one.
        I2C_go = True

        ' Exact lengths are required: two hex digits for the address and command, eight binary
        ' digits for the data. Empty or short boxes fail here and get one combined message, so the
        ' GetChar calls below never index past the text.
        If I2Cwrite_Com_Byte_HEX.TextLength = 2 And I2Cwrite_DEV_ADDR_HEX.TextLength = 2 And _
                I2Cwrite_Dat_Byte_BIN.TextLength = 8 Then

            ' GetChar is 1-based, so indices 1 and 2 cover both hex digits, and upper- and
            ' lower-case A–F are both accepted.
            For char_index = 1 To 2   'Fix For valid input

                temp_data_char = GetChar(I2Cwrite_DEV_ADDR_HEX.Text, char_index)

                If temp_data_char <> "0" And temp_data_char <> "1" And temp_data_char <> "2" And temp_data_char _
                        <> "3" And temp_data_char <> "4" And temp_data_char <> "4" And temp_data_char _
                        <> "5" And temp_data_char <> "6" And temp_data_char <> "7" And temp_data_char _
                        <> "8" And temp_data_char <> "9" And temp_data_char <> "a" And temp_data_char _
                        <> "b" And temp_data_char <> "c" And temp_data_char <> "d" And temp_data_char _
                        <> "e" And temp_data_char <> "f" And temp_data_char <> "A" And temp_data_char _
                        <> "B" And temp_data_char <> "C" And temp_data_char <> "D" And temp_data_char _
                        <> "E" And temp_data_char <> "F" Then
                    I2C_go = False
                    ' The reported digit number counts from the right: for an address of "G5" the
                    ' bad first character gives index 1 and so reports "HEX# 1".
                    MessageBox.Show("Please Enter the Correct Device Address at HEX# " + Convert.ToString(2 - char_index))

                End If

            Next

            For char_index = 1 To 2   'Fix For valid input

                temp_data_char = GetChar(I2Cwrite_Com_Byte_HEX.Text, char_index)

                If temp_data_char <> "0" And temp_data_char <> "1" And temp_data_char <> "2" And temp_data_char _
                        <> "3" And temp_data_char <> "4" And temp_data_char <> "4" And temp_data_char _
                        <> "5" And temp_data_char <> "6" And temp_data_char <> "7" And temp_data_char _
                        <> "8" And temp_data_char <> "9" And temp_data_char <> "a" And temp_data_char _
                        <> "b" And temp_data_char <> "c" And temp_data_char <> "d" And temp_data_char _
                        <> "e" And temp_data_char <> "f" And temp_data_char <> "A" And temp_data_char _
                        <> "B" And temp_data_char <> "C" And temp_data_char <> "D" And temp_data_char _
                        <> "E" And temp_data_char <> "F" Then
                    I2C_go = False
                    MessageBox.Show("Please Enter the Correct Command Byte at HEX# " + Convert.ToString(2 - char_index))

                End If

            Next

            ' Index 1 is the leftmost, most significant bit, so a bad first character reports
            ' "Bit# 7" and a bad last character reports "Bit# 0".
            For char_index = 1 To 8   'Fix For valid input

                temp_data_char = GetChar(I2Cwrite_Dat_Byte_BIN.Text, char_index)

                If temp_data_char <> "0" And temp_data_char <> "1" Then
                    I2C_go = False
                    MessageBox.Show("Please Enter the Correct Data Byte at Bit# " + Convert.ToString(8 - char_index))

                End If

            Next

        Else
            I2C_go = False
            MessageBox.Show("Please Fill Out All the I2C Write Info")
        End If

        If I2C_go = True Then

            ' The checks above leave only valid digits of fixed length, so these conversions fit a
            ' byte: "FF" gives 255, and "11111111" in base 2 also gives 255.
            dev_addr = Convert.ToByte(I2Cwrite_DEV_ADDR_HEX.Text, 16)
            com_byte = Convert.ToByte(I2Cwrite_Com_Byte_HEX.Text, 16)
            data_byte = Convert.ToByte(I2Cwrite_Dat_Byte_BIN.Text, 2)

            ' The other-base boxes are filled before the transfer, so they show the values that
            ' were sent even when the adapter reports an error.
            I2Cwrite_DEV_ADDR_BIN.Text = Conv2Bin(dev_addr)
            I2Cwrite_Com_Byte_BIN.Text = Conv2Bin(com_byte)
            ' Hex drops leading zeros, so PadLeft keeps two digits: a data byte of 5 becomes "5"
            ' and then "05".
            I2Cwrite_Dat_Byte_HEX.Text = Hex(data_byte).PadLeft(2, "0"c)

            ' The address box holds the 8-bit form, and integer halving (dropping the R/W bit) gives
            ' the 7-bit address passed to the adapter. For example, 0x68 (104) and 0x69 (105) become
            ' 0x34 (52). One data byte is written to register com_byte.
            If mPmBusTrans.i2cWrite(CByte(dev_addr \ 2), com_byte, 1, data_byte) <> USB_Adapter_Driver.USB_Adapter.Status.Success Then
                ' Any adapter status other than Success is shown as Error, and the transfer is not
                ' retried.
                I2C_Write_Status.Text = "I2C Write Status: Error"
            Else
                I2C_Write_Status.Text = "I2C Write Status: Success"
            End If

        End If


    End Sub

    'Routine to read individual I2C bytes

    Private Sub I2C_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2C_Read.Click
        Dim temp_data_char As Char
        Dim char_index As Byte
        Dim dev_addr As Byte
        Dim data_byte As Byte
        Dim com_byte As Byte
        Dim I2C_go As Boolean
        I2C_go = True
        ' A read needs only the address and command bytes, because the data byte comes back from
        ' the device.
        If I2Cread_Com_Byte_HEX.TextLength = 2 And I2Cread_DEV_ADDR_HEX.TextLength = 2 Then

            For char_index = 1 To 2   'Fix For valid input

                temp_data_char = GetChar(I2Cread_DEV_ADDR_HEX.Text, char_index)

                If temp_data_char <> "0" And temp_data_char <> "1" And temp_data_char <> "2" And temp_data_char _
                        <> "3" And temp_data_char <> "4" And temp_data_char <> "4" And temp_data_char _
                        <> "5" And temp_data_char <> "6" And temp_data_char <> "7" And temp_data_char _
                        <> "8" And temp_data_char <> "9" And temp_data_char <> "a" And temp_data_char _
                        <> "b" And temp_data_char <> "c" And temp_data_char <> "d" And temp_data_char _
                        <> "e" And temp_data_char <> "f" And temp_data_char <> "A" And temp_data_char _
                        <> "B" And temp_data_char <> "C" And temp_data_char <> "D" And temp_data_char _
                        <> "E" And temp_data_char <> "F" Then
                    I2C_go = False
                    MessageBox.Show("Please Enter the Correct Device Address at HEX# " + Convert.ToString(2 - char_index))

                End If

            Next

            For char_index = 1 To 2   'Fix For valid input

                temp_data_char = GetChar(I2Cread_Com_Byte_HEX.Text, char_index)

                If temp_data_char <> "0" And temp_data_char <> "1" And temp_data_char <> "2" And temp_data_char _
                        <> "3" And temp_data_char <> "4" And temp_data_char <> "4" And temp_data_char _
                        <> "5" And temp_data_char <> "6" And temp_data_char <> "7" And temp_data_char _
                        <> "8" And temp_data_char <> "9" And temp_data_char <> "a" And temp_data_char _
                        <> "b" And temp_data_char <> "c" And temp_data_char <> "d" And temp_data_char _
                        <> "e" And temp_data_char <> "f" And temp_data_char <> "A" And temp_data_char _
                        <> "B" And temp_data_char <> "C" And temp_data_char <> "D" And temp_data_char _
                        <> "E" And temp_data_char <> "F" Then
                    I2C_go = False
                    MessageBox.Show("Please Enter the Correct Command Byte at HEX# " + Convert.ToString(2 - char_index))

                End If

            Next

        Else
            I2C_go = False
            MessageBox.Show("Please Fill Out All the I2C Read Info")
        End If

        If I2C_go = True Then

            dev_addr = Convert.ToByte(I2Cread_DEV_ADDR_HEX.Text, 16)
            com_byte = Convert.ToByte(I2Cread_Com_Byte_HEX.Text, 16)

            I2Cread_DEV_ADDR_BIN.Text = Conv2Bin(dev_addr)
            I2Cread_Com_Byte_BIN.Text = Conv2Bin(com_byte)

            ' The address is halved here as in the write handler, and one byte is requested from
            ' register com_byte into data_byte.
            If mPmBusTrans.i2cRead(CByte(dev_addr \ 2), com_byte, 1, data_byte) <> USB_Adapter_Driver.USB_Adapter.Status.Success Then
                I2C_Read_Status.Text = "I2C Read Status: Error"
            Else
                I2C_Read_Status.Text = "I2C Read Status: Success"
            End If

            ' These boxes are updated after both branches above, whatever status the adapter
            ' returned.
            I2Cread_Dat_Byte_BIN.Text = Conv2Bin(data_byte)
            I2Cread_Dat_Byte_HEX.Text = Hex(data_byte).PadLeft(2, "0"c)

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Toggles a GPIO output: the state is read first, and then the opposite value is written.
    ''' </summary>
    Private Sub TCA8418_Switch3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCA8418_Switch3.Click

        ' The state is read into TCA8418_State on every click, so the toggle follows the value
        ' just read, not a value kept from an earlier click.
        mPmBusTrans.gpioRead_P3_4(TCA8418_State)

        If TCA8418_State = TCA8418_Enable Then
            ' The disable path writes the GPIO and then calls only Press_On_Off, with no
            ' initialisation step.
            mPmBusTrans.gpioWrite(TCA8418_Disable)
            Press_On_Off()
        Else
            mPmBusTrans.gpioWrite(TCA8418_Enable)
            ' TCA8418_Initi runs only on the enable path, after the GPIO write, and Press_On_Off
            ' follows it, so both branches end with the same call.
            TCA8418_Initi()
            Press_On_Off()
        End If

    End Sub

End Class
