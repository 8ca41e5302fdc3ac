' Declares the controls and data commands of a Windows form that shows debtor, employer and firm
' details in labelled text boxes, with record navigation buttons, add, delete and cancel buttons,
' four panels and a DataGrid. Every field is Friend WithEvents, so other code in the same assembly
' can reach these controls and methods can attach to their events with Handles clauses. Each field
' holds Nothing until an instance is assigned to it.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Labels and text boxes share name suffixes, such as lblDebtorSSN with editDebtorSSN, across
    ''' the debtor, employer and firm groups.
    ''' </summary>
    Friend WithEvents lblDebtorSSN As System.Windows.Forms.Label
    Friend WithEvents lblDebtorState As System.Windows.Forms.Label
    Friend WithEvents lblDebtorZip As System.Windows.Forms.Label
    Friend WithEvents lblEmployerAddress As System.Windows.Forms.Label
    ''' <summary>
    ''' Because these are WithEvents fields, assigning a different TextBox to one detaches any
    ''' Handles-bound handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents editDebtorCity As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorCompany As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorDL As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorFax As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorFirstName As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorID As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorLastName As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorPhone As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorRemark As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorSSN As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorState As System.Windows.Forms.TextBox
    Friend WithEvents editDebtorZip As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblEmployerCity As System.Windows.Forms.Label
    Friend WithEvents lblEmployerContact As System.Windows.Forms.Label
    Friend WithEvents lblEmployerFax As System.Windows.Forms.Label
    Friend WithEvents lblEmployerName As System.Windows.Forms.Label
    Friend WithEvents lblEmployerPhone As System.Windows.Forms.Label
    Friend WithEvents lblEmployerRemark As System.Windows.Forms.Label
    Friend WithEvents lblEmployerState As System.Windows.Forms.Label
    Friend WithEvents lblEmployerZip As System.Windows.Forms.Label
    Friend WithEvents lblFirmAddress1 As System.Windows.Forms.Label
    Friend WithEvents lblFirmAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblFirmCity As System.Windows.Forms.Label
    Friend WithEvents lblFirmPhone As System.Windows.Forms.Label
    Friend WithEvents lblFirmState As System.Windows.Forms.Label
    Friend WithEvents lblFirmZip As System.Windows.Forms.Label
    Friend WithEvents editEmployerCity As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerContact As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerFax As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerName As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerPhone As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerRemark As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerState As System.Windows.Forms.TextBox
    Friend WithEvents editEmployerZip As System.Windows.Forms.TextBox
    Friend WithEvents editFirmAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents editFirmAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents editFirmCity As System.Windows.Forms.TextBox
    Friend WithEvents editFirmPhone As System.Windows.Forms.TextBox
    Friend WithEvents editFirmState As System.Windows.Forms.TextBox
    Friend WithEvents editFirmZip As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The navigation buttons, the location label and the add, delete and cancel buttons are plain
    ''' controls here; their behaviour comes only from whatever handlers are bound to their events.
    ''' </summary>
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' DataGrid1 is the older Windows Forms grid, which lays out its columns through
    ''' DataGridTableStyle objects in its TableStyles collection, each matched to a data table by
    ''' MappingName.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Each OleDbCommand needs a Connection and CommandText before it can run, and OLE DB fills
    ''' parameters by position from ? placeholders rather than by name, so parameter order must
    ''' match the SQL text.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The table style and the five text box columns define what the grid displays; a column shows
    ''' data only when its MappingName matches a column of the bound table.
    ''' </summary>
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Panels group child controls, so moving, hiding or disabling a panel does the same to every
    ''' control inside it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn

#End Region

End Class
