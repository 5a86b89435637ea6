' Keeps a diary of reminders. On load it fills ledger names and diary rows into a shared dataset,
' using a connection string taken from LoadingFrm. The grid is filtered either by date or by head.
' New entries are added through Panel1, and the selected entry can be passed to SMSFrm. Every save
' path calls Validate, then EndEdit, then UpdateAll, so the grid's pending edit is committed
' before anything is written.
Imports System.Data.OleDb
Imports System.Globalization
Imports DevExpress.XtraEditors

Public Class ReminderFrm
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner, captured on
    ''' MouseDown. For example, with the cursor at X 500 and Left at 420, mousex is 80, and moving
    ''' the cursor to 600 sets Left to 520.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Int32
    Dim mousey As Int32

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' The form moves only between MouseDown and MouseUp on Panel2.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub DiaryBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiaryBindingNavigatorSaveItem.Click
        ' Without Validate and EndEdit, the edit still open in the current cell would not reach
        ' the row, and UpdateAll would skip it.
        Me.Validate()
        Me.DiaryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub ReminderFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets this user's short date format to day/month/year. Dates travel as picker text into
        ' new rows, so they depend on this format.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Both adapters read LoadingFrm's DataLinkFilal text, so that text must hold the
        ' connection string before this form loads.
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        DiaryTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.DiaryTableAdapter.Fill(Me.RPDataDataSet.Diary)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Only these two exact texts change which control is visible; any other text leaves both
        ' as they were.
        If ComboBox1.Text = "Search By Date" Then
            DateSearch.Visible = True
            ComboBox2.Visible = False
        End If
        If ComboBox1.Text = "Search By Head" Then
            DateSearch.Visible = False
            ComboBox2.Visible = True
        End If

    End Sub

    Private Sub ReminderFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The rectangle is resized to the form's current size on every activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' Each activation resets to the date search and reapplies it, so a head search does not
        ' survive switching away and back.
        ComboBox1.Text = "Search By Date"
        SearchBtn_Click(sender, e)
        Me.DiaryDataGridView.Sort(DiaryDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Me.DiaryDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Validate()
        Me.DiaryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        Me.Close()
    End Sub

    Private Sub SearchBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBtn.Click
        If ComboBox1.Text = "Search By Date" Then
            ' The date is written as MM/dd/yyyy in invariant culture inside # marks, which is how
            ' filter expressions read dates. For example, 5 March 2024 becomes #03/05/2024#. Rows
            ' whose Diarycus2 is not 'Show' stay hidden.
            DiaryBindingSource.Filter = "DiaryDate <= #" & DateSearch.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# and Diarycus2 ='Show'"
        End If
        If ComboBox1.Text = "Search By Head" Then
            ' Single quotes are doubled so that a head such as Rent's becomes 'Rent''s' and does
            ' not end the string early.
            DiaryBindingSource.Filter = "Diarycus1 = '" & ComboBox2.Text.Replace("'", "''") & "'"
        End If
        ' Column 0 holds the entry date, so a descending sort puts the latest entries first.
        Me.DiaryDataGridView.Sort(DiaryDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Me.DiaryDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells

    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        Me.Validate()
        Me.DiaryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' AddNew makes the new row current, and its cells are then set by position: date, head,
        ' description, and "Show" so the row passes the date filter. The date arrives as picker
        ' text, so its parsing depends on the short date format set in Load.
        DiaryBindingSource.AddNew()
        DiaryDataGridView.CurrentRow.Cells(0).Value = DatePicMain.Text
        DiaryDataGridView.CurrentRow.Cells(1).Value = HeadCombo.Text
        DiaryDataGridView.CurrentRow.Cells(2).Value = DescriptionTxt.Text
        DiaryDataGridView.CurrentRow.Cells(3).Value = "Show"

        Me.Validate()
        Me.DiaryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        MsgBox("Saved")
        Panel1.Visible = False
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Visible = True

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Panel1.Visible = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' SMSFrm is shown before its fields are filled. If no row is selected, its fields keep
        ' whatever they held before.
        SMSFrm.MdiParent = Form1
        SMSFrm.Show()
        If DiaryDataGridView.CurrentRow IsNot Nothing Then
            SMSFrm.LEDName.Text = DiaryDataGridView.CurrentRow.Cells(1).Value
            SMSFrm.MSGTXT.Text = DiaryDataGridView.CurrentRow.Cells(2).Value
        End If

    End Sub
End Class
