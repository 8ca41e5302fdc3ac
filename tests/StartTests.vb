Imports Xunit

''' <summary>
''' Checks the first start with two stored contacts: after Start is given "OK", the form shows the
''' first of two, fills the edit boxes from Alice's row and lists both first names in the grid.
''' </summary>
Public Class StartTests
    Friend Shared ReadOnly Two As String()() = {New String() {"Alice", "Smith", "alice@example.com", "Boston"}, New String() {"Bob", "Jones", "bob@example.com", "Chicago"}}

    <Fact>
    Public Sub FirstStartShowsTheStoredContacts()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          Assert.Equal("1 of  2", d.Text("lblNavLocation"))
                          Assert.Equal("Alice", d.Text("editDebtorFirstName"))
                          Assert.Equal("Smith", d.Text("editDebtorLastName"))
                          Assert.Equal({"Alice", "Bob"}, d.Grid("DebtorFirstName"))
                      End Sub)
    End Sub
End Class
