' Event handlers for a transaction form. They filter the item list by the chosen search mode, let
' the form be dragged by its title bar, and add extra ledger lines that change the net bill
' amount. They also total the selected party's ledger balance and open related forms. Many
' handlers hide FormStrip first, so that menu closes once an action is chosen. BillAmountNet is
' recomputed when an extra account line is added, and the party handler reads it to build
' PlusTotalAmt, so that total only reflects extra lines added before the party text last changed.
Imports System.Math
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ProcessingBtn_Click uses these. PartyTxt receives the party name, Label26 holding "1"
    ''' refuses another import, and ProcessGrp is shown with its grid and button still hidden.
    ''' </summary>
    Friend WithEvents ProcessGrp As System.Windows.Forms.GroupBox
    Friend WithEvents ProcessGridMain As System.Windows.Forms.DataGridView
    Friend WithEvents PartyTxt As System.Windows.Forms.TextBox
    Friend WithEvents ProcessBtn As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label


    Private Sub SSearchText2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Refuses to open when the permission text is exactly "Block". Otherwise it opens the table
    ''' settings form as an MDI child on the item settings panel. It filters that form's
    ''' last-invoice rows to this form's caption, used as the voucher mode, then closes this form.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Form1.PerSettingsTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If
        TableSettingsForm.MdiParent = Form1
        TableSettingsForm.Show()
        TableSettingsForm.ItemSettingPnl.Visible = True
        TableSettingsForm.ItemSettingPnl.Dock = DockStyle.Fill
        TableSettingsForm.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & Me.Text & "'"

        Me.Close()
    End Sub

    Private Sub SmartSerchGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SmartSerchGridView.CellContentClick

    End Sub

    Private Sub ItemCodeTextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ItemSqtySerchTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Drag state shared by the three TittleHead mouse handlers. mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner in screen coordinates, captured on
    ''' MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove

        ' Keeps the press offset constant while moving. With Left 100 and the cursor pressed at X
        ' 130, mousex is 30, so moving the cursor to X 200 puts Left at 170.
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown


        drag = True 'Sets drag to true

        mousex = Windows.Forms.Cursor.Position.X - Me.Left 'Sets mousex to the current position
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top  'Sets mousey to the current position
    End Sub


    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp


        drag = False 'Set drag to false so the form is stationary.

        Me.Refresh() 'Refresh the form
    End Sub

    ''' <summary>
    ''' Filters ItemMasterBindingSource according to ItemSearchModeComboBox, or opens the separate
    ''' item form. An empty box skips every mode and only runs the hiding line at label 1221.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged

        If SearchText2.Text <> "" Then

            ' Any runtime error in the mode branches jumps to 1221. That line only hides the
            ' controls when the box is empty, so after an error with text present the grid keeps
            ' its current visibility.
            On Error GoTo 1221

            If ItemSearchModeComboBox.Text = "Smart Search" Then

                SmartSerchGridView.Visible = True
                AddtoLitBtn.Visible = True
                PrvDeal.Visible = True
                QtyDisplay.Visible = True
                ' Substring match on the item name with % on both sides. Single quotes are doubled
                ' so the filter expression stays valid, so "O'Neil" becomes ItemName Like
                ' '%O''Neil%'.
                ItemMasterBindingSource.Filter = "ItemName" & " Like " & "'%" & SearchText2.Text.Replace("'", "''") & "%'"


            End If
            If ItemSearchModeComboBox.Text = "Sub Window Search" Then

                Cursor = Cursors.WaitCursor
                ItemFrm.MdiParent = Form1

                ItemFrm.Show()
                ' Clearing the box raises this handler again with empty text, which falls through
                ' to 1221 and hides the grid and buttons.
                SearchText2.Text = ""
                Cursor = Cursors.Default
            End If
            If ItemSearchModeComboBox.Text = "Barcode Scan" Then

                SmartSerchGridView.Visible = True
                ' Exact equality on the code, so a scanned barcode shows only the matching item,
                ' while Item Code Search below matches any code containing the text.
                ItemMasterBindingSource.Filter = "ItemCode =  " & "'" & SearchText2.Text.Replace("'", "''") & "'"

                AddtoLitBtn.Visible = True
                PrvDeal.Visible = True
                QtyDisplay.Visible = True
            End If
            If ItemSearchModeComboBox.Text = "Item Code Search" Then

                SmartSerchGridView.Visible = True
                ItemMasterBindingSource.Filter = "ItemCode" & " Like " & "'%" & SearchText2.Text.Replace("'", "''") & "%'"

                AddtoLitBtn.Visible = True
                PrvDeal.Visible = True
                QtyDisplay.Visible = True
            End If
        End If
