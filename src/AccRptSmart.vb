' Builds a summary of ledger heads with their balances, then lets the user open one head's dated
' statement, its bill-wise sales or purchase entries, their settlements and the vouchers behind
' them. Load points every table adapter at the connection text held by LoadingFrm and fills the
' shared RPDataDataSet, which the grids read through binding sources. A search filters the ledger
' names and starts nextingtimer, which walks headlist one item per tick and appends each head's
' balance to HeadAllRpt. Button2 works the same way, starting Nexting to copy statement rows one
' per tick. The drill-down buttons act on the selected HeadAllRpt row, so a search has to produce
' rows first.
Imports Microsoft.Win32

Partial Public Class AccRptSmart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one head per tick. SearchBtn leaves the index at -1, so the first tick moves to item
    ''' 0. The ledger is filtered to that head's entries up to NewTo, and debit (column 6) is summed
    ''' against credit (column 7). If the summary row is written, it holds the head, its type and
    ''' the balance.
    ''' </summary>
    Private Sub nextingtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextingtimer.Tick
        If headlist.Items.Count > 0 Then
            headlist.SelectedIndex = headlist.SelectedIndex + 1
            ' The single quotes in the head name are doubled so the name stays one literal inside
            ' the filter; the date is compared as text against NewTo.
            LedgerMasterBindingSource.Filter = "LedDate <= '" & NewTo.Text & "'and LedName ='" & headlist.Text.Replace("'", "''") & "'"

            Dim debitsum As String = 0
            For s = 0 To LedgerMasterDataGridView.RowCount - 1
                debitsum += LedgerMasterDataGridView.Rows(s).Cells(6).Value
            Next
            debittxt.Text = debitsum

            Dim creditsum As String = 0
            For s = 0 To LedgerMasterDataGridView.RowCount - 1
                creditsum += LedgerMasterDataGridView.Rows(s).Cells(7).Value
            Next
            credittxt.Text = creditsum


            ' The balance is debit minus credit. For example, debits of 1500 and credits of 1200
            ' give 300, and equal sums give "0".
            baltxt.Text = Val(debittxt.Text) - Val(credittxt.Text)

            ' With CheckBox1 unchecked, heads whose balance text is exactly "0" are left out of
            ' the summary; with it checked, every head is added.
            If CheckBox1.Checked = False Then
                If baltxt.Text = "0" Then

                Else
                    ' If AddNew or a cell write fails, the remaining assignments for this head are
                    ' skipped and the walk carries on.
                    On Error GoTo 1

                    Me.HeadAllRptBindingSource.AddNew()

                    Me.HeadAllRptDataGridView.CurrentRow.Cells(0).Value = Me.headlist.Text
                    Me.HeadAllRptDataGridView.CurrentRow.Cells(1).Value = Me.LedgerTypeTextBox.Text
                    Me.HeadAllRptDataGridView.CurrentRow.Cells(2).Value = Me.baltxt.Text
1:
                End If
            Else

                On Error GoTo 2

                Me.HeadAllRptBindingSource.AddNew()

                Me.HeadAllRptDataGridView.CurrentRow.Cells(0).Value = Me.headlist.Text
                Me.HeadAllRptDataGridView.CurrentRow.Cells(1).Value = Me.LedgerTypeTextBox.Text
                Me.HeadAllRptDataGridView.CurrentRow.Cells(2).Value = Me.baltxt.Text
