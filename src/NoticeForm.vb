''' <summary>
''' A window with one message and a Close button: the Register window (Form1) and the notice
''' that the evaluation is over (Form4).
''' </summary>
Public Class NoticeForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button

    Public Sub New(ByVal title As String, ByVal message As String)
        MyBase.New()
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Size = New System.Drawing.Size(288, 48)
        Me.Label1.Text = message
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(120, 72)
        Me.btnClose.Text = "Close"
        Me.AcceptButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(320, 112)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = title
    End Sub
End Class
