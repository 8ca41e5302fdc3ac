Imports System.Data.OleDb
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the records whose chosen field starts with l. Button16_Click (m) and Button17_Click
    ''' (n) repeat these steps with only the letter changed, so a change to the column list, a
    ''' branch or the step order must be made in all three.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The checks are separate Ifs, not ElseIf. If more than one button were checked, the last
        ' matching block would win, with statebutton over all the others. If none is checked,
        ' CommandText is not touched, and Fill runs whatever text the command already held.
        If firstbutton.Checked = True Then
            ' LIKE 'l%' is a prefix match, because % stands for any run of characters. A row whose
            ' DebtorFirstName is NULL never matches under any letter, and neither does a value
            ' that starts with a space. Whether an uppercase first letter matches depends on the
            ' database's text comparison, not on this code.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'l%')"
            ' Every branch binds the command to OleDbConnection1. A branch without this line would
            ' run on whatever connection the command last had.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' lastbutton filters on DebtorLastName. Because this block comes after the firstbutton
        ' block, its CommandText replaces the first-name query whenever both buttons are checked,
        ' so only the last-name search runs.
        If lastbutton.Checked = True Then
            ' Only the opening character is tested. A stored last name such as lowe matches 'l%',
            ' but ellis does not, because its l is second. The % also matches zero characters, so
            ' a value that is just l is kept too.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'l%')"
            ' This assignment sits inside the branch. When no button is checked, the command keeps
            ' both its earlier text and its earlier connection, not just the text.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' emailbutton filters on EmployerContact. The select list has no e-mail column.
        If emailbutton.Checked = True Then
            ' EmployerContact must begin with l. A contact stored as empty text rather than NULL
            ' is also left out, because it has no first character to compare.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'l%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' citybutton filters on EmployerCity. DebtorCity, CoDebtorCity, BankCity and AttorneyCity
        ' are all in the select list, but none of them is searched here.
        If citybutton.Checked = True Then
            ' Only the WHERE clause differs between branches. The column list must stay identical
            ' to the other seventeen strings in this file, or the filled table's columns would
            ' change with the button chosen.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'l%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' companybutton filters on FirmAddress1.
        If companybutton.Checked = True Then
            ' The company search matches the first character of FirmAddress1. DebtorCompany is
            ' selected in every query, but no handler in this file filters on it.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'l%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' statebutton filters on EmployerState rather than DebtorState. Because it is checked
        ' last, whenever it is on it decides the query that Fill runs, whatever other button is
        ' also checked.
        If statebutton.Checked = True Then
            ' The letter is written into the literal, so no text typed on the form is joined into
            ' the SQL. Searching on another letter means another full copy of this string, with
            ' the same column list.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'l%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Clear must run before Fill. Fill adds rows to what objdatset already holds, or merges
        ' them by primary key where a table defines one. Without Clear, the previous letter's
        ' records would stay in the dataset alongside the new ones.
        objdatset.Clear()
        ' If OleDbConnection1 is closed, Fill opens it and closes it again afterwards. The text
        ' set above only takes effect if OleDbSelectCommand2 is this adapter's SelectCommand. When
        ' nothing matches, Fill raises no error and objdatset is simply left empty. If the query
        ' throws, the exception leaves this handler after Clear has already run, so objdatset is
        ' empty then too.
        OleDbDataAdapter2.Fill(objdatset)
        ' This is called only after Fill, so it works on the rows for the new letter rather than
        ' the cleared set.
        objdatset_PositionChanged()
    End Sub
    ''' <summary>
    ''' Same steps as Button15_Click, for records whose chosen field starts with m.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' The m handler checks the same six buttons in the same order as the l handler, so the
        ' same precedence applies: a later checked button overwrites the CommandText that an
        ' earlier one set.
        If firstbutton.Checked = True Then
            ' 'm%' keeps first names such as mia and drops one such as emma, whose m is the second
            ' character. Rows with NULL in DebtorFirstName are never returned.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'm%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This is the last-name search for m. It overwrites the first-name text from the block
        ' above if firstbutton is also checked.
        If lastbutton.Checked = True Then
            ' Apart from the letter, this string is the same as the l handler's last-name query. A
            ' column change made there has to be copied here.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'm%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' As in the l handler, this button filters on EmployerContact. An e-mail address stored in
        ' that column would be matched only by its first character.
        If emailbutton.Checked = True Then
            ' A value is kept only if it starts with m. A match anywhere later in the contact,
            ' such as in a surname after a space, does not count.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'm%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' EmployerCity must start with m. A debtor whose own DebtorCity starts with m, but whose
        ' employer city does not, is left out of the results.
        If citybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'm%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' The company button filters on FirmAddress1 here too, the same column the l and n
        ' handlers use for it.
        If companybutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'm%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This is the final check. When statebutton is on, this EmployerState query is the text
        ' Fill runs, regardless of the buttons tested before it.
        If statebutton.Checked = True Then
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'm%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Clear, then Fill, then the position update, for the same reasons as in Button15_Click.
        objdatset.Clear()
        ' Fill(objdatset) names no table, so rows go into the table the adapter maps its default
        ' source table to. Fill's return value, the count of rows added, is discarded, so the
        ' handler never reports that nothing matched.
        OleDbDataAdapter2.Fill(objdatset)
        ' This is called directly, as an ordinary method, once Fill returns. If Fill throws, this
        ' line is skipped and objdatset stays cleared.
        objdatset_PositionChanged()
    End Sub
    ''' <summary>
    ''' Same steps as Button15_Click, for records whose chosen field starts with n.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The n handler repeats the l and m steps with only the letter inside each LIKE changed.
        ' Adding or moving a field choice means editing all three handlers the same way and in the
        ' same order.
        If firstbutton.Checked = True Then
            ' 'n%' keeps a first name such as nora and drops anna, whose first character is a.
            ' Only DebtorFirstName is compared. CoDebtorFirstName is selected but not searched.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'n%')"
            ' This is the same connection as in every other branch. Fill then uses it through the
            ' adapter, opening it only if it is closed.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This is the last-name search for n. Being checked after firstbutton, it wins if both
        ' buttons are on.
        If lastbutton.Checked = True Then
            ' A last name such as nash matches. One such as dunn does not, even though it contains
            ' n, because only the first position is tested.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'n%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This filters on EmployerContact, the same column this button uses in the l and m
        ' handlers.
        If emailbutton.Checked = True Then
            ' Each contact is compared on its first character alone. The rest of the value can be
            ' any length, including empty.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'n%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This is the city search for n, run against EmployerCity. It overwrites any text set by
        ' the first-name, last-name or contact blocks above.
        If citybutton.Checked = True Then
            ' Rows whose EmployerCity is NULL are never returned, even if the debtor's other city
            ' columns start with n.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'n%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' FirmAddress1 must begin with n. This is the only column this button searches, in all
        ' three handlers.
        If companybutton.Checked = True Then
            ' Like the other branches, this returns the full column list, so the form gets every
            ' field of each matching row, not just the searched one.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'n%')"
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' statebutton is the last block in every handler, so its EmployerState query takes
        ' priority over every other button's query.
        If statebutton.Checked = True Then
            ' EmployerState must start with n. A DebtorState, CoDebtorState or BankState beginning
            ' with n does not qualify on its own.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'n%')"
            ' This is bound to OleDbConnection1 as in every other branch, so all eighteen queries
            ' in this file run on the same connection.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Clear, then Fill, then the position update, for the same reasons as in Button15_Click.
        objdatset.Clear()
        ' With, say, statebutton checked, only rows whose EmployerState begins with n come back.
        ' If none do, the dataset holds no rows after the Clear above, and no error is raised.
        OleDbDataAdapter2.Fill(objdatset)
        ' This runs against the n results just loaded. As in the l and m handlers, an exception
        ' from Fill skips this call.
        objdatset_PositionChanged()
    End Sub
End Class
