' Code-behind for a borderless report selector window. Load points six table adapters at a
' connection string taken from another form and fills the dataset tables. The user can drag the
' window by Panel2, and saving pushes edits made through TBBindingSource back to the database.
' ViewReport fills L1 with the row captions for the report named in TittleHead, sets the start
' dates and counters, and then enables Sval.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.Win32
Partial Public Class ACRptSelector
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' The offset taken on MouseDown is kept while dragging. For example, with the cursor at X
        ' 500 and Left 450 on press, mousex is 50, so moving the cursor to 520 sets Left to 470.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Store the cursor's offset from the form's corner so the form does not jump to the cursor
        ' when the drag starts.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        ' Clearing drag stops MouseMove from moving the form, and Refresh repaints it at its new
        ' place.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TBBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBBindingNavigatorSaveItem.Click
        ' Order matters here. Validate commits the value still being edited in a control, EndEdit
        ' writes the current row edit into the dataset, and only then can UpdateAll send every
        ' pending change to the database.
        Me.Validate()
        Me.TBBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub ACRptSelector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This writes the current user's Windows short date format to day/month/year each time the
        ' form loads.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter must get this connection string before the Fill calls below, or they would
        ' query their design-time connection.
        MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerTypeMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        TBTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.LedgerTypeMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerTypeMaster)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)


        Me.TBTableAdapter.Fill(Me.RPDataDataSet.TB)

    End Sub

    Private Sub L1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.SelectedIndexChanged

    End Sub

    Private Sub LedgerNamesMasterDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerNamesMasterDataGridView.CellContentClick

    End Sub

    Private Sub LedgerNamesMasterDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LedgerNamesMasterDataGridView.Click

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub L3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3.SelectedIndexChanged


    End Sub


    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReport.Click
        Me.Cursor = Cursors.WaitCursor
        ' The titles are matched exactly and are case-sensitive. If no title matches, L1 keeps
        ' whatever items it already had.
        If TittleHead.Text = "Trial Balance" Then
            L1.Items.Clear()
            L1.Items.Add("Direct Expenses")
            L1.Items.Add("Direct Incomes")
            L1.Items.Add("Indirect Expenses")
            L1.Items.Add("Indirect Incomes")
            L1.Items.Add("Current Liabilities")
            L1.Items.Add("Current Assets")
            L1.Items.Add("Capital Accounts")
            L1.Items.Add("Total")
        End If
        If TittleHead.Text = "Profit And Loss Account" Then
            L1.Items.Clear()
            L1.Items.Add("Direct Incomes")
            L1.Items.Add("Closing Stock")
            L1.Items.Add("Direct Expenses")
            L1.Items.Add("Opening Stock")
            L1.Items.Add("TOTAL 1")
            L1.Items.Add("GROSS PROFIT")
            L1.Items.Add("Indirect Expenses")
            L1.Items.Add("Indirect Incomes")
            L1.Items.Add("TOTAL 2")
            L1.Items.Add("NET PROFIT")
            L1.Items.Add("-")
        End If
        If TittleHead.Text = "Balance Sheet" Then
            L1.Items.Clear()
            L1.Items.Add("Current Assets")
            L1.Items.Add("Assets Total")
            L1.Items.Add("Current Liabilities")
            L1.Items.Add("Liabilities Total")
            L1.Items.Add("-")
        End If

        ' DateTimePicker3 is set to the day before DateTimePicker1, so 01/04 gives 31/03.
        Me.DateTimePicker3.Value = DateTimePicker1.Value.AddDays(-1)
        Me.indextext.Text = "0"
        ' The count is the grid's row count plus one, turned into text, so a grid with 10 rows
        ' gives "11".
        ItmCount.Text = ItemMasterDataGridView.RowCount + 1
        ' This goes back to the first item, which matches indextext being reset to "0" above.
        ItemMasterBindingSource.MoveFirst()

        Sval.Enabled = True
    End Sub

End Class
