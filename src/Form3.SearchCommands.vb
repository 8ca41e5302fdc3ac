Option Strict Off
Option Explicit On 

Imports System.Data.OleDb

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankZip1", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorAddress1", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorDL", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorDL1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFax", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFax1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFirstName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorLastName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorPhone", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorPhone1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorSSN", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorSSN1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorState", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorState1", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorZip", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorZip1", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Debtor", System.Data.OleDb.OleDbType.Boolean, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Debtor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Debtor1", System.Data.OleDb.OleDbType.Boolean, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Debtor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorAddress1", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCompany", System.Data.OleDb.OleDbType.WChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCompany", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCompany1", System.Data.OleDb.OleDbType.WChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCompany", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDL", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDL1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDOB", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDOB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDOB1", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDOB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFax", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFax1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFirstName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorLastName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorPhone", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorPhone1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorSSN", System.Data.OleDb.OleDbType.WChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorSSN1", System.Data.OleDb.OleDbType.WChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorState", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorState1", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorZip", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorZip1", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerAddress", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerAddress1", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerContact", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerContact1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerFax", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerFax1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerPhone", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerPhone1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerState", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerState1", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerZip", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerZip1", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress11", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress2", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress21", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmPhone", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmPhone1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmState", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmState1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmZip", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmZip1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmZip", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO tblDebtor(AttorneyAddress, AttorneyAddress2, AttorneyBarNo, Attorney" & _
        "City, AttorneyContact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark," & _
        " AttorneyState, AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName," & _
        " BankRemark, BankState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDe" & _
        "btorFax, CoDebtorFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, Co" & _
        "DebtorSSN, CoDebtorState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark," & _
        " DebtorCity, DebtorCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, Deb" & _
        "torID, DebtorLastName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, Debtor" & _
        "Zip, EmployerAddress, EmployerCity, EmployerContact, EmployerFax, EmployerName, " & _
        "EmployerPhone, EmployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAdd" & _
        "ress2, FirmCity, FirmPhone, FirmState, FirmZip) VALUES (?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
        " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyAddress", System.Data.OleDb.OleDbType.WChar, 255, "AttorneyAddress"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyAddress2", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyBarNo", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyBarNo"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyCity", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyCity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyContact", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyContact"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyFax", System.Data.OleDb.OleDbType.WChar, 20, "AttorneyFax"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyName", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyPhone", System.Data.OleDb.OleDbType.WChar, 20, "AttorneyPhone"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyRemark", System.Data.OleDb.OleDbType.WChar, 0, "AttorneyRemark"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyState", System.Data.OleDb.OleDbType.WChar, 2, "AttorneyState"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyZip", System.Data.OleDb.OleDbType.WChar, 10, "AttorneyZip"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankAccountNumber", System.Data.OleDb.OleDbType.WChar, 50, "BankAccountNumber"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankAddress", System.Data.OleDb.OleDbType.WChar, 50, "BankAddress"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankCity", System.Data.OleDb.OleDbType.WChar, 50, "BankCity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankName", System.Data.OleDb.OleDbType.WChar, 50, "BankName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankRemark", System.Data.OleDb.OleDbType.WChar, 0, "BankRemark"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankState", System.Data.OleDb.OleDbType.WChar, 2, "BankState"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankZip", System.Data.OleDb.OleDbType.WChar, 10, "BankZip"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, "CoDebtorAddress"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorCity", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorCity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorDL", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorDL"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorFax", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorFax"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorFirstName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorLastName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorPhone", System.Data.OleDb.OleDbType.WChar, 20, "CoDebtorPhone"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorRemarks", System.Data.OleDb.OleDbType.WChar, 0, "CoDebtorRemarks"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorSSN", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorSSN"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorState", System.Data.OleDb.OleDbType.WChar, 2, "CoDebtorState"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorZip", System.Data.OleDb.OleDbType.WChar, 10, "CoDebtorZip"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Debtor", System.Data.OleDb.OleDbType.Boolean, 0, "Debtor"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, "DebtorAddress"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorAssetRemark", System.Data.OleDb.OleDbType.WChar, 0, "DebtorAssetRemark"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorCity", System.Data.OleDb.OleDbType.WChar, 50, "DebtorCity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorCompany", System.Data.OleDb.OleDbType.WChar, 100, "DebtorCompany"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorDL", System.Data.OleDb.OleDbType.WChar, 50, "DebtorDL"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorDOB", System.Data.OleDb.OleDbType.Date, 0, "DebtorDOB"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorFax", System.Data.OleDb.OleDbType.WChar, 50, "DebtorFax"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, "DebtorFirstName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorID", System.Data.OleDb.OleDbType.WChar, 50, "DebtorID"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, "DebtorLastName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorPhone", System.Data.OleDb.OleDbType.WChar, 20, "DebtorPhone"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorRemark", System.Data.OleDb.OleDbType.WChar, 0, "DebtorRemark"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorSSN", System.Data.OleDb.OleDbType.WChar, 11, "DebtorSSN"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorState", System.Data.OleDb.OleDbType.WChar, 2, "DebtorState"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorZip", System.Data.OleDb.OleDbType.WChar, 10, "DebtorZip"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerAddress", System.Data.OleDb.OleDbType.WChar, 255, "EmployerAddress"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerCity", System.Data.OleDb.OleDbType.WChar, 50, "EmployerCity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerContact", System.Data.OleDb.OleDbType.WChar, 50, "EmployerContact"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerFax", System.Data.OleDb.OleDbType.WChar, 20, "EmployerFax"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerName", System.Data.OleDb.OleDbType.WChar, 50, "EmployerName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerPhone", System.Data.OleDb.OleDbType.WChar, 20, "EmployerPhone"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerRemark", System.Data.OleDb.OleDbType.WChar, 0, "EmployerRemark"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerState", System.Data.OleDb.OleDbType.WChar, 2, "EmployerState"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerZip", System.Data.OleDb.OleDbType.WChar, 10, "EmployerZip"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress1", System.Data.OleDb.OleDbType.WChar, 50, "FirmAddress1"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress2", System.Data.OleDb.OleDbType.WChar, 50, "FirmAddress2"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmCity", System.Data.OleDb.OleDbType.WChar, 50, "FirmCity"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmPhone", System.Data.OleDb.OleDbType.WChar, 50, "FirmPhone"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmState", System.Data.OleDb.OleDbType.WChar, 50, "FirmState"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmZip", System.Data.OleDb.OleDbType.WChar, 50, "FirmZip"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyCo" & _
        "ntact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, " & _
        "AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, Ban" & _
        "kState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebto" & _
        "rFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDeb" & _
        "torState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, Deb" & _
        "torCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLas" & _
        "tName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAdd" & _
        "ress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, E" & _
        "mployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity," & _
        " FirmPhone, FirmState, FirmZip FROM tblDebtor WHERE (DebtorFirstName LIKE 'a%')"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE tblDebtor SET AttorneyAddress = ?, AttorneyAddress2 = ?, AttorneyBarNo = ?" & _
        ", AttorneyCity = ?, AttorneyContact = ?, AttorneyFax = ?, AttorneyName = ?, Atto" & _
        "rneyPhone = ?, AttorneyRemark = ?, AttorneyState = ?, AttorneyZip = ?, BankAccou" & _
        "ntNumber = ?, BankAddress = ?, BankCity = ?, BankName = ?, BankRemark = ?, BankS" & _
        "tate = ?, BankZip = ?, CoDebtorAddress = ?, CoDebtorCity = ?, CoDebtorDL = ?, Co" & _
        "DebtorFax = ?, CoDebtorFirstName = ?, CoDebtorLastName = ?, CoDebtorPhone = ?, C" & _
        "oDebtorRemarks = ?, CoDebtorSSN = ?, CoDebtorState = ?, CoDebtorZip = ?, Debtor " & _
        "= ?, DebtorAddress = ?, DebtorAssetRemark = ?, DebtorCity = ?, DebtorCompany = ?" & _
        ", DebtorDL = ?, DebtorDOB = ?, DebtorFax = ?, DebtorFirstName = ?, DebtorID = ?," & _
        " DebtorLastName = ?, DebtorPhone = ?, DebtorRemark = ?, DebtorSSN = ?, DebtorSta" & _
        "te = ?, DebtorZip = ?, EmployerAddress = ?, EmployerCity = ?, EmployerContact = " & _
        "?, EmployerFax = ?, EmployerName = ?, EmployerPhone = ?, EmployerRemark = ?, Emp" & _
        "loyerState = ?, EmployerZip = ?, FirmAddress1 = ?, FirmAddress2 = ?, FirmCity = ?" & _
        ", FirmPhone = ?, FirmState = ?, FirmZip = ? WHERE (DebtorID = ?) AND (AttorneyAd" & _
        "dress = ? OR ? IS NULL AND AttorneyAddress IS NULL) AND (AttorneyAddress2 = ? OR" & _
        " ? IS NULL AND AttorneyAddress2 IS NULL) AND (AttorneyBarNo = ? OR ? IS NULL AND" & _
        " AttorneyBarNo IS NULL) AND (AttorneyCity = ? OR ? IS NULL AND AttorneyCity IS N" & _
        "ULL) AND (AttorneyContact = ? OR ? IS NULL AND AttorneyContact IS NULL) AND (Att" & _
        "orneyFax = ? OR ? IS NULL AND AttorneyFax IS NULL) AND (AttorneyName = ? OR ? IS" & _
        " NULL AND AttorneyName IS NULL) AND (AttorneyPhone = ? OR ? IS NULL AND Attorney" & _
        "Phone IS NULL) AND (AttorneyState = ? OR ? IS NULL AND AttorneyState IS NULL) AN" & _
        "D (AttorneyZip = ? OR ? IS NULL AND AttorneyZip IS NULL) AND (BankAccountNumber " & _
        "= ? OR ? IS NULL AND BankAccountNumber IS NULL) AND (BankAddress = ? OR ? IS NUL" & _
        "L AND BankAddress IS NULL) AND (BankCity = ? OR ? IS NULL AND BankCity IS NULL) " & _
        "AND (BankName = ? OR ? IS NULL AND BankName IS NULL) AND (BankState = ? OR ? IS " & _
        "NULL AND BankState IS NULL) AND (BankZip = ? OR ? IS NULL AND BankZip IS NULL) A" & _
        "ND (CoDebtorAddress = ? OR ? IS NULL AND CoDebtorAddress IS NULL) AND (CoDebtorC" & _
        "ity = ? OR ? IS NULL AND CoDebtorCity IS NULL) AND (CoDebtorDL = ? OR ? IS NULL " & _
        "AND CoDebtorDL IS NULL) AND (CoDebtorFax = ? OR ? IS NULL AND CoDebtorFax IS NUL" & _
        "L) AND (CoDebtorFirstName = ? OR ? IS NULL AND CoDebtorFirstName IS NULL) AND (C" & _
        "oDebtorLastName = ? OR ? IS NULL AND CoDebtorLastName IS NULL) AND (CoDebtorPhon" & _
        "e = ? OR ? IS NULL AND CoDebtorPhone IS NULL) AND (CoDebtorSSN = ? OR ? IS NULL " & _
        "AND CoDebtorSSN IS NULL) AND (CoDebtorState = ? OR ? IS NULL AND CoDebtorState I" & _
        "S NULL) AND (CoDebtorZip = ? OR ? IS NULL AND CoDebtorZip IS NULL) AND (Debtor =" & _
        " ? OR ? IS NULL AND Debtor IS NULL) AND (DebtorAddress = ? OR ? IS NULL AND Debt" & _
        "orAddress IS NULL) AND (DebtorCity = ? OR ? IS NULL AND DebtorCity IS NULL) AND " & _
        "(DebtorCompany = ? OR ? IS NULL AND DebtorCompany IS NULL) AND (DebtorDL = ? OR " & _
        "? IS NULL AND DebtorDL IS NULL) AND (DebtorDOB = ? OR ? IS NULL AND DebtorDOB IS" & _
        " NULL) AND (DebtorFax = ? OR ? IS NULL AND DebtorFax IS NULL) AND (DebtorFirstNa" & _
        "me = ? OR ? IS NULL AND DebtorFirstName IS NULL) AND (DebtorLastName = ? OR ? IS" & _
        " NULL AND DebtorLastName IS NULL) AND (DebtorPhone = ? OR ? IS NULL AND DebtorPh" & _
        "one IS NULL) AND (DebtorSSN = ? OR ? IS NULL AND DebtorSSN IS NULL) AND (DebtorS" & _
        "tate = ? OR ? IS NULL AND DebtorState IS NULL) AND (DebtorZip = ? OR ? IS NULL A" & _
        "ND DebtorZip IS NULL) AND (EmployerAddress = ? OR ? IS NULL AND EmployerAddress " & _
        "IS NULL) AND (EmployerCity = ? OR ? IS NULL AND EmployerCity IS NULL) AND (Emplo" & _
        "yerContact = ? OR ? IS NULL AND EmployerContact IS NULL) AND (EmployerFax = ? OR" & _
        " ? IS NULL AND EmployerFax IS NULL) AND (EmployerName = ? OR ? IS NULL AND Emplo" & _
        "yerName IS NULL) AND (EmployerPhone = ? OR ? IS NULL AND EmployerPhone IS NULL) " & _
        "AND (EmployerState = ? OR ? IS NULL AND EmployerState IS NULL) AND (EmployerZip " & _
        "= ? OR ? IS NULL AND EmployerZip IS NULL) AND (FirmAddress1 = ? OR ? IS NULL AND" & _
        " FirmAddress1 IS NULL) AND (FirmAddress2 = ? OR ? IS NULL AND FirmAddress2 IS NU" & _
        "LL) AND (FirmCity = ? OR ? IS NULL AND FirmCity IS NULL) AND (FirmPhone = ? OR ?" & _
        " IS NULL AND FirmPhone IS NULL) AND (FirmState = ? OR ? IS NULL AND FirmState IS" & _
        " NULL) AND (FirmZip = ? OR ? IS NULL AND FirmZip IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyAddress", System.Data.OleDb.OleDbType.WChar, 255, "AttorneyAddress"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyAddress2", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyAddress2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyBarNo", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyBarNo"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyCity", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyCity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyContact", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyContact"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyFax", System.Data.OleDb.OleDbType.WChar, 20, "AttorneyFax"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyName", System.Data.OleDb.OleDbType.WChar, 50, "AttorneyName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyPhone", System.Data.OleDb.OleDbType.WChar, 20, "AttorneyPhone"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyRemark", System.Data.OleDb.OleDbType.WChar, 0, "AttorneyRemark"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyState", System.Data.OleDb.OleDbType.WChar, 2, "AttorneyState"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyZip", System.Data.OleDb.OleDbType.WChar, 10, "AttorneyZip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankAccountNumber", System.Data.OleDb.OleDbType.WChar, 50, "BankAccountNumber"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankAddress", System.Data.OleDb.OleDbType.WChar, 50, "BankAddress"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankCity", System.Data.OleDb.OleDbType.WChar, 50, "BankCity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankName", System.Data.OleDb.OleDbType.WChar, 50, "BankName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankRemark", System.Data.OleDb.OleDbType.WChar, 0, "BankRemark"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankState", System.Data.OleDb.OleDbType.WChar, 2, "BankState"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankZip", System.Data.OleDb.OleDbType.WChar, 10, "BankZip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, "CoDebtorAddress"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorCity", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorCity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorDL", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorDL"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorFax", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorFax"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorFirstName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorLastName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorPhone", System.Data.OleDb.OleDbType.WChar, 20, "CoDebtorPhone"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorRemarks", System.Data.OleDb.OleDbType.WChar, 0, "CoDebtorRemarks"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorSSN", System.Data.OleDb.OleDbType.WChar, 50, "CoDebtorSSN"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorState", System.Data.OleDb.OleDbType.WChar, 2, "CoDebtorState"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorZip", System.Data.OleDb.OleDbType.WChar, 10, "CoDebtorZip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Debtor", System.Data.OleDb.OleDbType.Boolean, 0, "Debtor"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, "DebtorAddress"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorAssetRemark", System.Data.OleDb.OleDbType.WChar, 0, "DebtorAssetRemark"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorCity", System.Data.OleDb.OleDbType.WChar, 50, "DebtorCity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorCompany", System.Data.OleDb.OleDbType.WChar, 100, "DebtorCompany"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorDL", System.Data.OleDb.OleDbType.WChar, 50, "DebtorDL"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorDOB", System.Data.OleDb.OleDbType.Date, 0, "DebtorDOB"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorFax", System.Data.OleDb.OleDbType.WChar, 50, "DebtorFax"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, "DebtorFirstName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorID", System.Data.OleDb.OleDbType.WChar, 50, "DebtorID"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, "DebtorLastName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorPhone", System.Data.OleDb.OleDbType.WChar, 20, "DebtorPhone"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorRemark", System.Data.OleDb.OleDbType.WChar, 0, "DebtorRemark"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorSSN", System.Data.OleDb.OleDbType.WChar, 11, "DebtorSSN"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorState", System.Data.OleDb.OleDbType.WChar, 2, "DebtorState"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorZip", System.Data.OleDb.OleDbType.WChar, 10, "DebtorZip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerAddress", System.Data.OleDb.OleDbType.WChar, 255, "EmployerAddress"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerCity", System.Data.OleDb.OleDbType.WChar, 50, "EmployerCity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerContact", System.Data.OleDb.OleDbType.WChar, 50, "EmployerContact"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerFax", System.Data.OleDb.OleDbType.WChar, 20, "EmployerFax"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerName", System.Data.OleDb.OleDbType.WChar, 50, "EmployerName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerPhone", System.Data.OleDb.OleDbType.WChar, 20, "EmployerPhone"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerRemark", System.Data.OleDb.OleDbType.WChar, 0, "EmployerRemark"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerState", System.Data.OleDb.OleDbType.WChar, 2, "EmployerState"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerZip", System.Data.OleDb.OleDbType.WChar, 10, "EmployerZip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress1", System.Data.OleDb.OleDbType.WChar, 50, "FirmAddress1"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress2", System.Data.OleDb.OleDbType.WChar, 50, "FirmAddress2"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmCity", System.Data.OleDb.OleDbType.WChar, 50, "FirmCity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmPhone", System.Data.OleDb.OleDbType.WChar, 50, "FirmPhone"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmState", System.Data.OleDb.OleDbType.WChar, 50, "FirmState"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmZip", System.Data.OleDb.OleDbType.WChar, 50, "FirmZip"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorID", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress1", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress2", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress21", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyBarNo", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyBarNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyBarNo1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyBarNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyContact", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyContact1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyFax", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyFax1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyPhone", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyPhone1", System.Data.OleDb.OleDbType.WChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyState", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyState1", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyZip", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyZip1", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAccountNumber", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAccountNumber1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAddress", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAddress1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankState", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankState1", System.Data.OleDb.OleDbType.WChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankZip", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankZip1", System.Data.OleDb.OleDbType.WChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorAddress", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorAddress1", System.Data.OleDb.OleDbType.WChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorCity", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorCity1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorDL", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorDL1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFax", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFax1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFirstName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFirstName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorLastName", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorLastName1", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorLastName", System.Data.DataRowVersion.Original, Nothing))

    End Sub

#End Region

End Class
