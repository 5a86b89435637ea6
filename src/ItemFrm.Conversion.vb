Partial Public Class ItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub SerchItemCodeCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerchItemCodeCombo.SelectedIndexChanged

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ItemNameTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNameTextBox3.TextChanged

    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Moves the binding position to the first row of whatever view MainBindingSource1
        ' currently exposes.
        Me.MainBindingSource1.MoveFirst()
    End Sub


    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub ItemCodeTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTextBox3.TextChanged
        ' Filter first, because the loops below read whatever rows MainDataGridView2 shows
        ' afterwards. Quote doubling turns a code like A'1 into the literal 'A''1'.
        MainBindingSource2.Filter = "MItemCode = '" & ItemCodeTextBox3.Text.Replace("'", "''") & "'"
        ' The running total is a String, so each + is late-bound. With numeric cells, "0" + 2.5
        ' yields 2.5, which is stored back as "2.5". With no rows, the total stays "0".
        Dim outt As String

        outt = 0
        ' Column 2 holds the outgoing quantity.
        For P = 0 To MainDataGridView2.RowCount - 1
            outt = outt + MainDataGridView2.Rows(P).Cells(2).Value
        Next P
        TotalOutTxt.Text = outt

        Dim Intot As String
        Intot = 0
        ' Column 3 holds the incoming quantity, summed the same way as the outgoing total.
        For P = 0 To MainDataGridView2.RowCount - 1
            Intot = Intot + MainDataGridView2.Rows(P).Cells(3).Value
        Next P
        TotalInTxt.Text = Intot
        ' Val reads the leading number of each total, e.g. in "10" and out "3.5" give 6.5.
        AvailableQtyTxt.Text = Val(TotalInTxt.Text) - Val(TotalOutTxt.Text)
        ' Three decimals are forced, so 6.5 becomes "6.500" and 1234.5 becomes "1,234.500".
        AvailableQtyTxt.Text = String.Format("{0:n3}", CDbl(AvailableQtyTxt.Text))

        ' Removes the group separators that n3 inserted, leaving "1234.500".
        AvailableQtyTxt.Text = AvailableQtyTxt.Text.Replace(",", String.Empty)

    End Sub


    Private Sub RefreshBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshBtn.Click
        ' Rebuilds the whole form. After InitializeComponent the control fields point at new
        ' instances, so the load handler and the settings below act on the fresh controls.
        DisposeOldControls()
        Me.Controls.Clear()
        Me.InitializeComponent()
        ' The event args are passed as both sender and e.
        Call ItemFrm_Load(e, e)


        ' Stretches the background shape over the whole client area again after the rebuild.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0


        ' A stored "Yes" selects smart search and focuses its text box. Any other value unchecks
        ' it and focuses the item combo.
        If SmartSearchOnItemHeadTextBox.Text = "Yes" Then
            SmartSerchChk.Checked = True
            SmartSerchTxt.Focus()
        Else
            SmartSerchChk.Checked = False
            SerchItemCombo.Focus()
        End If
    End Sub

    Private Sub Button6_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The wait cursor covers only setting up and showing the analysis form, and is restored
        ' right after Show.
        Me.Cursor = Cursors.WaitCursor
        ' MdiParent must be set before Show so the form opens as a child of Form1. Panel3 is shown
        ' and Panel2 hidden to present the history layout.
        AnalysisSelectFrm.MdiParent = Form1
        AnalysisSelectFrm.HeddNameLabel.Text = "Item History"

        AnalysisSelectFrm.Panel3.Visible = True
        AnalysisSelectFrm.Panel2.Visible = False
        AnalysisSelectFrm.Show()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub ItemFrm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Up and Down both move focus into a grid rather than between fields. The conversion grid
        ' wins whenever it is visible, which ItemConversionTextBox1_TextChanged controls.
        If e.KeyCode = Keys.Down Then
            If ConvGrid2.Visible = True Then
                ConvGrid2.Focus()
            Else
                ItemMasterDataGridView.Focus()
            End If

        End If
        If e.KeyCode = Keys.Up Then
            If ConvGrid2.Visible = True Then
                ConvGrid2.Focus()
            Else
                ItemMasterDataGridView.Focus()
            End If

        End If

        ' Shortcut keys reuse the button handlers directly: F6 save, F1 home, F3 new, F2 edit, F5
        ' delete, Escape Button4.
        If e.KeyCode = Keys.F6 Then

            Call SaveBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F1 Then

            Call HomeBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F3 Then

            Call NewBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F2 Then

            Call EditBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then

            Call DeleteBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then

            Call Button4_Click(sender, e)
        End If

        ' When BatchMaster is open, Enter returns the current row's code (cell 0) and name (cell
        ' 1) to it and closes this form. Because And evaluates both sides, CurrentRow is read only
        ' when BatchMaster is visible. Execution still continues to the Enter check below after
        ' Close.
        If e.KeyCode = Keys.Enter And BatchMaster.Visible = True Then

            BatchMaster.ItemNameTxt.Text = ItemMasterDataGridView.CurrentRow.Cells(1).Value
            BatchMaster.ItemCodeTxt.Text = ItemMasterDataGridView.CurrentRow.Cells(0).Value

            Me.Close()
        End If


        ' Enter is turned into Tab so it moves to the next control. Handled stops the default
        ' Enter processing.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

    End Sub

    Private Sub ItemFrm_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub


    Private Sub Panel6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The link that opens the conversion panel appears only for the "Unit Conversion" unit
        ' type.
        If ComboBox1.Text = "Unit Conversion" Then
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
        End If

    End Sub

    Private Sub UnitConversionDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UnitConversionDataGridView.CellContentClick

    End Sub

    Private Sub UnitConversionDataGridView_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitConversionDataGridView.LostFocus

    End Sub

    Private Sub ItemUnitComboBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemUnitComboBox.GotFocus

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        EditConvPnl.Visible = False
    End Sub

    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        EditConvPnl.Visible = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        UnitConvPnl.Visible = False
    End Sub

    Private Sub ItemConversionTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemConversionTextBox1.TextChanged
        ' The text acts as a flag. Only the exact value "UnitConversionEnabled" filters conversion
        ' rows to ItemCodeTextBox5's code and shows ConvGrid2; anything else hides the grid.
        If ItemConversionTextBox1.Text = "UnitConversionEnabled" Then
            UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & ItemCodeTextBox5.Text.Replace("'", "''") & "'"
            ConvGrid2.Visible = True
        Else
            ConvGrid2.Visible = False
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If ComboBox1.Text = "Unit Conversion" Then
            ' Restricts conversion rows to the new item's code, so the row count below counts only
            ' that item's rows.
            UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & ItemCodeTxt.Text.Replace("'", "''") & "'"
            ' RowCount is compared with the string "0", which VB converts for the numeric
            ' comparison. Seeding happens only when the item has no conversion rows.
            If UnitConversionDataGridView.RowCount = "0" Then
                ' Each AddNew moves the binding position to the added row. The two cell writes
                ' then go through CurrentRow, which works while this grid is bound to
                ' UnitConversionBindingSource and follows its position. Four rows are added in the
                ' order BIG BOX, BOX, PACK, PCS.
                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTxt.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "BIG BOX"

                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTxt.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "BOX"

                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTxt.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "PACK"

                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTxt.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "PCS"

            End If

        End If
        ' Opening the new-item conversion panel happens after seeding, so the panel shows the
        ' seeded rows.
        If ComboBox1.Text = "Unit Conversion" Then
            UnitConvPnl.Visible = True
        Else
            UnitConvPnl.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Seeds rows for the item being edited. It mirrors LinkLabel1 but uses ItemCodeTextBox1 for
    ''' the code and shows EditConvPnl.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If ItemUnitComboBox.Text = "Unit Conversion" Then
            UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
            ' The emptiness test reads DataGridView1's row count, while the seeded values are
            ' written through UnitConversionDataGridView.
            If DataGridView1.RowCount = "0" Then
                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTextBox1.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "BIG BOX"

                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTextBox1.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "BOX"

                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTextBox1.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "PACK"

                UnitConversionBindingSource.AddNew()
                UnitConversionDataGridView.CurrentRow.Cells(0).Value = ItemCodeTextBox1.Text
                UnitConversionDataGridView.CurrentRow.Cells(1).Value = "PCS"
            End If

        End If
        If ItemUnitComboBox.Text = "Unit Conversion" Then
            EditConvPnl.Visible = True
        Else
            EditConvPnl.Visible = False
        End If

    End Sub

    Private Sub ItemSearchTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemSearchTab.Click

    End Sub

    Private Sub SeaDiscrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeaDiscrip.Click
        ' Toggles the description search box; focus goes into it only when it is shown.
        If SearchDiscTxt.Visible = True Then
            SearchDiscTxt.Visible = False
        Else
            SearchDiscTxt.Visible = True
            SearchDiscTxt.Focus()
        End If
    End Sub

    Private Sub SearchDiscTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchDiscTxt.TextChanged
        ' The % wildcards on both sides give a substring match, so an empty box matches every
        ' non-null description.
        ItemMasterBindingSource.Filter = "ItemDescription Like '%" & SearchDiscTxt.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub SearchDiscTxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchDiscTxt.LostFocus
        ' Leaving the box hides it, but the description filter stays in place.
        SearchDiscTxt.Visible = False
    End Sub

    Private Sub SearchText2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchText2.TextChanged
        ' The mode text picks the filter: smart search matches part of the name, barcode scan
        ' needs the exact code, and item code search matches part of the code. Any other mode
        ' leaves the previous filter in place.
        If ItemSearchModeComboBox.Text = "Smart Search" Then
            ItemMasterBindingSource.Filter = "ItemName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If


        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            ItemMasterBindingSource.Filter = "ItemCode = '" & SearchText2.Text.Replace("'", "''") & "'"
        End If

        If ItemSearchModeComboBox.Text = "Item Code Search" Then
            ItemMasterBindingSource.Filter = "ItemCode Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
    End Sub



    Private Sub ItemCodeTextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTextBox1.LostFocus
        ' Treats the code as a duplicate when it equals ListBox1's text while the name differs
        ' from ListBox2's text. On a match the form is rebuilt and reloaded the same way as
        ' RefreshBtn_Click, discarding what was entered.
        If ListBox1.Text = ItemCodeTextBox1.Text And Not ItemNameTextBox1.Text = ListBox2.Text Then
            MsgBox("This item code already exist.")
            DisposeOldControls()
            Me.Controls.Clear()
            Me.InitializeComponent()
            Call ItemFrm_Load(e, e)
        End If
    End Sub

    Private Sub ItemCodeEdit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TDatails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDatails.Click
        ' The form is shown before TextBox3 is filled with the current row's item code.
        PdateFrm.MdiParent = Form1
        PdateFrm.Show()
        PdateFrm.TextBox3.Text = ItemMasterDataGridView.CurrentRow.Cells(0).Value

    End Sub

    Private Sub TaxTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxTxt.TextChanged
        ' Copies the sales tax into the purchase tax only while the purchase tax is empty. The
        ' copy fires PurTax_TextChanged, which finds TaxTxt non-empty and stops, so the two
        ' handlers do not loop. Only the first change is mirrored: typing 12 copies "1", and
        ' PurTax stays "1".
        If PurTax.Text = "" Then
            PurTax.Text = TaxTxt.Text

        End If
    End Sub

    Private Sub PurTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurTax.TextChanged
        ' The reverse of TaxTxt_TextChanged, with the same empty-only rule.
        If TaxTxt.Text = "" Then
            TaxTxt.Text = PurTax.Text

        End If
    End Sub

    Private Sub ItemSearchTab_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ItemSearchTab.KeyDown

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        BatchMaster.MdiParent = Form1
        ' Shown first, then set to search by code, so the assignment to SearchText2 runs
        ' BatchMaster's search for the current row's item code.
        BatchMaster.Show()
        BatchMaster.ItemSearchModeComboBox.Text = "By ItemCode"
        BatchMaster.SearchText2.Text = ItemMasterDataGridView.CurrentRow.Cells(0).Value
    End Sub

    Private Sub ShortKeysBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortKeysBtn.Click
        ' Displays the shortcut help held in ShortKeyTxt.
        Dim b As MsgBoxResult = MsgBox(ShortKeyTxt.Text, MsgBoxStyle.OkOnly, "Short Keys")
        If b <> MsgBoxResult.Ok Then
            Exit Sub
        End If
    End Sub

    Private Sub HomeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeBtn.Click
        ' Tab pages by index: 0 home, 1 new, 2 edit, 3 delete.
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub NewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
        ' A new item starts with "<Default>" for both manufacturer and rack.
        ManufactCombo.Text = "<Default>"
        RackCombo.Text = "<Default>"

    End Sub

    Private Sub EditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditBtn.Click
        TabControl1.SelectedIndex = 2
        ' The edit page receives the name and code of the item currently shown in ItemNameTextBox1
        ' and ItemCodeTextBox1.
        ItemNameForBatchEdit.Text = ItemNameTextBox1.Text
        ItemCodeForBatchEdit.Text = ItemCodeTextBox1.Text
    End Sub

    Private Sub DeleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBtn.Click
        TabControl1.SelectedIndex = 3
    End Sub


    Private Sub ItemMasterDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ItemMasterDataGridView.DataError
        ' Each context test is an equality check. A context that combines several flags, such as
        ' Commit with Parsing, shows none of these messages.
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

        ' Only constraint violations get row and cell error text and have ThrowException cleared.
        ' Other exceptions keep the grid's default handling.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            MsgBox("error")

            e.ThrowException = False
        End If
    End Sub

    Private Sub ConvGrid2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ConvGrid2.CellContentClick

    End Sub

    ''' <summary>
    ''' Same context messages and constraint handling as ItemMasterDataGridView_DataError, applied
    ''' to the conversion grid.
    ''' </summary>
    Private Sub ConvGrid2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ConvGrid2.DataError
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

    Private Sub ItemMasterDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemMasterDataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Same context messages and constraint handling as ItemMasterDataGridView_DataError.
    ''' </summary>
    Private Sub ItemMasterDataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ItemMasterDataGridView1.DataError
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

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Same context messages and constraint handling as ItemMasterDataGridView_DataError.
    ''' </summary>
    Private Sub DataGridView2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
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

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Opens modally, so this form waits until the unit form closes. LinkLabel5 and LinkLabel6
        ' do the same for manufacturers and racks.
        UnitFrm.ShowDialog()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ManufacturerFrm.ShowDialog()
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        RackMasterFrm.ShowDialog()
    End Sub
End Class
