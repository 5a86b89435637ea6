' Shows a sales profit analysis as two grids, one per bill and one per item, next to two report
' viewers whose layouts come from .rdlc template files on disk. On load, each of the six table
' adapters is pointed at the connection string held in LoadingFrm and then filled. After that the
' grids are sorted, column 12 of the item grid is totalled into TextBox1, and numeric columns get
' a format picked by the decimal-place setting on Form1. The two combo boxes list the template
' files found in the report folders. Picking one rebuilds the viewer's report path and refreshes
' it. The save button writes grid edits back through the adapter manager.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO
Public Class SalesProAnalFrm
    ''' <summary>
    ''' Drag state for the panel mouse handlers. In the code shown, it is only written, by
    ''' Panel1_MouseUp, which sets it to False.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer


    ''' <summary>
    ''' Closes the form without going through the save handler, so changes not yet saved are not
    ''' written to the database here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs)
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs)
    End Sub

    ''' <summary>
    ''' Clears the drag flag and repaints the form when the mouse button is released.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs)
        drag = False
        Me.Refresh()
    End Sub

    Private Sub SalesProAnalFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' The order matters. Validate commits the value in the control being edited. EndEdit then
    ''' pushes the current row's pending edit into the dataset. Only then does UpdateAll see every
    ''' change and send it to the database for all tables. If EndEdit is skipped, the row being
    ''' edited is left out of the save.
    ''' </summary>
    Private Sub MainSingleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainSingleBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.MainSingleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub SalesProAnalFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Writes dd/MM/yyyy as the current user's short date format in the registry. This changes
        ' a per-user Windows setting, not just this form, and it happens every time the form
        ' loads.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Every adapter must get the connection string from LoadingFrm before its Fill call below.
        ' Otherwise Fill uses whatever connection the adapter was designed with.
        Me.ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ' Fills each dataset table that the grids and report viewers are bound to. The sort, the
        ' total and the formats below all depend on this data being present.
        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)

        ' Reuses the main form's icon so both windows look the same.
        Me.Icon = Form1.Icon

        ' Sizes both combo boxes and the total box to one pixel less than Button4, so they line up
        ' in the same column.
        ComboBox1.Width = Button4.Width() - 1
        ComboBox2.Width = Button4.Width() - 1
        TextBox1.Width = Button4.Width() - 1

        ComboBox1.Text = "Default"
        ComboBox2.Text = "Default"

        ''>>Item Wise Sorting in Datagrid
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ''>>Item Wise Sorting in Datagrid
        ''>>Bill Wise Sorting in Datagrid
        MainSingleDataGridView.Sort(MainSingleDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ''>>Bill Wise Sorting in Datagrid
        Dim summ As String
        ' Adds column 12 of each item-grid row. For an empty grid the loop runs zero times and the
        ' total stays 0.
        summ = 0
        Dim iRow As Integer
        For iRow = 0 To MainDataGridView.RowCount - 1 Step 1
            summ = summ + MainDataGridView.Rows(iRow).Cells(12).Value

        Next
        TextBox1.Text = summ
        ' Only the values 2 to 5 reformat the total; any other setting leaves the raw sum. For
        ' example, with a sum of 1234.5 and setting "2" in a culture using commas, "{0:n2}" gives
        ' "1,234.50". Removing the group separator then leaves "1234.50", which CDbl can read back
        ' later.
        If Form1.DecimalPlTextBox.Text = "2" Then
            TextBox1.Text = String.Format("{0:n2}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            TextBox1.Text = String.Format("{0:n3}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            TextBox1.Text = String.Format("{0:n4}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            TextBox1.Text = String.Format("{0:n5}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If

        ''>>Bill Templates
        ComboBox1.Items.Clear()
        ' The path is relative to the program folder, not the current directory.
        ' Directory.GetFiles throws if the folder is missing.
        Dim dirpath As String = My.Application.Info.DirectoryPath & "\Templates\Reports\ProfitBill"
        Dim filenames As String() = Directory.GetFiles(dirpath, "*.rdlc")
        For Each filename As String In filenames
            ComboBox1.Items.Add(Path.GetFileNameWithoutExtension(filename))
        Next
        ' Only when CheckBox1 is ticked is the report path built from the combo text. That text
        ' was set to "Default" above, so the path ends in ProfitBill\Default.rdlc.
        If CheckBox1.Checked = True Then
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\ProfitBill\" & ComboBox1.Text & ".rdlc"
        End If

        ''>>Item Templates
        ComboBox2.Items.Clear()
        ' Same listing for the item templates, read from the ProfitItem folder.
        Dim dirpath1 As String = My.Application.Info.DirectoryPath & "\Templates\Reports\ProfitItem"
        Dim filenames1 As String() = Directory.GetFiles(dirpath1, "*.rdlc")
        For Each filename1 As String In filenames1
            ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(filename1))
        Next
        If CheckBox1.Checked = True Then
            ReportViewer2.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\ProfitItem\" & ComboBox2.Text & ".rdlc"
        End If
        ' Applies the widths and the "Default" text again after both template lists have been
        ' reloaded.
        ComboBox1.Width = Button4.Width() - 1
        ComboBox2.Width = Button4.Width() - 1
        TextBox1.Width = Button4.Width() - 1


        ComboBox1.Text = "Default"
        ComboBox2.Text = "Default"

        ' This formats TextBox1 a second time. It relies on the group separators removed in the first pass.
        If Form1.DecimalPlTextBox.Text = "2" Then
            TextBox1.Text = String.Format("{0:n2}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            TextBox1.Text = String.Format("{0:n3}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            TextBox1.Text = String.Format("{0:n4}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If

        If Form1.DecimalPlTextBox.Text = "5" Then
            TextBox1.Text = String.Format("{0:n5}", CDbl(TextBox1.Text))
            TextBox1.Text = TextBox1.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        ' Renders both reports now that their paths and data are in place.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()

        ' Sets the number format of columns 3 to 7 of the bill grid to the chosen decimal places.
        ' With any setting other than 2 to 5, the designer formats stay unchanged.
        If Form1.DecimalPlTextBox.Text = "2" Then
            MainSingleDataGridView.Columns(3).DefaultCellStyle.Format = "N2"
            MainSingleDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
            MainSingleDataGridView.Columns(5).DefaultCellStyle.Format = "N2"
            MainSingleDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            MainSingleDataGridView.Columns(7).DefaultCellStyle.Format = "N2"

        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            MainSingleDataGridView.Columns(3).DefaultCellStyle.Format = "N3"
            MainSingleDataGridView.Columns(4).DefaultCellStyle.Format = "N3"
            MainSingleDataGridView.Columns(5).DefaultCellStyle.Format = "N3"
            MainSingleDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            MainSingleDataGridView.Columns(7).DefaultCellStyle.Format = "N3"

        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            MainSingleDataGridView.Columns(3).DefaultCellStyle.Format = "N4"
            MainSingleDataGridView.Columns(4).DefaultCellStyle.Format = "N4"
            MainSingleDataGridView.Columns(5).DefaultCellStyle.Format = "N4"
            MainSingleDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            MainSingleDataGridView.Columns(7).DefaultCellStyle.Format = "N4"

        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MainSingleDataGridView.Columns(3).DefaultCellStyle.Format = "N5"
            MainSingleDataGridView.Columns(4).DefaultCellStyle.Format = "N5"
            MainSingleDataGridView.Columns(5).DefaultCellStyle.Format = "N5"
            MainSingleDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            MainSingleDataGridView.Columns(7).DefaultCellStyle.Format = "N5"

        End If
        ' Sets the format of columns 5 to 12 of the item grid the same way. This range includes
        ' column 12, which feeds the total, so the grid and TextBox1 show the same precision.
        If Form1.DecimalPlTextBox.Text = "2" Then
            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N2"

        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N3"

        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N4"

        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N5"

        End If
    End Sub

    ''' <summary>
    ''' Unlike the bill handler, this one switches to the item tabs and refreshes the viewer even
    ''' when CheckBox1 is unticked. In that case the viewer keeps its previous report path.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ''>>Item Templates
        If CheckBox1.Checked = True Then
            ReportViewer2.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\ProfitItem\" & ComboBox2.Text & ".rdlc"
        End If
        TabControl2.SelectedTab = ItemRpt
        TabControl1.SelectedTab = ItemMain
        Me.ReportViewer2.RefreshReport()

    End Sub

    ''' <summary>
    ''' Everything here runs only when CheckBox1 is ticked. With it unticked, picking a bill
    ''' template neither changes the tabs nor refreshes the report.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ''>>Bill Templates
        If CheckBox1.Checked = True Then
            ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\Templates\Reports\ProfitBill\" & ComboBox1.Text & ".rdlc"
            TabControl1.SelectedTab = BillMain
            TabControl3.SelectedTab = BillReport
            Me.ReportViewer1.RefreshReport()

        End If
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub MainSingleDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainSingleDataGridView.CellContentClick

    End Sub

    Private Sub MainSingleDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainSingleDataGridView.DoubleClick

    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick

    End Sub
End Class
