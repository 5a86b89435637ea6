' Lists and edits stock history records loaded into a shared dataset, and shows them through a
' local report whose template is picked from a folder of .rdlc files. Load points every table
' adapter at one connection string, fills each table, then fills the template list. Picking a
' template reloads the report, but only while CheckBox1 is ticked. Double-clicking a grid row
' copies two of its cells into text boxes, and the save button writes the dataset's changes back.
' A drag flag shared by three mouse handlers moves the form by hand.
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Public Class StockHistoryFrm
    ''' <summary>
    ''' Set on mouse down and cleared on mouse up, so the form follows the cursor only while the
    ''' button is held.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Close()
    End Sub
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Keeps the cursor's offset from the form's corner so the form does not jump. With Left 100
    ''' and the cursor at X 130, mousex is 30, and moving the cursor to 200 puts Left at 170.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = False
        Me.Refresh()
    End Sub


    Private Sub StockHistoryFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's edit, and EndEdit pushes the current row into the
    ''' table. UpdateAll then writes every changed table; skipping either earlier step leaves the
    ''' last edit unsaved.
    ''' </summary>
    Private Sub MainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub StockHistoryFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Writes the current user's short date pattern so dates read day first; the setting
        ' reaches the whole user account, not just this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Every adapter must get this connection string before its Fill below runs, or Fill uses
        ' the connection it already had.
        ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)

        Me.Icon = Form1.Icon


        ' Sorts the filled Main rows ascending by the first column.
        MainDataGridView.Sort(MainDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ComboBox1.Width = Button4.Width - 1
        ComboBox1.Items.Clear()

        ' The path is the program folder's. If the folder is missing, GetFiles throws and
        ' Load stops. Only .rdlc files are listed, and ".rdlc" is added back when one is picked.
        Dim mymainpath As String = My.Application.Info.DirectoryPath + "\Templates\Reports\ItemHistory"
        Dim d() As String
        'load a folder
        d = IO.Directory.GetFiles(mymainpath, "*.rdlc")
        'loop through each item in the folder
        For Each t In d
            ComboBox1.Items.Add(IO.Path.GetFileNameWithoutExtension(t))
        Next
        If CheckBox1.Checked = True Then
            Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\ItemHistory\" + ComboBox1.Text + ".rdlc"
        End If
        ComboBox1.Text = "Default"
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    ''' <summary>
    ''' With the box unticked the choice is ignored; with it ticked the name gets ".rdlc" back, the
    ''' report tab opens and the report reloads.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If CheckBox1.Checked = True Then
            Me.ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\ItemHistory\" + ComboBox1.Text + ".rdlc"
            TabControl1.SelectedTab = TabPage2
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Private Sub MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MainDataGridView.CellContentClick

    End Sub

    Private Sub MainDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MainDataGridView.DoubleClick
        Cursor = Cursors.WaitCursor
        If MainDataGridView.CurrentRow IsNot Nothing Then
            ' Cells are read by position, so columns 3 and 4 must stay in this order.
            ' Convert.ToString turns a null database value into an empty string.
            VcName.Text = Convert.ToString(MainDataGridView.CurrentRow.Cells(3).Value)
            VCNo.Text = Convert.ToString(MainDataGridView.CurrentRow.Cells(4).Value)
        End If

        Me.Cursor = Cursors.Default
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub
End Class
