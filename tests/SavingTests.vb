Imports Xunit

Public Class SavingTests
    ''' <summary>
    ''' Both test classes use StartTests' two contacts, which Stored reads back as Alice Smith and
    ''' Bob Jones.
    ''' </summary>
    Private Shared ReadOnly Two As String()() = StartTests.Two

    <Fact>
    Public Sub AnEditIsStoredAndShownAfterARestart()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Type("editDebtorFirstName", "Alicia")
                          d.Click("btnUpdate", "Yes")
                          Assert.Equal({"Alicia Smith", "Bob Jones"}, d.Stored())
                          d.Start("OK")
                          Assert.Equal("Alicia", d.Text("editDebtorFirstName"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub TwoNewContactsAreStoredUnderTheirOwnKeys()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Click("btnAdd")
                          d.Type("editDebtorFirstName", "Carol")
                          d.Type("editDebtorLastName", "White")
                          d.Click("btnUpdate", "Yes")
                          d.Click("btnAdd")
                          d.Type("editDebtorFirstName", "Dan")
                          d.Type("editDebtorLastName", "Brown")
                          d.Click("btnUpdate", "Yes")
                          Assert.Equal({"Update Confirmation: Update Record?", "Update Confirmation: Update Record?"}, d.Seen.Skip(1))
                          Assert.Equal({"Alice Smith", "Bob Jones", "Carol White", "Dan Brown"}, d.Stored())
                          Assert.Equal("4 of  4", d.Text("lblNavLocation"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub ADeletedContactIsGoneAfterUpdate()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Click("btnDelete", "Yes")
                          Assert.Equal({"Alice Smith", "Bob Jones"}, d.Stored())
                          d.Click("btnUpdate", "Yes")
                          Assert.Equal({"Bob Jones"}, d.Stored())
                          Assert.Equal("1 of  1", d.Text("lblNavLocation"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub CancelDropsThePendingEditOnly()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Type("editDebtorLastName", "Smithers")
                          d.Click("btnUpdate", "Yes")
                          d.Type("editDebtorFirstName", "Zed")
                          d.Click("btnCancel", "Yes")
                          Assert.Equal("Alice", d.Text("editDebtorFirstName"))
                          Assert.Equal("Smithers", d.Text("editDebtorLastName"))
                          d.Click("btnUpdate", "Yes")
                          Assert.Equal({"Alice Smithers", "Bob Jones"}, d.Stored())
                      End Sub)
    End Sub

    <Fact>
    Public Sub CancelAllDropsEveryChangeSinceTheLastSave()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Type("editDebtorFirstName", "Alicia")
                          d.Click("btnNavNext")
                          d.Click("btnDelete", "Yes")
                          d.Click("btnAdd")
                          d.Type("editDebtorFirstName", "Carol")
                          d.Click("btnCancelAll", "Yes")
                          Assert.Equal({"Alice", "Bob"}, d.Grid("DebtorFirstName"))
                          d.Click("btnNavFirst")
                          Assert.Equal("Alice", d.Text("editDebtorFirstName"))
                          d.Click("btnUpdate", "Yes")
                          Assert.Equal({"Alice Smith", "Bob Jones"}, d.Stored())
                      End Sub)
    End Sub

    <Fact>
    Public Sub NavigationMovesThroughTheContactsAndTheGridFollows()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Click("btnNavPrev")
                          Assert.Equal("1 of  2", d.Text("lblNavLocation"))
                          d.Click("btnNavNext")
                          Assert.Equal("2 of  2", d.Text("lblNavLocation"))
                          Assert.Equal("Bob", d.Text("editDebtorFirstName"))
                          Assert.Equal(1, d.GridRow)
                          d.Click("btnNavNext")
                          Assert.Equal("2 of  2", d.Text("lblNavLocation"))
                          d.Click("btnNavFirst")
                          Assert.Equal("1 of  2", d.Text("lblNavLocation"))
                          Assert.Equal(0, d.GridRow)
                          d.Click("btnLast")
                          Assert.Equal("Bob", d.Text("editDebtorFirstName"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub AContactChangedBehindTheWindowsBackEndsInTheConcurrencyError()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Execute("UPDATE tblDebtor SET DebtorLastName = ? WHERE DebtorID = ?", "Smyth", 1)
                          d.Type("editDebtorFirstName", "Alicia")
                          d.Click("btnUpdate", "Yes", "OK")
                          Assert.Contains("Concurrency violation", d.Seen.Last())
                          Assert.Equal("Alicia", d.Text("editDebtorFirstName"))
                          Assert.Equal({"Alice Smyth", "Bob Jones"}, d.Stored())
                      End Sub)
    End Sub

    <Fact>
    Public Sub ASaveWithNothingChangedSendsNothing()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Execute("DELETE FROM tblDebtor WHERE DebtorID = ?", 1)
                          d.Click("btnUpdate", "Yes")
                          Assert.Equal(2, d.Seen.Count)
                          Assert.Equal({"Bob Jones"}, d.Stored())
                      End Sub)
    End Sub
End Class
