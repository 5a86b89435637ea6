<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ACRptSelector
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents TBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TBBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TBBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents L1 As System.Windows.Forms.ListBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents LedgerNamesMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ViewReport As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents L3 As System.Windows.Forms.ListBox
    Friend WithEvents INT1 As System.Windows.Forms.TextBox
    Friend WithEvents COU1 As System.Windows.Forms.TextBox
    Friend WithEvents NEXT1 As System.Windows.Forms.Timer
    Friend WithEvents INT3 As System.Windows.Forms.TextBox
    Friend WithEvents COU3 As System.Windows.Forms.TextBox
    Friend WithEvents NEXT3 As System.Windows.Forms.Timer
    Friend WithEvents LedDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDebit As System.Windows.Forms.TextBox
    Friend WithEvents TotalCredit As System.Windows.Forms.TextBox
    Friend WithEvents LedgerBalance As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TBTableAdapter As RetailPlus.RPDataDataSetTableAdapters.TBTableAdapter
    Friend WithEvents INT2 As System.Windows.Forms.TextBox
    Friend WithEvents COU2 As System.Windows.Forms.TextBox
    Friend WithEvents L2 As System.Windows.Forms.ListBox
    Friend WithEvents LedgerTypeMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerTypeMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerTypeMasterTableAdapter
    Friend WithEvents NEXT2 As System.Windows.Forms.Timer
    Friend WithEvents grptotal As System.Windows.Forms.TextBox
    Friend WithEvents FirstLetterTxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ItemMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter
    Friend WithEvents ItemMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemTaxPer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCostWTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemComTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AvlQtyTxt As System.Windows.Forms.TextBox
    Friend WithEvents ItemCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents MItemCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MItemNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MQtyOutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MQtyInDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalInTxt As System.Windows.Forms.TextBox
    Friend WithEvents TotalOutTxt As System.Windows.Forms.TextBox
    Friend WithEvents Sval As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents indextext As System.Windows.Forms.TextBox
    Friend WithEvents ItmCount As System.Windows.Forms.TextBox
    Friend WithEvents OpStock As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ClosingStock As System.Windows.Forms.TextBox
    Friend WithEvents ClosingStkTimer As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Total1Cr As System.Windows.Forms.TextBox
    Friend WithEvents total1Dr As System.Windows.Forms.TextBox
    Friend WithEvents GrossProTxt As System.Windows.Forms.TextBox
    Friend WithEvents ExpenseTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents netprotxt As System.Windows.Forms.TextBox
    Friend WithEvents Total2Cr As System.Windows.Forms.TextBox
    Friend WithEvents Total2Dr As System.Windows.Forms.TextBox

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
