Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class NetProfitFrm
    Inherits System.Windows.Forms.Form

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs)
        ' Val turns an empty or non-numeric counter into 0, so the count restarts from 1 rather
        ' than throwing.
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        ' The string is compared as a number, so the form closes on the fifth tick after the timer
        ' is enabled.
        If (ViewPermissionclose.Text = 5) Then
            Me.Close()
        End If
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub NetProfitFrm_Activated(sender As Object, e As EventArgs)
        ' Quotes are doubled so a user or screen name containing an apostrophe does not break the
        ' filter expression. The filter is set before PerViewTextBox is read below.
        My.Forms.Form1.UserPermissionsBindingSource.Filter = "UserName = '" + My.Forms.Form1.UserLabel.Text.Replace("'", "''") + "'and PerVoucher ='" + HeddNameLabel.Text.Replace("'", "''") + "'"
        ' Activated runs each time the form regains focus, so this check repeats on every
        ' activation.
        If (My.Forms.Form1.PerViewTextBox.Text = "Block") Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If
    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick

    End Sub

    Private Sub LedgerMasterDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMasterDataGridView.CellContentClick

    End Sub

    Private Sub LedgerMasterDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles LedgerMasterDataGridView.DoubleClick

        Me.Cursor = Cursors.WaitCursor
        ' Column 2 holds the voucher type and column 1 the voucher number.
        VcName.Text = CStr(LedgerMasterDataGridView.CurrentRow.Cells(2).Value)
        VCNo.Text = CStr(LedgerMasterDataGridView.CurrentRow.Cells(1).Value)
        ' Only these three voucher types open a window; other types are ignored.
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Then
            ' My.Forms keeps one default PaymentFrm2, so repeated double-clicks reuse the same
            ' window.
            My.Forms.PaymentFrm2.MdiParent = My.Forms.Form1
            My.Forms.PaymentFrm2.Show()
            ' These values are set after Show, so the form's Load has already run when they
            ' arrive.
            My.Forms.PaymentFrm2.HedderLabel.Text = VcName.Text
            My.Forms.PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView2.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = CStr(DataGridView2.CurrentRow.Cells(2).Value)
        VCNo.Text = CStr(DataGridView2.CurrentRow.Cells(1).Value)
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Then
            My.Forms.PaymentFrm2.MdiParent = My.Forms.Form1
            My.Forms.PaymentFrm2.Show()
            My.Forms.PaymentFrm2.HedderLabel.Text = VcName.Text
            My.Forms.PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

        ' Unlike the other grids, this one opens the voucher on a single content click.
        Me.Cursor = Cursors.WaitCursor
        VcName.Text = CStr(DataGridView3.CurrentRow.Cells(2).Value)
        VCNo.Text = CStr(DataGridView3.CurrentRow.Cells(1).Value)
        If VcName.Text = "Receipt" Or VcName.Text = "Payment" Or VcName.Text = "Contra" Then
            My.Forms.PaymentFrm2.MdiParent = My.Forms.Form1
            My.Forms.PaymentFrm2.Show()
            My.Forms.PaymentFrm2.HedderLabel.Text = VcName.Text
            My.Forms.PaymentFrm2.VCNoTxt.Text = VCNo.Text
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub NetProfitFrm_Closed(sender As Object, e As EventArgs)
        ' Stops the counter so the timer does not keep ticking after the form has closed.
        ViewPerTimer.Enabled = False
    End Sub
End Class
