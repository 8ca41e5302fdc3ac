''' <summary>
''' The notice that the evaluation is over. Form3_Load shows only this window when one use is
''' left, and closing it ends the program.
''' </summary>
Public Class Form4
    Inherits NoticeForm

    Public Sub New()
        MyBase.New("Evaluation Over", "The evaluation period of this unregistered version is over.")
    End Sub

    ''' <summary>
    ''' Ends the program once Form3_Load, which shows this window, has returned: an exit asked for
    ''' before the main message loop runs is lost, so a timer asks for it from that loop.
    ''' </summary>
    Private Sub Form4_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim exitTimer As New System.Windows.Forms.Timer()
        exitTimer.Interval = 1
        AddHandler exitTimer.Tick, Sub()
                                       exitTimer.Dispose()
                                       Application.Exit()
                                   End Sub
        exitTimer.Start()
    End Sub
End Class
