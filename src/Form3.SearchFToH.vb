Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Shows debtors whose selected field begins with "f". Each radio-button block below replaces
    ''' the whole select statement, and only the WHERE column differs between them. If no radio
    ''' button is checked, the statement from the previous search is kept and run again unchanged.
    ''' If several were checked, the last matching block would win, because each block overwrites
    ''' CommandText.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' firstbutton selects DebtorFirstName. For 'f', a first name such as Fiona matches, while
        ' Alfie does not, because its f is not the first character.
        If firstbutton.Checked = True Then
            ' The column list must match the columns that objdatset expects for tblDebtor. It is
            ' repeated in all eighteen statements in this form, so adding or removing a column
            ' means editing every copy.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'f%')"
            ' The same connection is assigned in every branch, so no outcome of the radio-button
            ' checks leaves the command without one.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' lastbutton selects DebtorLastName. A surname such as Fisher matches 'f%', and one such
        ' as Duffy does not.
        If lastbutton.Checked = True Then
            ' The letter f is part of the string literal. Every click of Button9 with this field
            ' checked sends the same text, and no value from the form's inputs is placed in the
            ' query.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'f%')"
            ' Setting the command's text and connection reads nothing. Rows are fetched only when
            ' OleDbDataAdapter2.Fill runs at the end of the handler.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' The checks run in a fixed order: first name, last name, contact, city, address, state.
        ' That order decides which text remains when more than one field is checked.
        If emailbutton.Checked = True Then
            ' emailbutton filters on EmployerContact, not on any e-mail column. Keep this pairing
            ' in step with the matching blocks in Button10_Click and Button11_Click.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'f%')"
            ' If no field is checked, neither text nor connection is set on this click. Both stay
            ' as they were after the previous search, whichever letter that search used.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' citybutton selects EmployerCity, not DebtorCity or AttorneyCity. Those columns are also
        ' returned but never filtered on.
        If citybutton.Checked = True Then
            ' An employer city such as Fresno matches 'f%'. Whether a stored upper-case F matches
            ' the lower-case letter depends on the database's comparison rules, not on this code.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'f%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' A firm address such as 'Front Street 8' matches, while '8 Front Street' does not, since
        ' its first character is a digit.
        If companybutton.Checked = True Then
            ' companybutton filters on FirmAddress1. The filtered column follows this string, not
            ' the button's name.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'f%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' statebutton selects EmployerState and is the last check. The value is compared by its
        ' first character only, so any EmployerState beginning with f is kept.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'f%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Fill adds rows to whatever the dataset already holds. Without this Clear, rows from the
        ' previous letter or field would stay mixed in with the new results.
        objdatset.Clear()
        ' DataAdapter.Fill opens the connection itself if it is closed and closes it again
        ' afterwards, so no explicit Open is needed here. If nothing matches, the dataset is
        ' simply left empty.
        OleDbDataAdapter2.Fill(objdatset)
        ' Called directly after the reload so the form shows a record from the new result set
        ' rather than one removed by Clear.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same as Button9_Click with the prefix "g".
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Button10_Click keeps the same field order as Button9_Click. The later-wins rule
        ' therefore gives the same field for the same set of checked buttons.
        If firstbutton.Checked = True Then
            ' Only the letter inside LIKE differs from the matching statement in Button9_Click and
            ' Button11_Click. Any column change here must be copied to those too.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'g%')"
            ' The connection is reassigned on each click, even though the value is the same every
            ' time.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' A surname such as Garcia or Gray matches 'g%'. Vega does not, because its g is not
        ' first.
        If lastbutton.Checked = True Then
            ' The whole statement is replaced. Nothing from an earlier f or h search survives in
            ' the command once any field is checked.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'g%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        If emailbutton.Checked = True Then
            ' EmployerContact, the same field that emailbutton selects in the other letter
            ' handlers.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'g%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' EmployerCity with g: an employer city of Glendale matches. A record whose DebtorCity
        ' starts with g but whose EmployerCity does not is left out.
        If citybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'g%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        If companybutton.Checked = True Then
            ' FirmAddress1, the same field that companybutton selects in the other letter
            ' handlers.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'g%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' EmployerState with g. It is last in the order, like the state check in every letter
        ' handler.
        If statebutton.Checked = True Then
            ' A state value stored as empty or NULL matches none of these handlers, since 'g%'
            ' needs g as the first character.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'g%')"
            ' After this click, the command keeps its g text. A later click with no field checked
            ' runs it again, whichever letter button is pressed.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Clear must come before Fill, or the "g" results would be appended to the previous
        ' search.
        objdatset.Clear()
        ' If the query fails, for example because a listed column is absent from tblDebtor, Fill
        ' throws. Clear has already run, so the dataset stays empty. Nothing here catches the
        ' exception, so objdatset_PositionChanged is not reached.
        OleDbDataAdapter2.Fill(objdatset)
        ' Refreshes the shown record after the dataset has been replaced.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same as Button9_Click with the prefix "h".
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Button11_Click checks the same six fields in the same order as Button9_Click and
        ' Button10_Click.
        If firstbutton.Checked = True Then
            ' Only the letter inside LIKE differs from the other handlers. Keep the column list
            ' identical across all of them.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'h%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' A surname such as Hughes matches 'h%'. Ashby does not, because its h is not the first
        ' character.
        If lastbutton.Checked = True Then
            ' The prefix sits inside the string literal, and no variable supplies it. Changing the
            ' letter means editing this text and its five neighbours.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'h%')"
            ' Only Fill below reads from the database. These assignments merely prepare the
            ' command it will run.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        If emailbutton.Checked = True Then
            ' EmployerContact again. The emailbutton name does not match the column it filters.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'h%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' EmployerCity with h: Houston matches, while an employer city stored with a leading space
        ' would not.
        If citybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'h%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' FirmAddress1 with h: 'High Street 4' matches, and '4 High Street' does not.
        If companybutton.Checked = True Then
            ' FirmAddress1 again, selected by companybutton.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'h%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' EmployerState with h. As the last check, it is the one kept if it is checked together
        ' with another field.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'h%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If

        ' Clear must come before Fill, or the "h" results would be appended to the previous
        ' search.
        objdatset.Clear()
        ' Fill returns the number of rows added, which is not used. The call below runs whether
        ' zero or many rows were added.
        OleDbDataAdapter2.Fill(objdatset)
        ' Refreshes the shown record after the dataset has been replaced.
        objdatset_PositionChanged()
    End Sub
End Class
