' Declares the controls, timers, data-binding components and mouse-tracking state of the
' PaymentFrm2 form, as a partial class marked DesignerGenerated so the Windows Forms designer
' manages these members. Each control field is declared WithEvents, so methods can attach to its
' events with Handles clauses.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Threading
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentFrm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' SaveTimer and ClickSaveTimer are Windows Forms timers, which raise Tick on the UI thread, so
    ''' their handlers can touch these controls directly.
    ''' </summary>
    Friend WithEvents SaveTimer As System.Windows.Forms.Timer
    Friend WithEvents PRVcNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ViewPermissionclose As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BllSettleBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' The BindingSource sits between bound controls and their data, while the typed
    ''' BVSettlementTableAdapter moves rows between the database and the BVSettlement table of
    ''' RPDataDataSet.
    ''' </summary>
    Friend WithEvents BVSettlementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BVSettlementTableAdapter As RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter
    Friend WithEvents SetVcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SetVcNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ClickSaveTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Unlike the control fields, these are plain private fields: drag starts False and mousex and
    ''' mousey start at 0 until code assigns them.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
End Class
