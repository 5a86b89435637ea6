''' <summary>
''' Lets the user pick a ledger head and a period, then opens either a period ledger report or a
''' bill-wise report, and can also work out an opening balance. Load points four table adapters at
''' the connection string held on LoadingFrm and fills their tables. ViewReport saves the chosen
''' period, checks the user's permission through Form1, then filters HeadReportFrm2's two ledger
''' sources to the earlier and the chosen period. Button1 sums the ledger entries dated before a
''' chosen day and adds an Opening row carrying their difference.
''' </summary>
Public Class HedRptSecletorFrm
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ' To move form when titlebar is clicked
    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, taken on MouseDown. For example, with
    ''' Left 100 and cursor X 150, mousex is 50, so moving the cursor to 170 sets Left to 120 and
    ''' the form does not jump.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Panel1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub

    Private Sub HedRptSecletorFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The report period text and the opening row take picker Text, so they depend on this
        ' short-date format.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter gets the connection string before any Fill below runs.
        Me.ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)


    End Sub

    Private Sub HedRptSecletorFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape over the whole form each time it is activated, so it matches the
        ' form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        ' Validate and EndEdit push the copied value into the bound row, so that Update can write
        ' it to the database.
        RPTGenTimeDateTimePicker.Value = DateTimePicker3.Value
        Me.Validate()
        Me.RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(Me.RPDataDataSet)
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        If (RadioButton1.Checked = True) Then
            ' The period text is saved before the permission check, so it is stored even when
            ' access is denied.
            ReportFromAndToTextBox.Text = NewFrom.Text & " To " & NewTo.Text
            Me.Validate()
            Me.ReportFromAndToTblBindingSource.EndEdit()
            Me.ReportFromAndToTblTableAdapter.Update(Me.RPDataDataSet)
            ' Filters Form1's permission rows to this user and the heading in HeddNameLabel; the
            ' value shown in PerViewTextBox then decides access.
            RetailPlus.Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text & "'and PerVoucher ='" & HeddNameLabel.Text & "'"
            If RetailPlus.Form1.PerViewTextBox.Text = "Block" Then
                MsgBox("User Permission Denied")
            Else

                Cursor = Cursors.WaitCursor
                ' The earlier period ends the day before the chosen one starts, so NewFrom on the
                ' 10th gives OldTo on the 9th and the two filters never overlap.
                OldTo.Value = NewFrom.Value.AddDays(-1)

                ' Dates use MM/dd/yyyy with the invariant culture because # date literals in
                ' filter expressions read month first. Apostrophes in the ledger name are doubled
                ' so the quoted string stays valid.
                RetailPlus.HeadReportFrm2.LedgerMasterBindingSource.Filter = "LedDate >= #" & OldFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and LedDate <= #" & OldTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and LedName ='" & ComboBox1.Text.Replace("'", "''") & "'"
                RetailPlus.HeadReportFrm2.LedgerMasterBindingSource1.Filter = "LedDate >= #" & NewFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and LedDate <= #" & NewTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and LedName ='" & ComboBox1.Text.Replace("'", "''") & "'"
                RetailPlus.HeadReportFrm2.TextBox1.Text = ComboBox1.Text
                RetailPlus.HeadReportFrm2.MdiParent = RetailPlus.Form1
                RetailPlus.HeadReportFrm2.Width = RetailPlus.Form1.Width - 75
                RetailPlus.HeadReportFrm2.Height = RetailPlus.Form1.Height - 125
                RetailPlus.HeadReportFrm2.StartPosition = FormStartPosition.CenterScreen
                RetailPlus.HeadReportFrm2.Show()

                Cursor = Cursors.Default
            End If
        End If
        ' This check is separate from RadioButton1. The bill-wise report opens only when the
        ' ledger type is CUSTOMER or SUPPLIER.
        If (RadioButton2.Checked = True) Then
            If LedgerTypeTextBox.Text = "CUSTOMER" Or LedgerTypeTextBox.Text = "SUPPLIER" Then

                RetailPlus.BillWiseRpt.MdiParent = RetailPlus.Form1
                RetailPlus.BillWiseRpt.Show()

            Else
                MsgBox("Please Select Customer or Supplier Head")

            End If

        End If
        End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The opening balance covers every entry up to the day before DateTimePicker1.
        DateTimePicker4.Value = DateTimePicker1.Value.AddDays(-1)
            LedgerMasterBindingSource.Filter = "LedDate <= #" & DateTimePicker4.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and LedName = '" & ComboBox1.Text.Replace("'", "''") & "'"

            Dim i As Integer
            Dim A As String

            A = 0

            ' Totals column 6 over the filtered grid rows, then column 7 below it. The opening
            ' balance is their difference, so 500 and 200 give 300.
            For i = 0 To LedgerMasterDataGridView.RowCount - 1
                A = A + LedgerMasterDataGridView.Rows(i).Cells(6).Value
            Next i
            TextBox1.Text = A

            Dim B As String
            B = 0

            For i = 0 To LedgerMasterDataGridView.RowCount - 1
                B = B + LedgerMasterDataGridView.Rows(i).Cells(7).Value
            Next i
            TextBox2.Text = B

            TextBox3.Text = Val((TextBox1.Text)) - Val((TextBox2.Text))

            ' AddNew makes the new row current. Its date comes from the picker's Text, which is
            ' why Load sets the short-date format.
            LedgerMasterBindingSource.AddNew()
            LedgerMasterDataGridView.CurrentRow.Cells(3).Value = DateTimePicker1.Text
            LedgerMasterDataGridView.CurrentRow.Cells(9).Value = "Opening"
            LedgerMasterDataGridView.CurrentRow.Cells(8).Value = TextBox3.Text

    End Sub

  
    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub
End Class
