' A Windows Forms screen for adding, renaming and deleting categories, backed by the
' CategoryMaster, Main and ItemMaster tables of one dataset. Load points each table adapter at a
' connection string held on LoadingFrm and then fills all three tables. The save, rename and
' delete handlers write through the adapters and then rebuild the whole form with
' DisposeOldControls, Controls.Clear, InitializeComponent and CategoryFrm_Load, so each action
' ends with freshly loaded data. Permission checks read "Block" from text boxes on Form1 after
' Activated filters Form1's permission rows for the current user and this screen.
Imports Microsoft.Win32


Public Class CategoryFrm

    ''' <summary>
    ''' Validate makes a focused bound control push its text into the row before EndEdit commits it,
    ''' and UpdateAll then writes every pending table change.
    ''' </summary>
    Private Sub CategoryMasterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CategoryMasterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CategoryMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)


    End Sub

    Private Sub CategoryFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Load also runs after every save, rename and delete rebuild, so this registry value is
        ' written again each time.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection strings must be set before the Fill calls below, and all three come from
        ' the same control text on LoadingFrm.
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CategoryMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.CategoryMasterTableAdapter.Fill(Me.RPDataDataSet.CategoryMaster)


    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' The permission check runs before any input is read, so a blocked user changes nothing.
        If Form1.PerNewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        If TextBox1.Text = "" Then

            MsgBox("Please Enter A Catogory")
            Exit Sub
        End If

        ' TextBox1_TextChanged has already filtered CategoryMaster to the typed name, so the bound
        ' CategoryNameTextBox shows a matching row if there is one, and Compare ignores case. For
        ' example, an existing "Paint" with "Paint" typed shows "Paint" here and Compare returns
        ' 0.
        If String.Compare(CategoryNameTextBox.Text, TextBox1.Text, True) = 0 Then
            MsgBox("This Category already exist.")

            DisposeOldControls()
            Me.Controls.Clear()
            Me.InitializeComponent()
            CategoryFrm_Load(e, e)
            Exit Sub
        End If


        ' AddNew moves the binding source onto the new row, so the bound text box below writes the
        ' name into that row.
        Me.CategoryMasterBindingSource.AddNew()
        CategoryNameTextBox.Text = TextBox1.Text
        Me.Validate()
        Me.CategoryMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        MsgBox("Saved")
        TextBox1.Enabled = False
        SaveBtn.Enabled = False
        DisposeOldControls()
        Me.Controls.Clear()
        Me.InitializeComponent()
        CategoryFrm_Load(e, e)
    End Sub

    ''' <summary>
    ''' Controls are disposed from the last index down because disposing a child removes it from
    ''' Controls, which would shift the indexes in a forward loop. The components container, which
    ''' holds non-control parts such as timers, is disposed as well.
    ''' </summary>
    Private Sub DisposeOldControls()
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        If components IsNot Nothing Then components.Dispose()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' The timer is stopped first so a pending tick cannot close the form again. ItemFrm's
        ' category table is refilled so that form sees the changes made here.
        ViewPerTimer.Enabled = False
        ItemFrm.CategoryMasterTableAdapter.Fill(ItemFrm.RPDataDataSet.CategoryMaster)
        Me.Close()

    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub
    ''' <summary>
    ''' While drag is set, mousex and mousey hold the cursor's offset from the form's top-left
    ''' corner, so the form moves without jumping. For example, with Left at 100 and the cursor at X
    ''' 130, mousex is 30. Moving the cursor to X 200 then sets Left to 170.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown

        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp

        drag = False
        Me.Refresh()

    End Sub

    Private Sub CategoryFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' The shape is stretched to the full form size each time the form is activated.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0


        ' Quotes in the user name are doubled to suit the filter-expression syntax. The "Block"
        ' checks in this form read Form1's Per text boxes after this filter has been applied.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & TittleHead.Text & "'"

        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ' The form is not closed here. ViewPerTimer_Tick closes it once its counter reaches 5.
            ViewPerTimer.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Form1.PerEditTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' The old names are copied into plain boxes first, so every row is compared against a
        ' fixed value while the bound boxes move with the cursor. TextBox4 comes first: TextBox1's
        ' TextChanged filters the category list, which shows the edited name in the bound boxes.
        TextBox4.Text = CategoryNameTextBox3.Text
        TextBox1.Text = CategoryNameTextBox2.Text

        ' The loop bound is the grid row count plus 50. A BindingSource stays on its last row when
        ' MoveNext is called there, so the extra passes recheck that row. For example, with 10
        ' rows the text is 60 and the loop runs 59 times.
        totalcount.Text = MainDataGridView.RowCount + 50


        MainBindingSource1.MoveFirst()
        For x As Integer = 1 To Val(totalcount.Text) - 1
            ' MCategoryTextBox is bound to the current Main row, so assigning to it renames the
            ' category on that row.
            If TextBox1.Text = MCategoryTextBox.Text Then

                MCategoryTextBox.Text = CategoryNameTextBox1.Text
            End If
            MainBindingSource1.MoveNext()

        Next
        TotalCount2.Text = ItemMasterDataGridView.RowCount + 50

        ItemMasterBindingSource.MoveFirst()
        For x As Integer = 1 To Val(TotalCount2.Text) - 1
            ' ItemMaster rows are matched against TextBox4, the copy taken from
            ' CategoryNameTextBox3, and receive the same new name.
            If TextBox4.Text = ItemCategoryTextBox.Text Then

                ItemCategoryTextBox.Text = CategoryNameTextBox1.Text

            End If
            ItemMasterBindingSource.MoveNext()

        Next
        ' Main and ItemMaster are saved through their own adapters before UpdateAll writes the
        ' category row change. Each Validate first pushes any focused bound value into its row.
        Me.Validate()
        Me.MainBindingSource1.EndEdit()
        Me.MainTableAdapter.Update(Me.RPDataDataSet)
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.ItemMasterTableAdapter.Update(Me.RPDataDataSet)
        Me.Validate()
        Me.CategoryMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        MsgBox("Updated")

        DisposeOldControls()
        Me.Controls.Clear()
        Me.InitializeComponent()
        CategoryFrm_Load(e, e)
        ' The wait cursor is reset only after the rebuild has finished.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ItemCategoryTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs) Handles ViewPerTimer.Tick
        ' The tick count is kept in the label text. Val turns empty text into 0, and the
        ' comparison with 5 converts the text to a number. From an empty or 0 start, the form
        ' closes on the fifth tick.
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1


        If ViewPermissionclose.Text = 5 Then
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Both sources are filtered to rows that use the category shown in CategoryNameTextBox4,
        ' with any quotes doubled.
        ItemMasterBindingSource.Filter = "ItemCategory = '" & CategoryNameTextBox4.Text.Replace("'", "''") & "'"
        MainBindingSource1.Filter = "MCategory = '" & CategoryNameTextBox4.Text.Replace("'", "''") & "'"

        ' The category row is removed only when neither grid shows a row after filtering.
        If MainDataGridView.RowCount = "0" And ItemMasterDataGridView.RowCount = "0" Then


            CategoryMasterBindingSource.RemoveCurrent()
            Me.Validate()
            Me.CategoryMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            MsgBox("Deleted")
            DisposeOldControls()
            Me.Controls.Clear()
            Me.InitializeComponent()
            CategoryFrm_Load(e, e)
        Else
            MsgBox("This Category Asinged Another Vouchers. Can't Delete.")
            ' When the delete is refused, the filters are cleared so both grids list all rows
            ' again, and the category is kept.
            ItemMasterBindingSource.RemoveFilter()
            MainBindingSource1.RemoveFilter()

        End If
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        ' The four tab Enter handlers together leave only the button for the active tab in Olive
        ' and the others in Teal.
        HomeBtn.BackColor = System.Drawing.Color.Olive
        NewBtn.BackColor = System.Drawing.Color.Teal
        EditBtn.BackColor = System.Drawing.Color.Teal
        DeleteBtn.BackColor = System.Drawing.Color.Teal
    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        HomeBtn.BackColor = System.Drawing.Color.Teal
        NewBtn.BackColor = System.Drawing.Color.Olive
        EditBtn.BackColor = System.Drawing.Color.Teal
        DeleteBtn.BackColor = System.Drawing.Color.Teal
    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = System.Drawing.Color.Teal
        NewBtn.BackColor = System.Drawing.Color.Teal
        EditBtn.BackColor = System.Drawing.Color.Olive
        DeleteBtn.BackColor = System.Drawing.Color.Teal
    End Sub

    Private Sub TabPage4_Enter(sender As Object, e As EventArgs) Handles TabPage4.Enter
        HomeBtn.BackColor = System.Drawing.Color.Teal
        NewBtn.BackColor = System.Drawing.Color.Teal
        EditBtn.BackColor = System.Drawing.Color.Teal
        DeleteBtn.BackColor = System.Drawing.Color.Olive
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Empty text does not reset the filter, so the last filter stays in place.
        If TextBox1.Text <> "" Then
            CategoryMasterBindingSource.Filter = "CategoryName = '" & TextBox1.Text.Replace("'", "''") & "'"
        End If
    End Sub

    Private Sub ShortKeysBtn_Click(sender As Object, e As EventArgs) Handles ShortKeysBtn.Click
        Dim answer As MsgBoxResult

        answer = MsgBox(ShortKeyTxt.Text, vbOKOnly, "Short Keys")

        ' Both branches exit, so the reply to the message box changes nothing.
        If answer = vbOK Then

            Exit Sub
        End If
        Exit Sub
    End Sub

    Private Sub CategoryFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F1, F3, F2 and F5 switch to the home, new, edit and delete tabs, F6 saves, and Escape
        ' closes the form.
        If e.KeyCode = Keys.F1 Then
            HomeBtn_Click(sender, e)
        End If

        If e.KeyCode = Keys.F6 Then
            SaveBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F3 Then
            NewBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F2 Then
            EditBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            DeleteBtn_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            Button4_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into Tab to move the focus forward, and Handled stops Enter's
            ' default action.
            System.Windows.Forms.SendKeys.Send("{TAB}")
            e.Handled = True
        End If

    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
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

End Class
