Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    Private Sub ExtraAccBtn_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub ValueTxt_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Presets a minus Discount entry and focuses the amount box; the amount is left for the user
    ''' to type.
    ''' </summary>
    Private Sub DiscountBtn_Click_1(sender As Object, e As EventArgs) Handles DiscountBtn.Click
        LedgerHeadCmbo.Text = "Discount"
        PlMinCmbo.Text = "-"
        ExAccAmtTxt.Focus()
    End Sub

    ''' <summary>
    ''' Same as Discount but under Round Off; any amount already typed is kept, not cleared.
    ''' </summary>
    Private Sub RoundOffBtn_Click(sender As Object, e As EventArgs) Handles RoundOffBtn.Click
        LedgerHeadCmbo.Text = "Round Off"
        PlMinCmbo.Text = "-"
        ExAccAmtTxt.Focus()
    End Sub

    Private Sub btnThrow_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the voucher of this number and type: its lines, header, postings and extra accounts.
    ''' A text that is no number (empty too) matches no voucher.
    ''' </summary>
    Private Sub VcNoMain_TextChanged(sender As Object, e As EventArgs) Handles VcNoMain.TextChanged
        ' Text that does not parse as an Integer is replaced by "-1" in every filter. So "12"
        ' stays "12", while "12a" and "" both become "-1".
        Dim vc As String = If(Integer.TryParse(VcNoMain.Text, Nothing), VcNoMain.Text, "-1")
        ' The form's caption serves as the voucher mode; MainRepoartFrm sets it from VcName before
        ' showing the form.
        Dim mode As String = Me.Text.Replace("'", "''")
        MainBindingSource.Filter = "MPurInv = '" & vc & "'and MVoucherMode ='" & mode & "'"
        MainSingleBindingSource.Filter = "MSPurInv = '" & vc & "'and MSVoucherMode ='" & mode & "'"
        ' Splits the voucher's ledger postings in two. Rows with the narration ExtraAccounts go to
        ' LedgerMasterBindingSource1, and all others go here, including rows with no narration,
        ' through IsNull.
        LedgerMasterBindingSource.Filter = "LedVno = '" & vc & "' and LedVtype = '" & mode & "' and IsNull(LedNarration, '') <> 'ExtraAccounts'"
        LedgerMasterBindingSource1.Filter = "LedVno = '" & vc & "' and LedVtype = '" & mode & "' and LedNarration = 'ExtraAccounts'"
        ' If the filter leaves no row, the header fields keep whatever values they held before.
        If MainSingleDataGridView.CurrentRow Is Nothing Then Exit Sub
        With MainSingleDataGridView.CurrentRow
            ' The cells are read by fixed position, so the grid's column order has to match these
            ' indexes. Appending "" turns an empty database value into an empty string; the date
            ' and time cells are assigned without it.
            ReferMain.Text = .Cells(1).Value & ""
            DatePicMain.Value = .Cells(2).Value
            TimePicMain.Value = .Cells(3).Value
            PartyMain.Text = .Cells(4).Value & ""
            EmployeeMain.Text = .Cells(6).Value & ""
            MarrationMain.Text = .Cells(7).Value & ""
            TotalTaxTxt.Text = .Cells(8).Value & ""
            TotalBillAmt.Text = .Cells(9).Value & ""
            PurBillDiscountTextBox.Text = .Cells(10).Value & ""
            BillAmountNet.Text = .Cells(11).Value & ""
            TaxNoTXT.Text = .Cells(23).Value & ""
            DiscPerTxt.Text = .Cells(38).Value & ""
        End With
    End Sub

    ''' <summary>
    ''' Splits FullAmtTxt one character per tick into MajorTxt and MinorTxt, then writes the amount
    ''' in words into InWords.
    ''' </summary>
    Private Sub inwordsseperatetimer_Tick(sender As Object, e As EventArgs) Handles inwordsseperatetimer.Tick
        If FullAmtTxt.Text = "" Then Exit Sub
        ' For "125.50" the length is 6, so LenTextBox holds 5, LoadLetterTxt takes "1", and
        ' FullAmtTxt becomes "25.50".
        LenTextBox.Text = Len(FullAmtTxt.Text) - 1
        LoadLetterTxt.Text = Microsoft.VisualBasic.Left(FullAmtTxt.Text, 1)
        RightTextBox.Text = Microsoft.VisualBasic.Right(FullAmtTxt.Text, Val(LenTextBox.Text))
        FullAmtTxt.Text = RightTextBox.Text
        If LoadLetterTxt.Text <> "." Then
            ' MajorTxt and MinorTxt are only appended to and finddot only set here, so they need
            ' to start empty and not YES for each new amount. For "125.50", MajorTxt ends as "125"
            ' and MinorTxt as "50".
            If finddot.Text = "YES" Then
                MinorTxt.Text = MinorTxt.Text + LoadLetterTxt.Text
            Else
                MajorTxt.Text = MajorTxt.Text + LoadLetterTxt.Text
            End If
        End If
        If LoadLetterTxt.Text = "." Then finddot.Text = "YES"
        ' Conversion runs only on the tick that consumes the last character.
        If FullAmtTxt.Text <> "" Then Exit Sub

        inwordsseperatetimer.Enabled = False
        If MajorTxt.Text = String.Empty Then
            InWordsMajorTxt.Text = String.Empty
            Exit Sub
        End If
        ' Only the modes International and Asian produce words; any other mode leaves
        ' InWordsMajorTxt as it was.
        If Form1.InwModeTextBox.Text = "International" Then InWordsMajorTxt.Text = New Converter(CLng(MajorTxt.Text), Converter.ConvertStyle.English).Convert()
        If Form1.InwModeTextBox.Text = "Asian" Then InWordsMajorTxt.Text = New Converter(CLng(MajorTxt.Text), Converter.ConvertStyle.Asian).Convert()
        ' The minor digits are converted as written, so "125.5" gives minor 5, and "125.00" gives
        ' no minor part.
        If Val(MinorTxt.Text) > 0 Then
            If Form1.InwModeTextBox.Text = "International" Then InWordsMinor.Text = New Converter(CLng(MinorTxt.Text), Converter.ConvertStyle.English).Convert()
            If Form1.InwModeTextBox.Text = "Asian" Then InWordsMinor.Text = New Converter(CLng(MinorTxt.Text), Converter.ConvertStyle.Asian).Convert()
            InWords.Text = (InWordsMajorTxt.Text + " " + Form1.MajorCurrTextBox.Text + " And " + InWordsMinor.Text + " " + Form1.MinorCurrTextBox.Text + " Only")
        Else
            InWords.Text = (InWordsMajorTxt.Text + " " + Form1.MajorCurrTextBox.Text + " Only")
        End If
    End Sub

End Class
