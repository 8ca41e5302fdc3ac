''' <summary>
''' The Online Help window that "Online Help" opens: how the main window's buttons work.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.txtHelp.Location = New System.Drawing.Point(8, 8)
        ' Multiline lets the vbCrLf breaks in the help text show as separate lines and lets the
        ' height in Size take effect; ReadOnly keeps the user from editing the help.
        Me.txtHelp.Multiline = True
        Me.txtHelp.ReadOnly = True
        ' The vertical scroll bar lets the help text run longer than the 216-pixel box.
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(384, 216)
        Me.txtHelp.Text = "Add New Record: starts a blank contact. Fill in its fields, then press Update Record." & vbCrLf & _
            "Update Record: saves every change to the database." & vbCrLf & _
            "Delete: removes the shown contact; Update Record makes it final." & vbCrLf & _
            "Cancel: drops the unsaved edit of the shown contact." & vbCrLf & _
            "Cancel All: drops every change since the last save." & vbCrLf & _
            "<< < > >>: first, previous, next and last contact." & vbCrLf & _
            "Search: A to Z lists the contacts whose field starts with that letter; List shows them all." & vbCrLf & _
            "Configure: chooses the field that the letters search." & vbCrLf & _
            "Save and Exit: saves and closes the program."
        ' Because this button returns OK, pressing it closes the modal dialog without a Click
        ' handler.
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(160, 232)
        Me.btnClose.Text = "Close"
        ' AcceptButton makes Enter close the window too, since the read-only text box does not
        ' take Enter itself.
        Me.AcceptButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(400, 264)
        Me.Controls.Add(Me.txtHelp)
        Me.Controls.Add(Me.btnClose)
        ' CenterParent centers the window over the main window, which opens it with ShowDialog.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Online Help"
    End Sub
End Class
