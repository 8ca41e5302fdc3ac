Partial Public Class Form3
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Lists records whose chosen field starts with c. The checked radio button picks the field.
    ''' The handler then clears the set, refills it and refreshes the display. Button7 and Button8
    ''' repeat these steps with d and e.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Each field check is a separate If, not ElseIf, and there is no Else. When no button is
        ' checked, the command keeps the text it held before, so the last query run, whatever its
        ' letter, runs again.
        If firstbutton.Checked = True Then
            ' All eighteen queries in this file share this exact column list and differ only in
            ' the WHERE column and the letter. Keep the lists identical so every search fills the
            ' same columns, and make any change in all of them. LIKE 'c%' keeps rows whose field
            ' begins with c, e.g. Carter or Cole but not McCoy. Rows where the field is NULL never
            ' match.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'c%')"
            ' The connection is set again in every branch, so whichever branch runs, the command
            ' uses OleDbConnection1.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        If lastbutton.Checked = True Then
            ' The prefix 'c' is written into the string itself, so nothing typed on the form
            ' reaches this query. Only the checked state of the field buttons decides which of the
            ' six statements is sent for this letter.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'c%')"
            ' Setting CommandText and Connection runs nothing by itself. The database is queried
            ' only when OleDbDataAdapter2.Fill is called at the end of the handler, so all six
            ' checks finish before any rows are read.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' The button-to-field pairing is: emailbutton uses EmployerContact, citybutton uses
        ' EmployerCity, companybutton uses FirmAddress1 and statebutton uses EmployerState. The
        ' same pairing repeats in all three handlers and must stay in step.
        If emailbutton.Checked = True Then
            ' EmployerContact is compared from its very first character. A contact stored as
            ' 'Cara' matches, but one stored as 'Ms Cole', or with a leading space, does not,
            ' because its first character is not c.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'c%')"
            ' The assignment sits inside the If. A click with no field checked therefore leaves
            ' the connection exactly as it was after the previous search, just as it leaves the
            ' text.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' citybutton filters on EmployerCity, the employer's city. DebtorCity, AttorneyCity,
        ' BankCity and CoDebtorCity are returned in the column list, but no handler in this file
        ' filters on them.
        If citybutton.Checked = True Then
            ' An employer city such as Cleveland is returned. Whether an upper-case first letter
            ' matches the lower-case 'c' depends on the database's comparison rules, not on
            ' anything in this code.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'c%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' companybutton filters on FirmAddress1, a firm address line, not DebtorCompany. A firm
        ' address that begins with a digit, such as a street number, matches none of the letter
        ' searches.
        If companybutton.Checked = True Then
            ' Example: FirmAddress1 'Court Street 12' starts with C and is kept, while '12 Court
            ' Street' starts with 1 and is skipped, even though both contain the same words.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'c%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' If more than one of these buttons were checked, this block runs last and its text wins,
        ' because every block overwrites CommandText.
        If statebutton.Checked = True Then
            ' EmployerState is tested like the other fields, by its first character only. Any
            ' stored value beginning with c is kept, whatever its length or what follows.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'c%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Fill adds rows to whatever the set already holds. Clearing first keeps earlier searches
        ' out of the result; without it, the previous letter's rows would mix with this one's.
        objdatset.Clear()
        ' Fill opens the connection if it is closed and returns it to that state afterwards, so no
        ' explicit Open or Close is needed. If no row matches, the set stays empty after Clear.
        OleDbDataAdapter2.Fill(objdatset)
        ' This is called directly, with no arguments, after the fill so the record display reads
        ' the rows just loaded. Moving it above Fill would show the cleared, empty set.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same steps as Button6_Click with the letter d. Changes to the column list or the
    ''' button-to-field pairing must be made here too.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Button7_Click keeps the same six checks in the same order as Button6_Click. The
        ' later-wins outcome for several checked fields therefore picks the same field here as it
        ' does there.
        If firstbutton.Checked = True Then
            ' Only the letter differs from the matching query in Button6_Click.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'd%')"
            ' The connection is assigned again on each click, even though it never changes between
            ' clicks. This branch does not depend on any earlier handler having set it.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' With lastbutton checked, surnames such as Diaz or Dunn match 'd%'. A surname whose first
        ' stored character is a space or a digit is found by none of the letter handlers.
        If lastbutton.Checked = True Then
            ' The statement is replaced whole, not edited. Switching from a c search to a d search
            ' leaves no trace of the old WHERE clause in the command.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'd%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' emailbutton again selects EmployerContact, the same pairing used in Button6_Click and
        ' Button8_Click.
        If emailbutton.Checked = True Then
            ' A contact such as Dana matches. A contact stored as an empty string matches no
            ' letter, because 'd%' needs at least the letter d as its first character.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'd%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' citybutton again selects EmployerCity. An employer city of Denver is returned, but a
        ' record whose DebtorCity starts with d while its EmployerCity does not is left out.
        If citybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'd%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' FirmAddress1 with d: only the first character is compared, so 'Dock Road' matches but
        ' 'Old Dock Road' does not.
        If companybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'd%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' The state query here differs from the one in Button6_Click only in the letter. Both
        ' compare the first character of EmployerState.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'd%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' As in Button6_Click, clear before filling so only the d matches remain.
        objdatset.Clear()
        ' If the query fails, for example because a listed column is absent from tblDebtor, Fill
        ' throws. Clear has already run, so the set is left empty. Nothing in this handler catches
        ' the exception, so the display call below is not reached.
        OleDbDataAdapter2.Fill(objdatset)
        ' This runs only when Fill returned normally, whether it added many rows or none. The row
        ' count that Fill returns is not used.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same steps as Button6_Click with the letter e. Keep the column list and the button-to-field
    ''' pairing matched with the other two handlers.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Button8_Click runs the same six checks in the same order as the c and d handlers. Only
        ' the letter inside each LIKE differs.
        If firstbutton.Checked = True Then
            ' Only the letter differs from the matching query in Button6_Click.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'e%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' With lastbutton checked, surnames such as Evans or Ellis match 'e%'. Reyes does not,
        ' since its e is not the first character.
        If lastbutton.Checked = True Then
            ' The text is overwritten, not appended to. This handler therefore does not depend on
            ' which letter or field the previous click used, except when no field is checked at
            ' all.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'e%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' EmployerContact again, the field emailbutton selects in every letter handler.
        If emailbutton.Checked = True Then
            ' A contact such as Erin matches. Only the first character decides; the rest of the
            ' value is not compared.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'e%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' EmployerCity with e: El Paso matches, while Los Angeles does not, even though it
        ' contains an e.
        If citybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'e%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' FirmAddress1 with e: 'East Avenue 3' matches, but '3 East Avenue' does not.
        If companybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'e%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' EmployerState with e. It is the last check here, as in the other handlers.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'e%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' As in Button6_Click, clear before filling so only the e matches remain.
        objdatset.Clear()
        ' Fill adds the e rows to the set emptied just above. The adapter and command are the same
        ' objects the c and d handlers use, so this click's text stays on the command afterwards.
        ' A later click with no field checked reruns it.
        OleDbDataAdapter2.Fill(objdatset)
        ' The display is refreshed once per click, after all rows are in, and not once for each
        ' row added.
        objdatset_PositionChanged()
    End Sub

End Class
