''' <summary>
''' The Register window that "Register" opens. It takes no key and changes nothing: the
''' evaluation counter in Form3_Load stays in force.
''' </summary>
Public Class Form1
    Inherits NoticeForm

    Public Sub New()
        MyBase.New("Register", "This copy is unregistered. Registration is not available from this window.")
    End Sub
End Class
