''' <summary>
''' Maintains ledger groups held in the LedgerTypeMaster table of RPDataDataSet, through a tabbed
''' form whose Home, New, Edit and Delete buttons switch tabs and colour the active one. Load points
''' the table adapter at the connection string held by LoadingFrm and fills the table. Rows are
''' added, edited or removed through LedgerTypeMasterBindingSource, and each change is written back
''' with TableAdapterManager.UpdateAll. After an insert, LedgerFrm's group tables are refilled. The
''' drag fields let Panel2 move the borderless form.
''' </summary>
Public Class LedgerTypeFrm
    Private Sub LedgerTypeMasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerTypeMasterBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending value, and EndEdit pushes it into the
        ' row, so UpdateAll sees the change in every changed table of the dataset.
        Me.Validate()
        Me.LedgerTypeMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub LedgerTypeFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This changes the short date format for the whole current Windows user, not only this
        ' form.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string must be set before Fill, because Fill opens this adapter's
        ' connection.
        LedgerTypeMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerTypeMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerTypeMaster)

    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Every group in the loaded table is compared here, not only the binding source's current
        ' row.
        If Me.RPDataDataSet.LedgerTypeMaster.Select("ACGroup = '" & TextBox2.Text.Replace("'", "''") & "'").Length > 0 Then
            MsgBox("Duplicate Entry")
        Else
            ' Or evaluates both sides, and either blank field stops the insert before any row is
            ' created.
            If TextBox2.Text = "" Or UnderCombo.Text = "" Then
                MsgBox("Please Fill Compleatly")
            Else
                ' AddNew makes the new row current, so the bound text boxes assigned next write
                ' into it.
                LedgerTypeMasterBindingSource.AddNew()
                ACGroupTextBox.Text = TextBox2.Text
                LedgerTypeTextBox.Text = UnderCombo.Text
                Me.Validate()
                Me.LedgerTypeMasterBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
                MsgBox("Saved")
                ' LedgerFrm refills its group lists from the database, so its lists include the
                ' new group.
                LedgerFrm.LedgerTypeMasterTableAdapter.Fill((LedgerFrm.RPDataDataSet.LedgerTypeMaster))
                LedgerFrm.ACGroupMasterTableAdapter.Fill(LedgerFrm.RPDataDataSet.ACGroupMaster)
                ' The form closes only after a successful save; both refills run first.
                Me.Close()

            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on Panel2. mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' The form moves so the stored offset is kept. With mousex 30, a cursor at X 200 puts
            ' Left at 170.
            Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' With Left at 100 and the cursor at X 130, mousex becomes 30.
        mousex = System.Windows.Forms.Cursor.Position.X - Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False

        Refresh()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged


    End Sub


    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Typing a new group name also narrows the list to groups containing that text.
        ' SearchText2 below applies the same filter for searching.
        LedgerTypeMasterBindingSource.Filter = "ACGroup Like '%" & TextBox2.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        LedgerTypeMasterBindingSource.Filter = "ACGroup Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        HomeBtn.BackColor = Color.Olive
        NewBtn.BackColor = Color.CadetBlue
        EditBtn.BackColor = Color.CadetBlue
        DeleteBtn.BackColor = Color.CadetBlue
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        HomeBtn.BackColor = Color.CadetBlue
        NewBtn.BackColor = Color.Olive
        EditBtn.BackColor = Color.CadetBlue
        DeleteBtn.BackColor = Color.CadetBlue
    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = Color.CadetBlue
        NewBtn.BackColor = Color.CadetBlue
        EditBtn.BackColor = Color.Olive
        DeleteBtn.BackColor = Color.CadetBlue
    End Sub
    Private Sub TabPage4_Enter(sender As Object, e As EventArgs) Handles TabPage4.Enter
        HomeBtn.BackColor = Color.CadetBlue
        NewBtn.BackColor = Color.CadetBlue
        EditBtn.BackColor = Color.CadetBlue
        DeleteBtn.BackColor = Color.Olive
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' The seven built-in group names are matched by exact string comparison against the
        ' current row's ACGroup text.
        If ACGroupTextBox.Text = "SUPPLIER" Or ACGroupTextBox.Text = "CUSTOMER" Or ACGroupTextBox.Text = "INCOME" Or ACGroupTextBox.Text = "EXPENSE" Or ACGroupTextBox.Text = "CASH" Or ACGroupTextBox.Text = "BANK" Or ACGroupTextBox.Text = "EMPLOYEE" Then
            MsgBox("Defauld Group Can't Delete")
        Else


            ' Only Yes deletes. Cancel and No leave the row and the database unchanged.
            Select Case MsgBox("Do You Want To Delete This ?", vbYesNoCancel, "Message")
                Case MsgBoxResult.Yes
                    ' RemoveCurrent removes the row the binding source points at, which may be a
                    ' filtered view. UpdateAll then sends the deletion to the database.
                    LedgerTypeMasterBindingSource.RemoveCurrent()
                    Me.Validate()
                    Me.LedgerTypeMasterBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
                    MsgBox("Deleted")


                Case MsgBoxResult.Cancel
                Case MsgBoxResult.No
            End Select
        End If
    End Sub

    Private Sub LedgerTypeFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation resizes the rectangle to the form's current size, anchored at the
        ' top-left corner, so it covers the whole form.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub LedgerTypeMasterDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles LedgerTypeMasterDataGridView.DataError
        ' Each context is checked on its own. A single error shows at most one of these four
        ' messages, followed by the constraint handling below.
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Commit error")
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If

        ' For a constraint violation, the row and cell are marked with error text so the grid
        ' shows an error icon on them.
        If TypeOf (e.Exception) Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"
            MsgBox("error")
            ' Setting ThrowException to False keeps the grid from rethrowing the constraint
            ' exception once it has been reported.
            e.ThrowException = False
        End If
    End Sub
End Class
