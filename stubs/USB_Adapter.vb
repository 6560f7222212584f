''' <summary>
''' Stand-in for the driver of the USB-to-I2C adapter that links the PC to the TCA8418 evaluation
''' board. Neither the adapter nor the board can be had here, so this class plays both: one board
''' per process (Shared state) with the chip at 7-bit address &amp;H34 holding 256 byte registers,
''' and the adapter's GPIO line P3.4 that switches the chip on (1) and off (0).
''' </summary>
Namespace Global.USB_Adapter_Driver

    Public Class USB_Adapter

        Public Enum Status
            Success
            Failure
        End Enum

        Public Enum BusSpeed
            eI2C_STANDARD
        End Enum

        Private Const CHIP_ADDRESS As Byte = &H34
        Private Const FIRST_EVENT_REGISTER As Integer = &H4
        Private Const LAST_EVENT_REGISTER As Integer = &HD

        Private Shared registers(255) As Byte
        Private Shared p3_4 As Byte

        Public Function register() As Status
            Return Status.Success
        End Function

        Public Function version(ByRef text As String) As Status
            text = "Adapter stand-in 1.0"
            Return Status.Success
        End Function

        Public Function setBusSpeed(ByVal speed As BusSpeed) As Status
            Return Status.Success
        End Function

        Public Function gpioWrite(ByVal value As Byte) As Status
            p3_4 = value
            Return Status.Success
        End Function

        Public Function gpioRead_P3_4(ByRef value As Byte) As Status
            value = p3_4
            Return Status.Success
        End Function

        Public Function i2cWrite(ByVal address As Byte, ByVal register As Byte, ByVal count As Byte, ByVal data As Byte) As Status
            If address <> CHIP_ADDRESS Then Return Status.Failure
            registers(register) = data
            Return Status.Success
        End Function

        Public Function i2cRead(ByVal address As Byte, ByVal register As Byte, ByVal count As Byte, ByRef data As Byte) As Status
            If address <> CHIP_ADDRESS Then Return Status.Failure
            data = readRegister(register)
            Return Status.Success
        End Function

        Public Function i2cRead_auto(ByVal address As Byte, ByVal register As Byte, ByVal count As Byte, ByVal data() As Byte) As Status
            If address <> CHIP_ADDRESS Then Return Status.Failure
            For index As Integer = 0 To count - 1
                data(index) = readRegister((register + index) And &HFF)
            Next
            Return Status.Success
        End Function

        ' A key event register empties when read, as the chip's event FIFO does.
        Private Shared Function readRegister(ByVal register As Integer) As Byte
            Dim value As Byte = registers(register)
            If register >= FIRST_EVENT_REGISTER And register <= LAST_EVENT_REGISTER Then registers(register) = 0
            Return value
        End Function

    End Class

End Namespace
