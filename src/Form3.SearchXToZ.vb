Imports System.Data.OleDb

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Filters debtor records to those whose chosen field starts with x, then refills the list and
	''' refreshes the display. Button28 does the same for y and Button29 for z. The three handlers
	''' differ only in that letter, so a change to one query belongs in all three.
	''' </summary>
	Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
		' Each check is a separate If, not ElseIf, so if more than one option were checked the
		' last matching block would set the command text. If none is checked, the command keeps
		' the text it already held, and the fill below runs that earlier query again.
		If firstbutton.Checked Then
			' All eighteen query strings share this exact column list and differ only in the WHERE
			' column and the letter. Adding or removing a column means editing every copy, or one
			' search will return a different set of columns from the others. 'x%' matches any
			' value whose first character is x, including a value that is just "x". A null in the
			' filtered column never satisfies LIKE, so such rows are left out.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'x%')"
			' The command is pointed at OleDbConnection1 in every branch, so the adapter's select
			' runs on that connection whichever option set the text.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Checked after firstbutton, so when both are checked, the last-name query replaces the
		' first-name one before Fill runs. The 'x%' pattern tests only the first character: a last
		' name such as "Xu" matches, but "Maxwell" does not, because its x is not at the start.
		If lastbutton.Checked Then
			' This string differs from the first-name query only in the column named in WHERE. The
			' table and the selected columns stay the same, so every search fills the dataset with
			' an identical shape.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'x%')"
			' Setting the same connection again when a second block runs changes nothing, because
			' each assignment leaves OleDbConnection1 in place.
			OleDbSelectCommand2.Connection = OleDbConnection1

		End If
		' emailbutton filters on EmployerContact.
		If emailbutton.Checked Then
			' EmployerContact is compared from its first character. A stored value "Xena Smith"
			' matches 'x%'; "Smith, Xena" does not, because its first character is S.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'x%')"
			' Same connection as every other branch, so the chosen option decides only the WHERE
			' column, never where the query runs.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' citybutton filters on EmployerCity. DebtorCity is selected but is not used as a filter
		' here.
		If citybutton.Checked Then
			' LIKE starts comparing at the very first stored character. A city saved with a
			' leading space, such as " Xenia", therefore fails 'x%' even though it reads as
			' starting with x.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'x%')"
			' After this assignment the command is complete for the EmployerCity case. The only
			' later block that can still replace the text is companybutton's or statebutton's.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' companybutton filters on FirmAddress1.
		If companybutton.Checked Then
			' FirmAddress1 values that open with a house number, as in "12 Xavier Road", start
			' with a digit and do not match 'x%'. Only values whose first character is x are
			' returned.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'x%')"
			' Connection set alongside the text, so the FirmAddress1 query runs on
			' OleDbConnection1 like the rest.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' statebutton filters on EmployerState. DebtorState is selected but is not used as a
		' filter here.
		If statebutton.Checked Then
			' This is the last of the six checks, so statebutton decides the query whenever it is
			' checked with any other option. For example, with citybutton and statebutton both
			' checked, Fill runs EmployerState LIKE 'x%'.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'x%')"
			' From here on, the command text and connection are fixed for the Fill below. Nothing
			' later in the handler touches them.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Fill adds rows to whatever the dataset already holds, so clearing first keeps rows from
		' the previous search out of the result list.
		objdatset.Clear()
		' If the connection is closed, Fill opens it for the query and closes it again afterward.
		' When no row matches, the dataset stays empty after the Clear above.
		OleDbDataAdapter2.Fill(objdatset)
		' Called directly so the displayed record follows the refilled rows. It also runs when
		' nothing matched, so it has to cope with an empty set.
		objdatset_PositionChanged()
	End Sub

	''' <summary>
	''' Same steps as Button27_Click, with y in place of x in every WHERE clause.
	''' </summary>
	Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
		' Button28 makes the six checks in the same order as Button27. With firstbutton and
		' companybutton both checked, the query that runs is FirmAddress1 LIKE 'y%', not the
		' first-name one.
		If firstbutton.Checked Then
			' 'y%' keeps rows whose DebtorFirstName begins with y, for example "Yusuf". A name
			' such as "Kaye" is left out because its y is not the first character.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'y%')"
			' Points the command at OleDbConnection1. OleDbDataAdapter2 then uses that connection
			' for the Fill at the end of the handler.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' If firstbutton is also checked, this assignment replaces the DebtorFirstName query set
		' just above, so only the last-name filter reaches Fill.
		If lastbutton.Checked Then
			' Uses the same column list as the x and z versions, with DebtorLastName LIKE 'y%' as
			' the only condition. A last name "Young" matches; "Boyle" does not.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'y%')"
			OleDbSelectCommand2.Connection = OleDbConnection1

		End If
		' Tests EmployerContact for a leading y. A row whose EmployerContact is null is dropped,
		' even if other columns in that row begin with y.
		If emailbutton.Checked Then
			' The letter is written straight into the SQL text, so the y search and the x and z
			' searches are three separate literal strings, not one parameterised query.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'y%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' EmployerCity is the filtered column. A debtor whose own DebtorCity starts with y but
		' whose employer's city does not is therefore not returned.
		If citybutton.Checked Then
			' A city such as "York" matches 'y%'. "New York" does not, since its first character
			' is N.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'y%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' FirmAddress1 is tested here. With citybutton also checked, this block runs later and its
		' text replaces the EmployerCity query.
		If companybutton.Checked Then
			' Only the first character of FirmAddress1 is examined. An address like "Yew Lane"
			' matches; "5 Yew Lane" does not.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'y%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' statebutton is tested last. If it is checked alongside any other option, the
		' EmployerState query is the one Fill executes.
		If statebutton.Checked Then
			' EmployerState values beginning with y are kept. The pattern places no limit on
			' length, so a longer stored value that starts with y is kept too.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'y%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Must come before Fill. Without it, rows returned for y would be appended to those left
		' from an earlier x or z search, and the list would mix letters.
		objdatset.Clear()
		' Fill is not wrapped in Try here. An exception from the query leaves the handler before
		' the refresh below runs, and the dataset has already been emptied by Clear.
		OleDbDataAdapter2.Fill(objdatset)
		' Brings the display into line with the rows Fill just loaded. When no value starts with
		' y, it runs against the empty set left by Clear.
		objdatset_PositionChanged()
	End Sub

	''' <summary>
	''' Same steps as Button27_Click, with z in place of x in every WHERE clause.
	''' </summary>
	Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
		' Button29 repeats the same six checks in the same order. If none is checked, the adapter
		' reruns whatever OleDbSelectCommand2 last held, which may be an x or y search from the
		' other buttons.
		If firstbutton.Checked Then
			' 'z%' matches first names whose first character is z, such as "Zoe". "Liz" is
			' excluded because its z comes last.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'z%')"
			' As in the other branches, the command is bound to OleDbConnection1 so
			' OleDbDataAdapter2 runs it there.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' When firstbutton and lastbutton are both checked, this block runs second, and
		' DebtorLastName LIKE 'z%' is what reaches Fill.
		If lastbutton.Checked Then
			' Worked case: last names "Zimmer" and "Zhang" match. "Lopez" does not, since only the
			' leading character is tested.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorLastName LIKE 'z%')"
			OleDbSelectCommand2.Connection = OleDbConnection1

		End If
		' EmployerContact rows holding null never satisfy LIKE, so they are absent from the z
		' results however the other columns read.
		If emailbutton.Checked Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerContact LIKE 'z%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Filters on EmployerCity. DebtorCity and CoDebtorCity are returned in each row but play
		' no part in choosing rows.
		If citybutton.Checked Then
			' A city such as "Zurich" matches 'z%'. With statebutton also checked, the
			' EmployerState text set later replaces this one.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerCity LIKE 'z%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' companybutton selects the FirmAddress1 filter, so the search looks at the first
		' character of that address column for a z.
		If companybutton.Checked Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (FirmAddress1 LIKE 'z%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' The last check again. Its EmployerState LIKE 'z%' text overrides every earlier block
		' that was also checked.
		If statebutton.Checked Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (EmployerState LIKE 'z%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Clearing first keeps rows from a previous x or y search out of the z results. Without
		' it, Fill would add the new rows beside the old ones.
		objdatset.Clear()
		' Executes whichever command text survived the checks above. A failure here is not caught,
		' so the handler ends before the refresh and the cleared dataset stays empty.
		OleDbDataAdapter2.Fill(objdatset)
		' Runs after every successful Fill, including one that returned no rows, so the display
		' reflects the current z result set.
		objdatset_PositionChanged()
	End Sub

	''' <summary>
	''' Shows every record again after a letter search has narrowed the list.
	''' </summary>
	Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
		' Only this handler wraps its reload in Try. A failure inside LoadDataSet is reported in a
		' message box instead of leaving the click handler.
		Try
			' No option button is read here, so this reload does not depend on which of
			' firstbutton through statebutton is checked.
			LoadDataSet()
		Catch ex As Exception
			' Shows only the exception's Message text, without its type or stack trace. Execution
			' then continues to the refresh below, so the display is updated from whatever the
			' dataset holds after the failed load.
			MessageBox.Show(ex.Message)
		End Try
		' The display is refreshed after the load attempt whether or not LoadDataSet raised an
		' exception.
		objdatset_PositionChanged()
	End Sub
End Class
