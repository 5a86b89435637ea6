' Toolbar handlers for a payment voucher form. Print saves the voucher title and opens the print
' form. Delete clears both bound grids and saves them. Remove-row renumbers and re-totals the
' remaining lines, then starts a timer that rebuilds the amount in words. Attach opens the
' documents dialog, and a second timer closes the form. Most handlers end by hiding FormStrip, and
' the GoTo labels let refused or empty cases reach that step too. The words timer depends on
' fields that Button8 clears before enabling it, so that order must be kept.
Partial Public Class PaymentFrm2
    Inherits System.Windows.Forms.Form

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Form1.PerPrintTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            GoTo dontprint
        End If
        If PmrRcptMainDataGridView.RowCount = "0" Then
            MsgBox("Table Is Empty - Please use add to list button first")
            GoTo dontprint
        End If

        ' The title and voucher number are copied out before the save, so
        ' InvtitleTableAdapter.Update writes the current header and Form1 holds the voucher number
        ' when the print form opens.
        InvTittleTextBox.Text = HedderLabel.Text
        Form1.TempVCINVNo.Text = VCNoTxt.Text
        Me.Validate()
        Me.InvtitleBindingSource.EndEdit()
        Me.InvtitleTableAdapter.Update(Me.RPDataDataSet)
        ' The print form is shown as an MDI child of Form1 and is not modal, so this handler
        ' returns straight away.
        PmtRptPrintForm.MdiParent = Form1
        PmtRptPrintForm.Show()
dontprint:
        FormStrip.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Form1.PerDeleteTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            GoTo handler
        End If
        If PmrRcptMainDataGridView.RowCount = "0" Then
            MsgBox("Table Is Empty - Please use add to list button first")
            GoTo handler
        End If

        If PmrRcptMainDataGridView.RowCount = "0" Then
            MsgBox("Table Is Empty - Please use add to list button first")
            GoTo handler
        End If

        ' RemoveAt(0) runs Rows.Count - 1 times and leaves only the last row. For example, 4 rows
        ' run the loop from 0 to 2, three removals.
        Dim Pointer1 As Integer
        For Pointer1 = 0 To LedgerMasterDataGridView.Rows.Count - 2
            LedgerMasterDataGridView.Rows.RemoveAt(0)
        Next

        ' AddNew adds a row, and its cells from 2 to 9 are set to "0" and the voucher date before
        ' the grid is cut down to its last row.
        PmrRcptMainBindingSource.AddNew()
        PmrRcptMainDataGridView.CurrentRow.Cells(2).Value = "0"
        PmrRcptMainDataGridView.CurrentRow.Cells(3).Value = VCDate.Text
        PmrRcptMainDataGridView.CurrentRow.Cells(4).Value = "0"
        PmrRcptMainDataGridView.CurrentRow.Cells(5).Value = "0"
        PmrRcptMainDataGridView.CurrentRow.Cells(6).Value = "0"
        PmrRcptMainDataGridView.CurrentRow.Cells(7).Value = "0"
        PmrRcptMainDataGridView.CurrentRow.Cells(8).Value = "0"
        PmrRcptMainDataGridView.CurrentRow.Cells(9).Value = "0"

        Dim pointer2 As Integer
        For pointer2 = 0 To PmrRcptMainDataGridView.Rows.Count - 2
            PmrRcptMainDataGridView.Rows.RemoveAt(0)
        Next
        ' Each grid's edits are ended before its adapter runs, so the removed rows reach the
        ' database. The main table is saved first, then the ledger table.
        Me.Validate()
        PmrRcptMainBindingSource.EndEdit()
        Me.PmrRcptMainTableAdapter.Update(Me.RPDataDataSet)
        Me.Validate()
        LedgerMasterBindingSource.EndEdit()
        LedgerMasterTableAdapter.Update(Me.RPDataDataSet)
        MsgBox("Deleted")
handler:
        FormStrip.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If PmrRcptMainDataGridView.RowCount = "0" Then
            MsgBox("Table Is Empty - Please use add to list button first")
            GoTo donttotalwithout
        End If

        ' After the current line is removed, column 0 is renumbered from 1. Column 7 of every
        ' remaining row is then summed into the net amount.
        PmrRcptMainBindingSource.RemoveCurrent()
        Dim l As String
        Dim sum, y As Integer
        sum = 0
        For sum = 0 To PmrRcptMainDataGridView.RowCount - 1
            PmrRcptMainDataGridView.Rows(sum).Cells(0).Value = sum + 1
        Next
        l = 0
        For y = 0 To ((PmrRcptMainDataGridView.RowCount) - 1)
            l = l + PmrRcptMainDataGridView.Rows(y).Cells(7).Value
        Next
        BillAmountNet.Text = l

        ' Only the values "2" to "5" change the format. The n format adds group separators, and
        ' the Replace strips commas. For example, with "2", 1234.5 becomes "1,234.50" and then
        ' "1234.50".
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
        ' The amount in words is made again from the new total, as AddBtn does.
        LoadLetterTxt.Text = ""
        ' These fields build up state across ticks of the words timer. finddot in particular must
        ' be cleared, or the new digits would all go to the minor part.
        MajorTxt.Text = ""
        MinorTxt.Text = ""
        InWordsMajorTxt.Text = ""
        InWordsMinor.Text = ""
        InWords.Text = ""
        LenTextBox.Text = ""
        finddot.Text = ""
        RightTextBox.Text = ""
        FullAmtTxt.Text = BillAmountNet.Text
        ' The timer does the spelling out, one character per tick, starting from FullAmtTxt.
        inwordsseperatetimer.Enabled = True
