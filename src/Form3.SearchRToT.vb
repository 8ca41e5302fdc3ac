' Loads tblDebtor records into objdatset, keeping only rows whose chosen column begins with one
' fixed letter: r for Button21, s for Button22 and t for Button23. Each click handler tests six
' controls in a fixed order (firstbutton, lastbutton, emailbutton, citybutton, companybutton,
' statebutton). These choose DebtorFirstName, DebtorLastName, EmployerContact, EmployerCity,
' FirmAddress1 or EmployerState as the filtered column. The handler then writes the whole SELECT
' into OleDbSelectCommand2 and binds it to OleDbConnection1. All three handlers share that
' command, OleDbDataAdapter2 and objdatset, so each click replaces the previous search. Every
' handler ends the same way: it clears objdatset, fills it through OleDbDataAdapter2 and calls
' objdatset_PositionChanged, in that order.
Imports System.Data.OleDb
Imports System.Data.Common

Partial Public Class Form3
    Inherits System.Windows.Forms.Form


	''' <summary>
	''' Reloads objdatset with the tblDebtor rows whose selected column begins with r. Button22 and
	''' Button23 repeat these steps with s and t, so any change to the column list or to a filter
	''' column here has to be made in all three handlers to keep them in step.
	''' </summary>
	Private Sub Button21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.Click
		' The six checks are separate If blocks, not ElseIf, so every one is tested. If more than
		' one control reports Checked, each later matching block overwrites CommandText and
		' statebutton's filter ends up in force.
		If firstbutton.Checked = True Then
			' Plain assignment here, rather than &=, discards whatever query the command held
			' before, including a filter left by an earlier click; the following lines then append
			' to this fresh text.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			' Every fragment ends in a comma and space or in a space, so the appended pieces join
			' into one valid column list without names running together.
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			' The trailing space after tblDebtor keeps the table name apart from the WHERE keyword
			' appended next; without it the text would read tblDebtorWHERE and the statement would
			' not parse.
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' The % wildcard matches any run of trailing characters, so 'r%' keeps first names
			' that start with r: Rachel matches while Mary does not. A Null DebtorFirstName never
			' satisfies LIKE, so such rows are left out.
			OleDbSelectCommand2.CommandText &= "WHERE (DebtorFirstName LIKE 'r%')"
			' The connection is assigned in every branch, so whichever branch runs, the command is
			' bound to OleDbConnection1 before the adapter executes it.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Same select list as the block above, filtered on DebtorLastName instead; because this
		' block runs after the first-name block, it replaces that text whenever both controls
		' report Checked.
		If lastbutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Keeps last names starting with r, such as Roberts but not Archer. The letter is a
			' literal inside the SQL text rather than a parameter, so each button carries its own
			' fixed letter.
			OleDbSelectCommand2.CommandText &= "WHERE (DebtorLastName LIKE 'r%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' emailbutton's branch filters on the EmployerContact column; apart from that column the
		' statement is the same as in the other branches.
		If emailbutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' An empty string in EmployerContact never matches 'r%', because the pattern needs at
			' least the leading r to be present.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerContact LIKE 'r%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' citybutton maps to EmployerCity, so this search tests the employer's city; DebtorCity
		' appears in this file only in the select list and is never filtered on.
		If citybutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Only the first character is tested: an EmployerCity of Reno matches, while Paris,
			' which contains an r later on, does not.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerCity LIKE 'r%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' companybutton filters on FirmAddress1; DebtorCompany and EmployerName are selected but
		' never used as a filter anywhere in this file.
		If companybutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' A FirmAddress1 of 'River Road' matches 'r%', but '12 River Road' does not, because
			' its first character is the digit 1.
			OleDbSelectCommand2.CommandText &= "WHERE (FirmAddress1 LIKE 'r%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' statebutton is checked last, so its query is the one the command holds if several
		' controls are checked at once.
		If statebutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' EmployerState is matched on its first letter alone, so 'r%' keeps every value
			' starting with r, whatever its length.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerState LIKE 'r%')"
			' After this block, CommandText holds the query of the last checked control. If none
			' was checked, it still holds whatever text it had before the click, and Fill runs
			' that unchanged.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Fill adds rows to the tables the dataset already holds rather than replacing them.
		' Clearing first keeps rows from an earlier search out of this result; without it, results
		' for different letters or columns would pile up together.
		objdatset.Clear()
		' Fill opens OleDbConnection1 if it is closed, runs the select and closes the connection
		' again, so no explicit Open or Close is needed here. A query or connection error is
		' raised as an exception from this call, and nothing in this method catches it.
		OleDbDataAdapter2.Fill(objdatset)
		' Called only after Fill returns, so it works against the rows just loaded; it is invoked
		' directly, with no arguments.
		objdatset_PositionChanged()
	End Sub

	''' <summary>
	''' Same procedure as Button21_Click with the letter s in every LIKE pattern; the six branches,
	''' their order and the closing clear, fill and refresh sequence are identical.
	''' </summary>
	Private Sub Button22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click
		' As in Button21, every If is evaluated in turn, so branch order decides which filter
		' survives when more than one control is checked.
		If firstbutton.Checked = True Then
			' Starting with = resets the command, so a query left by Button21 or Button23 is not
			' carried into this search.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			' The space after tblDebtor keeps the FROM clause and the WHERE keyword apart when the
			' two strings are joined.
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' DebtorFirstName LIKE 's%' keeps names such as Sam and drops Lisa, whose s is not the
			' first character; Null first names are excluded.
			OleDbSelectCommand2.CommandText &= "WHERE (DebtorFirstName LIKE 's%')"
			' Whichever branch wins, this assignment leaves the command pointing at
			' OleDbConnection1 when Fill executes it.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If lastbutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Returns last names starting with s, such as Stone; the same column is tested with
			' 'r%' in Button21 and 't%' in Button23.
			OleDbSelectCommand2.CommandText &= "WHERE (DebtorLastName LIKE 's%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If emailbutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Same EmployerContact filter as the r handler; only the pattern letter differs, so
			' the statements share every selected column and their order.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerContact LIKE 's%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If citybutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Keeps an EmployerCity starting with s, such as Salem; Boston is excluded even though
			' it contains an s.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerCity LIKE 's%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If companybutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' A FirmAddress1 whose first character is a space or a digit fails 's%', even if a
			' later word in it starts with s.
			OleDbSelectCommand2.CommandText &= "WHERE (FirmAddress1 LIKE 's%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If statebutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' A Null EmployerState makes LIKE evaluate to Unknown rather than True, so the row is
			' dropped.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerState LIKE 's%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Clearing before the fill means a switch from Button21 to this button shows only s rows,
		' not a mix of both letters.
		objdatset.Clear()
		' Fill must come after the six branches; any change to the command text made later would
		' not affect the rows already loaded into objdatset.
		OleDbDataAdapter2.Fill(objdatset)
		' Runs after the dataset has been refilled; called before Fill it would work on an empty
		' dataset, since Clear has just removed every row.
		objdatset_PositionChanged()

	End Sub

	''' <summary>
	''' Third handler of the set, identical to Button21_Click and Button22_Click except that every
	''' pattern uses the letter t.
	''' </summary>
	Private Sub Button23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.Click
		' firstbutton is tested first, so its query is the earliest to be overwritten if any later
		' control is also checked.
		If firstbutton.Checked = True Then
			' The whole statement is rebuilt on every click even though the column list never
			' changes; only the final WHERE fragment depends on the branch.
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Keeps first names starting with t: Tom matches and Peter does not.
			OleDbSelectCommand2.CommandText &= "WHERE (DebtorFirstName LIKE 't%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If lastbutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' DebtorLastName LIKE 't%' keeps Taylor, but a value stored with a leading space
			' fails, because the space is its first character.
			OleDbSelectCommand2.CommandText &= "WHERE (DebtorLastName LIKE 't%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If emailbutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Keeps rows whose EmployerContact starts with t; emailbutton selects this same column
			' in all three handlers.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerContact LIKE 't%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If citybutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' Keeps an EmployerCity starting with t, such as Toledo; the test is on the first
			' character only.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerCity LIKE 't%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If companybutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' As in the other handlers, companybutton tests FirmAddress1 here and not
			' DebtorCompany.
			OleDbSelectCommand2.CommandText &= "WHERE (FirmAddress1 LIKE 't%')"
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		If statebutton.Checked = True Then
			OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, "
			OleDbSelectCommand2.CommandText &= "AttorneyCity, AttorneyContact, AttorneyFax, AttorneyName, "
			OleDbSelectCommand2.CommandText &= "AttorneyPhone, AttorneyRemark, AttorneyState, AttorneyZip, "
			OleDbSelectCommand2.CommandText &= "BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, "
			OleDbSelectCommand2.CommandText &= "BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, "
			OleDbSelectCommand2.CommandText &= "CoDebtorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, "
			OleDbSelectCommand2.CommandText &= "CoDebtorRemarks, CoDebtorSSN, CoDebtorState, CoDebtorZip, Debtor, "
			OleDbSelectCommand2.CommandText &= "DebtorAddress, DebtorAssetRemark, DebtorCity, DebtorCompany, "
			OleDbSelectCommand2.CommandText &= "DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, "
			OleDbSelectCommand2.CommandText &= "DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, "
			OleDbSelectCommand2.CommandText &= "DebtorState, DebtorZip, EmployerAddress, EmployerCity, "
			OleDbSelectCommand2.CommandText &= "EmployerContact, EmployerFax, EmployerName, EmployerPhone, "
			OleDbSelectCommand2.CommandText &= "EmployerRemark, EmployerState, EmployerZip, FirmAddress1, "
			OleDbSelectCommand2.CommandText &= "FirmAddress2, FirmCity, FirmPhone, FirmState, FirmZip FROM tblDebtor "
			' This is the last branch, so when statebutton is checked its EmployerState filter
			' overrides every other checked control.
			OleDbSelectCommand2.CommandText &= "WHERE (EmployerState LIKE 't%')"
			' This is the last point at which the command changes before Fill; all eighteen
			' branches across the three handlers assign the same OleDbConnection1.
			OleDbSelectCommand2.Connection = OleDbConnection1
		End If
		' Empties objdatset so this t search shows only its own rows, not those of any earlier
		' search.
		objdatset.Clear()
		' If no row starts with t in the chosen column, objdatset stays without rows after this
		' call, because Clear has already emptied it.
		OleDbDataAdapter2.Fill(objdatset)
		' Runs once the t rows are in place, the same final step as in the other two handlers.
		objdatset_PositionChanged()
	End Sub

End Class
