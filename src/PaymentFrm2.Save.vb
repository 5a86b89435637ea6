' Posts the voucher lines listed in PmrRcptMainDataGridView as paired ledger entries and saves
' them to RPDataDataSet through its table adapters, together with a one-row voucher header.
' SaveBtn2_Click, also reached through ClickSaveTimer or F6, checks permission and that lines
' exist, clears the ledger and header grids, resets the item counters and starts SaveTimer. Each
' SaveTimer tick adds two ledger rows for the current voucher line and steps ListBox1 forward. On
' the tick where intexlxt equals COUNT it also totals the amount, writes every table, then either
' opens the print form or rebuilds this form for the next voucher. Activated applies Form1's
' permissions for the current user and the voucher type in HedderLabel, and KeyDown maps Enter and
' function keys onto the form's buttons.
Partial Public Class PaymentFrm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per voucher line and adds two ledger rows for it. Each AddNew moves the binding
    ''' position to the new row, so every CurrentRow write that follows lands on that row. The
    ''' voucher type in HedderLabel decides three things: which of main columns 4 and 5 becomes each
    ''' row's column 2, with the other going to column 15; which row carries the amount from main
    ''' column 7; and whether that amount goes in ledger column 6 or 7.
    ''' </summary>
    Private Sub SaveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTimer.Tick
        If HedderLabel.Text = "Payment" Then


            ' First row of a Payment pair: account from main column 5 with main column 4 as its
            ' counterpart in column 15, the amount in column 6 and column 7 zeroed.
            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value

            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text

            ' Column 14 is copied from main column 10 on the first row of the pair only.
            LedgerMasterDataGridView.CurrentRow.Cells(14).Value = PmrRcptMainDataGridView.CurrentRow.Cells(10).Value

            ' The second row mirrors the first: the two account columns swap and the amount moves
            ' to column 7, so the amount appears once in each of columns 6 and 7.
            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value
            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text

        End If

        ' Journal builds exactly the same pair as Payment.
        If HedderLabel.Text = "Journal" Then


            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value

            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text

            LedgerMasterDataGridView.CurrentRow.Cells(14).Value = PmrRcptMainDataGridView.CurrentRow.Cells(10).Value

            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value
            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text
        End If

        ' Receipt keeps Payment's account order but reverses the amount columns: the first row has
        ' the amount in column 7 and the second row has it in column 6.
        If HedderLabel.Text = "Receipt" Then
            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text

            LedgerMasterDataGridView.CurrentRow.Cells(14).Value = PmrRcptMainDataGridView.CurrentRow.Cells(10).Value


            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value

            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value

            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text

        End If


        ' Contra puts main column 4 first as column 2 and gives the first row the amount in column
        ' 7; neither of its rows sets column 14.
        If HedderLabel.Text = "Contra" Then
            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value

            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"

            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text


            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(1).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(2).Value = PmrRcptMainDataGridView.CurrentRow.Cells(5).Value
            LedgerMasterDataGridView.CurrentRow.Cells(15).Value = PmrRcptMainDataGridView.CurrentRow.Cells(4).Value

            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = PostingDate.Text
            LedgerMasterDataGridView.CurrentRow.Cells(4).Value = HedderLabel.Text
            LedgerMasterDataGridView.CurrentRow.Cells(5).Value = VCNoTxt.Text
            LedgerMasterDataGridView.CurrentRow.Cells(6).Value = PmrRcptMainDataGridView.CurrentRow.Cells(7).Value

            LedgerMasterDataGridView.CurrentRow.Cells(7).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = "0"
            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = PmrRcptMainDataGridView.CurrentRow.Cells(6).Value
            LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Form1.UserLabel.Text

        End If

        ' SaveBtn2_Click sets intexlxt to 1 and COUNT to the number of ListBox1 items, so this
        ' block runs on the tick for the final line. With a single line, it runs on the first
        ' tick.
        If intexlxt.Text = COUNT.Text Then

            Dim vcs As Integer = 0
            Dim vcsStr As String
            For vcs = 0 To PmrRcptMainDataGridView.RowCount - 1
                PmrRcptMainDataGridView.Rows(vcs).Cells(0).Value = vcs + 1
            Next

            ' vcsStr is a String seeded with 0. The loop below accumulates column 7 of every line
            ' into it to form the voucher total.
            vcsStr = 0


            For vcs = 0 To PmrRcptMainDataGridView.RowCount - 1
                vcsStr = vcsStr + PmrRcptMainDataGridView.Rows(vcs).Cells(7).Value
            Next


            BillAmountNet.Text = vcsStr

            ' Form1.DecimalPlTextBox selects 2 to 5 decimals. The n format adds group separators,
            ' and Replace strips them where the culture uses commas: 1234.5 with "2" becomes
            ' "1,234.50" and then "1234.50". Any other setting leaves the total unformatted.
            If Form1.DecimalPlTextBox.Text = "2" Then
                BillAmountNet.Text = String.Format("{0:n2}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
            End If

            If Form1.DecimalPlTextBox.Text = "3" Then
                BillAmountNet.Text = String.Format("{0:n3}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
            End If

            If Form1.DecimalPlTextBox.Text = "4" Then
                BillAmountNet.Text = String.Format("{0:n4}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
            End If

            If Form1.DecimalPlTextBox.Text = "5" Then
                BillAmountNet.Text = String.Format("{0:n5}", CDbl(BillAmountNet.Text))
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", String.Empty)
            End If

            ' Passes the voucher number and type to the last-number and title boxes and to
            ' Form1.TempVCINVNo.
            LastInvNoTextBox.Text = VCNoTxt.Text
            InvTittleTextBox.Text = HedderLabel.Text
            Form1.TempVCINVNo.Text = VCNoTxt.Text


            ' Header row for the whole voucher: number, voucher date, formatted total, InWords
            ' text, type, user and posting date.
            PmtRcptSingleBindingSource.AddNew()

            PmtRcptSingleDataGridView.CurrentRow.Cells(1).Value = VCNoTxt.Text
            PmtRcptSingleDataGridView.CurrentRow.Cells(2).Value = VCDate.Text
            PmtRcptSingleDataGridView.CurrentRow.Cells(3).Value = BillAmountNet.Text
            PmtRcptSingleDataGridView.CurrentRow.Cells(4).Value = InWords.Text
            PmtRcptSingleDataGridView.CurrentRow.Cells(5).Value = HedderLabel.Text
            PmtRcptSingleDataGridView.CurrentRow.Cells(6).Value = Form1.UserLabel.Text
            PmtRcptSingleDataGridView.CurrentRow.Cells(7).Value = PostingDate.Text

            ' Each Validate/EndEdit step commits pending edits to the data set before that
            ' adapter's Update writes them. The write order is lines, ledger, last number (skipped
            ' when CheckBox1 is checked), title, then header.
            Me.Validate()

            PmrRcptMainBindingSource.EndEdit()
            PmrRcptMainTableAdapter.Update(Me.RPDataDataSet)
            Me.Validate()


            LedgerMasterBindingSource.EndEdit()
            LedgerMasterTableAdapter.Update(Me.RPDataDataSet)

            If CheckBox1.Checked = False Then
                Me.Validate()

                MainLastINVBindingSource.EndEdit()
                MainLastINVTableAdapter.Update(Me.RPDataDataSet)
            End If

            Me.Validate()
            InvtitleBindingSource.EndEdit()
            InvtitleTableAdapter.Update(Me.RPDataDataSet)

            Me.Validate()
            PmtRcptSingleBindingSource.EndEdit()
            PmtRcptSingleTableAdapter.Update(Me.RPDataDataSet)

            ' When PermissionTextBox is "Yes", the print form opens as an MDI child of Form1 and
            ' this form closes. Otherwise the form is rebuilt in place for the next voucher.
            If Form1.PermissionTextBox.Text = "Yes" Then
                PmtRptPrintForm.MdiParent = Form1
                PmtRptPrintForm.Show()
                Me.Close()
            Else


                ' InitializeComponent recreates HedderLabel, so its text is parked in
                ' Form1.TempFormName and restored before PaymentFrm2_Load is called.
                Form1.TempFormName.Text = HedderLabel.Text
                DisposeOldControls()
                Me.Controls.Clear()
                InitializeComponent()
                HedderLabel.Text = Form1.TempFormName.Text
                PaymentFrm2_Load(e, e)
                ' Stretches RectangleShape2 over the rebuilt form, as Activated does.
                RectangleShape2.Width = Me.Width
                RectangleShape2.Height = Me.Height
                RectangleShape2.Left = 0
                RectangleShape2.Top = 0
            End If

            ' Stops further ticks once the voucher has been written.
            SaveTimer.Enabled = False

        End If
        ' Advancing ListBox1 moves to the next voucher line for the next tick. On the last item,
        ' SelectedIndex would equal Count, which the ListBox setter rejects with an error; On
        ' Error then jumps to L0, so the tick ends quietly.
        On Error GoTo L0


        ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1

L0:

    End Sub

    ''' <summary>
    ''' Each click flips FormStrip between shown and hidden.
    ''' </summary>
    Private Sub MenueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenueBtn.Click
        If FormStrip.Visible = True Then
            FormStrip.Visible = False
        Else
            FormStrip.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the timed save that SaveTimer_Tick carries out line by line.
    ''' </summary>
    Private Sub SaveBtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn2.Click


        ' Saving is refused when Form1.PerNewTextBox is "Block". It is also refused for an empty
        ' line grid, because every tick reads that grid's CurrentRow.
        If Form1.PerNewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")

        Else

            If PmrRcptMainDataGridView.RowCount = "0" Then
                MsgBox("Table Is Empty - Please use add to list button first")
            Else


                ' Narrows Form1's voucher settings to the print-after-save setting for this
                ' voucher type.
                Form1.VoucherSettingsBindingSource.Filter = "VoucherMode = '" & HedderLabel.Text & "'and SettingsType ='Automatically Activate Print Page After Save'"

                ' Removes row 0 Count-1 times, leaving only the last row: with 4 rows, i runs
                ' 0..2, giving three removals and one row left. In a grid that lets users add
                ' rows, the last row is the uncommitted new row, which RemoveAt cannot delete.
                For i = 0 To LedgerMasterDataGridView.Rows.Count - 2
                    LedgerMasterDataGridView.Rows.RemoveAt(0)
                Next


                ' Applies the same clearing to the header grid before the final tick adds its row.
                For j = 0 To PmtRcptSingleDataGridView.Rows.Count - 2
                    PmtRcptSingleDataGridView.Rows.RemoveAt(0)
                Next

                ' Sets up the counters the tick reads: COUNT holds the number of items, the
                ' selection goes to the first item, and intexlxt becomes 1.
                COUNT.Text = ListBox1.Items.Count
                ListBox1.SelectedIndex = 0
                intexlxt.Text = ListBox1.SelectedIndex + 1
                SaveTimer.Enabled = True
            End If
        End If
    End Sub

    Private Sub PaymentFrm2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' Keeps RectangleShape2 covering the whole form on every activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        ' Selects the permission row for this user and voucher type, doubling any quotes in the
        ' user name so the filter expression stays valid. The Form1 permission boxes checked below
        ' are read right after this filter is set.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HedderLabel.Text & "'"

        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If

        ' Blocked editing disables Button7, Button6 and the voucher number box; blocked date
        ' editing disables VCDate.
        If Form1.PerEditTextBox.Text = "Block" Then
            Button7.Enabled = False
            Button6.Enabled = False
            VCNoTxt.Enabled = False
        End If

        If Form1.PerDateEditTextBox.Text = "Block" Then
            VCDate.Enabled = False
        End If
        ' Each activation resets the background to white and focuses PayFromCombo with "Cash"
        ' preselected.
        BackColor = Color.White
        PayFromCombo.Focus()
        PayFromCombo.Text = "Cash"
    End Sub

    Private Sub PaymentFrm2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter outside AmountTxt is turned into Tab to move to the next control and is marked
        ' handled. Enter inside AmountTxt adds the line instead.
        If e.KeyCode = Keys.Enter And (AmountTxt.Focused = False) Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

        If AmountTxt.Focused = True And e.KeyCode = Keys.Enter Then
            AddBtn_Click(sender, e)
        End If

        ' Escape, F5, F6, F9, F10 and F11 call the matching button handlers; F6 runs the same save
        ' as SaveBtn2.
        If e.KeyCode = Keys.Escape Then
            Button2_Click(sender, e)

        End If

        If e.KeyCode = Keys.F6 Then
            SaveBtn2_Click(sender, e)

        End If

        If e.KeyCode = Keys.F9 Then
            Button3_Click(sender, e)

        End If

        If e.KeyCode = Keys.F11 Then
            Button9_Click(sender, e)

        End If

        If e.KeyCode = Keys.F5 Then
            RefreshBtn_Click(sender, e)

        End If

        If e.KeyCode = Keys.F10 Then
            Button8_Click(sender, e)

        End If
    End Sub

    Private Sub BillWiseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Hides the menu strip, then opens BillSettleFrm as an MDI child of Form1 and passes it the
    ''' voucher type, voucher number and the BillAmountNet total.
    ''' </summary>
    Private Sub BllSettleBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BllSettleBtn.Click
        FormStrip.Visible = False

        BillSettleFrm.MdiParent = Form1
        BillSettleFrm.Show()
        BillSettleFrm.SetVcTxt.Text = HedderLabel.Text
        BillSettleFrm.SetVcNoTxt.Text = VCNoTxt.Text

        BillSettleFrm.RcptAmt.Text = BillAmountNet.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' The timer disables itself first so each enabling fires only once, then follows the same path
    ''' as the save button.
    ''' </summary>
    Private Sub ClickSaveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClickSaveTimer.Tick
        ClickSaveTimer.Enabled = False
        SaveBtn2_Click(sender, e)
    End Sub
End Class
