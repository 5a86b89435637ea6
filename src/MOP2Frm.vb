' Declares the controls and fields of a payment-mode form with four sections: cash, credit, bank
' and mixed. Each section has its own panel and its own timer. The form also holds a typed
' dataset, a table adapter for that dataset's ledger-names table, and two binding sources over
' that data. The constructor builds every control through InitializeComponent, and Dispose
' releases the component container before the base form cleans up.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so it must remain the
    ''' first step, before anything touches the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form release its resources even if disposing the container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects may already be collected, so the container is disposed only on an explicit
            ' Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach event handlers, and assigning a
    ''' different control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cash section keeps the bill, received and change amounts as text, so any arithmetic on
    ''' them must parse the box contents first.
    ''' </summary>
    Friend WithEvents MopCashChangeAmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents MopCashReceiveAmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents MopCashBillAmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents CashTimer As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CreditPartyTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CreditBillAmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents CreditTimer As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CashAccountCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RPDataDataSet As RPDataDataSet
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MopBankCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A second binding source over the same ledger data lets lists bound to different sources keep
    ''' independent current positions.
    ''' </summary>
    Friend WithEvents LedgerNamesMasterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MOPBillAmtBank As System.Windows.Forms.TextBox
    Friend WithEvents BankTimer As System.Windows.Forms.Timer
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MixBankAccountCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MixCashAccountCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The mixed section splits one bill across cash, bank and credit boxes, with a separate total
    ''' box and its own cash and bank account selectors.
    ''' </summary>
    Friend WithEvents MixedCreditTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MixedTotalTxt As System.Windows.Forms.TextBox
    Friend WithEvents MixedBankTxt As System.Windows.Forms.TextBox
    Friend WithEvents MixedCashTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents MixPartyText As System.Windows.Forms.TextBox
    Friend WithEvents MixedTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MopMixedButton As System.Windows.Forms.Button
    Friend WithEvents MOPBankMenueBtn As System.Windows.Forms.Button
    Friend WithEvents MOPCreditMenueBtn As System.Windows.Forms.Button
    Friend WithEvents MOPCashBtn As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents CashSaveBtn As System.Windows.Forms.Button
    Friend WithEvents CashPannel As System.Windows.Forms.Panel
    Friend WithEvents CreditPannel As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CreditSaveBtn2 As System.Windows.Forms.Button
    Friend WithEvents BankPanel As System.Windows.Forms.Panel
    Friend WithEvents MOPBankSaveBtn As System.Windows.Forms.Button
    Friend WithEvents MixPanel As System.Windows.Forms.Panel
    Friend WithEvents MOPMixButton As System.Windows.Forms.Button
    Friend WithEvents ShortKeyTxt As System.Windows.Forms.TextBox
    Friend WithEvents ShortKeysBtn As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these fields Private; they hold a flag and a pair of integer
    ''' coordinates that persist between this form's event calls.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
