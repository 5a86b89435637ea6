' Declares the item form's controls, grid columns, binding sources and table adapters, along with
' private fields for an OLE DB connection, mouse dragging and an image data set. The
' DesignerGenerated attribute marks the class as one the Windows Forms designer manages. Each
' control field is Friend WithEvents, so Handles clauses can attach event handlers, and any code
' in the same assembly can reach the field.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Imports System.ComponentModel
Imports System.Data.OleDb


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field below is a reference that stays Nothing until an instance is assigned to it.
    ''' Reassigning a WithEvents field moves its Handles subscriptions to the new object.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ItemSearchModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SearchText2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemCodeTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it, so those controls
    ''' share one current position.
    ''' </summary>
    Friend WithEvents ItemMasterBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The typed column fields that follow belong to grids, so renaming one also means updating
    ''' whatever adds it to its grid.
    ''' </summary>
    Friend WithEvents ItemMasterDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TDatails As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents MRPTxt As System.Windows.Forms.TextBox
    Friend WithEvents ItemCusCorrency01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemCusCorrency01TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Named columns such as ItemUnit and ItemTaxPer are ordinary DataGridViewTextBoxColumn fields;
    ''' their names alone do not bind them to data.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemTaxPer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemPurchaseTaxPer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCategory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemMode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCusCorrency01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemConversionTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ShortKeyTxt As System.Windows.Forms.TextBox
    Friend WithEvents ShortKeysBtn As System.Windows.Forms.Button
    Friend WithEvents ItemCodeForBatchEdit As System.Windows.Forms.TextBox
    Friend WithEvents ItemNameForBatchEdit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents ManufactCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents RackCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ManufacturerMasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The type comes from the RetailPlus.RPDataDataSetTableAdapters namespace, so changes to that
    ''' typed data set can change or remove this class.
    ''' </summary>
    Friend WithEvents ManufacturerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ManufacturerMasterTableAdapter
    Friend WithEvents RackMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RackMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.RackMasterTableAdapter
    Friend WithEvents ItemRackTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemManufactureerTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The combo boxes and the text boxes with rack and manufacturer names are separate controls,
    ''' and nothing declared here keeps their contents in step.
    ''' </summary>
    Friend WithEvents ItemRackComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemManufactureerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ItemManufactureerTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ItemRackTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ItemManufactureerTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ItemRackTextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so these are reachable only inside
    ''' ItemFrm. The three strings start as Nothing.
    ''' </summary>
    Dim provider, dataFile, connString As String
    ''' <summary>
    ''' A single connection field per form instance; it is Nothing until code creates one.
    ''' </summary>
    Dim myConnection As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Starts as False, and mousex and mousey start at 0.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer
    ''' <summary>
    ''' The data set and the adapter start as Nothing, so code that uses them must assign them
    ''' first.
    ''' </summary>
    Dim dsImage As DataSet
    Dim imgName As String
    Dim daImage As System.Data.OleDb.OleDbDataAdapter

End Class
