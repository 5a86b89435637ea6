' Pulls pending documents into the current transaction grid and fills the form's totals from them.
' A set of buttons filters MainSingleBindingSource2 to one party's non-processed documents of a
' single voucher mode and shows them in ProcessGridMainSingle. NextingTimer then copies the
' current ProcessGridMain row into a new MainDataGridView row on each tick, stamping it with the
' form's header values, and advances ListBox1a, whose handler keeps intexlxta at its 1-based
' position. When intexlxta equals COUNTa the timer stops, rows are renumbered, and the tax,
' discount, gross and net totals are recomputed and rounded. Bill-wise settlement opens only for
' Sales Return and Purchase Return.
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Header values read by NextingTimer_Tick: reference goes to cell 23, employee to cell 25 and
    ''' tax number to cell 36 of every imported row.
    ''' </summary>
    Friend WithEvents ReferMain As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeMain As System.Windows.Forms.ComboBox
    Friend WithEvents TaxNoTXT As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WithEvents is needed so the Handles clauses on the focus handlers below can attach to this
    ''' box.
    ''' </summary>
    Friend WithEvents MLineDescriptionTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each tick imports one line by copying cells by position, so both grids must share column
    ''' order for cells 0–18 and 27–30; cell 31 gets a second copy of source cell 6.
    ''' </summary>
    Private Sub NextingTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextingTimer.Tick
        Cursor = Cursors.WaitCursor
        ' AddNew moves the binding position to the new row, which is why every write below targets
        ' MainDataGridView.CurrentRow.
        MainBindingSource.AddNew()
        MainDataGridView.CurrentRow.Cells(0).Value = ProcessGridMain.CurrentRow.Cells(0).Value
        MainDataGridView.CurrentRow.Cells(1).Value = ProcessGridMain.CurrentRow.Cells(1).Value
        MainDataGridView.CurrentRow.Cells(2).Value = ProcessGridMain.CurrentRow.Cells(2).Value
        MainDataGridView.CurrentRow.Cells(3).Value = ProcessGridMain.CurrentRow.Cells(3).Value
        MainDataGridView.CurrentRow.Cells(4).Value = ProcessGridMain.CurrentRow.Cells(4).Value
        MainDataGridView.CurrentRow.Cells(5).Value = ProcessGridMain.CurrentRow.Cells(5).Value
        MainDataGridView.CurrentRow.Cells(6).Value = ProcessGridMain.CurrentRow.Cells(6).Value
        MainDataGridView.CurrentRow.Cells(7).Value = ProcessGridMain.CurrentRow.Cells(7).Value
        MainDataGridView.CurrentRow.Cells(8).Value = ProcessGridMain.CurrentRow.Cells(8).Value
        MainDataGridView.CurrentRow.Cells(9).Value = ProcessGridMain.CurrentRow.Cells(9).Value
        MainDataGridView.CurrentRow.Cells(10).Value = ProcessGridMain.CurrentRow.Cells(10).Value
        MainDataGridView.CurrentRow.Cells(11).Value = ProcessGridMain.CurrentRow.Cells(11).Value
        MainDataGridView.CurrentRow.Cells(12).Value = ProcessGridMain.CurrentRow.Cells(12).Value
        MainDataGridView.CurrentRow.Cells(13).Value = ProcessGridMain.CurrentRow.Cells(13).Value
        MainDataGridView.CurrentRow.Cells(14).Value = ProcessGridMain.CurrentRow.Cells(14).Value
        MainDataGridView.CurrentRow.Cells(15).Value = ProcessGridMain.CurrentRow.Cells(15).Value
        MainDataGridView.CurrentRow.Cells(16).Value = ProcessGridMain.CurrentRow.Cells(16).Value
        MainDataGridView.CurrentRow.Cells(17).Value = ProcessGridMain.CurrentRow.Cells(17).Value
        MainDataGridView.CurrentRow.Cells(18).Value = ProcessGridMain.CurrentRow.Cells(18).Value
        ' Cells 19–26 and 36 come from the form header, not the source line, so every imported row
        ' carries the voucher date, time, number, the form caption, reference, party, tax number,
        ' employee and the user label.
        MainDataGridView.CurrentRow.Cells(19).Value = DatePicMain.Text
        MainDataGridView.CurrentRow.Cells(20).Value = TimePicMain.Text
        MainDataGridView.CurrentRow.Cells(21).Value = VcNoMain.Text
        MainDataGridView.CurrentRow.Cells(22).Value = Text 'Gives full description of Sales or Sales Return
        MainDataGridView.CurrentRow.Cells(23).Value = ReferMain.Text
        MainDataGridView.CurrentRow.Cells(24).Value = PartyMain.Text
        MainDataGridView.CurrentRow.Cells(36).Value = TaxNoTXT.Text
        MainDataGridView.CurrentRow.Cells(25).Value = EmployeeMain.Text
        MainDataGridView.CurrentRow.Cells(26).Value = Form1.UserLabel.Text
        MainDataGridView.CurrentRow.Cells(27).Value = ProcessGridMain.CurrentRow.Cells(27).Value
        MainDataGridView.CurrentRow.Cells(28).Value = ProcessGridMain.CurrentRow.Cells(28).Value
        MainDataGridView.CurrentRow.Cells(29).Value = ProcessGridMain.CurrentRow.Cells(29).Value
        MainDataGridView.CurrentRow.Cells(30).Value = ProcessGridMain.CurrentRow.Cells(30).Value
        MainDataGridView.CurrentRow.Cells(31).Value = ProcessGridMain.CurrentRow.Cells(6).Value

        ' Zeroes source cells 17 and 18 and sets its status column to Processed, marking the line
        ' as consumed.
        ProcessGridMain.CurrentRow.Cells(17).Value = "0"
        ProcessGridMain.CurrentRow.Cells(18).Value = "0"
        ProcessGridMain.CurrentRow.Cells(30).Value = "Processed"


        ' Compared as text; intexlxta holds ListBox1a's index plus one, so with COUNTa "3" the
        ' totals run on the tick where index 2 yields "3".
        If COUNTa.Text = intexlxta.Text Then
            NextingTimer.Enabled = False
            ListBox1a.SelectedIndex = 0
            Dim i As Integer = 0
            ' Renumbers column 0 from 1 so imported rows follow one sequence; the filter buttons
            ' sort the grid by this column.
            For i = 0 To MainDataGridView.RowCount - 1
                MainDataGridView.Rows(i).Cells(0).Value = i + 1
            Next
            Dim s As String
            ' s is a String, but + with a numeric cell value makes VB convert and add numerically,
            ' storing the running total back as text; this needs cell 9 to hold a number in every
            ' row, and the same holds for cells 39 and 15 below.
            s = 0
            For i = 0 To MainDataGridView.RowCount - 1
                s = s + MainDataGridView.Rows(i).Cells(9).Value
            Next
            TotalTaxTxt.Text = s
            'to find Total Disc
            Dim x As String
            x = 0
            For i = 0 To MainDataGridView.RowCount - 1
                x = x + MainDataGridView.Rows(i).Cells(39).Value
            Next
            PurBillDiscountTextBox.Text = x
            'to find tax amount and then get Total amount with out TAX
            Dim ra As String
            ra = 0
            For i = 0 To MainDataGridView.RowCount - 1
                ra = ra + MainDataGridView.Rows(i).Cells(15).Value
            Next
            ' Gross is the sum of cell 15 minus tax plus discount; e.g. line totals 1180, tax 180,
            ' discount 20 give 1020, and the net line after it gives 1020 + extra 0 + 180 − 20 =
            ' 1180, so net works out to the cell 15 sum plus ExtraAccBtn.
            TotalBillAmt.Text = (Val(ra) - Val(TotalTaxTxt.Text) + Val(PurBillDiscountTextBox.Text))
            'to find net total value
            BillAmountNet.Text = (Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text)) - Val(PurBillDiscountTextBox.Text)
            ' Only settings 2 to 5 reround; "n" format adds group separators, which are then
            ' stripped, e.g. 1234.5 with "2" becomes "1,234.50" then "1234.50". Any other setting
            ' leaves the raw results.
            If Form1.DecimalPlTextBox.Text = "2" Then
                BillAmountNet.Text = String.Format("{0:n2}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                TotalBillAmt.Text = String.Format("{0:n2}", CDbl(TotalBillAmt.Text))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)
                TotalTaxTxt.Text = String.Format("{0:n2}", CDbl(TotalTaxTxt.Text))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)
            End If
            If Form1.DecimalPlTextBox.Text = "3" Then
                BillAmountNet.Text = String.Format("{0:n3}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                TotalBillAmt.Text = String.Format("{0:n3}", CDbl(TotalBillAmt.Text))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)
                TotalTaxTxt.Text = String.Format("{0:n3}", CDbl(TotalTaxTxt.Text))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)
            End If
            If Form1.DecimalPlTextBox.Text = "4" Then
                BillAmountNet.Text = String.Format("{0:n4}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                TotalBillAmt.Text = String.Format("{0:n4}", CDbl(TotalBillAmt.Text))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)
                TotalTaxTxt.Text = String.Format("{0:n4}", CDbl(TotalTaxTxt.Text))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)
            End If
            If Form1.DecimalPlTextBox.Text = "5" Then
                BillAmountNet.Text = String.Format("{0:n5}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
                TotalBillAmt.Text = String.Format("{0:n5}", CDbl(TotalBillAmt.Text))
                TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)
                TotalTaxTxt.Text = String.Format("{0:n5}", CDbl(TotalTaxTxt.Text))
                TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)
            End If
            ' Marks the chosen document as Processed once all its lines are in.
            ProcessGridMainSingle.CurrentRow.Cells(0).Value = "Processed"
            ProcessGrp.Visible = False
            Cursor = Cursors.Default
        End If




        ' Moves to the next list entry for the next tick; past the last entry the assignment
        ' raises an error, and On Error jumps to L0 so the handler simply ends. This step also
        ' runs on the final tick, after the reset to 0.
        On Error GoTo L0
        ListBox1a.SelectedIndex = ListBox1a.SelectedIndex + 1
