' Maintains ledger records: it adds new ledgers, renames ledgers and carries the new name and tax
' number into the transaction tables, deletes ledgers that no transaction uses, and records
' opening-balance entries. It also handles form dragging and keyboard shortcuts. Edits are made
' through bound text boxes and binding sources over RPDataDataSet, and table adapters then write
' them back. Save, edit and view are each checked first against Form1's permission boxes. After a
' save, edit or delete, the form rebuilds itself with DisposeOldControls, Controls.Clear,
' InitializeComponent and LedgerFrm_Load, and it refills PaymentFrm2's ledger table so that form
' sees the change.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Math
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class LedgerFrm
    Inherits System.Windows.Forms.Form


    Private Sub SaveBtn_Click(sender As System.Object, e As System.EventArgs) Handles SaveBtn.Click
        ' The check runs before anything else, so a blocked user never creates a row.
        If Form1.PerNewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        ' Only name, ID and type must be non-empty; the address, description, group, TextBox5 and
        ' tax fields may stay blank.
        If TextBox1.Text = "" Or TextBox2.Text = "" Or LedgerTypeCombo.Text = "" Then
            MsgBox("Ledger Name, Ledger ID, Account Group And Account Type is compulsory to fill.")
        Else
            ' AddNew appends a blank row and makes it current, so the bound text boxes below write
            ' into the new row rather than into a row an earlier filter matched.
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNameTextBox.Text = TextBox1.Text
            LedgerIDTextBox.Text = TextBox2.Text
            LedgerAddressTextBox.Text = TextBox3.Text
            LedgerDescriptionTextBox.Text = TextBox4.Text
            LedgerACGroupTextBox.Text = UnderCombo.Text
            LedgerTypeTextBox.Text = LedgerTypeCombo.Text
            LedgerTct02TextBox.Text = TextBox5.Text
            LedTaxNoTextBox.Text = TaxReg.Text

            ' The second type is derived from the first: "CASH" or "BANK" gives "Cash/Bank
            ' Account", and any other type gives "Normal".
            If LedgerTypeCombo.Text = "CASH" Or LedgerTypeCombo.Text = "BANK" Then
                LedgerType2TextBox.Text = "Cash/Bank Account"
            Else
                LedgerType2TextBox.Text = "Normal"
            End If
            ' The order matters: Validate commits the focused control's value, EndEdit pushes the
            ' pending row into the table, and only then can UpdateAll see the new row and write
            ' it.
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

            ' When the form was opened from MainTransaction, the new ledger's name and tax number
            ' are passed back and the form closes; otherwise the form is rebuilt empty for another
            ' entry.
            If MainTransaction.Visible = True Then
                MainTransaction.PartyMain.Text = TextBox1.Text
                MainTransaction.TaxNoTXT.Text = TaxReg.Text
                Me.Close()
            Else
                ' Old controls are disposed before InitializeComponent creates fresh ones;
                ' LedgerFrm_Load is then called with e as both arguments, and RectangleShape2 is
                ' stretched to cover the whole form.
                DisposeOldControls()
                Me.Controls.Clear()
                InitializeComponent()
                LedgerFrm_Load(e, e)
                RectangleShape2.Width = Me.Width
                RectangleShape2.Height = Me.Height
                RectangleShape2.Left = 0
                RectangleShape2.Top = 0
                ItemSearchModeComboBox.Text = "Search By Name"
                SearchText2.Focus()
            End If
        End If


        ' This line sits outside the validation branch, so PaymentFrm2's ledger list is refilled
        ' even when required fields were missing; only the permission exit skips it.
        PaymentFrm2.LedgerNamesMasterTableAdapter.Fill(PaymentFrm2.RPDataDataSet.LedgerNamesMaster)
    End Sub

    ''' <summary>
    ''' The first source is filtered to an exact name so the bound LedgerNameTextBox shows any
    ''' existing ledger with that name, which TextBox1_LostFocus then compares against. The second
    ''' source lists partial matches, limited to the chosen LedgerTypeCombo type unless the title is
    ''' "Ledger". Single quotes are doubled so the filter expression stays valid: a'b becomes
    ''' 'a''b'.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        If TittleHead.Text <> "Ledger" Then
            Me.LedgerNamesMasterBindingSource.Filter = "LedgerName = " + "'" + TextBox1.Text.Replace("'", "''") + "'"
            Me.LedgerNamesMasterBindingSource1.Filter = "LedgerType = " + "'" + LedgerTypeCombo.Text + "'" + "and LedgerName Like " + "'%" + TextBox1.Text.Replace("'", "''") + "%'"
        Else
            Me.LedgerNamesMasterBindingSource.Filter = "LedgerName = " + "'" + TextBox1.Text.Replace("'", "''") + "'"
            Me.LedgerNamesMasterBindingSource1.Filter = "LedgerName Like " + "'%" + TextBox1.Text.Replace("'", "''") + "%'"
        End If
    End Sub

    ''' <summary>
    ''' Works like the name filter, except that the second list also uses an exact ID match instead
    ''' of Like.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
        If TittleHead.Text <> "Ledger" Then
            Me.LedgerNamesMasterBindingSource.Filter = "LedgerID = " + "'" + TextBox2.Text.Replace("'", "''") + "'"
            Me.LedgerNamesMasterBindingSource1.Filter = "LedgerType = " + "'" + LedgerTypeCombo.Text + "'" + "and LedgerID =" + "'" + TextBox2.Text.Replace("'", "''") + "'"

        Else
            Me.LedgerNamesMasterBindingSource.Filter = "LedgerID = " + "'" + TextBox2.Text.Replace("'", "''") + "'"
            Me.LedgerNamesMasterBindingSource1.Filter = "LedgerID =" + "'" + TextBox2.Text.Replace("'", "''") + "'"
        End If
    End Sub

    ''' <summary>
    ''' The duplicate check relies on the exact-name filter set in TextBox1_TextChanged. If the
    ''' bound box equals the typed name, the ledger already exists. The outer test makes sure an
    ''' empty entry is never reported as a duplicate.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If TextBox1.Text <> "" Then
            If TextBox1.Text = LedgerNameTextBox.Text Then
                ' Both entry boxes are cleared before the form is rebuilt, so the rejected name is
                ' not carried into the new controls.
                TextBox1.Text = ""
                TextBox2.Text = ""
                MsgBox("This Ledger Name Already Exist")
                DisposeOldControls()
                Me.Controls.Clear()
                InitializeComponent()
                LedgerFrm_Load(e, e)
                ItemSearchModeComboBox.Text = "Search By Name"
                SearchText2.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the ID counterpart of the name check and relies on the exact-ID filter set in
    ''' TextBox2_TextChanged.
    ''' </summary>
    Private Sub TextBox2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        If TextBox2.Text <> "" Then
            If TextBox2.Text = LedgerIDTextBox.Text Then
                TextBox1.Text = ""
                TextBox2.Text = ""
                MsgBox("This LedgerID Already Exist")
                DisposeOldControls()
                Me.Controls.Clear()
                InitializeComponent()
                LedgerFrm_Load(e, e)
                ItemSearchModeComboBox.Text = "Search By Name"
                SearchText2.Focus()
            End If
        End If
    End Sub

    Private Sub LedgerFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The Escape key in LedgerFrm_KeyDown also routes here.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()

    End Sub


    ''' <summary>
    ''' While dragging, the form keeps the cursor offset recorded at MouseDown. For example, with
    ''' the cursor at (500,300) and the form at (400,250) the offset is (100,50); moving the cursor
    ''' to (600,320) puts the form at (500,270).
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            Me.Top = (System.Windows.Forms.Cursor.Position.Y - mousey)
            Me.Left = (System.Windows.Forms.Cursor.Position.X - mousex)
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Releasing the button ends the drag, and Refresh repaints anything left behind by the move.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each time the form is activated, the background shape is resized to the form. Form1's
    ''' permission rows are then narrowed to the current user and this form's title before
    ''' PerViewTextBox is read. A blocked view only shows a message and starts ViewPerTimer, which
    ''' closes the form later.
    ''' </summary>
    Private Sub LedgerFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Form1.UserPermissionsBindingSource.Filter = "UserName = " + "'" + Form1.UserLabel.Text + "'and PerVoucher =" + "'" + TittleHead.Text + "'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If
        ItemSearchModeComboBox.Text = "Search By Name"
        SearchText2.Focus()
    End Sub


    ''' <summary>
    ''' Edits the current ledger. LedgerNameTextBox2 holds the name the row had when loaded and
    ''' LedgerNameTextBox1 the new name; every bound transaction row still carrying the old name is
    ''' rewritten before the tax numbers are changed in the database.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Form1.PerEditTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        If LedgerNameTextBox1.Text = "" Or LedgerIDTextBox1.Text = "" Or ComboBox2.Text = "" Then
            MsgBox("Ledger Name, Ledger ID, Account Group And Account Type is compulsory to fill.")
            Exit Sub
        End If

        ' The combo selections are copied into the bound fields so they are saved with the row.
        LedgerTypeTextBox2.Text = ComboBox2.Text
        LedgerACGroupTextBox1.Text = ComboBox5.Text

        If ComboBox2.Text = "CASH" Or ComboBox2.Text = "BANK" Then
            LedgerType2TextBox1.Text = "Cash/Bank Account"
        Else
            LedgerType2TextBox1.Text = "Normal"
        End If
        Cursor = Cursors.WaitCursor

        ' The walk starts at the first row and runs RowCount+49 steps, because the loop starts at
        ' 1 and stops below RowCount+50. For 10 rows, that is 59 steps: 9 moves reach the last
        ' row, and MoveNext at the end stays there, so the remaining steps recheck that row. Each
        ' LedName equal to the old name is replaced.
        If LedgerNameTextBox2.Text <> LedgerNameTextBox1.Text Then
            ledgercount.Text = LedgerMasterDataGridView.RowCount + 50
            LedgerMasterBindingSource.MoveFirst()
            Dim lcount As Integer = 1
            Do While lcount < Val(ledgercount.Text)
                If LedgerNameTextBox2.Text = LedNameTextBox.Text Then
                    LedNameTextBox.Text = LedgerNameTextBox1.Text
                End If
                LedgerMasterBindingSource.MoveNext()
                lcount += 1
            Loop
        End If

        ' This is the same walk over Main, renaming the party in MParty.
        If LedgerNameTextBox2.Text <> LedgerNameTextBox1.Text Then
            maincount.Text = MainDataGridView.RowCount + 50
            MainBindingSource.MoveFirst()
            Dim mcount As Integer = 1
            Do While mcount < Val(maincount.Text)
                If LedgerNameTextBox2.Text = MPartyTextBox.Text Then
                    MPartyTextBox.Text = LedgerNameTextBox1.Text
                End If
                MainBindingSource.MoveNext()
                mcount += 1
            Loop
        End If

        ' This is the same walk over MainSingle, renaming the party in MSParty.
        If LedgerNameTextBox2.Text <> LedgerNameTextBox1.Text Then
            MainSingleCound.Text = MainSingleDataGridView.RowCount + 50
            MainSingleBindingSource.MoveFirst()
            Dim mscount As Integer = 1
            Do While mscount < Val(MainSingleCound.Text)
                If LedgerNameTextBox2.Text = MSPartyTextBox.Text Then
                    MSPartyTextBox.Text = LedgerNameTextBox1.Text
                End If
                MainSingleBindingSource.MoveNext()
                mscount += 1
            Loop
        End If

        ' A payment or receipt row can name the ledger in PRLedger or in PRSource, so both columns
        ' are checked, and either match also sets the row's head type to the edited type.
        If LedgerNameTextBox2.Text <> LedgerNameTextBox1.Text Then
            PRCount.Text = PmrRcptMainDataGridView.RowCount + 50
            PmrRcptMainBindingSource.MoveFirst()
            Dim prLoopCount As Integer = 1
            Do While prLoopCount < Val(PRCount.Text)
                If LedgerNameTextBox2.Text = PRLedgerTextBox.Text Then
                    PRLedgerTextBox.Text = LedgerNameTextBox1.Text
                    HeadTypeTextBox.Text = LedgerTypeTextBox2.Text
                End If
                If LedgerNameTextBox2.Text = PRSourceTextBox.Text Then
                    PRSourceTextBox.Text = LedgerNameTextBox1.Text
                    HeadTypeTextBox.Text = LedgerTypeTextBox2.Text
                End If
                PmrRcptMainBindingSource.MoveNext()
                prLoopCount += 1
            Loop
        End If


        ' The tax number in LedTaxNoTextBox3 is replaced by the one in LedTaxNoTextBox2 in rows
        ' for this party. The SQL runs before the adapters save the renamed rows, so the database
        ' still holds the old name, which is why LedgerNameTextBox2 is the party value.
        Dim MSTaxNo As String, WhereTaxNo As String
        MSTaxNo = LedTaxNoTextBox2.Text
        WhereTaxNo = LedTaxNoTextBox3.Text

        ' The connection string comes from LoadingFrm, with Persist Security Info appended.
        Dim MSconnection As New OleDbConnection(LoadingFrm.DataLinkFilal.Text + ";Persist Security Info=True")
        Dim MScommand As OleDbCommand = New OleDbCommand _
        ("Update MainSingle Set MSTaxNo=@a where MSTaxNo=@b and MSParty=@c", MSconnection)
        Dim MSrecordAffected As Integer
        Try
            MSconnection.Open()

            ' OleDb binds parameters by position, not by name, so the repeated name is harmless
            ' and the order of these three calls must match @a, @b and @c.
            MScommand.Parameters.AddWithValue("MSTaxNo", MSTaxNo)
            MScommand.Parameters.AddWithValue("MSTaxNo", WhereTaxNo)
            MScommand.Parameters.AddWithValue("MSParty", LedgerNameTextBox2.Text)
            MSrecordAffected = MScommand.ExecuteNonQuery
        Catch ex As Exception
            ' A failed tax update only shows its message; the method goes on to save the renamed
            ' rows.
            MsgBox(ex.Message)
        End Try
        MSconnection.Close()


        ' This runs the same tax-number replacement on Main, matched by MParty.
        Dim MAconnection As New OleDbConnection(LoadingFrm.DataLinkFilal.Text + ";Persist Security Info=True")
        Dim MCommand As OleDbCommand = New OleDbCommand _
        ("Update Main Set MTaxNo=@a where MTaxNo=@b and MParty=@c", MAconnection)
        Dim maRecordAffected As Integer
        Try
            MAconnection.Open()

            MCommand.Parameters.AddWithValue("MTaxNo", MSTaxNo)
            MCommand.Parameters.AddWithValue("MTaxNo", WhereTaxNo)
            MCommand.Parameters.AddWithValue("MParty", LedgerNameTextBox2.Text)
            maRecordAffected = MCommand.ExecuteNonQuery
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MAconnection.Close()

        ' Each source's pending edit is committed with EndEdit before its adapter writes the
        ' rewritten rows. The transaction tables are saved first and the ledger names table last.
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.MainTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.MainSingleBindingSource.EndEdit()
        Me.MainSingleTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.PmrRcptMainBindingSource.EndEdit()
        Me.PmrRcptMainTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)


        Me.Validate()
        Me.LedgerNamesMasterBindingSource.EndEdit()
        ' UpdateAll writes the edited LedgerNamesMaster row together with any other pending
        ' dataset changes.
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        MsgBox("Updated")

        ' The form is rebuilt so every list reloads with the new name.
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()
        LedgerFrm_Load(e, e)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        ' PaymentFrm2 is refilled so it shows the renamed ledger, and the wait cursor set earlier
        ' is cleared.
        PaymentFrm2.LedgerNamesMasterTableAdapter.Fill(PaymentFrm2.RPDataDataSet.LedgerNamesMaster)
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The tick count is kept in ViewPermissionclose's text, and the form closes when it reaches 5.
    ''' </summary>
    Private Sub ViewPerTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewPerTimer.Tick
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        If ViewPermissionclose.Text = 5 Then
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Deletes a ledger only if no voucher uses it. The four transaction sources are filtered to
    ''' the name in LedgerNameTextBox3, with payments and receipts matched on either ledger column.
    ''' Any row left in any grid blocks the delete: for example, one Main row and no others still
    ''' refuses.
    ''' </summary>
    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        LedgerMasterBindingSource.Filter = "LedName = " + "'" + LedgerNameTextBox3.Text.Replace("'", "''") + "'"
        Me.MainBindingSource.Filter = "MParty = " + "'" + LedgerNameTextBox3.Text.Replace("'", "''") + "'"
        Me.MainSingleBindingSource.Filter = "MSParty = " + "'" + LedgerNameTextBox3.Text.Replace("'", "''") + "'"
        Me.PmrRcptMainBindingSource.Filter = "PRLedger = " + "'" + LedgerNameTextBox3.Text.Replace("'", "''") + "'" + " or PRSource = " + "'" + LedgerNameTextBox3.Text.Replace("'", "''") + "'"

        If LedgerMasterDataGridView.RowCount = "0" And MainDataGridView.RowCount = "0" And MainSingleDataGridView.RowCount = 0 And PmrRcptMainDataGridView.RowCount = "0" Then

            ' RemoveCurrent deletes the ledger row currently selected in
            ' LedgerNamesMasterBindingSource, and UpdateAll then writes the deletion.
            Me.LedgerNamesMasterBindingSource.RemoveCurrent()

            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            MsgBox("Deleted")
            DisposeOldControls()
            Me.Controls.Clear()
            InitializeComponent()
            LedgerFrm_Load(e, e)

            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0

            PaymentFrm2.LedgerNamesMasterTableAdapter.Fill(PaymentFrm2.RPDataDataSet.LedgerNamesMaster)
        Else
            MsgBox("This Head Asinged Another Vouchers. Can't Delete.")
        End If

    End Sub

    Private Sub DrTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrTxt.TextChanged


    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub LedgerNameTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerNameTextBox2.TextChanged

    End Sub

    Private Sub LedgerIDTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerIDTextBox2.TextChanged

    End Sub

    Private Sub LedNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ledgercount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ledgercount.TextChanged

    End Sub

    Private Sub LedgerNamesMasterDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LedgerNamesMasterDataGridView.CellContentClick

    End Sub


    ''' <summary>
    ''' The opening-balance grid shows only this ledger's rows whose voucher type is 'Opening'.
    ''' </summary>
    Private Sub LedgerNameTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerNameTextBox4.TextChanged
        LedgerMasterBindingSource1.Filter = "LedName = " + "'" + LedgerNameTextBox4.Text.Replace("'", "''") + "'" + "and LedVtype =" + "'Opening'"
    End Sub

    Private Sub LedgerNameLabel4_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Adds one opening-balance row for the ledger in LedgerNameTextBox4. All five inputs are
    ''' required. The values go into the new row through the grid's current row by column index,
    ''' skipping column 8. The narration is stored with a prefix, so "Brought forward" becomes
    ''' "Opening : Brought forward", and the entry starts as "Non-Settled".
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        ' Any error jumps to the end of the method, where its message is shown.
        On Error GoTo Line1


        If LedgerNameTextBox4.Text = "" Or DrTxt.Text = "" Or CrTxt.Text = "" Or VcNoTxt.Text = "" Or NarrationTxt.Text = "" Then
            MsgBox("Please Fill Compleatly")

        Else

            ' AddNew makes the new row current, and that is the row CurrentRow refers to below.
            Me.LedgerMasterBindingSource1.AddNew()

            LedgerMasterDataGridView1.CurrentRow.Cells(0).Value = DateTimePicker1.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(1).Value = LedgerNameTextBox4.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(2).Value = "Opening"
            LedgerMasterDataGridView1.CurrentRow.Cells(3).Value = DrTxt.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(4).Value = CrTxt.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(5).Value = LedgerTypeTextBox1.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(6).Value = Form1.UserLabel.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(7).Value = "Opening" + " : " + NarrationTxt.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(9).Value = VcNoTxt.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(10).Value = "Non-Settled"

            Me.Validate()
            Me.LedgerMasterBindingSource1.EndEdit()
            Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)
        End If