1221:
        ' Reached both after the mode branches and by the error jump. An empty search hides the
        ' result grid, the unit conversion grid and the three result controls together.
        If SearchText2.Text = "" Then SmartSerchGridView.Visible = False : UnitConversionDataGridView.Visible = False : AddtoLitBtn.Visible = False : PrvDeal.Visible = False : QtyDisplay.Visible = False
    End Sub

    ''' <summary>
    ''' Returns focus to the search box after a mode change. The current text is not refiltered
    ''' until it changes again.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' The tick count is kept in the label text itself, with Val treating empty as 0. Starting from
    ''' empty or 0, the fifth tick makes the text "5" and the form closes.
    ''' </summary>
    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        If ViewPermissionclose.Text = 5 Then
            Close()
        End If
    End Sub

    Private Sub MainDataGridView_Click(sender As Object, e As EventArgs) Handles MainDataGridView.Click
        FormStrip.Visible = False
        ItemPannel.Visible = False
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Opens the item form as an MDI child and passes it the code from column 1 of the current row.
    ''' If there is no current row, the error jumps to label 1, which restores the default cursor.
    ''' </summary>
    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick
        On Error GoTo 1
        Cursor = Cursors.WaitCursor
        ItemFrm.MdiParent = Form1

        ItemFrm.Show()
        ItemFrm.SmartSerchCodeTxt.Text = MainDataGridView.CurrentRow.Cells(1).Value
        Cursor = Cursors.Default
1:
        Cursor = Cursors.Default
    End Sub

    Private Sub Button14_Click_1(sender As Object, e As EventArgs)


    End Sub

    Private Sub SmartSerchGridView_Click(sender As Object, e As EventArgs) Handles SmartSerchGridView.Click

    End Sub

    ''' <summary>
    ''' Shows the unit conversions of the item in ItemCodeTextBox only when the flag text is exactly
    ''' "UnitConversionEnabled". Quotes are doubled as in the search filters.
    ''' </summary>
    Private Sub ItemConversionTextBox_TextChanged(sender As Object, e As EventArgs) Handles ItemConversionTextBox.TextChanged
        If ItemConversionTextBox.Text = "UnitConversionEnabled" Then
            UnitConversionBindingSource.Filter = "UnitConvItemCode = '" & ItemCodeTextBox.Text.Replace("'", "''") & "'"
            UnitConversionDataGridView.Visible = True
        Else
            UnitConversionDataGridView.Visible = False
        End If
        ' When the search grid is hidden, the conversion grid and buttons stay hidden even if the
        ' flag enabled them above.
        If SmartSerchGridView.Visible = False Then UnitConversionDataGridView.Visible = False : AddtoLitBtn.Visible = False : QtyDisplay.Visible = False
    End Sub

    Private Sub MainDataGridView_Scroll(sender As Object, e As ScrollEventArgs) Handles MainDataGridView.Scroll


    End Sub

    Private Sub MainDataGridView_TabIndexChanged(sender As Object, e As EventArgs) Handles MainDataGridView.TabIndexChanged

    End Sub

    Private Sub MainDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles MainDataGridView.SelectionChanged

    End Sub

    Private Sub MainDataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.RowEnter


    End Sub

    Private Sub MainDataGridView_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles MainDataGridView.RowPrePaint

    End Sub

    Private Sub MainDataGridView_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles MainDataGridView.RowPostPaint

    End Sub

    Private Sub MainDataGridView_CursorChanged(sender As Object, e As EventArgs) Handles MainDataGridView.CursorChanged

    End Sub

    Private Sub MainDataGridView_CurrentCellChanged(sender As Object, e As EventArgs) Handles MainDataGridView.CurrentCellChanged


    End Sub

    Private Sub ItemCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles ItemCodeTextBox.TextChanged

    End Sub

    Private Sub MainTransaction_MaximizedBoundsChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub SearchText2_LostFocus(sender As Object, e As EventArgs) Handles SearchText2.LostFocus


        SearchText2.BackColor = Color.White

        ItemSearchModeComboBox.BackColor = Color.White

    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Requires a party, and refuses when Label26 reads "1". It then copies the party into PartyTxt
    ''' and shows the process group with its grid and button hidden, for a later step to reveal.
    ''' </summary>
    Private Sub ProcessingBtn_Click(sender As Object, e As EventArgs) Handles ProcessingBtn.Click

        If PartyMain.Text = "" Then
            FormStrip.Visible = False
            MsgBox("Please Select Party")
            Exit Sub
        End If
        If Label26.Text = "1" Then

            MsgBox("Sorry !!! Only One Voucher Can Import At A Time. ")
            FormStrip.Visible = False

            Exit Sub
        End If

        FormStrip.Visible = False
        PartyTxt.Text = PartyMain.Text
        ProcessGrp.Visible = True
        ProcessGridMain.Visible = False
        ProcessBtn.Visible = False
    End Sub

    Private Sub MSStatusTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub InvSearch_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Prefills the documents form with party, title and voucher number, and locks those fields and
    ''' its search button. ShowDialog blocks here until that form closes.
    ''' </summary>
    Private Sub DocumentBtn_Click(sender As Object, e As EventArgs) Handles DocumentBtn.Click

        FormStrip.Visible = False
        DocumentsFrm.AttachHead.Text = PartyMain.Text
        DocumentsFrm.AttachVcTittle.Text = TittleHead.Text
        DocumentsFrm.AtcVcnoTxt.Text = VcNoMain.Text

        DocumentsFrm.AttachHead.Enabled = False
        DocumentsFrm.AttachVcTittle.Enabled = False
        DocumentsFrm.AtcVcnoTxt.Enabled = False
        DocumentsFrm.SrchBtn.Enabled = False
        DocumentsFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds an extra account line to the ledger grid, then recomputes the extra total and the net
    ''' bill. All three fields must be filled, or nothing is added.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        If LedgerHeadCmbo.Text = "" Or ExAccAmtTxt.Text = "" Or PlMinCmbo.Text = "" Then MsgBox("Please Fill Compleatly") : Exit Sub
        ' Relies on AddNew making the new row current, so the CurrentRow writes below land in that
        ' row. Columns are 0 voucher number, 1 ledger head, 2 date, 3 title and 6 the
        ' "ExtraAccounts" marker.
        LedgerMasterBindingSource1.AddNew()
        LedgerMasterDataGridView1.CurrentRow.Cells(0).Value = VcNoMain.Text
        LedgerMasterDataGridView1.CurrentRow.Cells(1).Value = LedgerHeadCmbo.Text
        LedgerMasterDataGridView1.CurrentRow.Cells(2).Value = DatePicMain.Text
        LedgerMasterDataGridView1.CurrentRow.Cells(3).Value = TittleHead.Text
        LedgerMasterDataGridView1.CurrentRow.Cells(6).Value = "ExtraAccounts"
        ' "+" puts the amount in column 4 and "-" puts it in column 5, with the other column set
        ' to "0". Any other sign text leaves both columns unset.
        If PlMinCmbo.Text = "+" Then
            LedgerMasterDataGridView1.CurrentRow.Cells(4).Value = ExAccAmtTxt.Text
            LedgerMasterDataGridView1.CurrentRow.Cells(5).Value = "0"
        End If
        If PlMinCmbo.Text = "-" Then
            LedgerMasterDataGridView1.CurrentRow.Cells(4).Value = "0"
            LedgerMasterDataGridView1.CurrentRow.Cells(5).Value = ExAccAmtTxt.Text
        End If
        Dim CrAmt As String
        Dim DbAmt As String
        Dim dbst As String = 0
        Dim i As Integer = 0
        ' Sums column 4 across every row in LedgerMasterDataGridView1, not just the row added
        ' above.
        While i <= LedgerMasterDataGridView1.RowCount - 1
            dbst = dbst + LedgerMasterDataGridView1.Rows(i).Cells(4).Value
            i = i + 1
        End While
        DbAmt = dbst
        Dim crst As String = 0
        Dim j As Integer = 0
        While j <= LedgerMasterDataGridView1.RowCount - 1
            crst = crst + LedgerMasterDataGridView1.Rows(j).Cells(5).Value
            j = j + 1
        End While
        CrAmt = crst
        ' ExtraAccBtn shows column 4 total minus column 5 total.
        ExtraAccBtn.Text = Val(DbAmt) - Val(CrAmt)
        ' Net bill is bill plus extra plus tax minus discount. For example, 1000 + 50 + 180 − 30
        ' gives 1200. Val turns empty or non-numeric text into 0.
        BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)

    End Sub

    ''' <summary>
    ''' Shows the extra accounts panel; Button17 hides it again.
    ''' </summary>
    Private Sub ExtraAcc_Click(sender As Object, e As EventArgs) Handles ExtraAcc.Click

        FormStrip.Visible = False
        EAPnl.Visible = True
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        EAPnl.Hide()
    End Sub

    ''' <summary>
    ''' Launches the Windows calculator through the shell.
    ''' </summary>
    Private Sub CalcBtn_Click(sender As Object, e As EventArgs) Handles CalcBtn.Click
        Process.Start("calc")
    End Sub

    Private Sub MItemDescriptionTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Filters both ledger sources to the party name, with quotes doubled. It then totals columns 1
    ''' and 2 of LedgerMasterDataGridView2 as they stand after the filters.
    ''' </summary>
    Private Sub PartyMain_TextChanged(sender As Object, e As EventArgs) Handles PartyMain.TextChanged
        LedgerMasterBindingSource2.Filter = "LedName = '" & PartyMain.Text.Replace("'", "''") & "'"
        LedgerNamesMasterBindingSource2.Filter = "LedgerName = '" & PartyMain.Text.Replace("'", "''") & "'"

        Dim DbAmt As String
        Dim dbst As String = 0
        Dim i As Integer = 0
        While i <= LedgerMasterDataGridView2.RowCount - 1
            dbst = dbst + LedgerMasterDataGridView2.Rows(i).Cells(1).Value
            i = i + 1
        End While
        DbAmt = dbst
        CLDrTot.Text = DbAmt
        Dim CrAmt As String
        Dim crst As String = 0
        Dim j As Integer = 0
        While j <= LedgerMasterDataGridView2.RowCount - 1
            crst = crst + LedgerMasterDataGridView2.Rows(j).Cells(2).Value
            j = j + 1
        End While
        CrAmt = crst
        CLCRTot.Text = CrAmt
        ' Balance is column 1 total minus column 2 total, so it is negative when column 2 is
        ' larger.
        CLBalTot.Text = Val(CLDrTot.Text) - Val(CLCRTot.Text)
        Dim s As String = CLBalTot.Text
        ' A leading "-" is stripped, so BalNetTxt holds the magnitude: a balance of -250 shows as
        ' 250.
        FirstLetterTxt.Text = Strings.Left(s, 1)
        If FirstLetterTxt.Text = "-" Then
            Dim st As String = CLBalTot.Text
            BalNetTxt.Text = st.Remove(0, 1)
        Else
            BalNetTxt.Text = CLBalTot.Text
        End If
        ' Adds the balance magnitude to the current net bill. For example, 250 + 1200 gives 1450,
        ' whichever sign the balance had.
        PlusTotalAmt.Text = Val(BalNetTxt.Text) + Val(BillAmountNet.Text)

    End Sub

    Private Sub EmployeeMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EmployeeMain.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Toggles the voucher number search panel. Showing it preloads the current number, and hiding
    ''' it copies the searched number back into VcNoMain.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If Panel8.Visible = True Then Panel8.Visible = False : VcNoMain.Text = VcnoSearch.Text : Exit Sub
        Panel8.Visible = True
        VcnoSearch.Text = VcNoMain.Text
    End Sub


    ''' <summary>
    ''' Marks CheckBox1, closes the search panel and applies the searched voucher number.
    ''' </summary>
    Private Sub OkSearchBtn_Click(sender As Object, e As EventArgs) Handles OkSearchBtn.Click
        CheckBox1.Checked = True
        Panel8.Visible = False
        VcNoMain.Text = VcnoSearch.Text
    End Sub

    Private Sub Panel8_Paint(sender As Object, e As PaintEventArgs) Handles Panel8.Paint

    End Sub

    Private Sub VcnoSearch_TextChanged(sender As Object, e As EventArgs) Handles VcnoSearch.TextChanged

    End Sub

    Private Sub Button14_Click_2(sender As Object, e As EventArgs) Handles Button14.Click

    End Sub

    ''' <summary>
    ''' Opens the touch form as an MDI child of the main window.
    ''' </summary>
    Private Sub TouchButton_Click(sender As Object, e As EventArgs) Handles TouchButton.Click
        TouchForm.MdiParent = Form1
        TouchForm.Show()
    End Sub
End Class