L0:
    End Sub

    Private Sub ListBox1a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1a.SelectedIndexChanged
        ' Keeps intexlxta at the 1-based position that the timer compares with COUNTa; no
        ' selection (−1) gives 0.
        intexlxta.Text = ListBox1a.SelectedIndex + 1
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Same 1-based mirroring for ListBox1 into intexlxt.
        intexlxt.Text = ListBox1.SelectedIndex + 1
    End Sub


    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Only hides the processing panel; grid rows and the timer state are left as they are.
        ProcessGrp.Visible = False

    End Sub

    Private Sub ProcessGrp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessGrp.Enter

    End Sub

    Private Sub BllSettleBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BllSettleBtn.Click


        ' Settlement is offered only for the two return voucher types; every other title gets the
        ' message.
        If TittleHead.Text = "Sales Return" Or TittleHead.Text = "Purchase Return" Then


            FormStrip.Visible = False
            ' Opened as an MDI child of Form1; voucher type, number and net amount are filled in
            ' after Show so the settlement form knows what and how much to settle.
            BillSettleFrm.MdiParent = Form1
            BillSettleFrm.Show()
            BillSettleFrm.SetVcTxt.Text = TittleHead.Text
            BillSettleFrm.SetVcNoTxt.Text = VcNoMain.Text
            BillSettleFrm.RcptAmt.Text = BillAmountNet.Text
        Else
            FormStrip.Visible = False
            MsgBox("Bill Wise Settlement allowes    Sales Return, Purchase Return, Receipt, Payment, And Journal")
        End If

    End Sub




    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Doubling single quotes keeps a party name such as O'Neil valid inside the quoted filter
        ' literal; the filter keeps only this party's Non-Processed Delivery Note documents.
        MainSingleBindingSource2.Filter = "MSParty = " & "'" & PartyTxt.Text.Replace("'", "''") & "'" & "and MSStatus ='Non-Processed'" & "and MSVoucherMode ='Delivery Note'"
        ProcessGridMainSingle.Visible = True
        ' Orders the transaction grid by the line numbers in column 0.
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Same filter as Button20 but for Quotation documents.
        MainSingleBindingSource2.Filter = "MSParty = " & "'" & PartyTxt.Text.Replace("'", "''") & "'" & "and MSStatus ='Non-Processed'" & "and MSVoucherMode ='Quotation'"
        ProcessGridMainSingle.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Same filter for Sales Order documents.
        MainSingleBindingSource2.Filter = "MSParty = " & "'" & PartyTxt.Text.Replace("'", "''") & "'" & "and MSStatus ='Non-Processed'" & "and MSVoucherMode ='Sales Order'"
        ProcessGridMainSingle.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Same filter for Job Card documents.
        MainSingleBindingSource2.Filter = "MSParty = " & "'" & PartyTxt.Text.Replace("'", "''") & "'" & "and MSStatus ='Non-Processed'" & "and MSVoucherMode ='Job Card'"
        ProcessGridMainSingle.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Same filter for Receipt Note documents.
        MainSingleBindingSource2.Filter = "MSParty = " & "'" & PartyTxt.Text.Replace("'", "''") & "'" & "and MSStatus ='Non-Processed'" & "and MSVoucherMode ='Receipt Note'"
        ProcessGridMainSingle.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)


    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Same filter for Purchase Order documents.
        MainSingleBindingSource2.Filter = "MSParty = " & "'" & PartyTxt.Text.Replace("'", "''") & "'" & "and MSStatus ='Non-Processed'" & "and MSVoucherMode ='Purchase Order'"
        ProcessGridMainSingle.Visible = True
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub MLineDescriptionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MLineDescriptionTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enlarges and highlights the description box while it is being edited and disables
    ''' SearchText2 meanwhile.
    ''' </summary>
    Private Sub MLineDescriptionTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLineDescriptionTextBox.GotFocus
        MLineDescriptionTextBox.BackColor = Color.Khaki
        SearchText2.Enabled = False
        MLineDescriptionTextBox.Height = 125
    End Sub

    ''' <summary>
    ''' Restores the colour and height set on focus and re-enables SearchText2.
    ''' </summary>
    Private Sub MLineDescriptionTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MLineDescriptionTextBox.LostFocus
        MLineDescriptionTextBox.BackColor = Color.White
        SearchText2.Enabled = True
        MLineDescriptionTextBox.Height = 20
    End Sub
End Class
