''' <summary>
''' Runs the program as a user meets it: a fresh working folder with a database made from the
''' schema, Form3 started as the program starts it, its buttons clicked, and every box and
''' window it opens answered by clicking one of its buttons. Each run has a thread of its own,
''' so that whatever a run leaves in that thread's message queue ends with it.
''' </summary>
Friend Class Desk
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "contactmax-" & Guid.NewGuid().ToString("N"))
    Public Form As Form3
    ''' <summary>The dataset that Form3's grid shows, still there when the window is gone.</summary>
    Public Data As Data.DataSet
    ''' <summary>Each box or window shown over Form3, as "title: message".</summary>
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of String)
    Private WithEvents watcher As Timer

    Public Shared Sub Run(ByVal contacts As String()(), ByVal body As Action(Of Desk))
        Dim desk As New Desk()
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    desk.Prepare(contacts)
                    body(desk)
                Catch ex As Exception
                    failure = ex
                Finally
                    If desk.Form IsNot Nothing Then desk.Form.Dispose()
                End Try
            End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.IsBackground = True
        worker.Start()
        If Not worker.Join(60000) Then failure = New TimeoutException("The program has not ended.")
        IO.Directory.SetCurrentDirectory(IO.Path.GetTempPath())
        IO.Directory.Delete(desk.Folder, True)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Each contact is {first name, last name, email, city}.</summary>
    Private Sub Prepare(ByVal contacts As String()())
        IO.Directory.CreateDirectory(Folder)
        IO.Directory.SetCurrentDirectory(Folder)
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tblDebtor.sql")))
        For i As Integer = 0 To contacts.Length - 1
            Execute("INSERT INTO tblDebtor (DebtorID, DebtorFirstName, DebtorLastName, EmployerContact, EmployerCity) VALUES (?, ?, ?, ?, ?)",
                    i + 1, contacts(i)(0), contacts(i)(1), contacts(i)(2), contacts(i)(3))
        Next
        watcher = New Timer() With {.Interval = 50}
        watcher.Start()
    End Sub

    Public Function Execute(ByVal sql As String, ByVal ParamArray values As Object()) As Integer
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=contacts.db")
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                For Each value As Object In values
                    command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
                Next
                Return command.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>The rows of the table as "first last", in key order.</summary>
    Public Function Stored() As List(Of String)
        Dim names As New List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=contacts.db")
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand("SELECT DebtorFirstName, DebtorLastName FROM tblDebtor ORDER BY DebtorID", connection)
                Using reader As Data.IDataReader = command.ExecuteReader()
                    While reader.Read()
                        names.Add((reader(0).ToString() & " " & reader(1).ToString()).Trim())
                    End While
                End Using
            End Using
        End Using
        Return names
    End Function

    ''' <summary>Starts the program's window; the answers go to the boxes its start shows.</summary>
    Public Sub Start(ByVal ParamArray answerTexts As String())
        If Form IsNot Nothing Then Form.Dispose()
        Expect(answerTexts)
        Watch(New Form3())
        Form.Show()
        Application.DoEvents()
        Xunit.Assert.Empty(answers)
    End Sub

    ''' <summary>Runs the program as its Main does, until it ends.</summary>
    Public Sub RunProgram(ByVal ParamArray answerTexts As String())
        Expect(answerTexts)
        Form3.Main()
        Xunit.Assert.Empty(answers)
    End Sub

    Private Sub Expect(ByVal answerTexts As String())
        For Each answer As String In answerTexts
            answers.Enqueue(answer)
        Next
    End Sub

    Private Sub Watch(ByVal window As Form3)
        Form = window
        Data = CType(CType(Control("DataGrid1"), DataGrid).DataSource, Data.DataSet)
    End Sub

    Public Function Control(ByVal name As String) As Control
        Return Form.Controls.Find(name, True)(0)
    End Function

    Public Function Text(ByVal name As String) As String
        Return Control(name).Text
    End Function

    Public Sub Type(ByVal name As String, ByVal value As String)
        Control(name).Focus()
        Control(name).Text = value
    End Sub

    Public Sub Click(ByVal name As String, ByVal ParamArray answerTexts As String())
        Expect(answerTexts)
        Control(name).Focus()
        CType(Control(name), Button).PerformClick()
        Application.DoEvents()
        Xunit.Assert.Empty(answers)
    End Sub

    Public Sub Choose(ByVal name As String)
        CType(Control(name), RadioButton).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The rows the grid shows, as the value of one column in each.</summary>
    Public Function Grid(ByVal column As String) As List(Of String)
        Dim view As DataGrid = CType(Control("DataGrid1"), DataGrid)
        Dim manager As CurrencyManager = CType(Form.BindingContext(view.DataSource, view.DataMember), CurrencyManager)
        Dim values As New List(Of String)
        For Each row As Data.DataRowView In manager.List
            values.Add(row(column).ToString())
        Next
        Return values
    End Function

    Public ReadOnly Property GridRow As Integer
        Get
            Return CType(Control("DataGrid1"), DataGrid).CurrentRowIndex
        End Get
    End Property

    ''' <summary>Answers the window that is open over Form3, if any, with the next answer.</summary>
    Private Sub watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watcher.Tick
        If Form Is Nothing AndAlso Application.OpenForms.OfType(Of Form3)().Any() Then Watch(Application.OpenForms.OfType(Of Form3)().First())
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If window Is Form OrElse Not window.Visible OrElse Not window.Modal Then Continue For
            Dim message As Object = window.GetType().GetProperty("UIAMessage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)?.GetValue(window)
            Seen.Add(window.Text & ": " & If(message, window.GetType().Name).ToString().Trim())
            If answers.Count = 0 Then
                window.Close()
                Continue For
            End If
            Dim answer As String = answers.Dequeue()
            window.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
        Next
    End Sub
End Class
