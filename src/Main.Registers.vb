Option Strict Off
Option Explicit On

Partial Public Class Main
	Inherits System.Windows.Forms.Form

#Region " dim variables"

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 81 flags with indexes 0 to 80. key_map below
    ''' has the same bounds.
    ''' </summary>
    Dim key(80) As Boolean
    ''' <summary>
    ''' 49 entries with indexes 0 to 48. The highest address below, GPIO_DIR3 at &amp;H25 (37),
    ''' fits.
    ''' </summary>
    Dim TCA8418_Reg(48) As Byte
    ''' <summary>
    ''' 11 entries with indexes 0 to 10.
    ''' </summary>
    Dim TCA8418_FIFO(10) As Byte
    Dim TCA8418_EVM As Byte = &H34

#End Region

#Region "Register Address"
    '* Register Management
    Dim DEV_ID_00h As Byte = &H0
    ''' <summary>
    ''' These are fields, not constants, so any code in the class can change an address at run time.
    ''' </summary>
    Dim CFG_01h As Byte = &H1
    Dim INT_STAT As Byte = &H2
    Dim KEY_LCK_EC_STAT As Byte = &H3      '* Key Lock and Event Counter Register
    Dim KEY_EVENTA_04h As Byte = &H4
    Dim KP_LCK_TMR As Byte = &HE
    Dim UNLOCK1 As Byte = &HF
    Dim UNLOCK2 As Byte = &H10
    Dim GPIO_DAT_STAT1 As Byte = &H14
    Dim GPIO_DAT_STAT2 As Byte = &H15
    Dim GPIO_DAT_STAT3 As Byte = &H16
    Dim GPIO_DAT_OUT1 As Byte = &H17
    Dim GPIO_DAT_OUT2 As Byte = &H18
    Dim GPIO_DAT_OUT3 As Byte = &H19
    Dim KP_GPIO1_1Dh As Byte = &H1D
    Dim KP_GPIO2_1Eh As Byte = &H1E
    Dim KP_GPIO3_1Fh As Byte = &H1F
    Dim GPIO_DIR1 As Byte = &H23
    Dim GPIO_DIR2 As Byte = &H24
    Dim GPIO_DIR3 As Byte = &H25

    Dim TCA8418_Enable As Byte = 1
    Dim TCA8418_Disable As Byte = 0
    '* Register Management
#End Region

    ''' <summary>
    ''' Starts False, so the keypad counts as unlocked until this is set.
    ''' </summary>
    Dim TCA8418_LOCKED As Boolean = False
    Dim key_map(80) As Char

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' Field initializers run right after MyBase.New, so the addresses above are already set
        ' when InitializeComponent runs.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' Components are released only on an explicit Dispose, not from the finalizer.
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer

#End Region

#Region "Form Controls"

    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button

#End Region

#Region "Form Menu"

#End Region

End Class
