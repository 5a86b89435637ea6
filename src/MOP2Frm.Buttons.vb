' Runs the payment-mode dialog for the transaction shown on MainTransaction: the user picks cash,
' credit, bank or mixed settlement, drags the window by its title strip, and starts the save. The
' four menu buttons each show one docked panel and highlight their own button. The save handlers
' check their inputs, reset MainTransaction's ListBox1 counter fields, lock Panel3 and the close
' button, and then enable the timer for that mode. Activated chooses the first panel from
' MainTransaction's mode text, and Closed stops all four timers. Keyboard shortcuts mirror the
' buttons, and F6 saves only while Panel3 is enabled.
Imports System.ComponentModel

Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    Private Sub TittleHead_Click(sender As Object, e As EventArgs) Handles TittleHead.Click

    End Sub



    ''' <summary>
    ''' While MouseDown has set drag, this places the form so the cursor keeps the same offset from
    ''' its top-left corner. It uses screen coordinates from Cursor.Position rather than e.X, so the
    ''' offset stays right as the form moves; for example, with Left 100 and the cursor pressed at X
    ''' 130, mousex is 30, and moving the cursor to 200 puts Left at 170.
    ''' </summary>
    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records the cursor's offset inside the form; this must happen before MouseMove repositions
    ''' anything.
    ''' </summary>
    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Clearing drag stops later moves from dragging the form; Refresh repaints it at its new spot.
    ''' </summary>
    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Set only in Activated and cleared nowhere here, so the panel is chosen from MainTransaction
    ''' just once for each form instance.
    ''' </summary>
    Private panelLoaded As Boolean

    ''' <summary>
    ''' Activated fires each time the form regains focus. The panel choice, and for MIXED the split
    ''' amounts, are loaded from MainTransaction on the first activation only, so a panel or amounts
    ''' the user changed are kept. An empty mode falls back to cash. An unrecognised mode leaves the
    ''' current panel as it is.
    ''' </summary>
    Private Sub MOP2Frm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resizes the border shape to cover the whole form on every activation, so it follows any
        ' change of size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Me.BackColor = Color.White
        ' Runs on every activation, before the once-only guard, so MainTransaction's timer is
        ' re-enabled each time the dialog regains focus.
        MainTransaction.inwordsseperatetimer.Enabled = True
        If panelLoaded Then Exit Sub
        panelLoaded = True


        If MainTransaction.MSMOPTextBox.Text = "" Then
            Call MOPCashBtn_Click(sender, e)
        End If

        If MainTransaction.MSMOPTextBox.Text = "" Then
            Call MOPCashBtn_Click(sender, e)
        End If

        'CASH
        If MainTransaction.MSMOPTextBox.Text = "CASH" Then
            Call MOPCashBtn_Click(sender, e)
        End If

        'CREDIT
        If MainTransaction.MSMOPTextBox.Text = "CREDIT" Then
            Call MOPCreditMenueBtn_Click(sender, e)
        End If

        'BANK
        If MainTransaction.MSMOPTextBox.Text = "BANK" Then
            Call MOPBankMenueBtn_Click(sender, e)
        End If


        'MIXED
        If MainTransaction.MSMOPTextBox.Text = "MIXED" Then
            Call MopMixedButton_Click(sender, e)


            ' Cells 16, 17 and 18 of the grid's current row supply the cash, bank and credit parts
            ' of the split, in that order.
            MixedCashTxt.Text = MainTransaction.MainSingleDataGridView.CurrentRow.Cells(16).Value
            MixedBankTxt.Text = MainTransaction.MainSingleDataGridView.CurrentRow.Cells(17).Value
            MixedCreditTxt.Text = MainTransaction.MainSingleDataGridView.CurrentRow.Cells(18).Value

        End If


    End Sub

    ''' <summary>
    ''' Closing the form fires Closed, which stops any save timer; Escape in KeyDown also comes
    ''' here.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The SMS form opens only when smsno is YES, Setting1 is not Disable and a party is set; after
    ''' that, one of four Setting1 values picks the message. The counter reset and save start below
    ''' run in every case.
    ''' </summary>
    Private Sub CashSaveBtn_Click(sender As Object, e As EventArgs) Handles CashSaveBtn.Click


        If MainTransaction.smsno.Text = "YES" Then
            If MainTransaction.Setting1TextBox.Text <> "Disable" Then


                If MainTransaction.PartyMain.Text <> "" Then

                    ' The Voucher Details variants append bill number, date, net amount and
                    ' narration to the Setting2 text, while the plain variants send the Setting2
                    ' text alone; only the -Auto variants enable the SMS auto-send timer.
                    If MainTransaction.Setting1TextBox.Text = "Default SMS Text And Voucher Details" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = MainTransaction.PartyMain.Text


                        SMSFrm.MSGTXT.Text = MainTransaction.Setting2TextBox.Text & " " & "-- Bill No: " & MainTransaction.VcNoMain.Text & ", Date : " & MainTransaction.DatePicMain.Text & ", Bill Amount : " & MainTransaction.BillAmountNet.Text & " ,  ::: " & MainTransaction.MarrationMain.Text

                    End If

                    If MainTransaction.Setting1TextBox.Text = "Default SMS Text Send" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = MainTransaction.PartyMain.Text


                        SMSFrm.MSGTXT.Text = MainTransaction.Setting2TextBox.Text


                    End If

                    If MainTransaction.Setting1TextBox.Text = "Default SMS Text Send-Auto" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = MainTransaction.PartyMain.Text


                        SMSFrm.MSGTXT.Text = MainTransaction.Setting2TextBox.Text
                        SMSFrm.AutoSendTimer.Enabled = True


                    End If


                    If MainTransaction.Setting1TextBox.Text = "Default SMS Text And Voucher Details-Auto" Then
                        SMSFrm.MdiParent = Form1
                        SMSFrm.Show()
                        SMSFrm.LEDName.Text = MainTransaction.PartyMain.Text


                        SMSFrm.MSGTXT.Text = MainTransaction.Setting2TextBox.Text & " " & "-- Bill No: " & MainTransaction.VcNoMain.Text & ", Date : " & MainTransaction.DatePicMain.Text & ", Bill Amount : " & MainTransaction.BillAmountNet.Text & " , " & ":::: " & MainTransaction.MarrationMain.Text
                        SMSFrm.AutoSendTimer.Enabled = True
                    End If

                End If
            End If
        End If
        ' COUNT gets the number of ListBox1 entries, and selection starts at the first entry, so
        ' intexlxt shows the 1-based position 1.
        MainTransaction.COUNT.Text = MainTransaction.ListBox1.Items.Count
        MainTransaction.ListBox1.SelectedIndex = 0
        MainTransaction.intexlxt.Text = MainTransaction.ListBox1.SelectedIndex + 1
        ' Disabling Panel3 and Button5 blocks F6 saves and Escape in KeyDown, and stops a second
        ' save from starting while the timer runs.
        Panel3.Enabled = False
        Button5.Enabled = False
        CashTimer.Enabled = True
    End Sub

    Private Sub CreditSaveBtn2_Click(sender As Object, e As EventArgs) Handles CreditSaveBtn2.Click
        ' The placeholder texts count as no party, the same as an empty box.
        If CreditPartyTxt.Text = "<Customer>" Or CreditPartyTxt.Text = "<Supplier>" Or CreditPartyTxt.Text = "" Then
            MsgBox("Please Seclect Party For Credit Transaction.")
        Else

            ' A credit sale is refused when the total reaches or passes the ledger limit, a party
            ' is set, the total is not zero and the ledger setting is Block. For example, a total
            ' of 5000 against a limit of 5000 is refused. Val turns an empty limit into 0, so any
            ' non-zero total counts as over it.
            If Val(MainTransaction.PlusTotalAmt.Text) >= Val(MainTransaction.LedgerLimitsTextBox.Text) And MainTransaction.PartyMain.Text <> "" And Val(MainTransaction.PlusTotalAmt.Text) <> 0 And MainTransaction.LedgerTct01TextBox.Text = "Block" Then


                MsgBox("Credit Limit Exceeded")
            Else

                If Val(MainTransaction.PlusTotalAmt.Text) >= Val(MainTransaction.LedgerLimitsTextBox.Text) And MainTransaction.PartyMain.Text <> "" And Val(MainTransaction.PlusTotalAmt.Text) <> 0 And MainTransaction.LedgerTct01TextBox.Text = "Warn" Then
                    Dim result = MsgBox("Credit Limit Exceeded, Yo Want To Continue ?", MsgBoxStyle.YesNoCancel, "Message")

                    ' Only Yes starts the save; No and Cancel leave the form editable and start
                    ' nothing.
                    If result = MsgBoxResult.Yes Then
                        MainTransaction.COUNT.Text = MainTransaction.ListBox1.Items.Count
                        MainTransaction.ListBox1.SelectedIndex = 0
                        MainTransaction.intexlxt.Text = MainTransaction.ListBox1.SelectedIndex + 1
                        Panel3.Enabled = False
                        Button5.Enabled = False
                        CreditTimer.Enabled = True
                    Else

                    End If
                Else


                    ' Reached when the total is under the limit or the ledger setting is neither
                    ' Block nor Warn.
                    MainTransaction.COUNT.Text = MainTransaction.ListBox1.Items.Count
                    MainTransaction.ListBox1.SelectedIndex = 0
                    MainTransaction.intexlxt.Text = MainTransaction.ListBox1.SelectedIndex + 1
                    Panel3.Enabled = False
                    Button5.Enabled = False
                    CreditTimer.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bank saves check nothing before starting.
    ''' </summary>
    Private Sub MOPBankSaveBtn_Click(sender As Object, e As EventArgs) Handles MOPBankSaveBtn.Click
        MainTransaction.COUNT.Text = MainTransaction.ListBox1.Items.Count
        MainTransaction.ListBox1.SelectedIndex = 0
        MainTransaction.intexlxt.Text = MainTransaction.ListBox1.SelectedIndex + 1
        Panel3.Enabled = False
        Button5.Enabled = False
        BankTimer.Enabled = True
    End Sub

    Private Sub MOPMixButton_Click(sender As Object, e As EventArgs) Handles MOPMixButton.Click

        ' A party is needed only when the credit part of the split is above zero; a mix of cash
        ' and bank alone needs no party.
        If MixPartyText.Text = "" And Val(MixedCreditTxt.Text) > 0 Then
            MsgBox("Please Select Party For Credit Transactions")

        Else
            ' The split total must equal the net bill amount exactly as Val reads them; for
            ' example, 999.5 against 1000 is refused.
            If Val(MixedTotalTxt.Text) <> Val(MainTransaction.BillAmountNet.Text) Then
                MsgBox("Total Amount Not Matching")
            Else
                MainTransaction.COUNT.Text = MainTransaction.ListBox1.Items.Count
                MainTransaction.ListBox1.SelectedIndex = 0
                MainTransaction.intexlxt.Text = MainTransaction.ListBox1.SelectedIndex + 1
                Panel3.Enabled = False
                Button5.Enabled = False
                MixedTimer.Enabled = True

            End If
        End If


    End Sub

    ''' <summary>
    ''' Each menu button shows its own panel, hides the other three and docks the shown one to fill
    ''' the form; Olive marks the active button and Teal the rest. KeyDown picks the save from
    ''' whichever panel is visible.
    ''' </summary>
    Private Sub MOPCashBtn_Click(sender As Object, e As EventArgs) Handles MOPCashBtn.Click
        CashPannel.Visible = True
        CreditPannel.Visible = False
        BankPanel.Visible = False
        MixPanel.Visible = False
        CashPannel.Dock = DockStyle.Fill

        MOPCashBtn.BackColor = Color.Olive
        MOPCreditMenueBtn.BackColor = Color.Teal
        MOPBankMenueBtn.BackColor = Color.Teal
        MopMixedButton.BackColor = Color.Teal

    End Sub

    Private Sub MOPCreditMenueBtn_Click(sender As Object, e As EventArgs) Handles MOPCreditMenueBtn.Click
        CreditPannel.Visible = True
        CashPannel.Visible = False
        BankPanel.Visible = False
        MixPanel.Visible = False
        CreditPannel.Dock = DockStyle.Fill

        MOPCreditMenueBtn.BackColor = Color.Olive
        MOPCashBtn.BackColor = Color.Teal
        MOPBankMenueBtn.BackColor = Color.Teal
        MopMixedButton.BackColor = Color.Teal

    End Sub

    Private Sub MOPBankMenueBtn_Click(sender As Object, e As EventArgs) Handles MOPBankMenueBtn.Click
        CreditPannel.Visible = False
        CashPannel.Visible = False
        BankPanel.Visible = True
        MixPanel.Visible = False
        BankPanel.Dock = DockStyle.Fill

        MOPCreditMenueBtn.BackColor = Color.Teal
        MOPCashBtn.BackColor = Color.Teal
        MOPBankMenueBtn.BackColor = Color.Olive
        MopMixedButton.BackColor = Color.Teal

    End Sub

    Private Sub MopMixedButton_Click(sender As Object, e As EventArgs) Handles MopMixedButton.Click
        CreditPannel.Visible = False
        CashPannel.Visible = False
        BankPanel.Visible = False
        MixPanel.Visible = True
        MixPanel.Dock = DockStyle.Fill

        MOPCreditMenueBtn.BackColor = Color.Teal
        MOPCashBtn.BackColor = Color.Teal
        MOPBankMenueBtn.BackColor = Color.Teal
        MopMixedButton.BackColor = Color.Olive

    End Sub

    Private Sub MixPanel_Paint(sender As Object, e As PaintEventArgs) Handles MixPanel.Paint

    End Sub

    Private Sub MOP2Frm_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub MOP2Frm_CausesValidationChanged(sender As Object, e As EventArgs) Handles MyBase.CausesValidationChanged

    End Sub

    ''' <summary>
    ''' Resets MainTransaction's quantity flag to NOTOK and stops all four save timers, so no
    ''' pending save goes on after the form closes.
    ''' </summary>
    Private Sub MOP2Frm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        MainTransaction.QTYOkTxt.Text = "NOTOK"
        BankTimer.Enabled = False
        CashTimer.Enabled = False
        CreditTimer.Enabled = False
        MixedTimer.Enabled = False
    End Sub



    ''' <summary>
    ''' F6 runs the save for the visible panel only while Panel3 is enabled. The Alt+C, Alt+R, Alt+B
    ''' and Alt+M panel switches are not gated that way, and Escape closes the form only while
    ''' Button5 is enabled.
    ''' </summary>
    Private Sub MOP2Frm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If Panel3.Enabled Then
        If e.KeyCode = Keys.F6 And CashPannel.Visible = True Then
            Call CashSaveBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F6 And CreditPannel.Visible = True Then
            Call CreditSaveBtn2_Click(sender, e)
        End If
        If e.KeyCode = Keys.F6 And BankPanel.Visible = True Then
            Call MOPBankSaveBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F6 And MixPanel.Visible = True Then
            Call MOPMixButton_Click(sender, e)
        End If
        End If

        If e.Alt = True AndAlso e.KeyCode = Keys.C Then
            Call MOPCashBtn_Click(sender, e)
        End If
        If e.Alt = True AndAlso e.KeyCode = Keys.R Then
            Call MOPCreditMenueBtn_Click(sender, e)
        End If

        If e.Alt = True AndAlso e.KeyCode = Keys.B Then
            Call MOPBankMenueBtn_Click(sender, e)
        End If
        If e.Alt = True AndAlso e.KeyCode = Keys.M Then
            Call MopMixedButton_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape And Button5.Enabled Then
            Call Button5_Click(sender, e)

        End If

    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint

    End Sub

    ''' <summary>
    ''' Shows the ShortKeyTxt text in a message box; pressing OK does nothing further.
    ''' </summary>
    Private Sub ShortKeysBtn_Click(sender As Object, e As EventArgs) Handles ShortKeysBtn.Click
        Dim result = MsgBox(ShortKeyTxt.Text, MsgBoxStyle.OkOnly, "Short Keys")
        If result = MsgBoxResult.Ok Then


        End If
    End Sub
End Class
