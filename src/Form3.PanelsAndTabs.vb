Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.DataGridTextBoxColumn26.Width = 300
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btnCancelAll)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.btnAdd)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(104, 488)
        Me.Panel1.TabIndex = 68
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(16, 392)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 40)
        Me.Button3.TabIndex = 69
        Me.Button3.Text = "Register"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(16, 344)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 40)
        Me.Button2.TabIndex = 68
        Me.Button2.Text = "Online Help"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(16, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 40)
        Me.Button1.TabIndex = 70
        Me.Button1.Text = "Save and Exit"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gold
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.lblDebtorFirstName)
        Me.Panel2.Controls.Add(Me.editDebtorFirstName)
        Me.Panel2.Controls.Add(Me.lblDebtorLastName)
        Me.Panel2.Controls.Add(Me.editDebtorLastName)
        Me.Panel2.Location = New System.Drawing.Point(104, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(280, 80)
        Me.Panel2.TabIndex = 69
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Moccasin
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.lblEmployerAddress)
        Me.Panel3.Controls.Add(Me.editEmployerAddress)
        Me.Panel3.Controls.Add(Me.lblEmployerCity)
        Me.Panel3.Controls.Add(Me.editEmployerCity)
        Me.Panel3.Controls.Add(Me.lblEmployerState)
        Me.Panel3.Controls.Add(Me.editEmployerState)
        Me.Panel3.Controls.Add(Me.lblEmployerZip)
        Me.Panel3.Controls.Add(Me.editEmployerZip)
        Me.Panel3.Location = New System.Drawing.Point(104, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 152)
        Me.Panel3.TabIndex = 70
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.lblEmployerRemark)
        Me.Panel4.Controls.Add(Me.editEmployerRemark)
        Me.Panel4.Controls.Add(Me.lblDebtorCity)
        Me.Panel4.Controls.Add(Me.editDebtorCity)
        Me.Panel4.Controls.Add(Me.lblDebtorDOB)
        Me.Panel4.Controls.Add(Me.lblFirmCity)
        Me.Panel4.Controls.Add(Me.editFirmCity)
        Me.Panel4.Controls.Add(Me.editDebtorPhone)
        Me.Panel4.Location = New System.Drawing.Point(104, 232)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(280, 160)
        Me.Panel4.TabIndex = 71
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Beige
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.lblFirmPhone)
        Me.Panel5.Controls.Add(Me.editFirmPhone)
        Me.Panel5.Controls.Add(Me.lblEmployerFax)
        Me.Panel5.Controls.Add(Me.editEmployerFax)
        Me.Panel5.Controls.Add(Me.lblFirmState)
        Me.Panel5.Controls.Add(Me.editFirmState)
        Me.Panel5.Controls.Add(Me.lblDebtorRemark)
        Me.Panel5.Controls.Add(Me.editDebtorRemark)
        Me.Panel5.Controls.Add(Me.lblEmployerName)
        Me.Panel5.Controls.Add(Me.editEmployerName)
        Me.Panel5.Controls.Add(Me.lblDebtorCompany)
        Me.Panel5.Controls.Add(Me.editDebtorCompany)
        Me.Panel5.Controls.Add(Me.lblEmployerContact)
        Me.Panel5.Controls.Add(Me.editEmployerContact)
        Me.Panel5.Controls.Add(Me.lblDebtorZip)
        Me.Panel5.Controls.Add(Me.editDebtorZip)
        Me.Panel5.Location = New System.Drawing.Point(384, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(296, 288)
        Me.Panel5.TabIndex = 72
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.lblFirmAddress1)
        Me.Panel6.Controls.Add(Me.editFirmAddress1)
        Me.Panel6.Controls.Add(Me.lblDebtorState)
        Me.Panel6.Controls.Add(Me.editDebtorState)
        Me.Panel6.Controls.Add(Me.editFirmZip)
        Me.Panel6.Controls.Add(Me.lblFirmZip)
        Me.Panel6.Controls.Add(Me.editEmployerPhone)
        Me.Panel6.Controls.Add(Me.lblEmployerPhone)
        Me.Panel6.Controls.Add(Me.lblDebtorDL)
        Me.Panel6.Controls.Add(Me.editDebtorDL)
        Me.Panel6.Controls.Add(Me.lblDebtorSSN)
        Me.Panel6.Controls.Add(Me.editDebtorSSN)
        Me.Panel6.Controls.Add(Me.lblDebtorFax)
        Me.Panel6.Controls.Add(Me.editDebtorFax)
        Me.Panel6.Location = New System.Drawing.Point(680, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(312, 288)
        Me.Panel6.TabIndex = 73
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Location = New System.Drawing.Point(384, 288)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(296, 104)
        Me.TabControl1.TabIndex = 74
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Button30)
        Me.TabPage1.Controls.Add(Me.Button29)
        Me.TabPage1.Controls.Add(Me.Button28)
        Me.TabPage1.Controls.Add(Me.Button27)
        Me.TabPage1.Controls.Add(Me.Button26)
        Me.TabPage1.Controls.Add(Me.Button25)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.Button23)
        Me.TabPage1.Controls.Add(Me.Button22)
        Me.TabPage1.Controls.Add(Me.Button21)
        Me.TabPage1.Controls.Add(Me.Button20)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button18)
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(Me.Button15)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.Button12)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(288, 78)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Search"
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Yellow
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Location = New System.Drawing.Point(256, 48)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(32, 24)
        Me.Button30.TabIndex = 26
        Me.Button30.Text = "List"
        '
        'Button29
        '
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Location = New System.Drawing.Point(224, 48)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(32, 24)
        Me.Button29.TabIndex = 25
        Me.Button29.Text = "Z"
        '
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.Location = New System.Drawing.Point(192, 48)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(32, 24)
        Me.Button28.TabIndex = 24
        Me.Button28.Text = "Y"
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.Location = New System.Drawing.Point(160, 48)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 24)
        Me.Button27.TabIndex = 23
        Me.Button27.Text = "X"
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.Location = New System.Drawing.Point(128, 48)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(32, 24)
        Me.Button26.TabIndex = 22
        Me.Button26.Text = "W"
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Location = New System.Drawing.Point(96, 48)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(32, 24)
        Me.Button25.TabIndex = 21
        Me.Button25.Text = "V"
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Location = New System.Drawing.Point(64, 48)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(32, 24)
        Me.Button24.TabIndex = 20
        Me.Button24.Text = "U"
        '
        'Button23
        '
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Location = New System.Drawing.Point(32, 48)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(32, 24)
        Me.Button23.TabIndex = 19
        Me.Button23.Text = "T"
        '
        'Button22
        '
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Location = New System.Drawing.Point(0, 48)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(32, 24)
        Me.Button22.TabIndex = 18
        Me.Button22.Text = "S"
        '
        'Button21
        '
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Location = New System.Drawing.Point(256, 24)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(32, 24)
        Me.Button21.TabIndex = 17
        Me.Button21.Text = "R"
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Location = New System.Drawing.Point(224, 24)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(32, 24)
        Me.Button20.TabIndex = 16
        Me.Button20.Text = "Q"
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Location = New System.Drawing.Point(192, 24)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(32, 24)
        Me.Button19.TabIndex = 15
        Me.Button19.Text = "P"
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Location = New System.Drawing.Point(160, 24)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(32, 24)
        Me.Button18.TabIndex = 14
        Me.Button18.Text = "O"
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Location = New System.Drawing.Point(128, 24)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 24)
        Me.Button17.TabIndex = 13
        Me.Button17.Text = "N"
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Location = New System.Drawing.Point(96, 24)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(32, 24)
        Me.Button16.TabIndex = 12
        Me.Button16.Text = "M"
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Location = New System.Drawing.Point(64, 24)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(32, 24)
        Me.Button15.TabIndex = 11
        Me.Button15.Text = "L"
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Location = New System.Drawing.Point(32, 24)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(32, 24)
        Me.Button14.TabIndex = 10
        Me.Button14.Text = "K"
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Location = New System.Drawing.Point(0, 24)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(32, 24)
        Me.Button13.TabIndex = 9
        Me.Button13.Text = "J"
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Location = New System.Drawing.Point(256, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(32, 24)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "I"
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(224, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 24)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "H"
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Location = New System.Drawing.Point(192, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(32, 24)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "G"
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(160, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 24)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "F"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Location = New System.Drawing.Point(128, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(32, 24)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "E"
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(96, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 24)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "D"
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Location = New System.Drawing.Point(64, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 24)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "C"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(32, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 24)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "B"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 24)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "A"
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.statebutton)
        Me.TabPage2.Controls.Add(Me.citybutton)
        Me.TabPage2.Controls.Add(Me.companybutton)
        Me.TabPage2.Controls.Add(Me.emailbutton)
        Me.TabPage2.Controls.Add(Me.lastbutton)
        Me.TabPage2.Controls.Add(Me.firstbutton)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(288, 78)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Configure"
        '
        'statebutton
        '
        Me.statebutton.Location = New System.Drawing.Point(216, 48)
        Me.statebutton.Name = "statebutton"
        Me.statebutton.Size = New System.Drawing.Size(56, 24)
        Me.statebutton.TabIndex = 6
        Me.statebutton.Text = "State"
        '
        'citybutton
        '
        Me.citybutton.Location = New System.Drawing.Point(216, 24)
        Me.citybutton.Name = "citybutton"
        Me.citybutton.Size = New System.Drawing.Size(64, 24)
        Me.citybutton.TabIndex = 5
        Me.citybutton.Text = "City"
        '
        'companybutton
        '
        Me.companybutton.Location = New System.Drawing.Point(104, 48)
        Me.companybutton.Name = "companybutton"
        Me.companybutton.TabIndex = 4
        Me.companybutton.Text = "Company"
        '
        'emailbutton
        '
        Me.emailbutton.Location = New System.Drawing.Point(104, 24)
        Me.emailbutton.Name = "emailbutton"
        Me.emailbutton.TabIndex = 3
        Me.emailbutton.Text = "Email Address"
        '
        'lastbutton
        '
        Me.lastbutton.Location = New System.Drawing.Point(8, 48)
        Me.lastbutton.Name = "lastbutton"
        Me.lastbutton.Size = New System.Drawing.Size(80, 24)
        Me.lastbutton.TabIndex = 2
        Me.lastbutton.Text = "Last Name"
        '
        'firstbutton
        '
        Me.firstbutton.Checked = True
        Me.firstbutton.Location = New System.Drawing.Point(8, 24)
        Me.firstbutton.Name = "firstbutton"
        Me.firstbutton.Size = New System.Drawing.Size(80, 24)
        Me.firstbutton.TabIndex = 1
        Me.firstbutton.TabStop = True
        Me.firstbutton.Text = "First Name"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Search By"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblDebtor", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("AttorneyAddress", "AttorneyAddress"), New System.Data.Common.DataColumnMapping("AttorneyAddress2", "AttorneyAddress2"), New System.Data.Common.DataColumnMapping("AttorneyBarNo", "AttorneyBarNo"), New System.Data.Common.DataColumnMapping("AttorneyCity", "AttorneyCity"), New System.Data.Common.DataColumnMapping("AttorneyContact", "AttorneyContact"), New System.Data.Common.DataColumnMapping("AttorneyFax", "AttorneyFax"), New System.Data.Common.DataColumnMapping("AttorneyName", "AttorneyName"), New System.Data.Common.DataColumnMapping("AttorneyPhone", "AttorneyPhone"), New System.Data.Common.DataColumnMapping("AttorneyRemark", "AttorneyRemark"), New System.Data.Common.DataColumnMapping("AttorneyState", "AttorneyState"), New System.Data.Common.DataColumnMapping("AttorneyZip", "AttorneyZip"), New System.Data.Common.DataColumnMapping("BankAccountNumber", "BankAccountNumber"), New System.Data.Common.DataColumnMapping("BankAddress", "BankAddress"), New System.Data.Common.DataColumnMapping("BankCity", "BankCity"), New System.Data.Common.DataColumnMapping("BankName", "BankName"), New System.Data.Common.DataColumnMapping("BankRemark", "BankRemark"), New System.Data.Common.DataColumnMapping("BankState", "BankState"), New System.Data.Common.DataColumnMapping("BankZip", "BankZip"), New System.Data.Common.DataColumnMapping("CoDebtorAddress", "CoDebtorAddress"), New System.Data.Common.DataColumnMapping("CoDebtorCity", "CoDebtorCity"), New System.Data.Common.DataColumnMapping("CoDebtorDL", "CoDebtorDL"), New System.Data.Common.DataColumnMapping("CoDebtorFax", "CoDebtorFax"), New System.Data.Common.DataColumnMapping("CoDebtorFirstName", "CoDebtorFirstName"), New System.Data.Common.DataColumnMapping("CoDebtorLastName", "CoDebtorLastName"), New System.Data.Common.DataColumnMapping("CoDebtorPhone", "CoDebtorPhone"), New System.Data.Common.DataColumnMapping("CoDebtorRemarks", "CoDebtorRemarks"), New System.Data.Common.DataColumnMapping("CoDebtorSSN", "CoDebtorSSN"), New System.Data.Common.DataColumnMapping("CoDebtorState", "CoDebtorState"), New System.Data.Common.DataColumnMapping("CoDebtorZip", "CoDebtorZip"), New System.Data.Common.DataColumnMapping("Debtor", "Debtor"), New System.Data.Common.DataColumnMapping("DebtorAddress", "DebtorAddress"), New System.Data.Common.DataColumnMapping("DebtorAssetRemark", "DebtorAssetRemark"), New System.Data.Common.DataColumnMapping("DebtorCity", "DebtorCity"), New System.Data.Common.DataColumnMapping("DebtorCompany", "DebtorCompany"), New System.Data.Common.DataColumnMapping("DebtorDL", "DebtorDL"), New System.Data.Common.DataColumnMapping("DebtorDOB", "DebtorDOB"), New System.Data.Common.DataColumnMapping("DebtorFax", "DebtorFax"), New System.Data.Common.DataColumnMapping("DebtorFirstName", "DebtorFirstName"), New System.Data.Common.DataColumnMapping("DebtorID", "DebtorID"), New System.Data.Common.DataColumnMapping("DebtorLastName", "DebtorLastName"), New System.Data.Common.DataColumnMapping("DebtorPhone", "DebtorPhone"), New System.Data.Common.DataColumnMapping("DebtorRemark", "DebtorRemark"), New System.Data.Common.DataColumnMapping("DebtorSSN", "DebtorSSN"), New System.Data.Common.DataColumnMapping("DebtorState", "DebtorState"), New System.Data.Common.DataColumnMapping("DebtorZip", "DebtorZip"), New System.Data.Common.DataColumnMapping("EmployerAddress", "EmployerAddress"), New System.Data.Common.DataColumnMapping("EmployerCity", "EmployerCity"), New System.Data.Common.DataColumnMapping("EmployerContact", "EmployerContact"), New System.Data.Common.DataColumnMapping("EmployerFax", "EmployerFax"), New System.Data.Common.DataColumnMapping("EmployerName", "EmployerName"), New System.Data.Common.DataColumnMapping("EmployerPhone", "EmployerPhone"), New System.Data.Common.DataColumnMapping("EmployerRemark", "EmployerRemark"), New System.Data.Common.DataColumnMapping("EmployerState", "EmployerState"), New System.Data.Common.DataColumnMapping("EmployerZip", "EmployerZip"), New System.Data.Common.DataColumnMapping("FirmAddress1", "FirmAddress1"), New System.Data.Common.DataColumnMapping("FirmAddress2", "FirmAddress2"), New System.Data.Common.DataColumnMapping("FirmCity", "FirmCity"), New System.Data.Common.DataColumnMapping("FirmPhone", "FirmPhone"), New System.Data.Common.DataColumnMapping("FirmState", "FirmState"), New System.Data.Common.DataColumnMapping("FirmZip", "FirmZip")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM tblDebtor WHERE (DebtorID = ?) AND (AttorneyAddress = ? OR ? IS NULL " & _
        "AND AttorneyAddress IS NULL) AND (AttorneyAddress2 = ? OR ? IS NULL AND Attorney" & _
        "Address2 IS NULL) AND (AttorneyBarNo = ? OR ? IS NULL AND AttorneyBarNo IS NULL)" & _
        " AND (AttorneyCity = ? OR ? IS NULL AND AttorneyCity IS NULL) AND (AttorneyConta" & _
        "ct = ? OR ? IS NULL AND AttorneyContact IS NULL) AND (AttorneyFax = ? OR ? IS NU" & _
        "LL AND AttorneyFax IS NULL) AND (AttorneyName = ? OR ? IS NULL AND AttorneyName " & _
        "IS NULL) AND (AttorneyPhone = ? OR ? IS NULL AND AttorneyPhone IS NULL) AND (Att" & _
        "orneyState = ? OR ? IS NULL AND AttorneyState IS NULL) AND (AttorneyZip = ? OR ?" & _
        " IS NULL AND AttorneyZip IS NULL) AND (BankAccountNumber = ? OR ? IS NULL AND Ba" & _
        "nkAccountNumber IS NULL) AND (BankAddress = ? OR ? IS NULL AND BankAddress IS NU" & _
        "LL) AND (BankCity = ? OR ? IS NULL AND BankCity IS NULL) AND (BankName = ? OR ? " & _
        "IS NULL AND BankName IS NULL) AND (BankState = ? OR ? IS NULL AND BankState IS N" & _
        "ULL) AND (BankZip = ? OR ? IS NULL AND BankZip IS NULL) AND (CoDebtorAddress = ?" & _
        " OR ? IS NULL AND CoDebtorAddress IS NULL) AND (CoDebtorCity = ? OR ? IS NULL AN" & _
        "D CoDebtorCity IS NULL) AND (CoDebtorDL = ? OR ? IS NULL AND CoDebtorDL IS NULL)" & _
        " AND (CoDebtorFax = ? OR ? IS NULL AND CoDebtorFax IS NULL) AND (CoDebtorFirstNa" & _
        "me = ? OR ? IS NULL AND CoDebtorFirstName IS NULL) AND (CoDebtorLastName = ? OR " & _
        "? IS NULL AND CoDebtorLastName IS NULL) AND (CoDebtorPhone = ? OR ? IS NULL AND " & _
        "CoDebtorPhone IS NULL) AND (CoDebtorSSN = ? OR ? IS NULL AND CoDebtorSSN IS NULL" & _
        ") AND (CoDebtorState = ? OR ? IS NULL AND CoDebtorState IS NULL) AND (CoDebtorZi" & _
        "p = ? OR ? IS NULL AND CoDebtorZip IS NULL) AND (Debtor = ? OR ? IS NULL AND Deb" & _
        "tor IS NULL) AND (DebtorAddress = ? OR ? IS NULL AND DebtorAddress IS NULL) AND " & _
        "(DebtorCity = ? OR ? IS NULL AND DebtorCity IS NULL) AND (DebtorCompany = ? OR ?" & _
        " IS NULL AND DebtorCompany IS NULL) AND (DebtorDL = ? OR ? IS NULL AND DebtorDL " & _
        "IS NULL) AND (DebtorDOB = ? OR ? IS NULL AND DebtorDOB IS NULL) AND (DebtorFax =" & _
        " ? OR ? IS NULL AND DebtorFax IS NULL) AND (DebtorFirstName = ? OR ? IS NULL AND" & _
        " DebtorFirstName IS NULL) AND (DebtorLastName = ? OR ? IS NULL AND DebtorLastName" & _
        " IS NULL) AND (DebtorPhone = ? OR ? IS NULL AND DebtorPhone IS NULL) AND (DebtorS" & _
        "SN = ? OR ? IS NULL AND DebtorSSN IS NULL) AND (DebtorState = ? OR ? IS NULL AND" & _
        " DebtorState IS NULL) AND (DebtorZip = ? OR ? IS NULL AND DebtorZip IS NULL) AND " & _
        "(EmployerAddress = ? OR ? IS NULL AND EmployerAddress IS NULL) AND (EmployerCity" & _
        " = ? OR ? IS NULL AND EmployerCity IS NULL) AND (EmployerContact = ? OR ? IS NUL" & _
        "L AND EmployerContact IS NULL) AND (EmployerFax = ? OR ? IS NULL AND EmployerFax" & _
        " IS NULL) AND (EmployerName = ? OR ? IS NULL AND EmployerName IS NULL) AND (Empl" & _
        "oyerPhone = ? OR ? IS NULL AND EmployerPhone IS NULL) AND (EmployerState = ? OR " & _
        "? IS NULL AND EmployerState IS NULL) AND (EmployerZip = ? OR ? IS NULL AND Emplo" & _
        "yerZip IS NULL) AND (FirmAddress1 = ? OR ? IS NULL AND FirmAddress1 IS NULL) AND" & _
        " (FirmAddress2 = ? OR ? IS NULL AND FirmAddress2 IS NULL) AND (FirmCity = ? OR ?" & _
        " IS NULL AND FirmCity IS NULL) AND (FirmPhone = ? OR ? IS NULL AND FirmPhone IS " & _
        "NULL) AND (FirmState = ? OR ? IS NULL AND FirmState IS NULL) AND (FirmZip = ? OR" & _
        " ? IS NULL AND FirmZip IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DebtorID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DebtorID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyAddress21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyBarNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyBarNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyBarNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyBarNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyContact", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyContact1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyContact", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyFax", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyFax1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyFax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyPhone", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyPhone1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyPhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AttorneyZip1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AttorneyZip", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAccountNumber", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAccountNumber1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAccountNumber", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAddress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankAddress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankAddress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankCity", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankCity1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankCity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankName", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankName1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankState", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankState1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankState", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BankZip", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BankZip", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region
End Class
