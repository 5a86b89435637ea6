Imports System
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports DevExpress.XtraEditors.Mask.Design
Imports System.IO

Public Class StockRptFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' While a drag is active, moves the form so the cursor keeps the same offset from its top-left
    ''' corner that was captured on mouse down. For example, with the form at Left 100 and the
    ''' cursor at X 130 on mouse down, mousex is 30, so a cursor move to X 200 puts Left at 170.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Starts a drag and records the cursor's offset from the form's top-left corner, which
    ''' Panel1_MouseMove subtracts on every move.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Ends the drag so later mouse moves no longer reposition the form, then repaints it.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Points every table adapter at the connection text held on LoadingFrm before any Fill runs,
    ''' so all five tables load from the same database. It then prepares the item grid and row
    ''' counters that the Sval timer works through, and lists the available report templates.
    ''' </summary>
    Private Sub StockRptFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the current user's short date pattern to day/month/year. Sval_Tick builds its date
        ' filter from date picker Text, and that text follows this pattern.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ' Each Fill must run after its adapter's connection string is set above, because it
        ' queries through that connection.
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.Icon = Form1.Icon
        ' Sorting on column 4 before MoveFirst fixes the order in which Sval_Tick visits the
        ' items, one per tick.
        ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
        ' indextext counts the ticks processed, and ItmCount is the target that ends the run. With
        ' 5 grid rows, ItmCount is 6, so Sval_Tick finishes on the tick that raises indextext from
        ' 5 to 6.
        indextext.Text = "0"
        ItmCount.Text = ItemMasterDataGridView.RowCount + 1
        ItemMasterBindingSource.MoveFirst()
        ' RowCount is compared with the string "0" through implicit conversion. The timer is only
        ' started when the grid has rows.
        If ItemMasterDataGridView.RowCount <> "0" Then
            Sval.Enabled = True
        End If
        ComboBox1.Width = Button4.Width - 1
        ComboBox1.Items.Clear()
        ' Fills ComboBox1 with the template names, without the .rdlc extension, found in the
        ' StockReport folder under the application directory. Directory.GetFiles throws if that
        ' folder does not exist.
        Dim strPath As String = My.Application.Info.DirectoryPath + "\Templates\Reports\StockReport"
        Dim Filenames As String() = Directory.GetFiles(strPath, "*.rdlc")
        For Each Filename As String In Filenames
            ComboBox1.Items.Add(System.IO.Path.GetFileNameWithoutExtension(Filename))
        Next
        ' Runs before ComboBox1.Text is set to Default below, so it uses whatever text the combo
        ' holds at this point.
        If CheckBox1.Checked Then
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\StockReport\" + ComboBox1.Text + ".rdlc"
        End If
        ' The combo text is the template name that ComboBox1_SelectedIndexChanged turns back into
        ' a path inside the StockReport folder.
        ComboBox1.Text = "Default"


        ' Columns 4 to 9 take the number of decimal places set on Form1. For any value other than
        ' 2 to 5 they keep their existing format. For example, with "3" the value 1234.5 shows as
        ' 1,234.500 in a culture that groups with commas.
        If Form1.DecimalPlTextBox.Text = "2" Then
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(5).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(8).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(9).DefaultCellStyle.Format = "N2"
        End If

        If Form1.DecimalPlTextBox.Text = "3" Then
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(5).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(8).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(9).DefaultCellStyle.Format = "N3"
        End If

        If Form1.DecimalPlTextBox.Text = "4" Then
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(5).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(8).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(9).DefaultCellStyle.Format = "N4"
        End If

        If Form1.DecimalPlTextBox.Text = "5" Then
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(5).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(8).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(9).DefaultCellStyle.Format = "N5"
        End If


    End Sub

    ''' <summary>
    ''' Validate commits the cell being edited, EndEdit pushes pending binding source edits into
    ''' RPDataDataSet, and UpdateAll then writes every changed table back through its adapter.
    ''' Without the first two steps, the last edit would not be saved.
    ''' </summary>
    Private Sub ItemMasterBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ItemMasterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    ''' <summary>
    ''' Handles one item per tick. It filters the Main transactions to the chosen date range and the
    ''' current item code, then sums column 2 as quantity out and column 3 as quantity in. It stores
    ''' in minus out as the item's available quantity, computes its stock value and moves to the
    ''' next item. Once indextext reaches ItmCount, it saves, applies the report filter, totals the
    ''' value and refreshes the report.
    ''' </summary>
    Private Sub Sval_Tick(sender As System.Object, e As System.EventArgs) Handles Sval.Tick
        ' Single quotes in the item code are doubled so that the code stays a single string
        ' literal inside the filter expression.
        MainBindingSource.Filter = "MDate >= '" & StockRptSelectFrm.DateTimePicker3.Text & "'and MDate <='" & StockRptSelectFrm.DateTimePicker2.Text & "'and MItemCode = '" & ItemCodeTextBox.Text.Replace("'", "''") & "'"
        ' tqo is a String, so each addition relies on late-bound conversion to a number and back.
        ' Cells holding 2 and 3 leave tqo as "5".
        Dim tqo As String
        tqo = 0
        Dim r As Integer
        For r = 0 To MainDataGridView2.RowCount - 1
            tqo = tqo + MainDataGridView2.Rows(r).Cells(2).Value
        Next
        TotalOutTxt.Text = tqo

        Dim tqi As String
        tqi = 0
        Dim c As Integer
        For c = 0 To MainDataGridView2.RowCount - 1
            tqi = tqi + MainDataGridView2.Rows(c).Cells(3).Value
        Next
        TotalInTxt.Text = tqi

        ' Val reads the leading number of each text box. For example, a total in of 10 and a total
        ' out of 4 give 6.
        AvlQtyTxt.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        ' Clears the reorder flag in column 10 on every item first, because only the Re Order
        ' Level branch below sets it back to Yes.
        ItemMasterDataGridView.CurrentRow.Cells(10).Value = ""
        ItemMasterDataGridView.CurrentRow.Cells(3).Value = Val(AvlQtyTxt.Text)
        indextext.Text = Val(indextext.Text) + 1
        ' On Error GoTo L0 makes any error in the arithmetic skip the remaining assignments,
        ' leaving the value in column 7 at the 0 set first. Column 6 is column 4 raised by the
        ' column 5 percentage. For example, 100 with 10 gives 110, and a quantity of 6 then gives
        ' a column 7 value of 660.
        If StockRptSelectFrm.RptMode.Text = "All" Or StockRptSelectFrm.RptMode.Text = "Stock Available Items" Or StockRptSelectFrm.RptMode.Text = "Stock Zero Items" Or StockRptSelectFrm.RptMode.Text = "Stock Negative Items" Then
            On Error GoTo L0
            ItemMasterDataGridView.CurrentRow.Cells(7).Value = 0
            ItemMasterDataGridView.CurrentRow.Cells(6).Value = ((ItemMasterDataGridView.CurrentRow.Cells(4).Value * ItemMasterDataGridView.CurrentRow.Cells(5).Value) / 100) + ItemMasterDataGridView.CurrentRow.Cells(4).Value
            ItemMasterDataGridView.CurrentRow.Cells(3).Value = Val(AvlQtyTxt.Text)
            ItemMasterDataGridView.CurrentRow.Cells(7).Value = ItemMasterDataGridView.CurrentRow.Cells(3).Value * ItemMasterDataGridView.CurrentRow.Cells(6).Value
