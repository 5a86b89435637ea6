' Walks the item rows one by one on the Sval timer to work out each item's available stock and
' stock value, then totals the value and hands it to MenueRetailFrm. Load points every table
' adapter at the connection text on LoadingFrm, fills the dataset, sorts the items and starts the
' timer. Each tick filters stock movements to the current item code, sums quantities out and in,
' writes the available quantity, marked-up price and line value into the current item row, and
' moves on. When the tick counter reaches ItmCount, it totals, formats, publishes the result and
' closes the form.
Imports Microsoft.Win32
Imports System.Data.OleDb
Public Class StkFrm
    ''' <summary>
    ''' drag is true from mouse-down to mouse-up; mousex and mousey hold the cursor's offset from
    ''' the form's top-left corner at mouse-down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            ' Keeps the grab offset constant, e.g. Left 100 and cursor X 130 give mousex 30, so
            ' moving the cursor to X 200 puts Left at 170.
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub


    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = False
        Me.Refresh()
    End Sub
    Private Sub StkFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Writes the current user's regional short-date pattern, so it changes date display for
        ' that whole Windows account, not just this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter must share this connection string before its Fill below runs, or it would
        ' fill from whatever the designer set.
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)

        ' The sort fixes the order in which the timer visits item rows, starting from the first
        ' sorted row after MoveFirst.
        ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
        Me.indextext.Text = 0
        ' One more than the row count, so with 3 rows ItmCount is 4 and totaling happens on the
        ' fourth tick.
        Me.ItmCount.Text = ItemMasterDataGridView.RowCount + 1
        ItemMasterBindingSource.MoveFirst()
        Sval.Enabled = True
    End Sub

    Private Sub ItemMasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemMasterBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending edit and EndEdit pushes the current row
        ' into the dataset, so UpdateAll sees it and writes every changed table.
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub Sval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sval.Tick
        ' Doubling single quotes keeps an item code containing an apostrophe from breaking the
        ' filter expression.
        Me.MainBindingSource.Filter = "MItemCode = '" & Me.ItemCodeTextBox.Text.Replace("'", "''") & "'"
        Dim QtyVal As String = 0
        Dim QtyValout As String = 0
        ' The filter above limits MainDataGridView2 to this item's movements, so column 2 sums
        ' quantity out and column 3 quantity in.
        For index As Integer = 0 To MainDataGridView2.Rows.Count - 1 Step +1
            QtyVal += MainDataGridView2.Rows(index).Cells(2).Value
        Next
        Me.TotalOutTxt.Text = QtyVal

        For index As Integer = 0 To MainDataGridView2.Rows.Count - 1 Step +1
            QtyValout += MainDataGridView2.Rows(index).Cells(3).Value
        Next
        Me.TotalInTxt.Text = QtyValout
        ' e.g. 50 in and 20 out give 30 available.
        Me.AvlQtyTxt.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        indextext.Text = Val(indextext.Text) + 1
        ' Any error in the three row writes, such as no current row, skips straight to the
        ' completion check, so the counter still advances.
        On Error GoTo ERRWS
        ' Column 6 is column 4 raised by column 5 percent, e.g. 100 and 5 give 105.
        ItemMasterDataGridView.CurrentRow.Cells(6).Value = (ItemMasterDataGridView.CurrentRow.Cells(4).Value * ItemMasterDataGridView.CurrentRow.Cells(5).Value / 100) + ItemMasterDataGridView.CurrentRow.Cells(4).Value
        ItemMasterDataGridView.CurrentRow.Cells(3).Value = Val(AvlQtyTxt.Text)
        ' Line value is the available quantity times the column 6 price, e.g. 30 times 105 gives
        ' 3150.
        ItemMasterDataGridView.CurrentRow.Cells(7).Value = ItemMasterDataGridView.CurrentRow.Cells(3).Value * ItemMasterDataGridView.CurrentRow.Cells(6).Value

ERRWS:

        ' Text comparison of the two counters; it only matches once the tick count equals ItmCount
        ' exactly.
        If indextext.Text = ItmCount.Text Then
            Sval.Enabled = False
            Dim Total As String = 0
            For a As Integer = 0 To ItemMasterDataGridView.RowCount - 1 Step +1
                ' Sums every item's line value, including those skipped by the error jump, which
                ' keep whatever column 7 already held.
                Total += ItemMasterDataGridView.Rows(a).Cells(7).Value
            Next
            CostValueText.Text = Total
            ' Only decimal-place settings 2 to 5 are applied; any other setting leaves the raw
            ' sum. Group separators are then stripped, so 12345.6 at 2 places becomes "12345.60".
            If Form1.DecimalPlTextBox.Text = "2" Then
                CostValueText.Text = String.Format("{0:n2}", CDbl(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If
            If Form1.DecimalPlTextBox.Text = "3" Then
                CostValueText.Text = String.Format("{0:n3}", CDbl(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If
            If Form1.DecimalPlTextBox.Text = "4" Then
                CostValueText.Text = String.Format("{0:n4}", CDbl(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If
            If Form1.DecimalPlTextBox.Text = "5" Then
                CostValueText.Text = String.Format("{0:n5}", CDbl(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If

            ' The filter is set just before PerViewTextBox is read; a value of Block replaces the
            ' figure with the word Hidden.
            Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Dash Board'"


            If Form1.PerViewTextBox.Text = "Block" Then
                MenueRetailFrm.StockValTxt.Text = "Hidden"
            Else
                MenueRetailFrm.StockValTxt.Text = CostValueText.Text
            End If
            ' Closing also raises the Closed handler, which keeps the timer disabled.
            Me.Close()
        Else
            ' Advancing the binding source changes CurrentRow and ItemCodeTextBox for the next
            ' tick.
            ItemMasterBindingSource.MoveNext()
        End If
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub StkFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ItemCodeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTextBox.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub StkFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Stops further ticks from touching the grids once the form is gone.
        Sval.Enabled = False
    End Sub
End Class