2:
            End If
            ' Stores the 1-based position of the current head. When it equals the count saved by
            ' SearchBtn, the last head has been processed and the timer stops. With 3 heads, the
            ' third tick sets "3" and disables it.
            listintextext.Text = headlist.SelectedIndex + 1

            If listcounttxt.Text = listintextext.Text Then
                nextingtimer.Enabled = False
            End If
        End If
    End Sub

    Private Sub headlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles headlist.SelectedIndexChanged

    End Sub

    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HeadAllRptDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HeadAllRptDataGridView.CellContentClick

    End Sub

    Private Sub HeadAllRptDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles HeadAllRptDataGridView.DoubleClick
        ' The report form is opened for the selected summary head; its ComboBox1 is filled only
        ' after Show has run.
        If HeadAllRptDataGridView.CurrentRow Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = HeadAllRptDataGridView.CurrentRow.Cells(0).Value
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.Show()
        HedRptSecletorFrm.ComboBox1.Text = VcName.Text
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub AccRptSmart_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stops the walk so no further tick touches the grids once the form has closed.
        nextingtimer.Enabled = False
    End Sub
    Private Sub ViewReport_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AccRptSmart_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ViewReport_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Rebuilds the form from scratch. It disposes the old controls, recreates them with
    ''' InitializeComponent, then reruns Load so the adapters are reconnected, the data refilled and
    ''' the formats reapplied, and finally resizes the rectangle as Activated does.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()
        AccRptSmart_Load(e, e)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub DisposeOldControls()
        ' Goes from the last index down, because disposing a control removes it from its parent's
        ' Controls collection. Counting upward would skip every other control.
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        ' Also releases the designer-held components, such as the timers, before
        ' InitializeComponent creates new ones.
        If components IsNot Nothing Then components.Dispose()
    End Sub

    Private Sub AccRptSmart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes dd/MM/yyyy as the current user's short date pattern before any data is loaded.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter gets the same connection text from LoadingFrm. This has to happen before
        ' the Fill calls below, which open those connections.
        BVSettlementTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerReportTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        HeadAllRptTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.BVSettlementTableAdapter.Fill(Me.RPDataDataSet.BVSettlement)

        Me.LedgerReportTableAdapter.Fill(Me.RPDataDataSet.LedgerReport)

        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)

        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)

        Me.HeadAllRptTableAdapter.Fill(Me.RPDataDataSet.HeadAllRpt)

        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)

        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)



        Me.Icon = Form1.Icon


        ' From here on, any error jumps to the end of Load, leaving the remaining column formats
        ' at their designer values.
        On Error GoTo 5
        ' The decimal setting picks the number format for amount columns: "2" to "5" map to N2 to
        ' N5, and any other value leaves the formats unchanged. For example, "3" shows 1234.5 as
        ' 1,234.500 under comma grouping.
        If Form1.DecimalPlTextBox.Text = "2" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            HeadAllRptDataGridView.Columns(2).DefaultCellStyle.Format = "N5"
        End If

        If Form1.DecimalPlTextBox.Text = "2" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N2"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N3"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N4"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            LedgerReportDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            LedgerReportDataGridView.Columns(7).DefaultCellStyle.Format = "N5"
            LedgerReportDataGridView.Columns(8).DefaultCellStyle.Format = "N5"
        End If

        If Form1.DecimalPlTextBox.Text = "2" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N2"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N2"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N2"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N3"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N3"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N3"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N4"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N4"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N4"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            DataGridView1.Columns(6).DefaultCellStyle.Format = "N5"
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N5"
            DataGridView1.Columns(11).DefaultCellStyle.Format = "N5"
            DataGridView1.Columns(12).DefaultCellStyle.Format = "N5"
        End If

        If Form1.DecimalPlTextBox.Text = "2" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            BVSettlementDataGridView.Columns(4).DefaultCellStyle.Format = "N5"
        End If