' Exit Sub keeps the success path from falling into the error label.
Exit Sub
Line1:
        MsgBox(Err.Description)
    End Sub

    ''' <summary>
    ''' Deletes the selected opening entry. An empty grid is reported instead, and any error is
    ''' shown as a message.
    ''' </summary>
    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        On Error GoTo Line1
        If LedgerMasterDataGridView1.RowCount = "0" Then
            MsgBox("Table Is Empty")
            Exit Sub
        End If

        ' Only the current row of LedgerMasterBindingSource1 is removed, and the adapter then
        ' writes the deletion.
        Me.LedgerMasterBindingSource1.RemoveCurrent()


        Me.Validate()
        Me.LedgerMasterBindingSource1.EndEdit()

        Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)
        Exit Sub
Line1:
        MsgBox(Err.Description)
    End Sub


    Private Sub CrTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Any key in the debit box, Tab included, zeroes the credit box, so an opening entry carries
    ''' an amount on one side only.
    ''' </summary>
    Private Sub DrTxt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DrTxt.KeyDown
        CrTxt.Text = "0"
    End Sub

    ''' <summary>
    ''' This mirrors DrTxt_KeyDown: a key in the credit box zeroes the debit box.
    ''' </summary>
    Private Sub CrTxt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CrTxt.KeyDown
        DrTxt.Text = "0"
    End Sub


    ''' <summary>
    ''' Each TabPage Enter handler colours the button for the page entered olive and the other five
    ''' teal.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        HomeBtn.BackColor = Color.Olive
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal
        OpeningBtn.BackColor = Color.Teal
        CrLimitBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Olive
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal
        OpeningBtn.BackColor = Color.Teal
        CrLimitBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Olive
        DeleteBtn.BackColor = Color.Teal
        OpeningBtn.BackColor = Color.Teal
        CrLimitBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Olive
        OpeningBtn.BackColor = Color.Teal
        CrLimitBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' SelectedIndex is zero-based, so 4 selects the fifth tab page.
    ''' </summary>
    Private Sub OpeningBtn_Click(sender As System.Object, e As System.EventArgs) Handles OpeningBtn.Click
        TabControl1.SelectedIndex = 4
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal
        OpeningBtn.BackColor = Color.Olive
        CrLimitBtn.BackColor = Color.Teal
    End Sub

    Private Sub Panel5_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub


    ''' <summary>
    ''' Arrow keys move focus to the ledger list. F6, F1, F3, F2 and F5 call the save, home, new,
    ''' edit and delete handlers, and Escape closes the form. F6 passes the key event arguments to
    ''' SaveBtn_Click, which may forward them to LedgerFrm_Load.
    ''' </summary>
    Private Sub LedgerFrm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Down Then
            LedgerNamesMasterDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            LedgerNamesMasterDataGridView.Focus()
        End If

        If e.KeyCode = Keys.F6 Then
            SaveBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F1 Then
            HomeBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F3 Then
            NewBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F2 Then
            EditBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            DeleteBtn_Click(sender, e)
        End If

        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If

        ' Away from the first page, Enter moves to the next field like Tab, and marking it handled
        ' stops the default Enter action.
        If e.KeyCode = Keys.Enter And TabPage1.Visible = False Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

        ' When picking for MainTransaction, Enter on the list sends the chosen name from column 1
        ' back, along with the tax number and discount for customer and supplier heads. A discount
        ' that Val reads as zero, such as "abc", is sent as "0", while "5" is sent unchanged. The
        ' form then closes and focus moves to ReferMain.
        If MainTransaction.Visible = True And e.KeyCode = Keys.Enter And TabPage1.Visible = True And LedgerNamesMasterDataGridView.CurrentRow IsNot Nothing Then
            If TittleHead.Text = "Customer Head" Or TittleHead.Text = "Supplier Head" Then
                MainTransaction.PartyMain.Text = LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value
                MainTransaction.TaxNoTXT.Text = LedTaxNoTextBox1.Text
                If Val(LedDiscPerTextBox1.Text) = 0 Then
                    MainTransaction.DiscPerTxt.Text = "0"
                Else
                    MainTransaction.DiscPerTxt.Text = LedDiscPerTextBox1.Text
                End If

                Me.Close()
                MainTransaction.ReferMain.Focus()
            End If

            If TittleHead.Text = "Employee Head" Then
                MainTransaction.EmployeeMain.Text = LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value
                Me.Close()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Controls are disposed from the last index down, because disposing a control removes it from
    ''' its parent's Controls, which shifts later indices. A forward loop would skip every other
    ''' control. The components container holds the designer's non-visual parts, and it is disposed
    ''' too before InitializeComponent creates new ones.
    ''' </summary>
    Private Sub DisposeOldControls()
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        If components IsNot Nothing Then components.Dispose()
    End Sub
End Class
