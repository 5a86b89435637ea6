' Manages the rows of a unit table: adding a unit, renaming it, and deleting it. A rename is
' copied into the item and main tables, and a delete is refused while either table still uses the
' unit. Edits flow through bound text boxes and binding sources into the typed dataset, and table
' adapters write them out. After each successful write, the form disposes its controls, re-runs
' InitializeComponent and reloads, so every change ends in a fresh form. Access checks read
' Form1's permission text boxes after the Activated handler has filtered Form1's permission rows.
Imports Microsoft.Win32
Public Class UnitFrm

    ''' <summary>
    ''' Validate commits the focused control's value before EndEdit pushes the current row into the
    ''' dataset, which UpdateAll then writes.
    ''' </summary>
    Private Sub UnitMasterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UnitMasterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.UnitMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub UnitFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the current user's short date format as day/month/year into the registry on every
        ' load.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' All three adapters take their connection string from LoadingFrm, so LoadingFrm must have
        ' filled DataLinkFilal before this form loads.
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.UnitMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.UnitMasterTableAdapter.Fill(Me.RPDataDataSet.UnitMaster)
    End Sub


    ''' <summary>
    ''' Disposes children from the last index down, because disposing a child removes it from
    ''' Controls and would shift the indices ahead of it. It also disposes the designer components,
    ''' such as the timer, so that InitializeComponent can recreate them.
    ''' </summary>
    Private Sub DisposeOldControls()
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        If components IsNot Nothing Then components.Dispose()
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click

        If Form1.PerNewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        ' TextBox1_TextChanged has already filtered the unit rows to names equal to TextBox1, so
        ' UnitNameTextBox shows a match if one exists.
        If TextBox1.Text = "" Then
            MsgBox("Please Enter A Unit")
            Exit Sub
        End If
        ' The comparison ignores case, so typing "kg" while "KG" is stored counts as a duplicate.
        If String.Compare(UnitNameTextBox.Text, TextBox1.Text, True) = 0 Then
            MsgBox("This Unit already exist.")
            DisposeOldControls()
            Controls.Clear()
            InitializeComponent()

            UnitFrm_Load(e, e)
            Exit Sub
        End If

        ' The new row is added while the name filter is still active and then takes its name from
        ' TextBox1.
        Me.UnitMasterBindingSource.AddNew()

        UnitNameTextBox.Text = TextBox1.Text


        Me.Validate()
        Me.UnitMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        MsgBox("Saved")
        TextBox1.Enabled = False
        SaveBtn.Enabled = False
        ' The rebuild discards the disabled buttons and the filter, returning the form to its
        ' freshly loaded state.
        DisposeOldControls()
        Controls.Clear()
        InitializeComponent()
        UnitFrm_Load(e, e)

    End Sub


    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Doubling single quotes keeps a name such as O'Neil valid inside the filter expression.
        UnitMasterBindingSource.Filter = "UnitName = '" & Replace(TextBox1.Text, "'", "''") & "'"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ViewPerTimer.Enabled = False
        ' Refills ItemFrm's unit table so that it sees units added, renamed or deleted here.
        ItemFrm.UnitMasterTableAdapter.Fill(ItemFrm.RPDataDataSet.UnitMaster)

        Close()
    End Sub


    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub
    ''' <summary>
    ''' Holds the cursor's offset from the form's top-left corner while Panel2 is dragged.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Keeps the offset fixed. For example, with Left 100 and the cursor at 130, mousex is
            ' 30, and moving the cursor to 200 sets Left to 170.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()

    End Sub

    Private Sub UnitFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width

        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0

        RectangleShape2.Top = 0
        ' Narrows Form1's permission rows to the logged-in user and this form's heading. The Block
        ' checks in this form read Form1's text boxes afterwards.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='" & TittleHead.Text & "'"
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ' Starts the timer that closes the form after five ticks.
            ViewPerTimer.Enabled = True
            Exit Sub
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Form1.PerEditTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor

        ' UnitNameTextBox2 holds the old name and UnitNameTextBox1 the new one. Each bound item
        ' row whose unit equals the old name is rewritten to the new one.
        If UnitNameTextBox2.Text <> UnitNameTextBox1.Text Then
            ' Runs RowCount + 49 steps. Once the last row is reached, MoveNext leaves the position
            ' there, so the extra steps only recheck that row.
            Me.itemmastercount.Text = ItemMasterDataGridView.RowCount + 50
            Me.ItemMasterBindingSource.MoveFirst()
            Dim count As Integer = 1
            While count < Val(itemmastercount.Text)
                If UnitNameTextBox2.Text = ItemUnitTextBox.Text Then
                    ItemUnitTextBox.Text = UnitNameTextBox1.Text

                End If
                Me.ItemMasterBindingSource.MoveNext()
                count += 1
            End While
        End If
        If UnitNameTextBox2.Text <> UnitNameTextBox1.Text Then
            Me.maincount.Text = MainDataGridView.RowCount + 50
            Me.MainBindingSource.MoveFirst()
            Dim count As Integer = 1
            While count < Val(maincount.Text)
                If UnitNameTextBox2.Text = MUnitTextBox.Text Then
                    MUnitTextBox.Text = UnitNameTextBox1.Text

                End If
                Me.MainBindingSource.MoveNext()
                count += 1
            End While
        End If

        ' Item rows and main rows are written before the unit table.
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.MainTableAdapter.Update(Me.RPDataDataSet)
        Me.Validate()
        Me.UnitMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        MsgBox("Updated")
        DisposeOldControls()
        Controls.Clear()
        InitializeComponent()
        UnitFrm_Load(e, e)
        Cursor = Cursors.Default

    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        ' The text is converted for the comparison with 5, so the close happens on the fifth tick.
        If ViewPermissionclose.Text = 5 Then
            Me.Close()
        End If

    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shows only the item rows and main rows that use the unit named in UnitNameTextBox3.
        ' Empty grids therefore mean nothing refers to the unit.
        Me.ItemMasterBindingSource.Filter = "ItemUnit = '" & Replace(UnitNameTextBox3.Text, "'", "''") & "'"
        Me.MainBindingSource.Filter = "Munit = '" & Replace(UnitNameTextBox3.Text, "'", "''") & "'"
        If Me.MainDataGridView.RowCount = "0" And Me.ItemMasterDataGridView.RowCount = "0" Then


            ' Removes whichever unit row is current in UnitMasterBindingSource.
            UnitMasterBindingSource.RemoveCurrent()
            Me.Validate()
            Me.UnitMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            MsgBox("Deleted")
            DisposeOldControls()
            Controls.Clear()
            InitializeComponent()
            UnitFrm_Load(e, e)
        Else
            MsgBox("This Unit Asinged Another Vouchers. Can't Delete.")
            ' Clearing both filters restores the full item and main grids after a refused delete.
            Me.ItemMasterBindingSource.RemoveFilter()
            Me.MainBindingSource.RemoveFilter()

        End If
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' The Home, New, Edit and Delete buttons select tab pages 0 to 3. Each page's Enter
        ' handler colours its own button olive and the other buttons teal.
        TabControl1.SelectedIndex = 0

    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub


    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        HomeBtn.BackColor = Color.Olive

        NewBtn.BackColor = Color.Teal

        EditBtn.BackColor = Color.Teal

        DeleteBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        HomeBtn.BackColor = Color.Teal

        NewBtn.BackColor = Color.Olive

        EditBtn.BackColor = Color.Teal

        DeleteBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = Color.Teal

        NewBtn.BackColor = Color.Teal

        EditBtn.BackColor = Color.Olive

        DeleteBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage4_Enter(sender As Object, e As EventArgs) Handles TabPage4.Enter
        HomeBtn.BackColor = Color.Teal

        NewBtn.BackColor = Color.Teal

        EditBtn.BackColor = Color.Teal

        DeleteBtn.BackColor = Color.Olive
    End Sub

    Private Sub UnitMasterDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UnitMasterDataGridView.CellContentClick

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub
End Class