5:
    End Sub

    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn.Click
        ' Removes the previous summary rows so the new walk starts from an empty list.
        RPDataDataSet.HeadAllRpt.Clear()
        TabControl1.Visible = False
        ' Mono leaves the list's position past the end of a shorter list, so the walk starts from the top first.
        headlist.SelectedIndex = -1
        Select Case ComboBox1.Text
            Case "ALL"
                ' "ALL" removes the filter. The three group names match on their first six
                ' letters, so "LIABILITIES" becomes Like '%LIABIL%'. Any other choice is matched
                ' exactly against LedgerType.
                LedgerNamesMasterBindingSource.Filter = ""
            Case "ASSETS", "LIABILITIES", "CAPITAL"
                LedgerNamesMasterBindingSource.Filter = "LedgerACGroup Like '%" & Strings.Left(ComboBox1.Text, 6) & "%'"
            Case Else
                LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & ComboBox1.Text & "'"
        End Select
        ' The count is taken after the filter is applied. nextingtimer stops when its position
        ' reaches this number.
        listcounttxt.Text = headlist.Items.Count
        ' The list is reset again after filtering, so the first tick lands on item 0 of the
        ' filtered list.
        headlist.SelectedIndex = -1
        nextingtimer.Enabled = True
    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Fires only once: it disables itself and then runs the search.
        Timer1.Enabled = False
        SearchBtn_Click(sender, e)
    End Sub

    Private Sub LrdSrchTxt_TextChanged(sender As Object, e As EventArgs) Handles LrdSrchTxt.TextChanged
        ' Narrows the summary to heads containing the typed text; a quote is doubled, so A'B is
        ' searched as A''B.
        HeadAllRptBindingSource.Filter = "Head Like '%" & LrdSrchTxt.Text.Replace("'", "''") & "%'"
    End Sub

    ''' <summary>
    ''' The selected head's statement for DateTimePicker1 to DateTimePicker2, as HeadReportFrm2 builds it: an
    ''' opening row from the earlier entries, then one row per entry (Nexting) with the running balance.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Builds the opening figures first: OPDate is one day before the start date, so entries
        ' from OPOldDt up to that day are summed as the opening debit and credit. For example, a
        ' start of 10/04 sums everything up to 09/04.
        If HeadAllRptDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim head As String = Replace(HeadAllRptDataGridView.CurrentRow.Cells(0).Value & "", "'", "''")
        OPDate.Value = DateTimePicker1.Value.AddDays(-1)
        LedgerMasterBindingSource1.Filter = "LedDate >= '" & OPOldDt.Text & "'and LedDate <='" & OPDate.Text & "'and LedName ='" & head & "'"
        Dim dr As String = 0
        Dim cr As String = 0
        For i = 0 To LedgerMasterDataGridView1.RowCount - 1
            dr += LedgerMasterDataGridView1.Rows(i).Cells(6).Value
            cr += LedgerMasterDataGridView1.Rows(i).Cells(7).Value
        Next
        ' Then the same grid is refiltered to the chosen range and sorted on column 3, the date
        ' that Nexting copies into the statement's first column.
        LedgerMasterBindingSource1.Filter = "LedDate >= '" & DateTimePicker1.Text & "'and LedDate <='" & DateTimePicker2.Text & "'and LedName ='" & head & "'"
        LedgerMasterDataGridView1.Sort(LedgerMasterDataGridView1.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        ' The statement is rebuilt from empty. Its first row holds the opening totals, and
        ' ComBalTxt is seeded with their difference as the starting running balance.
        RPDataDataSet.LedgerReport.Clear()
        LedgerReportBindingSource.AddNew()
        LedgerReportDataGridView.CurrentRow.Cells(0).Value = DateTimePicker1.Text
        LedgerReportDataGridView.CurrentRow.Cells(1).Value = "Opening"
        LedgerReportDataGridView.CurrentRow.Cells(4).Value = "Previous Balance (Opening)"
        LedgerReportDataGridView.CurrentRow.Cells(6).Value = dr
        LedgerReportDataGridView.CurrentRow.Cells(7).Value = cr
        LedgerReportDataGridView.CurrentRow.Cells(8).Value = Val(dr) - Val(cr)
        ComBalTxt.Text = Val(dr) - Val(cr)
        ' Nexting advances loadinglist but copies from LedgerMasterDataGridView1.CurrentRow, so
        ' the two have to move together for each entry to be copied exactly once. The timer is
        ' started only when there are entries to copy.
        totalcount.Text = loadinglist.Items.Count
        loadinglist.SelectedIndex = -1
        Nexting.Enabled = loadinglist.Items.Count > 0
        TabControl1.Visible = True
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Nexting_Tick(sender As Object, e As EventArgs) Handles Nexting.Tick
        ' Adds one statement row per tick. Master columns 3, 4, 5, 2, 15, 9, 6 and 7 map to
        ' statement columns 0 to 7; column 1 holds the voucher type and column 2 its number, which
        ' OpenVoucher reads later.
        loadinglist.SelectedIndex = loadinglist.SelectedIndex + 1
        LedgerReportBindingSource.AddNew()
        LedgerReportDataGridView.CurrentRow.Cells(0).Value = LedgerMasterDataGridView1.CurrentRow.Cells(3).Value
        LedgerReportDataGridView.CurrentRow.Cells(1).Value = LedgerMasterDataGridView1.CurrentRow.Cells(4).Value
        LedgerReportDataGridView.CurrentRow.Cells(2).Value = LedgerMasterDataGridView1.CurrentRow.Cells(5).Value
        LedgerReportDataGridView.CurrentRow.Cells(3).Value = LedgerMasterDataGridView1.CurrentRow.Cells(2).Value
        LedgerReportDataGridView.CurrentRow.Cells(4).Value = LedgerMasterDataGridView1.CurrentRow.Cells(15).Value
        LedgerReportDataGridView.CurrentRow.Cells(5).Value = LedgerMasterDataGridView1.CurrentRow.Cells(9).Value
        LedgerReportDataGridView.CurrentRow.Cells(6).Value = LedgerMasterDataGridView1.CurrentRow.Cells(6).Value
        LedgerReportDataGridView.CurrentRow.Cells(7).Value = LedgerMasterDataGridView1.CurrentRow.Cells(7).Value
        ' Running balance: the previous balance plus this row's debit minus its credit. For
        ' example, an opening of 500 then a debit of 200 gives 700, and a later credit of 300
        ' gives 400.
        ComBalTxt.Text = Val(ComBalTxt.Text) + Val(LedgerReportDataGridView.CurrentRow.Cells(6).Value) - Val(LedgerReportDataGridView.CurrentRow.Cells(7).Value)
        LedgerReportDataGridView.CurrentRow.Cells(8).Value = ComBalTxt.Text
        nextingcount.Text = loadinglist.SelectedIndex + 1
        ' Stops once the 1-based position equals the count saved in Button2.
        If nextingcount.Text = totalcount.Text Then
            Nexting.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Lists the selected customer's sales or supplier's purchases with their journals and opening, as
    ''' BillWiseRpt does; status "" lists all, "Settled" the settled ones, "Pending" the others.
    ''' </summary>
    Private Sub BillWise(ByVal status As String)
        If HeadAllRptDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim head As String = Replace(HeadAllRptDataGridView.CurrentRow.Cells(0).Value & "", "'", "''")
        Dim vc As String = "Sales"
        ' The voucher type is Sales unless the head type is exactly "SUPPLIER".
        If HeadAllRptDataGridView.CurrentRow.Cells(1).Value & "" = "SUPPLIER" Then vc = "Purchase"
        ' The status condition is added inside the type literal. "Settled" on a customer gives
        ' LedgerVtype = 'Sales'and SettleStaus ='Settled'and LedName = '…'.
        If status = "Settled" Then vc = vc & "'and SettleStaus ='Settled"
        ' IsNull treats a missing status as empty, so entries with no status count as pending.
        If status = "Pending" Then vc = vc & "'and IsNull(SettleStaus,'') <>'Settled"
        ' In the filter, AND binds tighter than OR, giving three alternatives: matching sales or
        ' purchases of the head, its journals, and its opening entries. The status condition
        ' limits only the first alternative.
        LedgerMasterBindingSource2.Filter = "LedVtype = '" & vc & "'and LedName ='" & head & _
        "'or LedVtype = 'Journal'and LedName ='" & head & _
        "'or LedVtype ='Opening'and LedName ='" & head & "'"
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        TabControl1.Visible = True
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If HeadAllRptDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Only CUSTOMER and SUPPLIER heads get the bill-wise list; other heads only get a message.
        If HeadAllRptDataGridView.CurrentRow.Cells(1).Value & "" = "CUSTOMER" Or HeadAllRptDataGridView.CurrentRow.Cells(1).Value & "" = "SUPPLIER" Then
            BillWise("")
        Else
            MsgBox("Please Select Customer or Supplier Head")
        End If
    End Sub

    Private Sub PendingBtn_Click(sender As Object, e As EventArgs) Handles PendingBtn.Click
        ' Calls BillWise directly, without Button3's type check, so any head other than SUPPLIER
        ' is listed as Sales.
        BillWise("Pending")
    End Sub

    Private Sub SettledBtn_Click(sender As Object, e As EventArgs) Handles SettledBtn.Click
        BillWise("Settled")
    End Sub

    Private Sub AllBtn_Click(sender As Object, e As EventArgs) Handles AllBtn.Click
        BillWise("")
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Shows the settlements of the entered row's voucher, matched on its number (column 4) and
        ' type (column 2). Val turns a blank number into 0. The settled amounts in column 4 are
        ' summed into TotalTxt.
        BVSettlementBindingSource.Filter = "VcNo = '" & Val(DataGridView1.CurrentRow.Cells(4).Value & "") & "'and VcTyped ='" & DataGridView1.CurrentRow.Cells(2).Value & "'"
        Dim total As String = 0
        For i As Integer = 0 To BVSettlementDataGridView.RowCount - 1
            total += BVSettlementDataGridView.Rows(i).Cells(4).Value
        Next
        TotalTxt.Text = total
    End Sub

    ''' <summary>
    ''' Opens the voucher of a double-clicked statement row in its own window, as HeadReportFrm2 does.
    ''' </summary>
    Private Sub OpenVoucher(ByVal vc As Object, ByVal no As Object)
        VcName.Text = vc & ""
        VCNo.Text = no & ""
        ' Receipt, Payment, Contra and Journal open PaymentFrm2 with the header and number. A
        ' blank type or "Opening", like the statement's first row, opens nothing.
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Or VcName.Text = "Journal" Then
            PaymentFrm2.MdiParent = Form1
            PaymentFrm2.Show()
            PaymentFrm2.HedderLabel.Text = VcName.Text
            PaymentFrm2.VCNoTxt.Text = VCNo.Text
        ElseIf VcName.Text <> "" And VcName.Text <> "Opening" Then
            MainTransaction.MdiParent = Form1
            MainTransaction.Text = VcName.Text
            ' The default direction is OUT. Purchase-side and stock-in types use IN, Sales Order
            ' and Quotation use NOOUT, and Purchase Order uses NOIN. Text and direction are set
            ' before Show; the search panel and number are set after it.
            MainTransaction.INOUTText.Text = "OUT"
            If VcName.Text = "Purchase" Or VcName.Text = "Sales Return" Or VcName.Text = "Opening Stock" Or VcName.Text = "Stock Adjustment(Stock In)" Or VcName.Text = "Receipt Note" Then MainTransaction.INOUTText.Text = "IN"
            If VcName.Text = "Sales Order" Or VcName.Text = "Quotation" Then MainTransaction.INOUTText.Text = "NOOUT"
            If VcName.Text = "Purchase Order" Then MainTransaction.INOUTText.Text = "NOIN"
            MainTransaction.Show()
            MainTransaction.Panel8.Visible = True
            MainTransaction.VcnoSearch.Text = VCNo.Text
        End If
    End Sub

    Private Sub LedgerReportDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerReportDataGridView.DoubleClick
        ' Statement rows carry the voucher type in column 1 and its number in column 2, as Nexting
        ' writes them.
        If LedgerReportDataGridView.CurrentRow IsNot Nothing Then OpenVoucher(LedgerReportDataGridView.CurrentRow.Cells(1).Value, LedgerReportDataGridView.CurrentRow.Cells(2).Value)
    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        ' Bill-wise rows carry the type in column 2 and the number in column 4, the same cells
        ' CellEnter uses for settlements.
        If DataGridView1.CurrentRow IsNot Nothing Then OpenVoucher(DataGridView1.CurrentRow.Cells(2).Value, DataGridView1.CurrentRow.Cells(4).Value)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Closing raises Closed, which also stops nextingtimer.
        Me.Close()
    End Sub
End Class
