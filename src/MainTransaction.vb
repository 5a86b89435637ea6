' Loads a transaction form that first sets the user's short date format, points every table
' adapter at the connection string held in a text box on the loading form, and fills each table of
' one shared dataset. It then filters the last-invoice rows by the form's own caption so the next
' voucher number can be proposed. It also limits ledger names to employees, hides a panel and
' starts a refresh timer. While the user moves through the main grid, the index of each entered
' column is echoed into a text box.
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared dataset that receives every table filled in the load handler.
    ''' </summary>
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents MainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter
    Friend WithEvents MainDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shows the column index of the cell last entered in the main grid.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ItemMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ItemMasterTableAdapter
    ''' <summary>
    ''' Receives the proposed next voucher number during load.
    ''' </summary>
    Friend WithEvents VcNoMain As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents MainLastINVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainLastINVTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter
    Friend WithEvents MainLastINVDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MainSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter
    Friend WithEvents LedgerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter
    Friend WithEvents BVSettlementTableAdapter As RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter

    Private Sub MainTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Writes the short date pattern for the current user under Control Panel\International
        ' before any table is filled. The change stays in that user's registry after the form
        ' closes.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Each adapter's connection string must be set before its Fill below, or Fill would open
        ' the connection with whatever string the adapter already holds.
        Me.BVSettlementTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.UnitConversionTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.InvtitleTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text

        Me.MainSingleTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text

        ' Tables are filled only after every connection string is set. The last-invoice table must
        ' hold its rows before the filter and the current-row read further down.
        Me.BVSettlementTableAdapter.Fill(Me.RPDataDataSet.BVSettlement)
        Me.UnitConversionTableAdapter.Fill(Me.RPDataDataSet.UnitConversion)
        Me.InvtitleTableAdapter.Fill(Me.RPDataDataSet.Invtitle)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)


        ' The caption is placed inside a quoted literal. A form titled Sales keeps only rows whose
        ' LastInvVoucherMode is Sales, so each voucher mode continues its own numbering.
        MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & Me.Text & "'"
        ' Cells(2) is the third column of the current row. If it holds 41, the box shows 42. If
        ' the filter leaves no row, CurrentRow is Nothing and the box is left as it is.
        If MainLastINVDataGridView.CurrentRow IsNot Nothing Then
            VcNoMain.Text = MainLastINVDataGridView.CurrentRow.Cells(2).Value + 1
        End If
        ' Keeps only ledger names whose LedgerType is EMPLOYEE.
        LedgerNamesMasterBindingSource.Filter = "LedgerType = 'EMPLOYEE'"
        EAPnl.Hide()
        ' The timer is switched on last, once all tables are loaded and the voucher number is set.
        RefreshTimer.Enabled = True
    End Sub

    Private Sub MainDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MainDataGridView.CellEnter

        ' The zero-based column index is turned into text, so entering the fourth column shows 3.
        TextBox1.Text = MainDataGridView.CurrentCell.ColumnIndex
  
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub MainDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MainDataGridView.CellValueChanged
    End Sub
   
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
      
    End Sub

    Private Sub MainDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MainDataGridView.CellLeave
      
    End Sub

End Class
