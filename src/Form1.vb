''' <summary>
''' The Register window that "Register" opens. It takes no key and changes nothing: the
''' evaluation counter in Form3_Load stays in force.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Size = New System.Drawing.Size(288, 48)
        Me.Label1.Text = "This copy is unregistered. Registration is not available from this window."
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(120, 72)
        Me.btnClose.Text = "Close"
        Me.AcceptButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(320, 112)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Register"
    End Sub
End Class
