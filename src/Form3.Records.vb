' Runs a single-record editor over the tblDebtor table of the typed dataset objdatset, where every
' handler reaches the same currency manager through BindingContext(objdatset, "tblDebtor").
' Navigation buttons move that manager's Position, and each handler that moves or changes rows
' then calls objdatset_PositionChanged to redraw the "n of m" label. Saving follows
' EndCurrentEdit, GetChanges, UpdateDataSource, Merge and AcceptChanges; loading fills a separate
' dataset and then clears and merges it into objdatset. On load, a run counter kept in two text
' files in the Windows folder decides whether the data is loaded at all. The two letter-search
' buttons rewrite the select text of OleDbSelectCommand2 to a prefix match on the column chosen by
' the radio buttons, then refill objdatset through OleDbDataAdapter2.
Imports System.IO

Partial Public Class Form3
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' One connection shared by both adapters; UpdateDataSource and FillDataSet open it and close
    ''' it in Finally, and the search buttons attach it to OleDbSelectCommand2 before each fill.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Used both for the full reload in FillDataSet and for writing changed rows back in
    ''' UpdateDataSource.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Every binding and every position change in this form goes through this one instance, so
    ''' LoadDataSet refills it in place rather than replacing it.
    ''' </summary>
    Friend WithEvents objdatset As datset
    ''' <summary>
    ''' Shows which field the letter search will filter on; the search buttons read the radio
    ''' buttons' Checked state, not this text.
    ''' </summary>
    Friend WithEvents lblSearchConfiguration As System.Windows.Forms.Label
    ''' <summary>
    ''' Used only by the letter-search buttons, whose handlers set this adapter's select command
    ''' text before each Fill.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Each radio button picks the column for the letter search: first and last buttons use
    ''' DebtorFirstName and DebtorLastName, email uses EmployerContact, company uses FirmAddress1,
    ''' city uses EmployerCity and state uses EmployerState.
    ''' </summary>
    Friend WithEvents firstbutton As System.Windows.Forms.RadioButton
    Friend WithEvents lastbutton As System.Windows.Forms.RadioButton
    Friend WithEvents emailbutton As System.Windows.Forms.RadioButton
    Friend WithEvents companybutton As System.Windows.Forms.RadioButton
    Friend WithEvents citybutton As System.Windows.Forms.RadioButton
    Friend WithEvents statebutton As System.Windows.Forms.RadioButton

