' Shows a payment, receipt or contra voucher in a ReportViewer and lets the user choose and save
' its report template. On load, every table adapter gets the connection string held by LoadingFrm
' and the dataset is filled. Each activation refills the title and main tables, filters
' MainLastINV by the mode in InvTittleTextBox, copies the voucher number from Form1 into TextBox1
' and lists the .rdlc templates. Editing TextBox1 filters the voucher rows by number and mode and
' refreshes the report. Choosing a template or printing writes the chosen design name back through
' the MainLastINV adapter.
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class PmtRptPrintForm

    Private Sub PmtRptPrintForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the current Windows user's short date pattern as day/month/year on every load, so
        ' the change applies to that user beyond this form.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection strings are set before any Fill below, because each Fill uses its
        ' adapter's connection. Invtitle gets its connection here but is filled only in Activated.
        PmtRcptSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        InvtitleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.PmtRcptSingleTableAdapter.Fill(Me.RPDataDataSet.PmtRcptSingle)
        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Quotes are doubled so a value such as O'Neil becomes 'O''Neil' and does not end the
        ' literal early. The main table matches the title text on PRVcMode, while the single table
        ' matches it on PRVcType.
        Me.PmrRcptMainBindingSource.Filter = "PRVcNo = '" & Replace(Me.TextBox1.Text, "'", "''") & "'and PRVcMode ='" & Replace(InvTittleTextBox.Text, "'", "''") & "'"
        Me.PmtRcptSingleBindingSource.Filter = "PRVcNo = '" & Replace(Me.TextBox1.Text, "'", "''") & "' and PRVcType = '" & Replace(InvTittleTextBox.Text, "'", "''") & "'"
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub PmtRptPrintForm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Only these three titles bring PaymentFrm2 back as an MDI child of Form1. Any other title
        ' closes this form without reopening anything.
        If InvTittleTextBox.Text = "Payment" Or InvTittleTextBox.Text = "Receipt" Or InvTittleTextBox.Text = "Contra" Then
            PaymentFrm2.HedderLabel.Text = Me.InvTittleTextBox.Text
            PaymentFrm2.MdiParent = Form1
            PaymentFrm2.Show()
        End If

    End Sub

    Private Sub PmtRptPrintForm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' These tables are refilled each time the form regains focus, so rows changed since load
        ' are picked up.
        InvtitleTableAdapter.Fill(Me.RPDataDataSet.Invtitle)
        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)

        Me.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & Replace(InvTittleTextBox.Text, "'", "''") & "'"
        ' When the number differs from the current text, TextChanged runs and applies the voucher
        ' filters.
        Me.TextBox1.Text = Form1.TempVCINVNo.Text

        ComboBox2.Items.Clear()
        Dim strDirectory As String = My.Application.Info.DirectoryPath & "\Templates\Vouchers"
        ' The folder is resolved against the program folder. GetFiles throws if it is missing,
        ' and it lists only .rdlc report templates.
        Dim Files As String() = System.IO.Directory.GetFiles(strDirectory, "*.rdlc")
        For Each Filelist As String In Files
            Me.ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(Filelist))
        Next
        ' When CheckBox1 is checked, the report is loaded from the stored default design name.
        ' Otherwise the viewer keeps its current report.
        If CheckBox1.Checked = True Then
            Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Vouchers\" & DefVoucherDesignTextBox.Text & ".rdlc"

        End If

        ReportViewer1.RefreshReport()
        ComboBox2.Text = DefVoucherDesignTextBox1.Text
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If CheckBox1.Checked = True Then
            ' For example, picking Classic loads Templates\Vouchers\Classic.rdlc and stores
            ' Classic as the default design. Validate and EndEdit commit the bound value to the
            ' dataset before Update saves it.
            DefVoucherDesignTextBox.Text = ComboBox2.Text
            Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Vouchers\" & DefVoucherDesignTextBox.Text & ".rdlc"
            ReportViewer1.RefreshReport()
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        End If
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' After the print dialog closes, the combo's choice is saved as the default design whether
        ' or not CheckBox1 is checked.
        ReportViewer1.PrintDialog()
        Me.DefVoucherDesignTextBox.Text = Me.ComboBox2.Text
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The print button's visibility serves as the toggle state. When it is hidden, every
        ' toolbar part is shown; otherwise every part is hidden.
        If ReportViewer1.ShowPrintButton = False Then
            ReportViewer1.ShowBackButton = True
            ReportViewer1.ShowContextMenu = True
            ReportViewer1.ShowCredentialPrompts = True
            ReportViewer1.ShowDocumentMapButton = True
            ReportViewer1.ShowExportButton = True
            ReportViewer1.ShowFindControls = True
            ReportViewer1.ShowPageNavigationControls = True
            ReportViewer1.ShowParameterPrompts = True
            ReportViewer1.ShowPrintButton = True
            ReportViewer1.ShowProgress = True
            ReportViewer1.ShowPromptAreaButton = True
            ReportViewer1.ShowRefreshButton = True
            ReportViewer1.ShowStopButton = True
            ReportViewer1.ShowToolBar = True
            ReportViewer1.ShowZoomControl = True
        Else
            ReportViewer1.ShowBackButton = False
            ReportViewer1.ShowContextMenu = False
            ReportViewer1.ShowCredentialPrompts = False
            ReportViewer1.ShowDocumentMapButton = False
            ReportViewer1.ShowExportButton = False
            ReportViewer1.ShowFindControls = False
            ReportViewer1.ShowPageNavigationControls = False
            ReportViewer1.ShowParameterPrompts = False
            ReportViewer1.ShowPrintButton = False
            ReportViewer1.ShowProgress = False
            ReportViewer1.ShowPromptAreaButton = False
            ReportViewer1.ShowRefreshButton = False
            ReportViewer1.ShowStopButton = False
            ReportViewer1.ShowToolBar = False
            ReportViewer1.ShowZoomControl = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PrintSettingsFrm.Show()
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load


    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' ShowDialog blocks this form until InvoiceDesigns closes. The template list is rebuilt
        ' the next time Activated runs.
        InvoiceDesigns.ShowDialog()
    End Sub
End Class
