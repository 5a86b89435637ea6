' Lets a user review and edit user accounts and their permissions, working on an RPDataDataSet
' filled from the connection text held in LoadingFrm.DataLinkFilal. Before the save and rename
' actions, and whenever the form is activated, Form1's UserPermissions binding source is filtered
' to the current user and the voucher named in HeddNameLabel, and Form1's PerEditTextBox or
' PerViewTextBox is compared with "Block". A rename walks the LedgerMaster, Main, MainSingle,
' PmrRcptMain and UserPermissions rows through their binding sources and rewrites matching user
' fields through the bound text boxes. It then saves every table and rebuilds the form by
' disposing the controls, clearing them, calling InitializeComponent and running the Load handler
' again. The drag, mousex and mousey fields are shared by the three Panel1 mouse handlers, which
' move the form.
Imports System

Partial Public Class UserAccountFrm
    Inherits System.Windows.Forms.Form

    Private Sub UserAccountFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every adapter must get its connection string before the Fill calls below run. The
        ' rebuild after a rename or refresh calls this handler again to reset them on the freshly
        ' created adapters.
        Me.UserPermissionsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.UserSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.UserPermissionsTableAdapter.Fill(Me.RPDataDataSet.UserPermissions)
        Me.UserSingleTableAdapter.Fill(Me.RPDataDataSet.UserSingle)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
    End Sub

    'Update permissions
    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' Filtering Form1's binding source moves its current row to this user and voucher, so
        ' Form1's bound permission text boxes show that row. Single quotes are doubled so that a
        ' name containing an apostrophe does not break the filter expression.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HeddNameLabel.Text.Replace("'", "''") & "'"

        ' Only the exact text "Block" stops the action. Any other value, including empty, lets the
        ' save go ahead.
        If Form1.PerEditTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        ' Validate and EndEdit push pending control edits into the current row, so UpdateAll finds
        ' every changed row in the dataset.
        Me.Validate()
        Me.UserPermissionsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        MsgBox("Updated")
        ' Form1 is refilled so its own copy of the permissions matches what was just written.
        Form1.UserPermissionsTableAdapter.Fill(Form1.RPDataDataSet.UserPermissions)
    End Sub

    'Update username
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HeddNameLabel.Text.Replace("'", "''") & "'"

        If Form1.PerEditTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Button6.Enabled = False

        ' A rename happens only when the two name boxes differ. Every bound value equal to
        ' SingUserNameTextBox1's text is replaced with SingUserNameTextBox's text.
        If SingUserNameTextBox1.Text <> SingUserNameTextBox.Text Then

            ' The pass count is the grid's row count plus 50, stored in a label and read back with
            ' Val. For example, 10 rows give 60, so indexes 1 to 59 make 59 checks. MoveNext stops
            ' at the last row, so the extra passes recheck that row. Each match is edited through
            ' the bound text box at the current position.
            LedCount.Text = LedgerMasterDataGridView.RowCount + 50
            LedgerMasterBindingSource.MoveFirst()
            Dim ledIndex As Integer = 1
            While ledIndex < Val(LedCount.Text)
                If SingUserNameTextBox1.Text = LedUserTextBox.Text Then
                    LedUserTextBox.Text = SingUserNameTextBox.Text
                End If
                LedgerMasterBindingSource.MoveNext()
                ledIndex += 1
            End While

            ' Same walk as above for the Main rows, matching on MUserTextBox.
            MainCount.Text = MainDataGridView.RowCount + 50
            MainBindingSource.MoveFirst()
            Dim mainIndex As Integer = 1
            While mainIndex < Val(MainCount.Text)
                If SingUserNameTextBox1.Text = MUserTextBox.Text Then
                    MUserTextBox.Text = SingUserNameTextBox.Text
                End If
                MainBindingSource.MoveNext()
                mainIndex += 1
            End While

            ' Same walk for the MainSingle rows through MSUserTextBox.
            MSCount.Text = MainSingleDataGridView.RowCount + 50
            MainSingleBindingSource.MoveFirst()
            Dim msIndex As Integer = 1
            While msIndex < Val(MSCount.Text)
                If SingUserNameTextBox1.Text = MSUserTextBox.Text Then
                    MSUserTextBox.Text = SingUserNameTextBox.Text
                End If
                MainSingleBindingSource.MoveNext()
                msIndex += 1
            End While

            ' Same walk for the PmrRcptMain rows through PRUserTextBox.
            PRCount.Text = PmrRcptMainDataGridView.RowCount + 50
            PmrRcptMainBindingSource.MoveFirst()
            Dim prIndex As Integer = 1
            While prIndex < Val(PRCount.Text)
                If SingUserNameTextBox1.Text = PRUserTextBox.Text Then
                    PRUserTextBox.Text = SingUserNameTextBox.Text
                End If
                PmrRcptMainBindingSource.MoveNext()
                prIndex += 1
            End While

            ' Same walk for the permission rows of the second binding source, so the user's
            ' permission records carry the new name.
            USRCount.Text = UserPermissionsDataGridView1.RowCount + 50
            UserPermissionsBindingSource1.MoveFirst()
            Dim usrIndex As Integer = 1
            While usrIndex < Val(USRCount.Text)
                If SingUserNameTextBox1.Text = UserNameTextBox.Text Then
                    UserNameTextBox.Text = SingUserNameTextBox.Text
                End If
                UserPermissionsBindingSource1.MoveNext()
                usrIndex += 1
            End While

        End If

        ' Each table is saved after EndEdit, which commits the row that was current when its walk
        ' ended. Without that call, the last edited row could be left out of the save.
        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.MainTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.MainSingleBindingSource.EndEdit()
        Me.MainSingleTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.PmrRcptMainBindingSource.EndEdit()
        Me.PmrRcptMainTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.UserPermissionsBindingSource.EndEdit()
        Me.UserPermissionsBindingSource1.EndEdit()
        ' Both permission binding sources end their edits before UpdateAll writes every changed
        ' table in the dataset.
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        Me.Validate()
        Me.UserSingleBindingSource.EndEdit()
        Me.UserSingleTableAdapter.Update(Me.RPDataDataSet)

        MsgBox("Updated")
        ' The form is rebuilt in place. InitializeComponent recreates the controls and bindings,
        ' and the Load handler sets the connection strings again and refills the tables. The
        ' handler ignores sender, so passing e there does no harm.
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()
        UserAccountFrm_Load(e, e)
        ' RectangleShape2 is stretched over the whole form again, matching the Activated handler.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Button6.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    'View permission timer close form
    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ' The tick count lives in the label's text. Val turns an empty label into 0, so the first
        ' tick shows 1 and the form closes on the fifth tick.
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        If ViewPermissionclose.Text = 5 Then
            Me.Close()
        End If
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedIndex = 0
    End Sub

    'Tab control set pages
    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        TabControl1.SelectedIndex = 2
    End Sub

    'Refresh form
    Private Sub RefreshBtn_Click(sender As Object, e As EventArgs) Handles RefreshBtn.Click
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()
        UserAccountFrm_Load(e, e)
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Button6.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Picking a name in the list limits this form's permission rows to that user.
        UserPermissionsBindingSource.Filter = "UserName = '" & ListBox1.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        ' Olive marks the button of the tab being entered, and the other two buttons are reset to
        ' teal.
        HomeBtn.BackColor = Color.Olive
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Olive
        EditBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = Color.Teal
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Olive
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub UserAccountFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' The view check runs each time the form is activated. A "Block" result starts
        ' ViewPerTimer instead of closing at once, so the message is shown before the timer shuts
        ' the form.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HeddNameLabel.Text.Replace("'", "''") & "'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If drag Then
            ' The offset captured at MouseDown keeps the grabbed point under the cursor. For
            ' example, with the cursor at X 500 and Left at 300, mousex is 200, and moving the
            ' cursor to 550 sets Left to 350.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        ' The cursor's distance from the form's corner is recorded so that MouseMove can keep it
        ' constant.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        ' Repaints the form after the drag ends.
        Me.Refresh()
    End Sub

    ' A ticked or cleared permission box goes into its row at once, so Save writes it.
    Private Sub UserPermissionsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UserPermissionsDataGridView.CellContentClick
        UserPermissionsDataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub
End Class