L0:
        End If


        If StockRptSelectFrm.RptMode.Text = "Re Order Level" Then
            ' Only items at or below their minimum quantity are flagged and valued. For example, 3
            ' available against a minimum of 5 marks the row Yes, while items above the minimum
            ' keep the empty flag set earlier.
            If Val(AvlQtyTxt.Text) <= Val(ItemMinQtyTextBox.Text) Then
                On Error GoTo L1
                ItemMasterDataGridView.CurrentRow.Cells(7).Value = 0
                ItemMasterDataGridView.CurrentRow.Cells(10).Value = "Yes"
                ItemMasterDataGridView.CurrentRow.Cells(6).Value = ((ItemMasterDataGridView.CurrentRow.Cells(4).Value * ItemMasterDataGridView.CurrentRow.Cells(5).Value) / 100) + ItemMasterDataGridView.CurrentRow.Cells(4).Value
                ItemMasterDataGridView.CurrentRow.Cells(3).Value = Val(AvlQtyTxt.Text)
                ItemMasterDataGridView.CurrentRow.Cells(7).Value = ItemMasterDataGridView.CurrentRow.Cells(3).Value * ItemMasterDataGridView.CurrentRow.Cells(6).Value
L1:
            End If
        End If

        ' Turns off the error jump set above, so errors after this point are raised normally.
        On Error GoTo 0
        ' All items have been visited, so the timer stops and the computed quantities are saved
        ' before the report filter is applied to them.
        If indextext.Text = ItmCount.Text Then
            Sval.Enabled = False


            Me.Validate()

            ItemMasterBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(RPDataDataSet)
            ' TaskText chooses the grouping (All, Category, Rack or Manu) and RptMode chooses the
            ' stock condition. Under All, an unchecked CheckBox1 still limits the items to the
            ' category in StockRptSelectFrm.ComboBox1, while a checked one applies no category
            ' limit.
            If StockRptSelectFrm.TaskText.Text = "All" Then


                If StockRptSelectFrm.CheckBox1.Checked = False Then
                    If StockRptSelectFrm.RptMode.Text = "Re Order Level" Then
                        ' Re Order Level results are sorted by column 3, the available quantity
                        ' written above, from highest to lowest.
                        ItemMasterBindingSource.Filter = "ReOrder = 'Yes'and ItemCategory ='" & StockRptSelectFrm.ComboBox1.Text.Replace("'", "''") & "'"
                        ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)
                    End If

                Else
                    If StockRptSelectFrm.RptMode.Text = "Re Order Level" Then
                        ItemMasterBindingSource.Filter = "ReOrder = 'Yes'"
                        ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)
                    End If
                End If

                If StockRptSelectFrm.CheckBox1.Checked = False Then
                    If StockRptSelectFrm.RptMode.Text = "Stock Available Items" Then
                        ItemMasterBindingSource.Filter = "ItemAvailableQty > '0'and ItemCategory ='" & StockRptSelectFrm.ComboBox1.Text.Replace("'", "''") & "'"
                    End If
                Else
                    If StockRptSelectFrm.RptMode.Text = "Stock Available Items" Then
                        ItemMasterBindingSource.Filter = "ItemAvailableQty > '0'"
                    End If
                End If

                If StockRptSelectFrm.CheckBox1.Checked = False Then
                    If StockRptSelectFrm.RptMode.Text = "Stock Zero Items" Then
                        ItemMasterBindingSource.Filter = "ItemAvailableQty = '0'and ItemCategory ='" & StockRptSelectFrm.ComboBox1.Text.Replace("'", "''") & "'"
                    End If
                Else
                    If StockRptSelectFrm.RptMode.Text = "Stock Zero Items" Then
                        ItemMasterBindingSource.Filter = "ItemAvailableQty = '0'"
                    End If
                End If

                If StockRptSelectFrm.CheckBox1.Checked = False Then
                    If StockRptSelectFrm.RptMode.Text = "Stock Negative Items" Then
                        ItemMasterBindingSource.Filter = "ItemAvailableQty < '0'and ItemCategory ='" & StockRptSelectFrm.ComboBox1.Text.Replace("'", "''") & "'"
                    End If
                Else
                    If StockRptSelectFrm.RptMode.Text = "Stock Negative Items" Then
                        ItemMasterBindingSource.Filter = "ItemAvailableQty < '0'"
                    End If
                End If

            End If

            ' Same four conditions as above, but always limited to the category chosen in
            ' StockRptSelectFrm.ComboBox4.
            If StockRptSelectFrm.TaskText.Text = "Category" Then
                If StockRptSelectFrm.RptMode.Text = "Re Order Level" Then
                    ItemMasterBindingSource.Filter = "ReOrder = 'Yes'and ItemCategory ='" & StockRptSelectFrm.ComboBox4.Text.Replace("'", "''") & "'"
                    ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Available Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty > '0'and ItemCategory ='" & StockRptSelectFrm.ComboBox4.Text.Replace("'", "''") & "'"
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Zero Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty = '0'and ItemCategory ='" & StockRptSelectFrm.ComboBox4.Text.Replace("'", "''") & "'"
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Negative Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty < '0'and ItemCategory ='" & StockRptSelectFrm.ComboBox4.Text.Replace("'", "''") & "'"
                End If
            End If

            ' The rack value from ComboBox6 is placed into the filter as typed, with its quotes
            ' left as they are.
            If StockRptSelectFrm.TaskText.Text = "Rack" Then
                If StockRptSelectFrm.RptMode.Text = "Re Order Level" Then
                    ItemMasterBindingSource.Filter = "ReOrder = 'Yes'and ItemRack ='" & StockRptSelectFrm.ComboBox6.Text & "'"
                    ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Available Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty > '0'and ItemRack ='" & StockRptSelectFrm.ComboBox6.Text & "'"
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Zero Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty = '0'and ItemRack ='" & StockRptSelectFrm.ComboBox6.Text & "'"
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Negative Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty < '0'and ItemRack ='" & StockRptSelectFrm.ComboBox6.Text & "'"
                End If
            End If


            ' Limits the items to the manufacturer in ComboBox8, using the ItemManufactureer
            ' column name exactly as it is spelled here.
            If StockRptSelectFrm.TaskText.Text = "Manu" Then
                If StockRptSelectFrm.RptMode.Text = "Re Order Level" Then
                    ItemMasterBindingSource.Filter = "ReOrder = 'Yes'and ItemManufactureer ='" & StockRptSelectFrm.ComboBox8.Text & "'"
                    ItemMasterDataGridView.Sort(ItemMasterDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Available Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty > '0'and ItemManufactureer ='" & StockRptSelectFrm.ComboBox8.Text & "'"
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Zero Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty = '0'and ItemManufactureer ='" & StockRptSelectFrm.ComboBox8.Text & "'"
                End If
                If StockRptSelectFrm.RptMode.Text = "Stock Negative Items" Then
                    ItemMasterBindingSource.Filter = "ItemAvailableQty < '0'and ItemManufactureer ='" & StockRptSelectFrm.ComboBox8.Text & "'"
                End If
            End If


            ' Sums column 7 over only the rows the filter left visible, so the total matches the
            ' listed items. For example, two remaining rows valued 660 and 240 give 900.
            Dim tqc As String
            tqc = 0
            Dim cs As Integer
            For cs = 0 To ItemMasterDataGridView.RowCount - 1
                tqc = tqc + ItemMasterDataGridView.Rows(cs).Cells(7).Value
            Next
            CostValueText.Text = tqc
            ' Formats the total to Form1's decimal places, then strips the culture's group
            ' separator. For example, with 2 places, 1234.5 becomes 1,234.50 and then 1234.50
            ' under a comma-grouping culture.
            If Form1.DecimalPlTextBox.Text = "2" Then
                CostValueText.Text = String.Format("{0:n2}", Convert.ToDouble(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If

            If Form1.DecimalPlTextBox.Text = "3" Then
                CostValueText.Text = String.Format("{0:n3}", Convert.ToDouble(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If

            If Form1.DecimalPlTextBox.Text = "4" Then
                CostValueText.Text = String.Format("{0:n4}", Convert.ToDouble(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If

            If Form1.DecimalPlTextBox.Text = "5" Then
                CostValueText.Text = String.Format("{0:n5}", Convert.ToDouble(CostValueText.Text))
                CostValueText.Text = CostValueText.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            End If

            MsgBox("Done")

            ' Runs after the message box is dismissed, so the report renders the filtered rows and
            ' the final total.
            ReportViewer1.RefreshReport()

        Else
            ' Makes the next row current, so the next tick's CurrentRow, ItemCodeTextBox and
            ' ItemMinQtyTextBox refer to the next item.
            ItemMasterBindingSource.MoveNext()

        End If

    End Sub

    Private Sub ToolStripComboBox1_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub StockRptFrm_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Rebuilds the report path from the selected template name, but only when CheckBox1 is
    ''' checked. Otherwise the report keeps its current path.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If CheckBox1.Checked Then
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\StockReport\" + ComboBox1.Text + ".rdlc"
        End If
    End Sub

    Private Sub ItemCodeTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles ItemCodeTextBox.TextChanged

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Stops the timer so that no tick runs against the grid after the form has closed.
    ''' </summary>
    Private Sub StockRptFrm_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        Sval.Enabled = False
    End Sub

    Private Sub ItemMasterDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemMasterDataGridView.CellContentClick

    End Sub

    Private Sub ItemMasterDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemMasterDataGridView.CellClick

    End Sub
End Class