donttotalwithout:
        FormStrip.Visible = False
    End Sub


    Private Sub AttachDocBtn_Click(sender As Object, e As EventArgs) Handles AttachDocBtn.Click
        FormStrip.Visible = False
        DocumentsFrm.AttachHead.Text = LedgerCombo.Text
        DocumentsFrm.AttachVcTittle.Text = HedderLabel.Text
        DocumentsFrm.AtcVcnoTxt.Text = VCNoTxt.Text

        DocumentsFrm.AttachHead.Enabled = False
        DocumentsFrm.AttachVcTittle.Enabled = False
        DocumentsFrm.AtcVcnoTxt.Enabled = False
        DocumentsFrm.SrchBtn.Enabled = False
        DocumentsFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each tick takes the first character off FullAmtTxt. Digits before "." go to MajorTxt and
    ''' digits after it to MinorTxt. For example, "1234.50" takes 7 ticks and gives major "1234" and
    ''' minor "50".
    ''' </summary>
    Private Sub inwordsseperatetimer_Tick(sender As Object, e As EventArgs) Handles inwordsseperatetimer.Tick
        If FullAmtTxt.Text = "" Then
            Exit Sub
        Else
            LenTextBox.Text = Len(FullAmtTxt.Text)
            LenTextBox.Text = (Val(LenTextBox.Text)) - 1

            LoadLetterTxt.Text = Microsoft.VisualBasic.Left(FullAmtTxt.Text, 1)

            ' Right with length minus 1 keeps everything after the first character. A
            ' one-character amount leaves an empty string, which ends the loop on this same tick.
            RightTextBox.Text = Microsoft.VisualBasic.Right(FullAmtTxt.Text, Val(LenTextBox.Text))

            FullAmtTxt.Text = RightTextBox.Text

            If LoadLetterTxt.Text <> "." Then
                If finddot.Text = "YES" Then
                    MinorTxt.Text = MinorTxt.Text + LoadLetterTxt.Text
                Else
                    MajorTxt.Text = MajorTxt.Text + LoadLetterTxt.Text
                End If
            End If

            If LoadLetterTxt.Text = "." Then
                finddot.Text = "YES"
            End If

            ' The timer stops once the text is used up, and only then are the collected parts
            ' turned into words.
            If FullAmtTxt.Text = "" Then
                inwordsseperatetimer.Enabled = False

                If MajorTxt.Text = String.Empty Then
                    InWordsMajorTxt.Text = String.Empty
                    GoTo skipminor
                Else
                    ' CLng needs MajorTxt to hold only the collected characters as a number.
                    Dim input As Long = CLng(MajorTxt.Text)
                    ' If InwModeTextBox holds neither "International" nor "Asian", the words
                    ' fields stay as they were cleared.
                    If Form1.InwModeTextBox.Text = "International" Then
                        InWordsMajorTxt.Text = New Converter(input, Converter.ConvertStyle.English).Convert()
                    End If

                    If Form1.InwModeTextBox.Text = "Asian" Then
                        InWordsMajorTxt.Text = New Converter(input, Converter.ConvertStyle.Asian).Convert()
                    End If
                End If

                ' A minor part of zero, such as "00", is not spelled out, and the sentence then
                ' names only the major currency.
                If Val(MinorTxt.Text) > 0 Then
                    If MinorTxt.Text = String.Empty Then
                        InWordsMinor.Text = String.Empty
                        GoTo skipminor
                    Else
                        Dim input As Long = CLng(MinorTxt.Text)
                        If Form1.InwModeTextBox.Text = "International" Then
                            InWordsMinor.Text = New Converter(input, Converter.ConvertStyle.English).Convert()
                        End If

                        If Form1.InwModeTextBox.Text = "Asian" Then
                            InWordsMinor.Text = New Converter(input, Converter.ConvertStyle.Asian).Convert()
                        End If
                    End If
                End If

                If Val(MinorTxt.Text) > 0 Then
                    InWords.Text = (InWordsMajorTxt.Text + " " + Form1.MajorCurrTextBox.Text + " And " + InWordsMinor.Text + " " + Form1.MinorCurrTextBox.Text + " Only")
                Else
                    InWords.Text = (InWordsMajorTxt.Text + " " + Form1.MajorCurrTextBox.Text + " Only")
                End If
' An empty major part jumps here, so InWords keeps the value it had before, which Button8 clears.
skipminor:
            End If

        End If
    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ' The counter is held in the label's text and goes up by one each tick. On the fifth tick
        ' the form closes.
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        If ViewPermissionclose.Text = 5 Then
            Me.Close()
        End If
    End Sub
End Class
