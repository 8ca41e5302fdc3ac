Imports System.Data.OleDb


Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim configurationAppSettings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "DebtorRemark"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorSSN", System.Data.OleDb.OleDbType.VarWChar, 11, "DebtorSSN"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorState", System.Data.OleDb.OleDbType.VarWChar, 2, "DebtorState"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorZip", System.Data.OleDb.OleDbType.VarWChar, 10, "DebtorZip"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerAddress", System.Data.OleDb.OleDbType.VarWChar, 255, "EmployerAddress"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerCity", System.Data.OleDb.OleDbType.VarWChar, 50, "EmployerCity"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerContact", System.Data.OleDb.OleDbType.VarWChar, 50, "EmployerContact"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerFax", System.Data.OleDb.OleDbType.VarWChar, 20, "EmployerFax"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerName", System.Data.OleDb.OleDbType.VarWChar, 50, "EmployerName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerPhone", System.Data.OleDb.OleDbType.VarWChar, 20, "EmployerPhone"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "EmployerRemark"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerState", System.Data.OleDb.OleDbType.VarWChar, 2, "EmployerState"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerZip", System.Data.OleDb.OleDbType.VarWChar, 10, "EmployerZip"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmAddress1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmAddress2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmCity", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmCity"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmPhone", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmPhone"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmState", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmState"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmZip", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmZip"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT AttorneyAddress, AttorneyAddress2, AttorneyBarNo, AttorneyCity, AttorneyCo" & _
        "ntact, AttorneyFax, AttorneyName, AttorneyPhone, AttorneyRemark, AttorneyState, " & _
        "AttorneyZip, BankAccountNumber, BankAddress, BankCity, BankName, BankRemark, Ban" & _
        "kState, BankZip, CoDebtorAddress, CoDebtorCity, CoDebtorDL, CoDebtorFax, CoDebto" & _
        "rFirstName, CoDebtorLastName, CoDebtorPhone, CoDebtorRemarks, CoDebtorSSN, CoDeb" & _
        "torState, CoDebtorZip, Debtor, DebtorAddress, DebtorAssetRemark, DebtorCity, Deb" & _
        "torCompany, DebtorDL, DebtorDOB, DebtorFax, DebtorFirstName, DebtorID, DebtorLas" & _
        "tName, DebtorPhone, DebtorRemark, DebtorSSN, DebtorState, DebtorZip, EmployerAdd" & _
        "ress, EmployerCity, EmployerContact, EmployerFax, EmployerName, EmployerPhone, E" & _
        "mployerRemark, EmployerState, EmployerZip, FirmAddress1, FirmAddress2, FirmCity," & _
        " FirmPhone, FirmState, FirmZip FROM tblDebtor"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE tblDebtor SET AttorneyAddress = ?, AttorneyAddress2 = ?, AttorneyBarNo = ?" & _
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
        "loyerState = ?, EmployerZip = ?, FirmAddress1 = ?, FirmAddress2 = ?, FirmCity = " & _
        "?, FirmPhone = ?, FirmState = ?, FirmZip = ? WHERE (DebtorID = ?) AND (AttorneyA" & _
        "ddress = ? OR ? IS NULL AND AttorneyAddress IS NULL) AND (AttorneyAddress2 = ? O" & _
        "R ? IS NULL AND AttorneyAddress2 IS NULL) AND (AttorneyBarNo = ? OR ? IS NULL AN" & _
        "D AttorneyBarNo IS NULL) AND (AttorneyCity = ? OR ? IS NULL AND AttorneyCity IS " & _
        "NULL) AND (AttorneyContact = ? OR ? IS NULL AND AttorneyContact IS NULL) AND (At" & _
        "torneyFax = ? OR ? IS NULL AND AttorneyFax IS NULL) AND (AttorneyName = ? OR ? I" & _
        "S NULL AND AttorneyName IS NULL) AND (AttorneyPhone = ? OR ? IS NULL AND Attorne" & _
        "yPhone IS NULL) AND (AttorneyState = ? OR ? IS NULL AND AttorneyState IS NULL) A" & _
        "ND (AttorneyZip = ? OR ? IS NULL AND AttorneyZip IS NULL) AND (BankAccountNumber" & _
        " = ? OR ? IS NULL AND BankAccountNumber IS NULL) AND (BankAddress = ? OR ? IS NU" & _
        "LL AND BankAddress IS NULL) AND (BankCity = ? OR ? IS NULL AND BankCity IS NULL)" & _
        " AND (BankName = ? OR ? IS NULL AND BankName IS NULL) AND (BankState = ? OR ? IS" & _
        " NULL AND BankState IS NULL) AND (BankZip = ? OR ? IS NULL AND BankZip IS NULL) " & _
        "AND (CoDebtorAddress = ? OR ? IS NULL AND CoDebtorAddress IS NULL) AND (CoDebtor" & _
        "City = ? OR ? IS NULL AND CoDebtorCity IS NULL) AND (CoDebtorDL = ? OR ? IS NULL" & _
        " AND CoDebtorDL IS NULL) AND (CoDebtorFax = ? OR ? IS NULL AND CoDebtorFax IS NU" & _
        "LL) AND (CoDebtorFirstName = ? OR ? IS NULL AND CoDebtorFirstName IS NULL) AND (" & _
        "CoDebtorLastName = ? OR ? IS NULL AND CoDebtorLastName IS NULL) AND (CoDebtorPho" & _
        "ne = ? OR ? IS NULL AND CoDebtorPhone IS NULL) AND (CoDebtorSSN = ? OR ? IS NULL" & _
        " AND CoDebtorSSN IS NULL) AND (CoDebtorState = ? OR ? IS NULL AND CoDebtorState " & _
        "IS NULL) AND (CoDebtorZip = ? OR ? IS NULL AND CoDebtorZip IS NULL) AND (Debtor " & _
        "= ? OR ? IS NULL AND Debtor IS NULL) AND (DebtorAddress = ? OR ? IS NULL AND Debt" & _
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
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyAddress", System.Data.OleDb.OleDbType.VarWChar, 255, "AttorneyAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, "AttorneyAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyBarNo", System.Data.OleDb.OleDbType.VarWChar, 50, "AttorneyBarNo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyCity", System.Data.OleDb.OleDbType.VarWChar, 50, "AttorneyCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyContact", System.Data.OleDb.OleDbType.VarWChar, 50, "AttorneyContact"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyFax", System.Data.OleDb.OleDbType.VarWChar, 20, "AttorneyFax"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyName", System.Data.OleDb.OleDbType.VarWChar, 50, "AttorneyName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyPhone", System.Data.OleDb.OleDbType.VarWChar, 20, "AttorneyPhone"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "AttorneyRemark"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyState", System.Data.OleDb.OleDbType.VarWChar, 2, "AttorneyState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("AttorneyZip", System.Data.OleDb.OleDbType.VarWChar, 10, "AttorneyZip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankAccountNumber", System.Data.OleDb.OleDbType.VarWChar, 50, "BankAccountNumber"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankAddress", System.Data.OleDb.OleDbType.VarWChar, 50, "BankAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankCity", System.Data.OleDb.OleDbType.VarWChar, 50, "BankCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankName", System.Data.OleDb.OleDbType.VarWChar, 50, "BankName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "BankRemark"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankState", System.Data.OleDb.OleDbType.VarWChar, 2, "BankState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BankZip", System.Data.OleDb.OleDbType.VarWChar, 10, "BankZip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorAddress", System.Data.OleDb.OleDbType.VarWChar, 255, "CoDebtorAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorCity", System.Data.OleDb.OleDbType.VarWChar, 50, "CoDebtorCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorDL", System.Data.OleDb.OleDbType.VarWChar, 50, "CoDebtorDL"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorFax", System.Data.OleDb.OleDbType.VarWChar, 50, "CoDebtorFax"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, "CoDebtorFirstName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorLastName", System.Data.OleDb.OleDbType.VarWChar, 50, "CoDebtorLastName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorPhone", System.Data.OleDb.OleDbType.VarWChar, 20, "CoDebtorPhone"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorRemarks", System.Data.OleDb.OleDbType.VarWChar, 0, "CoDebtorRemarks"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorSSN", System.Data.OleDb.OleDbType.VarWChar, 50, "CoDebtorSSN"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorState", System.Data.OleDb.OleDbType.VarWChar, 2, "CoDebtorState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CoDebtorZip", System.Data.OleDb.OleDbType.VarWChar, 10, "CoDebtorZip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Debtor", System.Data.OleDb.OleDbType.Double, 0, "Debtor"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorAddress", System.Data.OleDb.OleDbType.VarWChar, 255, "DebtorAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorAssetRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "DebtorAssetRemark"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorCity", System.Data.OleDb.OleDbType.VarWChar, 50, "DebtorCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorCompany", System.Data.OleDb.OleDbType.VarWChar, 100, "DebtorCompany"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorDL", System.Data.OleDb.OleDbType.VarWChar, 50, "DebtorDL"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorDOB", System.Data.OleDb.OleDbType.DBDate, 0, "DebtorDOB"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorFax", System.Data.OleDb.OleDbType.VarWChar, 50, "DebtorFax"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, "DebtorFirstName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorID", System.Data.OleDb.OleDbType.VarWChar, 50, "DebtorID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorLastName", System.Data.OleDb.OleDbType.VarWChar, 50, "DebtorLastName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorPhone", System.Data.OleDb.OleDbType.VarWChar, 20, "DebtorPhone"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "DebtorRemark"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorSSN", System.Data.OleDb.OleDbType.VarWChar, 11, "DebtorSSN"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorState", System.Data.OleDb.OleDbType.VarWChar, 2, "DebtorState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DebtorZip", System.Data.OleDb.OleDbType.VarWChar, 10, "DebtorZip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerAddress", System.Data.OleDb.OleDbType.VarWChar, 255, "EmployerAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerCity", System.Data.OleDb.OleDbType.VarWChar, 50, "EmployerCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerContact", System.Data.OleDb.OleDbType.VarWChar, 50, "EmployerContact"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerFax", System.Data.OleDb.OleDbType.VarWChar, 20, "EmployerFax"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerName", System.Data.OleDb.OleDbType.VarWChar, 50, "EmployerName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerPhone", System.Data.OleDb.OleDbType.VarWChar, 20, "EmployerPhone"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerRemark", System.Data.OleDb.OleDbType.VarWChar, 0, "EmployerRemark"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerState", System.Data.OleDb.OleDbType.VarWChar, 2, "EmployerState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployerZip", System.Data.OleDb.OleDbType.VarWChar, 10, "EmployerZip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmAddress1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmAddress2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmCity", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmPhone", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmPhone"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmState", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmState"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirmZip", System.Data.OleDb.OleDbType.VarWChar, 50, "FirmZip"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyBarNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyBarNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyBarNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyBarNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyContact", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyContact1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyFax", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyFax1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyPhone", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyPhone1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyZip1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAccountNumber", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAccountNumber1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAddress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankZip1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorAddress", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorDL", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorDL1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFax", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFax1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorFirstName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorLastName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorLastName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorPhone", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorPhone1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorSSN", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorSSN1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CoDebtorZip1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CoDebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Debtor", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Debtor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Debtor1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Debtor", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorAddress", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCompany", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCompany", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorCompany1", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorCompany", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDL", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDL1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDL", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDOB", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDOB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorDOB1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorDOB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFax", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFax1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFirstName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorFirstName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorFirstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorLastName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorLastName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorLastName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorPhone", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorPhone1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorSSN", System.Data.OleDb.OleDbType.VarWChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorSSN1", System.Data.OleDb.OleDbType.VarWChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorSSN", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorZip1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerAddress", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerContact", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerContact1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerFax", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerFax1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerPhone", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerPhone1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployerZip1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployerZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress11", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmAddress21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmPhone", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmPhone1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmState", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmState1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmZip", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FirmZip1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FirmZip", System.Data.DataRowVersion.Original, Nothing))
        '
        'objdatset
        '
        Me.objdatset.CaseSensitive = CType(configurationAppSettings.GetValue("objdatset.CaseSensitive", GetType(System.Boolean)), Boolean)
        Me.objdatset.DataSetName = CType(configurationAppSettings.GetValue("objdatset.DataSetName", GetType(System.String)), String)
        Me.objdatset.EnforceConstraints = CType(configurationAppSettings.GetValue("objdatset.EnforceConstraints", GetType(System.Boolean)), Boolean)
        Me.objdatset.Locale = New System.Globalization.CultureInfo("en-US")
        Me.objdatset.Prefix = CType(configurationAppSettings.GetValue("objdatset.Prefix", GetType(System.String)), String)
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpdate.Location = New System.Drawing.Point(416, 456)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(128, 24)
        Me.btnUpdate.TabIndex = 61
        Me.btnUpdate.Text = "Update Record"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnCancelAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancelAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancelAll.Location = New System.Drawing.Point(16, 88)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Size = New System.Drawing.Size(75, 64)
        Me.btnCancelAll.TabIndex = 65
        Me.btnCancelAll.Text = "Ca&ncel All"
        '
        'lblDebtorCity
        '
        Me.lblDebtorCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorCity.Location = New System.Drawing.Point(8, 48)
        Me.lblDebtorCity.Name = "lblDebtorCity"
        Me.lblDebtorCity.Size = New System.Drawing.Size(72, 23)
        Me.lblDebtorCity.TabIndex = 3
        Me.lblDebtorCity.Text = "Region"
        Me.lblDebtorCity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDebtorCompany
        '
        Me.lblDebtorCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorCompany.Location = New System.Drawing.Point(0, 208)
        Me.lblDebtorCompany.Name = "lblDebtorCompany"
        Me.lblDebtorCompany.Size = New System.Drawing.Size(120, 23)
        Me.lblDebtorCompany.TabIndex = 4
        Me.lblDebtorCompany.Text = "Contacts Interests"
        '
        'lblDebtorDL
        '
        Me.lblDebtorDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorDL.Location = New System.Drawing.Point(16, 144)
        Me.lblDebtorDL.Name = "lblDebtorDL"
        Me.lblDebtorDL.TabIndex = 5
        Me.lblDebtorDL.Text = "Referred By"
        Me.lblDebtorDL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDebtorDOB
        '
        Me.lblDebtorDOB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorDOB.Location = New System.Drawing.Point(8, 80)
        Me.lblDebtorDOB.Name = "lblDebtorDOB"
        Me.lblDebtorDOB.Size = New System.Drawing.Size(80, 23)
        Me.lblDebtorDOB.TabIndex = 6
        Me.lblDebtorDOB.Text = "Birth Date"
        Me.lblDebtorDOB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDebtorFax
        '
        Me.lblDebtorFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorFax.Location = New System.Drawing.Point(8, 208)
        Me.lblDebtorFax.Name = "lblDebtorFax"
        Me.lblDebtorFax.Size = New System.Drawing.Size(120, 23)
        Me.lblDebtorFax.TabIndex = 7
        Me.lblDebtorFax.Text = "Spouses Interests"
        '
        'lblDebtorFirstName
        '
        Me.lblDebtorFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorFirstName.Location = New System.Drawing.Point(8, 16)
        Me.lblDebtorFirstName.Name = "lblDebtorFirstName"
        Me.lblDebtorFirstName.Size = New System.Drawing.Size(72, 23)
        Me.lblDebtorFirstName.TabIndex = 8
        Me.lblDebtorFirstName.Text = "First Name"
        Me.lblDebtorFirstName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSearchConfiguration
        '
        Me.lblSearchConfiguration.Location = New System.Drawing.Point(384, 400)
        Me.lblSearchConfiguration.Name = "lblSearchConfiguration"
        Me.lblSearchConfiguration.Size = New System.Drawing.Size(288, 23)
        Me.lblSearchConfiguration.TabIndex = 9
        Me.lblSearchConfiguration.Text = "Search Configuration: First Name"
        Me.lblSearchConfiguration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDebtorLastName
        '
        Me.lblDebtorLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorLastName.Location = New System.Drawing.Point(8, 48)
        Me.lblDebtorLastName.Name = "lblDebtorLastName"
        Me.lblDebtorLastName.Size = New System.Drawing.Size(72, 23)
        Me.lblDebtorLastName.TabIndex = 10
        Me.lblDebtorLastName.Text = "Last Name"
        Me.lblDebtorLastName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDebtorRemark
        '
        Me.lblDebtorRemark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorRemark.Location = New System.Drawing.Point(8, 112)
        Me.lblDebtorRemark.Name = "lblDebtorRemark"
        Me.lblDebtorRemark.TabIndex = 12
        Me.lblDebtorRemark.Text = "Work Extension"
        '
        'lblDebtorSSN
        '
        Me.lblDebtorSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorSSN.Location = New System.Drawing.Point(8, 176)
        Me.lblDebtorSSN.Name = "lblDebtorSSN"
        Me.lblDebtorSSN.Size = New System.Drawing.Size(120, 23)
        Me.lblDebtorSSN.TabIndex = 13
        Me.lblDebtorSSN.Text = "Spouse Name"
        Me.lblDebtorSSN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDebtorState
        '
        Me.lblDebtorState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebtorState.Location = New System.Drawing.Point(8, 48)
        Me.lblDebtorState.Name = "lblDebtorState"
        Me.lblDebtorState.Size = New System.Drawing.Size(104, 23)
        Me.lblDebtorState.TabIndex = 14
        Me.lblDebtorState.Text = "Children Names"
        '
        'lblDebtorZip
        '
        Me.lblDebtorZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region


End Class
