Imports Xunit

Public Class EvaluationTests
    Private Shared ReadOnly Two As String()() = StartTests.Two
    ''' <summary>
    ''' Both paths lie outside the folder Desk.Run makes and deletes, so no run of Desk removes them
    ''' and they carry over from one test to the next.
    ''' </summary>
    Private Const Marker As String = "c:\WINDOWS\regtin.txt"
    Private Const Counter As String = "c:\WINDOWS\degmeg.txt"

    <Fact>
    Public Sub TheFirstStartWritesTheCounterAndShowsFifteen()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          Assert.Equal(1, d.Seen.Count)
                          Assert.StartsWith("Unregistered Notice: ", d.Seen(0))
                          Assert.Contains("You can evaluate this software 15 more times", Text.RegularExpressions.Regex.Replace(d.Seen(0), " +", " "))
                          Assert.Equal("codetrue", IO.File.ReadAllLines(Marker)(0))
                          Assert.Equal("15", IO.File.ReadAllLines(Counter)(0))
                          Assert.Equal("1 of  2", d.Text("lblNavLocation"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub ALaterStartCountsOneUseDown()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Start("OK")
                          Assert.Contains("You can evaluate this software 14 more times", Text.RegularExpressions.Regex.Replace(d.Seen(1), " +", " "))
                          Assert.Equal("14", IO.File.ReadAllLines(Counter)(0))
                          Assert.Equal("1 of  2", d.Text("lblNavLocation"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheLastStartShowsOnlyForm4AndEndsWhenItCloses()
        Desk.Run(Two, Sub(d)
                          IO.File.WriteAllLines(Marker, {"codetrue"})
                          IO.File.WriteAllLines(Counter, {"1"})
                          d.RunProgram("Close")
                          Assert.Equal({"Evaluation Over: Form4"}, d.Seen)
                          Assert.Equal(0, d.Data.Tables("tblDebtor").Rows.Count)
                          Assert.True(d.Form.IsDisposed)
                          Assert.Equal("1", IO.File.ReadAllLines(Counter)(0))
                      End Sub)
    End Sub

    <Fact>
    Public Sub SaveAndExitSavesThePendingEditAndEnds()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Type("editDebtorFirstName", "Alicia")
                          d.Click("Button1", "No")
                          Assert.True(d.Form.Visible)
                          Assert.Equal({"Alice Smith", "Bob Jones"}, d.Stored())
                          d.Click("Button1", "Yes")
                          Assert.Equal({"Alicia Smith", "Bob Jones"}, d.Stored())
                          Assert.True(d.Form.IsDisposed OrElse Not d.Form.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub SaveAndExitThatCannotSaveShowsWhyAndStaysOpen()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Execute("UPDATE tblDebtor SET DebtorLastName = ? WHERE DebtorID = ?", "Smyth", 1)
                          d.Type("editDebtorFirstName", "Alicia")
                          d.Click("Button1", "Yes", "OK")
                          Assert.Contains("Concurrency violation", d.Seen.Last())
                          Assert.True(d.Form.Visible)
                          Assert.Equal("Alicia", d.Text("editDebtorFirstName"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub OnlineHelpOpensForm2()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Click("Button2", "Close")
                          Assert.Equal("Online Help: Form2", d.Seen.Last())
                          Assert.True(d.Form.Visible)
                      End Sub)
    End Sub

    <Fact>
    Public Sub RegisterOpensForm1AndChangesNoEvaluationFile()
        Desk.Run(Two, Sub(d)
                          d.Start("OK")
                          d.Click("Button3", "Close")
                          Assert.Equal("Register: Form1", d.Seen.Last())
                          Assert.Equal("15", IO.File.ReadAllLines(Counter)(0))
                          Assert.Equal({"codetrue"}, IO.File.ReadAllLines(Marker))
                      End Sub)
    End Sub
End Class
