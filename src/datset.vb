''' <summary>
''' The typed dataset behind Form3: one table, tblDebtor, with the columns of the adapters'
''' SELECT. DebtorID is the primary key; the user never sees it, so a new row takes the next
''' number above every key already in the table.
''' </summary>
Public Class datset
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "datset"
        Dim tblDebtor As New DataTable("tblDebtor")
        For Each name As String In ("AttorneyAddress AttorneyAddress2 AttorneyBarNo AttorneyCity AttorneyContact AttorneyFax " & _
            "AttorneyName AttorneyPhone AttorneyRemark AttorneyState AttorneyZip BankAccountNumber BankAddress BankCity BankName " & _
            "BankRemark BankState BankZip CoDebtorAddress CoDebtorCity CoDebtorDL CoDebtorFax CoDebtorFirstName CoDebtorLastName " & _
            "CoDebtorPhone CoDebtorRemarks CoDebtorSSN CoDebtorState CoDebtorZip Debtor DebtorAddress DebtorAssetRemark DebtorCity " & _
            "DebtorCompany DebtorDL DebtorDOB DebtorFax DebtorFirstName DebtorID DebtorLastName DebtorPhone DebtorRemark DebtorSSN " & _
            "DebtorState DebtorZip EmployerAddress EmployerCity EmployerContact EmployerFax EmployerName EmployerPhone EmployerRemark " & _
            "EmployerState EmployerZip FirmAddress1 FirmAddress2 FirmCity FirmPhone FirmState FirmZip").Split(" "c)
            Select Case name
                Case "Debtor"
                    tblDebtor.Columns.Add(name, GetType(Double))
                Case "DebtorDOB"
                    tblDebtor.Columns.Add(name, GetType(DateTime))
                Case "DebtorID"
                    Dim key As DataColumn = tblDebtor.Columns.Add(name, GetType(Integer))
                    key.AutoIncrement = True
                    tblDebtor.PrimaryKey = New DataColumn() {key}
                Case Else
                    tblDebtor.Columns.Add(name, GetType(String))
            End Select
        Next
        ' Windows Forms on .NET begins an edit on the current row before a bound control writes to
        ' it, so that CancelCurrentEdit can drop what was typed; Mono's does not, so the table
        ' begins the edit itself. On a row already in edit this does nothing.
        AddHandler tblDebtor.ColumnChanging, Sub(sender, e) e.Row.BeginEdit()
        Me.Tables.Add(tblDebtor)
    End Sub
End Class