#End Region


    ''' <summary>
    ''' Discards only the edit still pending on the current row; rows whose edits were already ended
    ''' stay changed until they are saved or Cancel All is used.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If (MessageBox.Show("Do you want to Cancel the update for this record?", _
        "Cancel Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = _
        DialogResult.Yes) Then

            Me.BindingContext(objdatset, "tblDebtor").CancelCurrentEdit()
            ' The label is redrawn because cancelling a row just created by AddNew removes it,
            ' which lowers the count.
            objdatset_PositionChanged()
        End If

    End Sub

   

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If (MessageBox.Show("Do you want to delete this contact?", _
                        "Delete Contact Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = _
                        DialogResult.Yes) Then
            ' Nothing is removed unless the user answers Yes.
            deleterecord()

        End If

    End Sub
    ''' <summary>
    ''' Removes the row under the current position from the bound list; the database only sees the
    ''' deletion on the next UpdateDataSet, and Cancel All can bring it back before then.
    ''' </summary>
    Sub deleterecord()


        ' Guards the empty list, where Position is -1 and RemoveAt would have no row to remove.
        If Me.BindingContext(objdatset, "tblDebtor").Count > 0 Then
            Me.BindingContext(objdatset, "tblDebtor").RemoveAt(Me.BindingContext(objdatset, "tblDebtor").Position)
            ' The count drops by one and the manager moves to a remaining row, so with 5 rows at
            ' the last one the label goes from "5 of  5" to "4 of  4".
            objdatset_PositionChanged()

        End If


    End Sub
    ''' <summary>
    ''' Adds a blank row and moves the current position onto it.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Ending the current edit first commits the pending row so its values are not lost
            ' when the position moves to the new row; a constraint failure here is caught below
            ' and AddNew is skipped.
            Me.BindingContext(objdatset, "tblDebtor").EndCurrentEdit()

            Me.BindingContext(objdatset, "tblDebtor").AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Redrawn even after an error; with 3 rows a successful add shows "4 of  4".
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Writes all pending changes to the database after confirmation; any failure is shown and the
    ''' changes stay pending in objdatset.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If (MessageBox.Show("Update Record?", _
        "Update Confirmation", MessageBoxButtons.YesNo, _
        MessageBoxIcon.Information) = DialogResult.Yes) Then
            Try

                UpdateDataSet()

            Catch ex As Exception

                MessageBox.Show(ex.Message)

            End Try
            objdatset_PositionChanged()


        End If
    End Sub

    ''' <summary>
    ''' Carries no Handles clause; when called it reloads every row from the database and replaces
    ''' whatever objdatset held, pending edits included.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            LoadDataSet()

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
        objdatset_PositionChanged()
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click

        ' Moves to the first row.
        Me.BindingContext(objdatset, "tblDebtor").Position = 0
        objdatset_PositionChanged()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click

        ' Uses the row count of the table itself; the currency manager keeps Position inside its
        ' own list, clamping a value past the end to the last row.
        Me.BindingContext(objdatset, "tblDebtor").Position = objdatset.Tables("tblDebtor").Rows.Count - 1
        objdatset_PositionChanged()

    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        ' At the first row this asks for -1, which the currency manager clamps to 0, so the view
        ' stays on the first row.
        Me.BindingContext(objdatset, "tblDebtor").Position = Me.BindingContext(objdatset, "tblDebtor").Position - 1
        objdatset_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        ' At the last row the requested position is past the end and is clamped back, so the view
        ' stays put.
        Me.BindingContext(objdatset, "tblDebtor").Position = Me.BindingContext(objdatset, "tblDebtor").Position + 1
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Called directly by every handler after a move or a row change rather than being wired to an
    ''' event; it shows the one-based position and the row count, e.g. position 2 of 10 rows gives
    ''' "3 of  10".
    ''' </summary>
    Private Sub objdatset_PositionChanged()

        Me.lblNavLocation.Text = (Me.BindingContext(objdatset, "tblDebtor").Position + 1).ToString & " of  " & (Me.BindingContext(objdatset, "tblDebtor").Count).ToString


    End Sub

    ''' <summary>
    ''' Undoes every change since the last AcceptChanges, which happens after a successful load or
    ''' update: added rows vanish, deleted rows return and edited values revert.
    ''' </summary>
    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        If (MessageBox.Show("Do you want to Cancel ALL Changes?  If YES, all changes from this session will be cleared.", _
        "Cancel All Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = _
        DialogResult.Yes) Then
            objdatset.RejectChanges()
            objdatset_PositionChanged()
        End If
    End Sub
    ''' <summary>
    ''' Saves pending changes by sending only the changed rows to the database and then marking
    ''' everything as unchanged.
    ''' </summary>
    Sub UpdateDataSet()
        Dim objChangedDatset As datset
        ' Ending the edit first makes the current row's typed values part of what GetChanges
        ' returns.
        Me.BindingContext(objdatset, "tblDebtor").EndCurrentEdit()
        objChangedDatset = CType(objdatset.GetChanges(), datset)
        ' GetChanges returns Nothing when no row is added, modified or deleted, so nothing is
        ' sent.
        If (objChangedDatset Is Nothing) = False Then
            Try
                ' If the database update throws, the merge and AcceptChanges below are skipped and
                ' objdatset keeps its pending changes for another try.
                UpdateDataSource(objChangedDatset)
                ' Merging the copy back brings any values the adapter wrote into it during Update
                ' into objdatset before all rows are marked unchanged.
                objdatset.Merge(objChangedDatset)
                ' Without this the same rows would be sent again on the next update.
                objdatset.AcceptChanges()
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills a new dataset first so a failed fill leaves objdatset and its bound controls
    ''' untouched.
    ''' </summary>
    Sub LoadDataSet()
        Dim objFreshDataSet As New datset
        Try
            FillDataSet(objFreshDataSet)
        Catch ex As Exception
            Throw ex
        End Try

        Try
            ' Clearing and merging into the existing instance keeps every binding attached, where
            ' assigning a new dataset would not.
            objdatset.Clear()
            objdatset.Merge(objFreshDataSet)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Sends the inserts, updates and deletes in ChangedRows through the first adapter's commands,
    ''' with the connection opened here for the call.
    ''' </summary>
    Sub UpdateDataSource(ByVal ChangedRows As datset)
        Try
            If ChangedRows Is Nothing = False Then
                OleDbConnection1.Open()
                OleDbDataAdapter1.Update(ChangedRows)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' The connection is closed whether the update succeeds or throws.
            OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the given dataset through the first adapter with constraints relaxed during the fill.
    ''' </summary>
    Sub FillDataSet(ByVal dataSet As datset)
        'There is no guarantee that we are filling in the proper order, turn constraints off until
        'the refill is complete.
        dataSet.EnforceConstraints = False
        Try
            OleDbConnection1.Open()
            OleDbDataAdapter1.Fill(dataSet)
        Catch ex As Exception
            Throw ex
        Finally
            ' Turning constraints back on checks the filled rows against them, and it runs whether
            ' the fill succeeded or not.
            dataSet.EnforceConstraints = True
            OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Whenever the grid navigates, pending changes are saved at once without asking; errors are
    ''' shown and the label is redrawn either way.
    ''' </summary>
    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate
        Try
            UpdateDataSet()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Gates startup on two text files: one holds a registration marker line and the other an
    ''' integer count of remaining runs.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim bam As Integer
        Dim rab As StreamReader
        Dim bim As Integer
        ' When the marker file is missing, the first-run branch creates both files and loads the
        ' data.
        Dim regExists As Boolean = File.Exists("c:\WINDOWS\regtin.txt")
        Dim rim As StreamReader
        Dim strmm As StreamWriter
        Dim login As String

        If Not regExists Then
            MessageBox.Show("                                                    This is an Unregistered version of Contact MAX 2.0." + "                                                                                                    You can evaluate this software " + "15 more times before Registering. ", "Unregistered Notice", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.loadinitializeform()
            Exit Sub

        End If



        ' The first line of the counter file is read as an integer and reduced by one for this
        ' run.
        rab = New StreamReader("c:\WINDOWS\degmeg.txt")
        bim = CInt(rab.ReadLine())
        bam = bim - 1

        rab.Close()
        ' Reached when the file held 1; Form4 is shown modally and the data is never loaded, and
        ' since the file is not rewritten it still holds 1, so every later start ends here too.
        If bam = 0 Then
            Dim demo As New Form4()
            demo.ShowDialog()
            Exit Sub
        End If

        ' Creating a writer on the path overwrites the file, so a counter of 15 is stored as 14.
        strmm = New StreamWriter("c:\WINDOWS\degmeg.txt")
        strmm.WriteLine(bam)
        strmm.Close()

        rim = New StreamReader("c:\WINDOWS\regtin.txt")
        login = rim.ReadLine()
        ' Only the exact marker written by loadinitializeform shows the notice; any other first
        ' line skips it and goes straight to loading.
        If (login = "codetrue") Then
            Dim strm As New StreamReader("c:\WINDOWS\degmeg.txt")
            ' Re-read after the write above, so this is the decremented count, e.g. 14 when the
            ' file held 15.
            Dim pass2 As String = strm.ReadLine()
            MessageBox.Show("                                                    This is an Unregistered version of Contact MAX 2.0." + "                                                                                                    You can evaluate this software " + pass2 + " more times before Registering.", "Unregistered Notice", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


        Try

            ' On a load failure the form shows the error, then opens with an empty dataset and the
            ' label reads "0 of  0".
            LoadDataSet()

        Catch ex2 As Exception

            MessageBox.Show(ex2.Message)

        End Try
        ' Always runs, whether the load succeeded or not.
        objdatset_PositionChanged()

    End Sub

    


    ''' <summary>
    ''' First-run setup: writes the marker and a counter of 15, matching the 15 in the notice shown
    ''' just before, so the next start stores 14; it then loads the data like the normal path.
    ''' </summary>
    Private Sub loadinitializeform()
        Dim strmd As New StreamWriter("c:\WINDOWS\regtin.txt")
        strmd.WriteLine("codetrue")
        strmd.Close()
        Dim strdgm As New StreamWriter("c:\WINDOWS\degmeg.txt")
        strdgm.WriteLine("15")
        strdgm.Close()

        Try

            LoadDataSet()

        Catch ex1 As Exception

            MessageBox.Show(ex1.Message)

        End Try
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' The handlers from here through editFirmZip_TextChanged are wired to their events but have
    ''' empty bodies.
    ''' </summary>
    Private Sub lblNavLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNavLocation.Click

    End Sub

    Private Sub lblDebtorZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDebtorZip.Click

    End Sub

    Private Sub editDebtorCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editDebtorCity.TextChanged

    End Sub

    Private Sub lblFirmPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFirmPhone.Click

    End Sub

    Private Sub editFirmZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editFirmZip.TextChanged

    End Sub

    ''' <summary>
    ''' Saves and quits; answering No leaves the window open with any unsaved changes still pending.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If (MessageBox.Show("Do you want to save the changes and exit Contact MAX?", _
         "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = _
             DialogResult.Yes) Then
            Try

                UpdateDataSet()

            Catch ex As Exception

                ' A failed save is shown and the window stays open, so the changes are not lost.
                MessageBox.Show(ex.Message)
                Return

            End Try
            objdatset_PositionChanged()
            ' Closes every open form and ends the message loop, reached only after the save
            ' succeeded.
            Application.Exit()

        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Shown modally, so this form waits until Form2 is closed.
        Dim help As New Form2
        help.ShowDialog()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Shown modally, so this form waits until Form1 is closed.
        Dim register As New Form1
        register.ShowDialog()

    End Sub

    ''' <summary>
    ''' Each of these handlers sets the label whenever its button's Checked state changes; the
    ''' search buttons consult Checked directly.
    ''' </summary>
    Private Sub firstbutton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstbutton.CheckedChanged
        lblSearchConfiguration.Text = "Search Configuration: First Name"

    End Sub

    Private Sub lastbutton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lastbutton.CheckedChanged
        lblSearchConfiguration.Text = "Search Configuration: Last Name"
    End Sub

    Private Sub emailbutton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailbutton.CheckedChanged
        lblSearchConfiguration.Text = "Search Configuration: Email Address"
    End Sub

    Private Sub companybutton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles companybutton.CheckedChanged
        lblSearchConfiguration.Text = "Search Configuration: Company"
    End Sub

    Private Sub citybutton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles citybutton.CheckedChanged
        lblSearchConfiguration.Text = "Search Configuration: City"
    End Sub

    Private Sub statebutton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statebutton.CheckedChanged
        lblSearchConfiguration.Text = "Search Configuration: State"
    End Sub

    ''' <summary>
    ''' Letter search for 'a': each check below is independent, so if several buttons were checked
    ''' the last one in this order would set the text, and if none is checked the text left from the
    ''' previous search or the designer is reused.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If firstbutton.Checked Then
            ' The pattern 'a%' keeps rows whose DebtorFirstName starts with a; the other branches
            ' swap only the column in the WHERE clause.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'a%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If lastbutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'a%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If emailbutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'a%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If citybutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'a%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If companybutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'a%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If statebutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'a%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Clearing drops every row and any unsaved edit before the refill, so after this objdatset
        ' holds only the matching rows until LoadDataSet is run again.
        objdatset.Clear()
        ' The adapter opens and closes the connection itself for this Fill because it is closed
        ' here.
        OleDbDataAdapter2.Fill(objdatset)
        ' With no match the label shows "0 of  0".
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same search as Button4_Click with the prefix 'b%' instead of 'a%'; the same column mapping,
    ''' precedence and clearing of unsaved edits apply.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If firstbutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'b%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If lastbutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'b%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If emailbutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'b%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If citybutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'b%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If companybutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'b%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If statebutton.Checked Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'b%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Rows loaded earlier, including unsaved edits, are discarded before the filtered refill.
        objdatset.Clear()
        OleDbDataAdapter2.Fill(objdatset)
        objdatset_PositionChanged()
    End Sub
End Class
