Option Strict Off
Option Explicit On 
Partial Public Class Form3
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Shows only debtors whose chosen column starts with "u". The six Ifs are separate tests, not
    ''' ElseIf, so if more than one option were checked the last true one would set the query. If
    ''' none is checked, CommandText keeps what the previous click left and that query runs again.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' The six option tests always run in this order: first name, last name, EmployerContact,
        ' EmployerCity, FirmAddress1, EmployerState. Each one can overwrite CommandText, so the
        ' order decides which query wins. For example, with firstbutton and statebutton both
        ' checked, the first branch sets a DebtorFirstName query, the last branch replaces it, and
        ' the rows returned are those whose EmployerState begins with u.
        If firstbutton.Checked = True Then
            ' LIKE 'u%' is a prefix match: "Ursula" matches, "Lu" does not, and a row whose column
            ' is NULL never matches. The select list is the same in all eighteen queries on this
            ' form. Change them together, because every result goes into the same dataset.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'u%')"
            ' The connection is set in each branch so the command always runs on OleDbConnection1,
            ' whatever it pointed at before.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This branch differs from the firstbutton branch only in the column named in WHERE. The
        ' letter and the select list are unchanged, so a maintainer editing one letter must touch
        ' six strings per handler.
        If lastbutton.Checked = True Then
            ' A row with DebtorLastName "Underwood" is returned. "Mund" is not, because the u must
            ' be the first character for the pattern to hold.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'u%')"
            ' When the command already uses OleDbConnection1, reassigning the same object changes
            ' nothing. Repeating it in each branch means any single branch is enough to leave the
            ' command ready to run.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' emailbutton filters EmployerContact; no e-mail column is involved.
        If emailbutton.Checked = True Then
            ' A contact such as "Uma Reyes" matches and "Paula Ux" does not. Only the leading
            ' character of the whole field is tested, not each word in it.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'u%')"
            ' Same connection assignment as the other branches, so a click that checks only
            ' emailbutton still runs on OleDbConnection1.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' citybutton filters the employer's city, not DebtorCity.
        If citybutton.Checked = True Then
            ' EmployerCity values such as "Ukiah" match and "Dubuque" does not. A debtor whose own
            ' city starts with u but whose employer city does not is left out of the result.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'u%')"
            ' If citybutton is the last checked option, this assignment and the CommandText above
            ' are what the fill uses.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' companybutton filters FirmAddress1, not DebtorCompany.
        If companybutton.Checked = True Then
            ' FirmAddress1 is an address field, so the test depends on its first character. "Union
            ' Street" matches, but "12 Union Street" does not, because the digit comes before the
            ' u.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'u%')"
            ' Only statebutton, tested next, can still replace the query chosen here.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' statebutton filters EmployerState, not DebtorState.
        If statebutton.Checked = True Then
            ' EmployerState is compared as text like the other columns, so any state value whose
            ' first letter is u passes and all others are dropped.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'u%')"
            ' This is the final branch. When statebutton is checked, its query replaces whatever
            ' the five tests above set, no matter which other options are also checked.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Fill adds rows to what the dataset already holds. Without Clear, the previous letter's
        ' rows would stay alongside the new ones.
        objdatset.Clear()
        ' Fill opens OleDbConnection1 if it is closed and closes it again afterwards, so the
        ' connection need not be open before the click. If the query fails, Fill throws after
        ' Clear has already run, and the earlier rows are gone.
        OleDbDataAdapter2.Fill(objdatset)
        ' Called only after Clear and Fill, so anything it reads from objdatset sees the new
        ' result, including an empty one when no row matches.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same steps as Button24_Click with the prefix "v". The three handlers differ only in the
    ''' letter inside LIKE.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' The option order and its effect are the same as in Button24_Click: if more than one
        ' option is checked, the later test overwrites the earlier one, and statebutton overrides
        ' all the others.
        If firstbutton.Checked = True Then
            ' 'v%' matches values such as "Vance" but not "Ava"; NULL values never match.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'v%')"
            ' The connection is assigned inside the branch, so it stays untouched when firstbutton
            ' is not checked. A later branch sets it in that case.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' With only lastbutton checked, the query built here is the one that runs. Surnames such
        ' as "Vega" match and "Oliver" does not.
        If lastbutton.Checked = True Then
            ' The pattern 'v%' is the only difference from the matching line in Button24_Click. A
            ' typo in the letter would change this button's results without any error.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'v%')"
            ' The connection assignment is kept paired with the CommandText line, so moving or
            ' copying a branch keeps both settings together.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This still filters EmployerContact, as in the first handler. A contact "Victor Lane"
        ' matches and "Ivy Vance" does not.
        If emailbutton.Checked = True Then
            ' The select list must match the other seventeen queries column for column, because
            ' each result is loaded into the same objdatset.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'v%')"
            ' The assignment repeats for the reasons given in Button24_Click.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Employer cities such as "Valdosta" match. A debtor whose DebtorCity starts with v but
        ' whose EmployerCity does not is excluded.
        If citybutton.Checked = True Then
            ' Only the EmployerCity column and the letter v distinguish this string from its
            ' neighbours.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'v%')"
            ' Paired with the CommandText above so the branch is self-contained.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' FirmAddress1 is tested from its first character. "Vine Road" matches and "7 Vine Road"
        ' does not, because the leading digit fails the pattern.
        If companybutton.Checked = True Then
            ' If both companybutton and citybutton are checked, this query wins, because this test
            ' runs after the city test.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'v%')"
            ' Same connection assignment as every other branch.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This is the last test in the handler, so a checked statebutton decides the query
        ' regardless of the five options above it.
        If statebutton.Checked = True Then
            ' EmployerState values whose first letter is v pass. NULL states are dropped, as in
            ' the other queries.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'v%')"
            ' The command now holds the final text and connection, and nothing later in the
            ' handler changes them.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Clear must stay before Fill. In the other order the freshly loaded rows would be erased.
        objdatset.Clear()
        ' The row count Fill returns is not used. When no row begins with v, objdatset is simply
        ' left empty before the position update runs.
        OleDbDataAdapter2.Fill(objdatset)
        ' It is called directly with no arguments, not raised by an event, so it runs exactly once
        ' per click after the refill, even when the new rows equal the old ones.
        objdatset_PositionChanged()
    End Sub

    ''' <summary>
    ''' Same steps as Button24_Click with the prefix "w".
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' The option order and the last-true-wins rule are the same as in the two handlers above.
        If firstbutton.Checked = True Then
            ' 'w%' matches values such as "Walsh" but not "Howe"; NULL values never match.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'w%')"
            ' The assignment sits inside the branch. If no option is checked, neither CommandText
            ' nor the connection changes, and the previous click's query runs again.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Surnames such as "Walsh" or "Wong" match. "Bowman" does not, since the pattern anchors w
        ' at the start.
        If lastbutton.Checked = True Then
            ' Only the letter in LIKE differs from the matching lines in Button24_Click and
            ' Button25_Click.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'w%')"
            ' It is kept with its CommandText so each branch fully sets the command.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' The filter is EmployerContact, not an e-mail address. "Wendy Hart" matches and "Lee Wu"
        ' does not.
        If emailbutton.Checked = True Then
            ' Edits to the column list here must be mirrored in all eighteen strings to keep the
            ' dataset's columns consistent.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'w%')"
            ' Same connection as every other branch on the form.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' EmployerCity values such as "Wichita" match and "Norwalk" does not. DebtorCity plays no
        ' part in the test.
        If citybutton.Checked = True Then
            ' Only the column and the letter set this query apart from its neighbours.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'w%')"
            ' Paired with the CommandText above, as in every branch.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' FirmAddress1 must begin with w. "West Avenue" passes, but "100 West Avenue" fails on its
        ' leading digit.
        If companybutton.Checked = True Then
            ' When companybutton is checked along with any of the first four options, this query
            ' replaces theirs, because it is tested after them.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'w%')"
            ' Same connection assignment as the other branches.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' This is the final override. A checked statebutton always sets the query that runs,
        ' whatever else is checked.
        If statebutton.Checked = True Then
            ' EmployerState values starting with w match. NULL values never do.
            OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'w%')"
            ' After this line the command's text and connection are final for the click.
            OleDbSelectCommand2.Connection = OleDbConnection1
        End If
        ' Same order as the other handlers: empty, refill, then update position.
        objdatset.Clear()
        ' If the query fails here, the exception leaves the handler after Clear has already
        ' emptied objdatset, so the position update below is skipped.
        OleDbDataAdapter2.Fill(objdatset)
        ' It runs only when Fill returns without an exception, and it sees exactly the rows loaded
        ' for the letter w.
        objdatset_PositionChanged()
    End Sub

End Class
