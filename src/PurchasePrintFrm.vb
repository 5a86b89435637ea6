' Prints a purchase invoice through a ReportViewer fed from typed dataset tables. Load points
' every table adapter at one connection string and fills each table. Activated then filters the
' ledger and last-invoice sources, lists printers and .rdlc templates, and copies the invoice
' number from Form1, which filters the invoice rows. Timer1 loads the chosen template after five
' ticks, or Button3 loads it at once. A default template is written back through
' MainLastINVTableAdapter.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32
Imports System.IO
Public Class PurchasePrintFrm

    ''' <summary>
    ''' Only when MainTransaction is still visible does it take this form's voucher title as its
    ''' caption and restart its RefreshTimer.
    ''' </summary>
    Private Sub PurchasePrintFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If MainTransaction.Visible = True Then
            MainTransaction.Text = InvTittleTextBox.Text
            MainTransaction.RefreshTimer.Enabled = True
        End If

    End Sub

    Private Sub PurchasePrintFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the current user's Windows short-date format under Control Panel\International to
        ' day/month/year. The key is user-wide, so other programs running as that user see the
        ' change too.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter reads the same connection string from a text box on LoadingFrm, so that
        ' form must hold it before this one loads, and each string is set before any Fill below.
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerReportTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.InvtitleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        ' Each table is filled in full. Later BindingSource filters only narrow what is shown;
        ' they do not change what was queried.
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
        Me.LedgerReportTableAdapter.Fill(Me.RPDataDataSet.LedgerReport)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.InvtitleTableAdapter.Fill(Me.RPDataDataSet.Invtitle)

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Validate commits pending control edits and EndEdit pushes the current row into the dataset.
    ''' UpdateAll then writes every changed table through TableAdapterManager.
    ''' </summary>
    Private Sub MainBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles MainBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
    ''' <summary>
    ''' This runs every time the form gains focus, so both lists are rebuilt each time. On Error
    ''' skips every later step, so an unexpected error leaves the filters and template choice
    ''' unset.
    ''' </summary>
    Private Sub PurchasePrintFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        On Error GoTo L0
        If Form1.PartyNameTempText.Text <> "" Then
            ' Doubling single quotes keeps a name such as A'B inside one filter literal. An empty
            ' party name falls back to the ledger named Default.
            LedgerNamesMasterBindingSource.Filter = "LedgerName = '" & Form1.PartyNameTempText.Text.Replace("'", "''") & "'"
        Else
            LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Default'"
        End If

        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Show Printer Selection")
        For Each printername As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ComboBox1.Items.Add(printername)
        Next

        ComboBox2.Items.Clear()
        Dim tempFileName As String

        tempFileName = String.Concat(My.Application.Info.DirectoryPath, "\Templates\Invoices")

        If Directory.Exists(tempFileName) Then
            ' Only .rdlc files directly inside Templates\Invoices are listed, by name without
            ' extension; Timer1_Tick and Button3 turn these names back into paths. A missing
            ' folder leaves the list empty.
            For Each foundFile As String In Directory.GetFiles(tempFileName, "*.rdlc")

                ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(foundFile))

            Next
        End If

        MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & InvTittleTextBox.Text.Replace("'", "''") & "'"
        ' When the number differs from the current text, this fires InvTxtSearch_TextChanged,
        ' which filters the invoice rows.
        InvTxtSearch.Text = Form1.TempVCINVNo.Text
        ' Setting the text selects the stored default template in ComboBox2.
        ComboBox2.Text = DefVoucherDesignTextBox.Text


L0:
    End Sub

    Private Sub InvTxtSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles InvTxtSearch.TextChanged
        ' Filters both invoice sources by number and voucher mode. For example, number 105 and
        ' mode Purchase give "MPurInv = '105'and MVoucherMode ='Purchase'".
        MainBindingSource.Filter = "MPurInv = '" & InvTxtSearch.Text.Replace("'", "''") & "'" & "and MVoucherMode" & " ='" & InvTittleTextBox.Text & "'"
        MainSingleBindingSource.Filter = "MSPurInv = '" & InvTxtSearch.Text.Replace("'", "''") & "'" & "and MSVoucherMode" & " ='" & InvTittleTextBox.Text & "'"

    End Sub

    Private Sub PurchasePrintFrm_ChangeUICues(sender As Object, e As UICuesEventArgs) Handles Me.ChangeUICues

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub ViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReport.Click
        ' If saving fails, control jumps to L0, so no print dialog appears and the form stays
        ' open.
        On Error GoTo L0
        ' With CheckBox1 ticked, the selected template is stored as the default before printing.
        If CheckBox1.Checked = True Then
            DefVoucherDesignTextBox.Text = ComboBox2.Text
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        End If


        ' The dialog's result is discarded, so the form closes whether the user printed or
        ' cancelled.
        ReportViewer1.PrintDialog()
        Me.Close()

L0:
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' ShowPrintButton serves as the toggle's state. If it is hidden, every toolbar element is
        ' shown; otherwise every one is hidden, so each click flips them all together.
        If Me.ReportViewer1.ShowPrintButton = False Then
            Me.ReportViewer1.ShowBackButton = True
            Me.ReportViewer1.ShowContextMenu = True
            Me.ReportViewer1.ShowCredentialPrompts = True
            Me.ReportViewer1.ShowDocumentMapButton = True
            Me.ReportViewer1.ShowExportButton = True
            Me.ReportViewer1.ShowFindControls = True
            Me.ReportViewer1.ShowPageNavigationControls = True
            Me.ReportViewer1.ShowParameterPrompts = True
            Me.ReportViewer1.ShowPrintButton = True
            Me.ReportViewer1.ShowProgress = True
            Me.ReportViewer1.ShowPromptAreaButton = True
            Me.ReportViewer1.ShowRefreshButton = True
            Me.ReportViewer1.ShowStopButton = True
            Me.ReportViewer1.ShowToolBar = True
            Me.ReportViewer1.ShowZoomControl = True

        Else
            Me.ReportViewer1.ShowBackButton = False
            Me.ReportViewer1.ShowContextMenu = False
            Me.ReportViewer1.ShowCredentialPrompts = False
            Me.ReportViewer1.ShowDocumentMapButton = False
            Me.ReportViewer1.ShowExportButton = False
            Me.ReportViewer1.ShowFindControls = False
            Me.ReportViewer1.ShowPageNavigationControls = False
            Me.ReportViewer1.ShowParameterPrompts = False
            Me.ReportViewer1.ShowPrintButton = False
            Me.ReportViewer1.ShowProgress = False
            Me.ReportViewer1.ShowPromptAreaButton = False
            Me.ReportViewer1.ShowRefreshButton = False
            Me.ReportViewer1.ShowStopButton = False
            Me.ReportViewer1.ShowToolBar = False
            Me.ReportViewer1.ShowZoomControl = False
        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Show is modeless, so this form stays usable while settings are open.
        PrintSettingsFrm.Show()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' ShowDialog blocks until InvoiceDesigns closes. The template list is rebuilt in Activated
        ' when focus returns here.
        InvoiceDesigns.ShowDialog()
    End Sub

    Private Sub PurchasePrintFrm_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Label2 holds the tick count as text. Val reads "0" as 0, and the sum is written back as
        ' text.
        Label2.Text = Val(Label2.Text) + 1
        ' This compares the counter with 5 or more. The counter resets only inside the
        ' CheckBox1 branch.
        If Val(Label2.Text) >= 5 Then
            ' If CheckBox1 is not ticked, the timer keeps running, so the template loads on the
            ' first tick after the box is ticked.
            If CheckBox1.Checked = True Then
                DefVoucherDesignTextBox.Text = ComboBox2.Text
                ' Templates are resolved from the program folder, not the working directory.
                ' For example, "A4" becomes <program folder>\Templates\Invoices\A4.rdlc.
                ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Invoices\" & DefVoucherDesignTextBox.Text & ".rdlc"
                ' RefreshReport renders from the new path, and PrintLayout then shows the report
                ' as printed pages.
                ReportViewer1.RefreshReport()
                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ' The default is saved only when a template is chosen and Activated has already
                ' set the voucher-mode filter on MainLastINV.
                If ComboBox2.Text <> "" AndAlso MainLastINVBindingSource.Filter <> "" Then
                    Me.Validate()
                    Me.MainLastINVBindingSource.EndEdit()
                    Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
                End If

                ' Stopping the timer makes the automatic load happen once per run of the timer.
                Timer1.Enabled = False
                Label2.Text = "0"
            End If
        End If
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' Loads ComboBox2's template at once without waiting for Timer1, then stops the timer so
        ' it does not reload the report. Unlike Timer1_Tick, it never saves a default. Any error,
        ' such as a missing .rdlc file, jumps to L0.
        On Error GoTo L0
        If CheckBox1.Checked = True Then

            ReportViewer1.LocalReport.ReportPath = String.Concat(My.Application.Info.DirectoryPath, "\Templates\Invoices\", ComboBox2.Text, ".rdlc")
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

            Timer1.Enabled = False
        End If
L0:
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Runs whether or not CheckBox1 is ticked, with the same Validate, EndEdit and Update
        ' order used elsewhere, writing only MainLastINV changes.
        DefVoucherDesignTextBox.Text = ComboBox2.Text
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        MsgBox("Saved as default")
    End Sub
End Class
