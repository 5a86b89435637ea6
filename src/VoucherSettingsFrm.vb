''' <summary>
''' Edits voucher setting rows. On load it points the table adapter at the connection string held in
''' the text of LoadingFrm.DataLinkFilal and fills the VoucherSettings table. The text in
''' SettingsTypeTextBox decides which two choices ComboBox1 offers, and picking one writes that
''' choice into column 3 of the grid's current row. ViewReport saves all edits, refills Form1's copy
''' of the table and closes the form. Panel1 works as a drag handle: its three mouse handlers share
''' drag, mousex and mousey to move the window.
''' </summary>
Public Class VoucherSettingsFrm

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' drag is set on MouseDown and cleared on MouseUp, and mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        ' For example, pressing at screen point (500,300) with the form at (400,250) stores an
        ' offset of (100,50). Moving the cursor to (520,310) then places the form at left 420 and
        ' top 260, so the grabbed point stays under the cursor.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        ' The offset comes from Cursor.Position rather than e.X and e.Y because Left and Top are
        ' screen coordinates.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        Me.Refresh()

    End Sub


    Private Sub VoucherSettingsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingsBindingNavigatorSaveItem.Click


    End Sub

    Private Sub VoucherSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the current user's Windows short date format to day/month/year in the registry,
        ' which affects every program run by that user.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string has to be set before Fill runs.
        Me.VoucherSettingsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.VoucherSettingsTableAdapter.Fill(Me.RPDataDataSet.VoucherSettings)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub SettingsTypeTextBox_TextChanged(sender As Object, e As EventArgs) Handles SettingsTypeTextBox.TextChanged

        ' Each matching type text clears the list and adds its own two options. Text that matches
        ' none of them leaves the previous options in place.
        If SettingsTypeTextBox.Text = "Window Style" Then
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("POS-Touch")
            ComboBox1.Items.Add("Advanced")

        End If

        If SettingsTypeTextBox.Text = "Negative Qty Process" Then
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("Block")
            ComboBox1.Items.Add("Allow")

        End If

        If SettingsTypeTextBox.Text = "Automatically Activate Print Page After Save" Then
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("Yes")
            ComboBox1.Items.Add("No")

        End If


        If SettingsTypeTextBox.Text = "Below Cost Process" Then
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("Allow")
            ComboBox1.Items.Add("Warn")

        End If

        If SettingsTypeTextBox.Text = "Smart Search Items" Then
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("Smart Search")
            ComboBox1.Items.Add("Alphabet Search")

        End If

        If SettingsTypeTextBox.Text = "Barcode Scanning" Then
            ComboBox1.Items.Clear()

            ComboBox1.Items.Add("Enabled")
            ComboBox1.Items.Add("Disabled")

        End If



    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub VoucherSettingsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles VoucherSettingsDataGridView.CellContentClick

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' SelectedIndex is -1 when nothing is chosen, such as after Items.Clear, so column 3 is
        ' not overwritten then.
        If Me.ComboBox1.SelectedIndex = -1 Then Exit Sub
        Me.VoucherSettingsDataGridView.CurrentRow.Cells(3).Value = Me.ComboBox1.Text
    End Sub

    Private Sub VoucherSettingsFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Stretches RectangleShape2 over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        ' Validate and EndEdit push pending grid and binding edits into the dataset so that
        ' UpdateAll sends them to the database.
        Me.Validate()
        Me.VoucherSettingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        Form1.VoucherSettingsTableAdapter.Fill(Form1.RPDataDataSet.VoucherSettings)
        MsgBox("Please Re-Open The Voucher.")
        Me.Close()

    End Sub

    Private Sub SaveButn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SaveButn_Click_1(sender As Object, e As EventArgs)

    End Sub
End Class
