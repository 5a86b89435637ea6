''' <summary>
''' Totals the tax on sales and purchase vouchers between two dates. Load fills MainSingle from
''' LoadingFrm's connection text and runs the report once with the pickers' starting dates. View
''' Report filters the rows by voucher mode and date, sorts them, and sums column 6 into output tax
''' for the sales kinds and input tax for purchases, taking returns off each. The totals are
''' formatted with Form1's decimal-place setting.
''' </summary>
Public Class TaxReport
    Dim drag As Boolean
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
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub TaxReport_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub TaxReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        ViewReport_Click(sender, e)
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        MainSingleBindingSource.Filter = "MSVoucherMode IN ('Sales','Cash Memo','POS','Services','Sales Return','Purchase','Purchase Return') and MSDate >= '" & DateTimePicker1.Text & "'and MSDate <='" & DateTimePicker2.Text & "'"
        MainSingleDataGridView.Sort(MainSingleDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Dim OutTax, InTax, tax As Double
        Dim vc As String
        ' Column 1 holds the voucher mode and column 6 the tax, read from the grid after it is
        ' filtered and sorted.
        For i As Integer = 0 To MainSingleDataGridView.RowCount - 1
            vc = MainSingleDataGridView.Rows(i).Cells(1).Value.ToString
            ' Val reads an empty or non-numeric cell as 0, so such a row adds nothing.
            tax = Val(MainSingleDataGridView.Rows(i).Cells(6).Value.ToString)
            If vc = "Purchase" Then InTax = InTax + tax
            If vc = "Purchase Return" Then InTax = InTax - tax
            If vc = "Sales Return" Then OutTax = OutTax - tax
            If vc = "Sales" Or vc = "Cash Memo" Or vc = "POS" Or vc = "Services" Then OutTax = OutTax + tax
        Next
        OutTaxTxt.Text = Format(OutTax, "N" & Form1.DecimalPlTextBox.Text)
        InTaxTxt.Text = Format(InTax, "N" & Form1.DecimalPlTextBox.Text)
        ' Net is output minus input. Sales tax of 100, a sales return of 10 and purchase tax of 60
        ' give 90 out, 60 in and a net of 30, shown as 30.00 with "N2".
        NetTaxTxt.Text = Format(OutTax - InTax, "N" & Form1.DecimalPlTextBox.Text)
    End Sub
End Class
