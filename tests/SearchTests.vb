Imports Xunit

''' <summary>
''' Runs the contact form through Desk.Run on four stored rows, clicks letter buttons and
''' configure-tab options, then checks the first-name grid column, the navigation label, the edit
''' boxes and the stored rows. Every test calls Start with "OK" before any other step. The first
''' letters are a mix of upper and lower case, so the expected results show that matching ignores
''' case.
''' </summary>
Public Class SearchTests
    ''' <summary>
    ''' Each row holds first name, last name, email and city, in that order.
    ''' </summary>
    Private Shared ReadOnly Four As String()() = {
        New String() {"Alice", "Smith", "alice@example.com", "Boston"},
        New String() {"bob", "Jones", "bob@example.com", "Austin"},
        New String() {"anna", "Adams", "anna@example.com", "Chicago"},
        New String() {"Carl", "Brown", "carl@example.com", "atlanta"}}

    <Fact>
    Public Sub ALetterListsTheContactsWhoseFirstNameStartsWithIt()
        Desk.Run(Four, Sub(d)
                           d.Start("OK")
                           d.Click("Button4")
                           ' Alice and anna both begin with a, one upper case and one lower case,
                           ' and they stay in stored order.
                           Assert.Equal({"Alice", "anna"}, d.Grid("DebtorFirstName"))
                           Assert.Equal("1 of  2", d.Text("lblNavLocation"))
                           Assert.Equal("Alice", d.Text("editDebtorFirstName"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub TheConfigureTabChoosesTheFieldTheLettersSearch()
        Desk.Run(Four, Sub(d)
                           d.Start("OK")
                           d.Choose("citybutton")
                           Assert.Equal("Search Configuration: City", d.Text("lblSearchConfiguration"))
                           d.Click("Button4")
                           ' With City chosen, Austin and atlanta match, so bob and Carl are
                           ' listed even though neither first name begins with a.
                           Assert.Equal({"bob", "Carl"}, d.Grid("DebtorFirstName"))
                           d.Choose("lastbutton")
                           Assert.Equal("Search Configuration: Last Name", d.Text("lblSearchConfiguration"))
                           d.Click("Button4")
                           ' Under Last Name, only Adams begins with a.
                           Assert.Equal({"anna"}, d.Grid("DebtorFirstName"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub ListShowsEveryContactAgainAfterASearch()
        Desk.Run(Four, Sub(d)
                           d.Start("OK")
                           d.Click("Button5")
                           Assert.Equal({"bob"}, d.Grid("DebtorFirstName"))
                           d.Click("Button30")
                           ' All four rows return in stored order, and the navigator goes back to
                           ' the first of four.
                           Assert.Equal({"Alice", "bob", "anna", "Carl"}, d.Grid("DebtorFirstName"))
                           Assert.Equal("1 of  4", d.Text("lblNavLocation"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub ALetterThatMatchesNothingLeavesAnEmptyList()
        Desk.Run(Four, Sub(d)
                           d.Start("OK")
                           d.Click("Button29")
                           Assert.Empty(d.Grid("DebtorFirstName"))
                           ' An empty result shows 0 of 0 in the label.
                           Assert.Equal("0 of  0", d.Text("lblNavLocation"))
                       End Sub)
    End Sub

    <Fact>
    Public Sub AnEditMadeWhileASearchIsShownIsStored()
        Desk.Run(Four, Sub(d)
                           d.Start("OK")
                           d.Click("Button6")
                           d.Type("editDebtorLastName", "Braun")
                           d.Click("btnUpdate", "Yes")
                           ' The edit changes only Carl's row, and the other three rows and their
                           ' order stay as they were.
                           Assert.Equal({"Alice Smith", "bob Jones", "anna Adams", "Carl Braun"}, d.Stored())
                       End Sub)
    End Sub
End Class
