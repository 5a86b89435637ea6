' Filters and edits the ledger-name lists through event handlers, and hands selected heads to
' other forms. TittleHead.Text acts as the mode for the whole class. When it is "Ledger", lists
' are filtered by text alone; otherwise every filter is also limited to one LedgerType. Search
' filters are DataView row-filter strings rebuilt on each keystroke. After a save or a duplicate,
' the form rebuilds itself in a fixed order: DisposeOldControls, Controls.Clear,
' InitializeComponent, then a direct call to LedgerFrm_Load. Switch_Click toggles the
' customer/supplier mode through fields on Form1 and reads them back into TittleHead and
' LedgerTypeCombo.
Partial Public Class LedgerFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the main list's filter from the chosen search mode and the typed text. If the combo
    ''' holds none of the three exact mode strings, the previous filter stays. Empty text gives Like
    ''' '%%', which matches every non-null value. Single quotes are doubled so that typing O'Neil
    ''' yields LedgerName Like '%O''Neil%' instead of breaking the filter syntax.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If TittleHead.Text <> "Ledger" Then
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                ' In typed mode the LedgerType comes from GroupName.Text; only the search text is
                ' quote-escaped.
                LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & GroupName.Text & "'and LedgerName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & GroupName.Text & "'and LedgerID Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By Mobile" Then
                LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & GroupName.Text & "'and LedgerTct02 Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
        Else
            ' In "Ledger" mode no LedgerType clause is added, so all ledger types are searched.
            If ItemSearchModeComboBox.Text = "Search By Name" Then
                LedgerNamesMasterBindingSource.Filter = "LedgerName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By ID" Then
                LedgerNamesMasterBindingSource.Filter = "LedgerID Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Search By Mobile" Then
                LedgerNamesMasterBindingSource.Filter = "LedgerTct02 Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing the mode only moves focus; the new mode takes effect on the next keystroke in
    ''' SearchText2, since the filter is rebuilt only there.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Filters the second binding source, used by the entry tab, as the name is typed. The type
    ''' clause here comes from LedgerTypeCombo rather than GroupName.
    ''' </summary>
    Private Sub LedgerNameTextBox1_TextChanged(sender As Object, e As EventArgs) Handles LedgerNameTextBox1.TextChanged
        If TittleHead.Text <> "Ledger" Then
            LedgerNamesMasterBindingSource1.Filter = "LedgerType = '" & LedgerTypeCombo.Text & "'and LedgerName Like '%" & LedgerNameTextBox1.Text.Replace("'", "''") & "%'"
        Else
            LedgerNamesMasterBindingSource1.Filter = "LedgerName Like '%" & LedgerNameTextBox1.Text.Replace("'", "''") & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Same as the name filter above, but matches on LedgerID.
    ''' </summary>
    Private Sub LedgerIDTextBox1_TextChanged(sender As Object, e As EventArgs) Handles LedgerIDTextBox1.TextChanged
        If TittleHead.Text <> "Ledger" Then
            LedgerNamesMasterBindingSource1.Filter = "LedgerType = '" & LedgerTypeCombo.Text & "'and LedgerID Like '%" & LedgerIDTextBox1.Text.Replace("'", "''") & "%'"
        Else
            LedgerNamesMasterBindingSource1.Filter = "LedgerID Like '%" & LedgerIDTextBox1.Text.Replace("'", "''") & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Treats the entry as a duplicate when the typed name equals ListBox1's current text while the
    ''' ID differs from ListBox2's.
    ''' </summary>
    Private Sub LedgerNameTextBox1_LostFocus(sender As Object, e As EventArgs) Handles LedgerNameTextBox1.LostFocus
        If LedgerNameTextBox1.Text = ListBox1.Text And LedgerIDTextBox1.Text <> ListBox2.Text Then
            LedgerNameTextBox1.Text = ""
            LedgerIDTextBox1.Text = ""
            MsgBox("This Head Already Exist")
            ' The order matters: old controls are released and removed before InitializeComponent
            ' creates fresh ones. LedgerFrm_Load is then called by hand because Load is not raised
            ' again on a form that is already shown. The search mode is reset last, after the
            ' reload.
            DisposeOldControls()
            Me.Controls.Clear()
            InitializeComponent()
            ' The same EventArgs object is passed as both sender and e; nothing else is available
            ' here.
            LedgerFrm_Load(e, e)
            ItemSearchModeComboBox.Text = "Search By Name"
            SearchText2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the name check: a matching ID paired with a different name counts as a duplicate,
    ''' and the form rebuilds the same way.
    ''' </summary>
    Private Sub LedgerIDTextBox1_LostFocus(sender As Object, e As EventArgs) Handles LedgerIDTextBox1.LostFocus
        If LedgerIDTextBox1.Text = ListBox2.Text And LedgerNameTextBox1.Text <> ListBox1.Text Then
            LedgerNameTextBox1.Text = ""
            LedgerIDTextBox1.Text = ""
            MsgBox("This ID Already Exist")
            DisposeOldControls()
            Me.Controls.Clear()
            InitializeComponent()
            LedgerFrm_Load(e, e)
            ItemSearchModeComboBox.Text = "Search By Name"
            SearchText2.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Opens the documents form locked to the selected row. The second grid column supplies the
    ''' head, and the voucher number is fixed at "0", so attachments belong to the head rather than
    ''' to a voucher.
    ''' </summary>
    Private Sub AttachBtn_Click(sender As Object, e As EventArgs) Handles AttachBtn.Click
        If LedgerNamesMasterDataGridView.CurrentRow Is Nothing Then Exit Sub
        DocumentsFrm.AttachHead.Text = LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value
        DocumentsFrm.AttachVcTittle.Text = TittleHead.Text
        DocumentsFrm.AtcVcnoTxt.Text = "0"
        DocumentsFrm.AttachHead.Enabled = False
        DocumentsFrm.AttachVcTittle.Enabled = False
        DocumentsFrm.AtcVcnoTxt.Enabled = False
        DocumentsFrm.SrchBtn.Enabled = False
        ' Shown modally, so this handler waits until the documents form closes.
        DocumentsFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves all pending changes, then rebuilds the form so every list reflects the stored data.
    ''' </summary>
    Private Sub Button7_Click_2(sender As Object, e As EventArgs) Handles Button7.Click
        ' Validate commits the focused control's pending edit, and EndEdit pushes the current row
        ' into the dataset. Without both, the last typed value would be missed by UpdateAll.
        Me.Validate()
        Me.LedgerNamesMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        MsgBox("Saved")
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()
        LedgerFrm_Load(e, e)

        ' Stretches the background shape over the whole rebuilt form, from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' Refills PaymentFrm2's own copy of the ledger-name table so that form sees names added or
        ' changed here.
        PaymentFrm2.LedgerNamesMasterTableAdapter.Fill(PaymentFrm2.RPDataDataSet.LedgerNamesMaster)
    End Sub

    ''' <summary>
    ''' Index 5 is the sixth tab, whose Enter handler highlights this button.
    ''' </summary>
    Private Sub CrLimitBtn_Click(sender As Object, e As EventArgs) Handles CrLimitBtn.Click
        TabControl1.SelectedIndex = 5
    End Sub

    Private Sub TabPage6_Click(sender As Object, e As EventArgs) Handles TabPage6.Click

    End Sub

    ''' <summary>
    ''' Marks the credit-limit button as active by colouring it differently from the other
    ''' navigation buttons.
    ''' </summary>
    Private Sub TabPage6_Enter(sender As Object, e As EventArgs) Handles TabPage6.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal
        OpeningBtn.BackColor = Color.Teal
        CrLimitBtn.BackColor = Color.Olive
    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Shows the debit and credit totals and the balance for the ledger whose exact name is typed.
    ''' LedName must match exactly here, unlike the Like searches.
    ''' </summary>
    Private Sub LedgerNameTextBox6_TextChanged(sender As Object, e As EventArgs) Handles LedgerNameTextBox6.TextChanged
        LedgerMasterBindingSource2.Filter = "LedName = '" & LedgerNameTextBox6.Text.Replace("'", "''") & "'"
        ' The totals are held as strings; each + relies on VB's late-bound conversion to add
        ' numerically, summing column 1 as debit and column 2 as credit.
        Dim sum As String = 0
        For i As Integer = 0 To LedgerMasterDataGridView2.RowCount - 1 Step +1
            sum = (sum + LedgerMasterDataGridView2.Rows(i).Cells(1).Value)
        Next
        TotDr.Text = sum
        Dim sum2 As String = 0
        For i As Integer = 0 To LedgerMasterDataGridView2.RowCount - 1 Step +1
            sum2 = (sum2 + LedgerMasterDataGridView2.Rows(i).Cells(2).Value)
        Next
        TotCr.Text = sum2
        ' Val reads the totals back as numbers. Example: debit 1500 and credit 250.5 give 1249.5.
        LedBal.Text = (Val(TotDr.Text) - (Val(TotCr.Text)))
        ' Format n3 gives three decimals with group separators, for example "1,249.500". Removing
        ' the commas then leaves "1249.500" in a culture that groups with commas.
        LedBal.Text = String.Format("{0:n3}", CDbl(LedBal.Text))
        LedBal.Text = LedBal.Text.Replace(",", String.Empty)
    End Sub

    Private Sub StatementBtn_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Copies TextBox1's text each time TextBox2 gains focus, overwriting anything typed there
    ''' before.
    ''' </summary>
    Private Sub TextBox2_GotFocus(sender As Object, e As EventArgs) Handles TextBox2.GotFocus
        TextBox2.Text = TextBox1.Text
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the ledger-type form inside the Form1 MDI parent.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LedgerTypeFrm.MdiParent = Form1
        LedgerTypeFrm.Show()
    End Sub

    ''' <summary>
    ''' Sends the selected head back to MainTransaction. Only the customer, supplier and employee
    ''' titles act; any other title does nothing.
    ''' </summary>
    Private Sub OKbtn_Click(sender As Object, e As EventArgs) Handles OKbtn.Click
        If LedgerNamesMasterDataGridView.CurrentRow Is Nothing Then Exit Sub
        If TittleHead.Text = "Customer Head" Or TittleHead.Text = "Supplier Head" Then
            MainTransaction.PartyMain.Text = LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value
            MainTransaction.TaxNoTXT.Text = LedTaxNoTextBox1.Text
            ' Val returns 0 for empty or non-numeric text, so "" or "abc" becomes "0", while "5.5"
            ' is copied as typed.
            If Val(LedDiscPerTextBox1.Text) = 0 Then
                MainTransaction.DiscPerTxt.Text = "0"
            Else
                MainTransaction.DiscPerTxt.Text = LedDiscPerTextBox1.Text
            End If

            ' Closing first and then focusing ReferMain moves input to the transaction's next
            ' field.
            Me.Close()
            MainTransaction.ReferMain.Focus()
        End If

        If TittleHead.Text = "Employee Head" Then
            MainTransaction.EmployeeMain.Text = LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Opens the report selector for the head named in LedgerNameTextBox6, with a wait cursor shown
    ''' during the call.
    ''' </summary>
    Private Sub StatementBtn_Click_1(sender As Object, e As EventArgs) Handles StatementBtn.Click
        Me.Cursor = Cursors.WaitCursor
        HedRptSecletorFrm.MdiParent = Form1
        HedRptSecletorFrm.HeddNameLabel.Text = "Account Head Report"
        HedRptSecletorFrm.Show()
        ' The selector's combo is set after Show, so its own load logic runs before this value is
        ' placed.
        HedRptSecletorFrm.ComboBox1.Text = LedgerNameTextBox6.Text
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles between customer and supplier heads. Only "Customer Head" switches to Supplier; any
    ''' other title, including "Ledger", switches to Customer.
    ''' </summary>
    Private Sub Switch_Click(sender As Object, e As EventArgs) Handles Switch.Click
        If TittleHead.Text = "Customer Head" Then
            Me.Cursor = Cursors.WaitCursor
            ' The new mode is written to Form1's fields first and read back into TittleHead and
            ' LedgerTypeCombo after the refills, so both forms agree on the mode.
            Form1.ledgerhedd.Text = "Supplier Head"
            LedgerTypeCombo.Text = "Supplier"
            Form1.ledgertypetemp.Text = "Supplier"
            Switch.Text = "Shift To Customer Search"
            ' The seven tables are reloaded so the lists show current data for the new type.
            PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
            MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
            MainTableAdapter.Fill(Me.RPDataDataSet.Main)
            LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
            LedgerTypeMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerTypeMaster)
            ACGroupMasterTableAdapter.Fill(Me.RPDataDataSet.ACGroupMaster)
            LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
            TittleHead.Text = Form1.ledgerhedd.Text
            LedgerTypeCombo.Text = Form1.ledgertypetemp.Text

            ' Both binding sources get a type-only filter, which clears any earlier text search.
            LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & LedgerTypeCombo.Text & "'"
            LedgerNamesMasterBindingSource1.Filter = "LedgerType = '" & LedgerTypeCombo.Text & "'"

            ItemSearchModeComboBox.Text = "Search By Name"
            SearchText2.Focus()
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            Form1.ledgerhedd.Text = "Customer Head"
            LedgerTypeCombo.Text = "Customer"
            Form1.ledgertypetemp.Text = "Customer"
            Switch.Text = "Shift To Supplier Search"

            PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
            MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
            MainTableAdapter.Fill(Me.RPDataDataSet.Main)
            LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
            LedgerTypeMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerTypeMaster)
            ACGroupMasterTableAdapter.Fill(Me.RPDataDataSet.ACGroupMaster)
            LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
            TittleHead.Text = Form1.ledgerhedd.Text
            LedgerTypeCombo.Text = Form1.ledgertypetemp.Text
            LedgerNamesMasterBindingSource.Filter = "LedgerType = '" & LedgerTypeCombo.Text & "'"
            LedgerNamesMasterBindingSource1.Filter = "LedgerType = '" & LedgerTypeCombo.Text & "'"
            ItemSearchModeComboBox.Text = "Search By Name"
            SearchText2.Focus()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Displays the text held in ShortKeyTxt as a plain OK message box.
    ''' </summary>
    Private Sub ShortKeysBtn_Click(sender As Object, e As EventArgs) Handles ShortKeysBtn.Click
        Dim msg As MsgBoxResult = MsgBox(ShortKeyTxt.Text, MsgBoxStyle.OkOnly, "Short Keys")

        If msg = MsgBoxResult.Ok Then

        End If
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Goes to the new-entry tab and presets its type from ComboBox1. The type can be chosen freely
    ''' only in "Ledger" mode.
    ''' </summary>
    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
        LedgerTypeCombo.Text = ComboBox1.Text
        If TittleHead.Text = "Ledger" Then
            LedgerTypeCombo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks editing of the eleven built-in heads, compared by the second column's value; any
    ''' other row opens the edit tab.
    ''' </summary>
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If LedgerNamesMasterDataGridView.CurrentRow Is Nothing Then Exit Sub
        If LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "<Supplier>" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "<Customer>" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "<Employee>" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Cash" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Bank" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Other Income" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Other Expenses" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Sales" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            MsgBox("Its Default. Cant Edit")
        Else

            TabControl1.SelectedIndex = 2
            ComboBox2.Text = ComboBox1.Text
        End If
    End Sub

    ''' <summary>
    ''' Uses the same built-in list as editing. For other rows it only opens the delete tab; nothing
    ''' is removed here.
    ''' </summary>
    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If LedgerNamesMasterDataGridView.CurrentRow Is Nothing Then Exit Sub
        If LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "<Supplier>" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "<Customer>" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "<Employee>" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Cash" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Bank" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Other Income" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Other Expenses" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Sales" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            MsgBox("Its Default. Cant Delete")
        Else

            TabControl1.SelectedIndex = 3
        End If
    End Sub

    ''' <summary>
    ''' Reports a grid data error by its context. Each check matches only when Context equals that
    ''' single flag exactly, so combined contexts show none of these messages.
    ''' </summary>
    Private Sub LedgerNamesMasterDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles LedgerNamesMasterDataGridView.DataError

        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Commit error")
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If

        ' For constraint violations, marks both the row and the cell, then sets ThrowException to
        ' False so the grid does not raise the exception.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            MsgBox("error")
            e.ThrowException = False
        End If
    End Sub

    ''' <summary>
    ''' Same handling as the main grid's DataError handler, for the second ledger-name grid.
    ''' </summary>
    Private Sub LedgerNamesMasterDataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles LedgerNamesMasterDataGridView1.DataError
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Commit error")
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If

        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            MsgBox("error")
            e.ThrowException = False
        End If
    End Sub

    ''' <summary>
    ''' Same handling again, for DataGridView1.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Commit error")
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If

        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            MsgBox("error")
            e.ThrowException = False
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub
End Class
