' Sets up a day-book report form that can be dragged by Panel1. On load it points six table
' adapters at the connection string held on LoadingFrm and fills their tables in RPDataDataSet.
' POSTabBtn saves the report's range, title and generation-time rows. It then filters and sorts
' the two grids to the picked dates and refreshes ReportViewer1. Load must run first, since the
' button relies on those connections and filled tables.
Imports Microsoft.Win32
Public Class DayBookFrm
    ''' <summary>
    ''' Set on MouseDown over Panel1 and cleared on MouseUp; MouseMove moves the form only while it
    ''' is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left at the moment of the press, kept so the form does not
    ''' jump under the cursor.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub Panel1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            ' Example: with Left 100 and the cursor pressed at X 130, mousex is 30; if the cursor
            ' then reaches X 200, Left becomes 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub MainSingleBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles MainSingleBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the pending row edit so that UpdateAll writes every changed table in the
        ' dataset in one call.
        Me.MainSingleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub DayBookFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The Short-format pickers' Text feeds the range header, so this date format shapes it.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Each connection string must be set before the Fill calls below or they would use the
        ' designer's connection.
        Me.PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ' Whole tables are loaded here; date narrowing happens later through BindingSource
        ' filters, not in the queries.
        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)

    End Sub

    Private Sub POSTabBtn_Click(sender As System.Object, e As System.EventArgs) Handles POSTabBtn.Click
        ReportFromAndToTextBox.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
        ' Each header block runs Validate, EndEdit and Update in turn, so the value just written
        ' is committed to its row and saved before the next block.
        Me.Validate()
        Me.ReportFromAndToTblBindingSource.EndEdit()
        Me.ReportFromAndToTblTableAdapter.Update(Me.RPDataDataSet)
        ReportTittleTextBox.Text = HeddNameLabel.Text
        Me.Validate()
        Me.ReportTittleTblBindingSource.EndEdit()
        Me.ReportTittleTblTableAdapter.Update(Me.RPDataDataSet)
        ' The generation time is the click time.
        RPTGenTimeDateTimePicker.Value = DateTime.Now
        Me.Validate()
        Me.RptGenTimeTblBindingSource.EndEdit()
        Me.RptGenTimeTblTableAdapter.Update(Me.RPDataDataSet)
        ' Both ends of the range are inclusive, and MSDate is compared against the picker dates as
        ' invariant date literals.
        MainSingleBindingSource.Filter = "MSDate >= #" + DateTimePicker1.Value.Date.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "# and MSDate <= #" + DateTimePicker2.Value.Date.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "#"
        PmrRcptMainBindingSource.Filter = "PRDate >= #" + DateTimePicker1.Value.Date.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "# and PRDate <= #" + DateTimePicker2.Value.Date.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "#"
        ' Sorting by the first column is done after filtering, so only the rows in range are
        ' ordered.
        MainSingleDataGridView.Sort(MainSingleDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        PmrRcptMainDataGridView.Sort(PmrRcptMainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub DayBookFrm_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Stretches the shape over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
