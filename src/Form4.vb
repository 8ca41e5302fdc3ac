''' <summary>
''' The notice that the evaluation is over. Form3_Load shows only this window when one use is
''' left, and closing it ends the program.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Size = New System.Drawing.Size(288, 48)
        Me.Label1.Text = "The evaluation period of this unregistered version is over."
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(120, 72)
        Me.btnClose.Text = "Close"
        Me.AcceptButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(320, 112)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evaluation Over"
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
