Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Math
Imports System.Data.OleDb
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LedgerFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing this container disposes every component that was added to it, so anything built
    ''' with it is cleaned up when the form is disposed. It stays Nothing until something is added.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LedNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Every control bound
    ''' to the same BindingSource shares one current position, so moving to another row in one of
    ''' them moves the current row for all the others.
    ''' </summary>
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This typed adapter comes from the generated RetailPlus.RPDataDataSetTableAdapters namespace.
    ''' It moves rows between the database and one table of the typed dataset. Declaring it here
    ''' only creates the field, so nothing is read until one of its fill methods is called.
    ''' </summary>
    Friend WithEvents MainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter
    Friend WithEvents MainDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The number in each column's name does not decide where the column shows. A DataGridView
    ''' orders columns by the order they were added to its Columns collection and by each column's
    ''' DisplayIndex, so renumbering these fields changes nothing on screen.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A TextBox's Text is always a String, so any count read back from it must be parsed.
    ''' Integer.Parse throws on empty or non-numeric text, while Integer.TryParse returns False and
    ''' yields 0.
    ''' </summary>
    Friend WithEvents maincount As System.Windows.Forms.TextBox
    Friend WithEvents MPartyTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Panel's child controls are hidden, disabled and moved along with it. Setting Visible or
    ''' Enabled here therefore affects every control placed inside it.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ViewPermissionclose As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This stays fully qualified because System.Threading is imported and also declares a Timer,
    ''' so a bare Timer would be ambiguous. A Windows Forms timer raises Tick on the UI thread, so
    ''' its handlers can touch controls directly.
    ''' </summary>
    Friend WithEvents ViewPerTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' A second BindingSource keeps its own current position, apart from MainBindingSource. Moving
    ''' through a grid bound to one does not move the current row of the other.
    ''' </summary>
    Friend WithEvents MainSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter
    Friend WithEvents MainSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Filter and Sort set on a BindingSource apply only to the view it exposes. Other binding
    ''' sources over the same list keep their own filter and order.
    ''' </summary>
    Friend WithEvents LedgerMasterBindingSource2 As BindingSource
    ''' <summary>
    ''' System.Math is imported, so a bare Round call means Math.Round. That rounds halves to the
    ''' even neighbour: Round(2.5) gives 2 and Round(3.5) gives 4. Pass
    ''' MidpointRounding.AwayFromZero where totals must round halves up.
    ''' </summary>
    Friend WithEvents TotCr As TextBox
    ''' <summary>
    ''' Like TotCr, this holds its value as text, so both must be parsed before they are compared or
    ''' subtracted. A cleared box holds an empty string, and Double.Parse of an empty string throws
    ''' FormatException.
    ''' </summary>
    Friend WithEvents TotDr As TextBox
    Friend WithEvents LedgerNameTextBox6 As TextBox
    Friend WithEvents LedgerTct02TextBox As TextBox
    Friend WithEvents LedgerTct02TextBox1 As TextBox
    Friend WithEvents TextBox5 As TextBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked only when the link area is clicked, but it raises Click for a
    ''' click anywhere on the control. A handler placed on Click alone also fires outside the link.
    ''' </summary>
    Friend WithEvents LinkLabel1 As LinkLabel
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing when nothing is chosen. With
    ''' the default DropDown style the user can also type text that matches no item, so code reading
    ''' these combos has to handle both cases.
    ''' </summary>
    Friend WithEvents LedgerTypeCombo As ComboBox
    Friend WithEvents UnderCombo As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents GroupName As TextBox
    Friend WithEvents LedgerTypeTextBox2 As TextBox
    Friend WithEvents LedgerACGroupTextBox1 As TextBox
    ''' <summary>
    ''' PerformClick raises the same Click event a mouse click would, so code can run this button's
    ''' handler without repeating its logic. It does nothing while the button is disabled or hidden.
    ''' </summary>
    Friend WithEvents OKbtn As Button
    Friend WithEvents StatementBtn As Button
    Friend WithEvents LedBal As Label
    Friend WithEvents LedgerType2TextBox As TextBox
    Friend WithEvents LedgerType2TextBox1 As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents LedgerTct02 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Inside this class a bare Switch binds to this field, not to any function of the same name.
    ''' Such a function must be called by its qualified name here.
    ''' </summary>
    Friend WithEvents Switch As Button
    Friend WithEvents ShortKeyTxt As TextBox
    Friend WithEvents ShortKeysBtn As Button
    Friend WithEvents NarrationTxt As TextBox
    Friend WithEvents VcNoTxt As TextBox
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents LedNarration As DataGridViewTextBoxColumn
    Friend WithEvents LedTypeHD As DataGridViewTextBoxColumn
    Friend WithEvents LedVno As DataGridViewTextBoxColumn
    Friend WithEvents SettleStaus As DataGridViewTextBoxColumn
    Friend WithEvents TaxReg As TextBox
    Friend WithEvents LedTaxNoTextBox As TextBox
    Friend WithEvents LedTaxNoTextBox1 As TextBox
    Friend WithEvents LedTaxNoTextBox2 As TextBox
    Friend WithEvents LedTaxNoTextBox3 As TextBox
    ''' <summary>
    ''' A GroupBox shows a caption from its Text. Like a Panel, disabling or hiding it does the same
    ''' to every control inside it.
    ''' </summary>
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents LedDiscPerTextBox As TextBox
    Friend WithEvents LedDiscPerTextBox1 As TextBox
    ''' <summary>
    ''' This and LedgerID are grid columns, not text boxes. Cell values read through a row's Cells
    ''' collection come back as Object and may be Nothing or DBNull for empty cells, so check them
    ''' before converting.
    ''' </summary>
    Friend WithEvents LedgerName As DataGridViewTextBoxColumn
    Friend WithEvents LedgerID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares a Private instance field, so each open copy of the form keeps
    ''' its own values. This one starts as False.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Starts at 0 and is an Integer, matching the pixel coordinates that mouse events report.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' MouseEventArgs report X and Y relative to the control that raised the event, not the screen.
    ''' A value stored here from one control's event is only comparable with values taken from the
    ''' same control, or after both are converted with PointToScreen.
    ''' </summary>
    Dim mousey As Integer

End Class
