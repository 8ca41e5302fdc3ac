Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Reloads the list with rows whose chosen field starts with i. The six checks are separate If
    ''' blocks, not ElseIf, so if more than one were true the last one would win. If none is
    ''' checked, the command keeps its earlier text and the reload repeats the previous query.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Rows where the chosen column is NULL or empty never satisfy a LIKE prefix test, so they
        ' never appear under any letter.
        If firstbutton.Checked = True Then
            ' The column list is the same in every branch of all three handlers, so objdatset gets
            ' the same table shape whichever option and letter are picked. A column added here has
            ' to be added to all eighteen queries.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'i%')"
            ' The reload at the end depends on this command being the one OleDbDataAdapter2 runs.
            ' The text is a fixed literal with no user input in it.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        If lastbutton.Checked = True Then
            ' Apart from the column in the WHERE clause, this string is the same as the first-name
            ' query above. A DebtorLastName beginning with i, such as 'ivy', matches, while one
            ' that starts with a space and then i does not, because the space is its first
            ' character.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'i%')"
            ' Each branch binds the command to OleDbConnection1. When no option is checked, none
            ' of these assignments run, so the command keeps whatever connection it had as well as
            ' its earlier text.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' This option filters on EmployerContact, not on any e-mail column.
        If emailbutton.Checked = True Then
            ' LIKE compares from the very first character. An EmployerContact stored with a
            ' leading title or space is found under the letter of that title, or under none,
            ' rather than under the letter of the name that follows.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'i%')"
            ' After this block, OleDbSelectCommand2 holds the EmployerContact query unless a
            ' checked block further down replaces it.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' This option filters on EmployerCity. DebtorCity is selected but never used as a filter.
        If citybutton.Checked = True Then
            ' A row whose DebtorCity begins with i but whose EmployerCity does not is left out, so
            ' this option never shows a row because of where the debtor lives.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'i%')"
            ' The text stays on OleDbSelectCommand2 after the handler returns. It is still in
            ' place for the next click of any letter button made while no option is checked.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' This option filters on FirmAddress1, so a match depends on how that address line begins.
        If companybutton.Checked = True Then
            ' An address line that starts with a digit never matches 'i%', nor the j and k
            ' prefixes used by the two handlers below. Such rows cannot be reached through this
            ' option at all.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'i%')"
            ' Same binding step as the other branches. Only the WHERE column of the text set just
            ' above differs from them.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' This option filters on EmployerState, not DebtorState or FirmState.
        If statebutton.Checked = True Then
            ' Only the first character of EmployerState is tested. A state is found under the
            ' letter it starts with, whether it is stored as a short code or spelled out in full.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'i%')"
            ' This is the last of the six blocks, so its assignment has the final say. Whenever
            ' statebutton is checked, the query filters on EmployerState, whatever else is also
            ' checked.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Clear must come before Fill. Fill adds rows to whatever the dataset already holds, so
        ' without it the previous letter's rows would stay mixed in with the new ones. Clear also
        ' drops any unsaved edits in objdatset.
        objdatset.Clear()
        ' If Fill throws, the dataset has already been cleared and stays empty. When nothing
        ' matches the prefix, it ends up with zero rows. Fill opens OleDbConnection1 itself when
        ' it is closed and closes it again afterwards.
        OleDbDataAdapter2.Fill(objdatset)
        ' Called only after Fill, so it works on the newly loaded rows, including the case where
        ' there are none.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same as Button12_Click with the prefix j. Any change to the column list, the
    ''' option-to-column mapping or the clear, fill, refresh order has to be made in all three
    ''' handlers.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' The six blocks below use the same columns, in the same order, as Button12_Click, so the
        ' precedence among options is the same; only the letter inside the quotes changes.
        ' Example: if no option is checked and the last search was for i, clicking here reloads
        ' the i rows, because the shared command still holds that text.
        If firstbutton.Checked = True Then
            ' The % wildcard stands for any run of characters, including none. A first name that
            ' is just the single letter j is matched, as well as longer ones.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'j%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' To add another search field, a new If block has to be added here and in the other two
        ' handlers. Its position among the blocks decides whether it overrides the options checked
        ' before it.
        If lastbutton.Checked = True Then
            ' A DebtorLastName of j followed by anything, for example 'jay', is returned. A last
            ' name beginning with i or k is not, since each handler tests exactly one letter.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'j%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' The control named emailbutton sends the search to EmployerContact here, just as in
        ' Button12_Click. Renaming either the control or the column means editing all three
        ' copies.
        If emailbutton.Checked = True Then
            ' Example: a row whose EmployerContact is 'jo' and whose DebtorFirstName is 'ann' is
            ' returned by this query. The first-name query above would not return it.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'j%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' EmployerCity is the only city column any branch filters on, even though AttorneyCity,
        ' BankCity, CoDebtorCity, DebtorCity and FirmCity are all selected.
        If citybutton.Checked = True Then
            ' Each of the eighteen strings lists sixty columns in the same alphabetical order, so
            ' a comparison of any two shows only their WHERE clauses differing.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'j%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' FirmAddress1 is the filter column here, although DebtorCompany and EmployerName are both
        ' in the select list. A row comes back under this option only when its firm address starts
        ' with j.
        If companybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'j%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' EmployerState is the column tested. A row whose DebtorState starts with j, but whose
        ' EmployerState is empty or starts with another letter, does not appear.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'j%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Same clear, fill, refresh order as in Button12_Click, for the same reasons.
        objdatset.Clear()
        ' Fill returns the number of rows it added, but that value is not used, so nothing in this
        ' handler reports a search that found no rows.
        OleDbDataAdapter2.Fill(objdatset)
        ' objdatset_PositionChanged is called directly with no arguments. It therefore runs once
        ' per click, whether or not any bound position actually moved.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same as Button12_Click with the prefix k, and kept in step with the other two handlers in
    ''' the same way.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' This handler mirrors the j handler branch for branch. If the three ever drift apart, the
        ' same option would search different columns depending on which letter was clicked.
        If firstbutton.Checked = True Then
            ' A stored first name such as 'kale' matches. One stored with a leading space before
            ' the k does not, since the space is its first character.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'k%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Example: clicking here with lastbutton checked after an i search replaces the i text on
        ' the shared command. The earlier i query is not kept anywhere and has to be rebuilt by
        ' clicking Button12 again.
        If lastbutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'k%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' This is the same EmployerContact mapping as the emailbutton branches in the other
        ' handlers. Changing the column here alone would make one option search one column for k
        ' and a different one for i and j.
        If emailbutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'k%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' As with i and j, a row whose debtor, bank or firm city starts with k is not returned
        ' unless its EmployerCity also does.
        If citybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'k%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' An address line that begins with a digit never appears under any of the three letters,
        ' so this option finds only addresses whose first character is k.
        If companybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'k%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' This is the last block, so for k as well, checking statebutton together with any other
        ' option gives an EmployerState search.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'k%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Same clear, fill, refresh order as in Button12_Click, for the same reasons.
        objdatset.Clear()
        ' If Fill raises an error here, objdatset_PositionChanged below does not run for this
        ' click, and the dataset stays empty from the Clear above.
        OleDbDataAdapter2.Fill(objdatset)
        ' This call runs last, after Clear and Fill, as in the other two handlers. With zero
        ' matching k rows, it sees an empty dataset rather than the rows from the previous letter.
        objdatset_PositionChanged()
    End Sub
End Class
