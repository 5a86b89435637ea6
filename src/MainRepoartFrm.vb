''' <summary>
''' Lists the vouchers of one voucher mode and date range, totals their amount columns, and opens a
''' double-clicked voucher in MainTransaction. MainRepoartSelectorFrm sets HeddNameLabel, VcName and
''' the MainSingleBindingSource filter before calling Show, so Load runs with those already in
''' place. Panel1 serves as a drag handle: MouseDown records the cursor's offset in drag, mousex and
''' mousey, MouseMove reads it, and MouseUp clears it. Activated stretches RectangleShape2 over the
''' form.
''' </summary>
Public Class MainRepoartFrm
    ''' <summary>
    ''' True only between a MouseDown and a MouseUp on Panel1; mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner, taken at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            ' Keeps the offset taken at MouseDown. For example, with Left 100 and the cursor at X
            ' 130 on press, mousex is 30, so moving the cursor to X 250 puts Left at 220.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        ' Both the cursor and the form position are in screen coordinates, so the offset is
        ' correct wherever on Panel1 the press lands.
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

    Private Sub MainRepoartFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the rectangle follows the form's current size rather than
        ' its design size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub MainRepoartFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string comes from LoadingFrm and has to be set before Fill opens the
        ' connection.
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        MainSingleDataGridView.Sort(MainSingleDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' Sums columns 3 to 6 (total, tax, discount, net) over every grid row. Val reads only the
        ' leading number of the text, so "12abc" counts as 12 and text with no leading number
        ' counts as 0.
        Dim tot, tax, disc, net As Double
        For i As Integer = 0 To MainSingleDataGridView.RowCount - 1
            tot = tot + Val(MainSingleDataGridView.Rows(i).Cells(3).Value.ToString)
            tax = tax + Val(MainSingleDataGridView.Rows(i).Cells(4).Value.ToString)
            disc = disc + Val(MainSingleDataGridView.Rows(i).Cells(5).Value.ToString)
            net = net + Val(MainSingleDataGridView.Rows(i).Cells(6).Value.ToString)
        Next
        ' Builds the format from Form1's decimal places. With "2" the format is "N2", so 1234.5
        ' shows as 1,234.50, with separators set by the current culture.
        TotalTxt.Text = Format(tot, "N" & Form1.DecimalPlTextBox.Text)
        TaxTxt.Text = Format(tax, "N" & Form1.DecimalPlTextBox.Text)
        DiscTxt.Text = Format(disc, "N" & Form1.DecimalPlTextBox.Text)
        NetTxt.Text = Format(net, "N" & Form1.DecimalPlTextBox.Text)
    End Sub

    Private Sub MainSingleDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainSingleDataGridView.DoubleClick
        If MainSingleDataGridView.CurrentRow Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Column 1 of the current row is taken as the voucher number.
        VCNo.Text = MainSingleDataGridView.CurrentRow.Cells(1).Value.ToString
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = VcName.Text
        ' OUT is the default. The checks below replace it for the named voucher types, and any
        ' other VcName keeps OUT.
        MainTransaction.INOUTText.Text = "OUT"
        If VcName.Text = "Purchase" Or VcName.Text = "Opening Stock" Or VcName.Text = "Stock Adjustment(Stock In)" Or VcName.Text = "Receipt Note" Then
            MainTransaction.INOUTText.Text = "IN"
        End If
        If VcName.Text = "Sales Return" Then
            MainTransaction.INOUTText.Text = "SRIN"
        End If
        If VcName.Text = "Purchase Return" Then
            MainTransaction.INOUTText.Text = "PROUT"
        End If
        If VcName.Text = "Sales Order" Or VcName.Text = "Quotation" Then
            MainTransaction.INOUTText.Text = "NOOUT"
        End If
        If VcName.Text = "Purchase Order" Then
            MainTransaction.INOUTText.Text = "NOIN"
        End If
        ' The voucher number is written to VcnoSearch only after Show has returned.
        MainTransaction.Show()
        MainTransaction.Panel8.Visible = True
        MainTransaction.VcnoSearch.Text = VCNo.Text
        Me.Cursor = Cursors.Default
    End Sub
End Class
