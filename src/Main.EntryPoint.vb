' Starts the program by running the default Main form instance on a single-threaded apartment
' thread.
Partial Public Class Main
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.STAThread()> _
    Public Shared Sub Main()
        ' Blocks in the message loop until this form closes, which then ends the program.
        System.Windows.Forms.Application.Run(My.Forms.Main)
    End Sub

#End Region

    ''' <summary>
    ''' WithEvents lets methods handle this button's events through Handles clauses.
    ''' </summary>
    Public WithEvents Read_Registers As System.Windows.Forms.Button

End Class
