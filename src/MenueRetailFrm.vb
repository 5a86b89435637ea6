' Acts as a retail menu whose panels take turns in the same area. The delete button swaps the
' transaction panel against the logo panel and hides the other panels. Each transaction button
' opens MainTransaction as an MDI child of Form1. These buttons differ only in the caption and the
' code they write into INOUTText. Afterwards each one closes the transaction panel and shows the
' logo again.
Partial Public Class MenueRetailFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Whenever this form gains focus, it moves itself behind its sibling windows.
    ''' </summary>
    Private Sub MenueRetailFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.SendToBack()
    End Sub
    Private Sub MenueRetailFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LogoPnl.Dock = DockStyle.Fill

    End Sub


    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click

        ' The other panels are hidden first, so afterwards only the transaction panel or the logo
        ' can show.
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        ' A second click closes the transaction panel and restores the logo. A first click leaves
        ' the logo hidden and makes the transaction panel fill the form.
        If TransactionPNL.Visible = True Then
            TransactionPNL.Visible = False
            LogoPnl.Visible = True
        Else
            TransactionPNL.Visible = True
            TransactionPNL.Dock = DockStyle.Fill


        End If

    End Sub

    Private Sub TransactionPNL_Paint(sender As Object, e As PaintEventArgs) Handles TransactionPNL.Paint

    End Sub
    Private Sub SalesBtn_Click(sender As Object, e As EventArgs) Handles SalesBtn.Click
        Me.Cursor = Cursors.WaitCursor
        ' MainTransaction is the default instance, so while it stays open, each button retitles
        ' and recodes that one window rather than opening another.
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Sales"
        ' The other buttons write IN, SRIN, PROUT, NOOUT or NOIN here instead.
        MainTransaction.INOUTText.Text = "OUT"
        MainTransaction.Show()
        ' Once the transaction form is shown, the menu falls back to the logo.
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseBtn_Click(sender As Object, e As EventArgs) Handles PurchaseBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Purchase"
        MainTransaction.INOUTText.Text = "IN"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub SalesRtnBtn_Click(sender As Object, e As EventArgs) Handles SalesRtnBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Sales Return"
        MainTransaction.INOUTText.Text = "SRIN"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    Private Sub PurchaseRtnBtn_Click(sender As Object, e As EventArgs) Handles PurchaseRtnBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Purchase Return"
        MainTransaction.INOUTText.Text = "PROUT"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default

    End Sub

    Private Sub SalesOrderBtn_Click(sender As Object, e As EventArgs) Handles SalesOrderBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Sales Order"
        MainTransaction.INOUTText.Text = "NOOUT"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Follows the same steps as the sales button, with its own caption and the NOIN code.
    ''' </summary>
    Private Sub PurchaseOrderBtn_Click(sender As Object, e As EventArgs) Handles PurchaseOrderBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MainTransaction.MdiParent = Form1
        MainTransaction.Text = "Purchase Order"
        MainTransaction.INOUTText.Text = "NOIN"
        MainTransaction.Show()
        TransactionPNL.Visible = False
        LogoPnl.Visible = True
        Cursor = Cursors.Default
    End Sub
End Class
