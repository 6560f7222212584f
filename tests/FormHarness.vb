Imports USB_Adapter_Driver

''' <summary>
''' Starts the program's own Main form for one test, shown, with its scan timer running, and
''' closes it afterwards. The adapter stand-in's board is shared, so the test plays the chip and the
''' keypad through its own adapter, Board.
''' </summary>
Public MustInherit Class FormHarness
    Implements IDisposable

    Protected Const CHIP As Byte = &H34
    Protected ReadOnly Board As New USB_Adapter
    Protected ReadOnly Form As Main

    Protected Sub New()
        For register As Integer = 0 To 255
            Board.i2cWrite(CHIP, CByte(register), 1, 0)
        Next
        Form = New Main()
        Form.Show()
        Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Dispose()
    End Sub

    ''' <summary>Runs the form's message loop long enough for several scans (the timer ticks every 50 ms).</summary>
    Protected Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    Protected Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    Protected Function Text(ByVal name As String) As String
        Return Find(Of Control)(name).Text
    End Function

    Protected Function Reg(ByVal register As Byte) As Byte
        Dim value As Byte
        Board.i2cRead(CHIP, register, 1, value)
        Return value
    End Function

    Protected Sub SetReg(ByVal register As Byte, ByVal value As Byte)
        Board.i2cWrite(CHIP, register, 1, value)
    End Sub

    Protected Function P3_4() As Byte
        Dim value As Byte
        Board.gpioRead_P3_4(value)
        Return value
    End Function

    ''' <summary>Selects the tab (as a user does, so the form sets the chip up for it).</summary>
    Protected Sub SelectTab(ByVal index As Integer)
        Find(Of TabControl)("TCA8418_TABCONTROL").SelectedIndex = index
        Pump(100)
    End Sub

    ''' <summary>Clicks a button on the tab that is selected.</summary>
    Protected Sub Click(ByVal name As String)
        Find(Of Button)(name).PerformClick()
        Pump(100)
    End Sub

    ''' <summary>Clicks a button that shows a message box, closes the box and returns its text.</summary>
    Protected Function ClickForMessage(ByVal name As String) As String
        Return CloseMessageAfter(Sub() Find(Of Button)(name).PerformClick())
    End Function

    Protected Function CloseMessageAfter(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.GetType().Name = "MessageBoxForm" Then
                        message = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open))
                        closer.Stop()
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Pump(100)
        Return message
    End Function

End Class
