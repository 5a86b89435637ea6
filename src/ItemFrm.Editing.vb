Partial Class ItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub ItemFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rewrites the current user's short-date pattern before any data is loaded, so dates in
        ' the filled tables are read and shown as day/month/year.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Every table adapter gets the same connection string from LoadingFrm.DataLinkFilal. These
        ' assignments must come before the Fill calls below, or the fills would use the designer's
        ' connection string.
        Me.RackMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ManufacturerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.UnitConversionTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ApplicationSettingsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CategoryMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.UnitMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text


        ' Fills each table of RPDataDataSet. When the form is rebuilt after a save, an update or a
        ' delete, this reload is what makes the grids and combos show the new data.
        Me.RackMasterTableAdapter.Fill(Me.RPDataDataSet.RackMaster)
        Me.ManufacturerMasterTableAdapter.Fill(Me.RPDataDataSet.ManufacturerMaster)
        Me.UnitConversionTableAdapter.Fill(Me.RPDataDataSet.UnitConversion)
        Me.ApplicationSettingsTableAdapter.Fill(Me.RPDataDataSet.ApplicationSettings)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.CategoryMasterTableAdapter.Fill(Me.RPDataDataSet.CategoryMaster)
        Me.UnitMasterTableAdapter.Fill(Me.RPDataDataSet.UnitMaster)
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)

        ' New items default to the "Goods" mode. The search mode is reset to "Smart Search" here
        ' and again on each activation.
        ComboBox2.Text = "Goods"
        ItemSearchModeComboBox.Text = "Smart Search"

        ' The link is shown only when Form1's CusTxt04TextBox holds exactly "Enable". Any other
        ' text, including empty, hides it.
        If Form1.CusTxt04TextBox.Text = "Enable" Then

            LinkLabel3.Visible = True

        Else
            LinkLabel3.Visible = False

        End If

        ' Columns 2 to 4 of the item grid and columns 2 to 3 of the conversion grid get the same
        ' number format for the chosen decimal places. For example, "3" gives N3, so 12.5 shows as
        ' 12.500. Only "2" through "5" match; any other value keeps the designer formats. The same
        ' blocks are repeated in ItemFrm_Activated.
        If Form1.DecimalPlTextBox.Text = "2" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N2"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N2"

        End If
        If Form1.DecimalPlTextBox.Text = "3" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N3"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N3"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N3"

        End If
        If Form1.DecimalPlTextBox.Text = "4" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N4"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N4"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N4"

        End If
        If Form1.DecimalPlTextBox.Text = "5" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N5"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N5"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N5"

        End If
    End Sub


    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves a new item. It checks the three required fields, fills blank prices and taxes with
    ''' zero, adds a row, copies the entry controls into the bound controls, and then writes the
    ''' changes to the database.
    ''' </summary>
    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click

        ' Uses Or rather than OrElse, so all three checks are evaluated. Any one empty field
        ' blocks the save.
        If ItemNameText.Text = "" Or ItemCodeTxt.Text = "" Or ComboBox2.Text = "" Then
            MsgBox("Item Name, Item Code And Mode Of Items Is Compulsory. Please Verify.")
        Else


            ' Blank numeric fields become "0" so that empty text is never pushed into the numeric
            ' columns of the new row. The entry boxes themselves are overwritten with the zero as
            ' well.
            If CostTxt.Text = "" Then

                CostTxt.Text = "0"

            End If
            If SaleTxt.Text = "" Then

                SaleTxt.Text = "0"

            End If
            If WholesaleTxt.Text = "" Then

                WholesaleTxt.Text = "0"

            End If
            If TaxTxt.Text = "" Then

                TaxTxt.Text = "0"
            End If
            If PurTax.Text = "" Then
                PurTax.Text = "0"
            End If


            ' AddNew makes a blank row current. The assignments that follow land in that new row
            ' through the bound text boxes, so they must come after this call.
            ItemMasterBindingSource.AddNew()
            ItemNameTextBox.Text = ItemNameText.Text

            ItemCostPriceTextBox.Text = CostTxt.Text
            ItemSalePriceTextBox.Text = SaleTxt.Text
            ItemWholeSalePriceTextBox.Text = WholesaleTxt.Text
            ItemTaxPerTextBox.Text = TaxTxt.Text
            ItemDescriptionTextBox.Text = DescripTxt.Text

            ItemCodeTextBox.Text = ItemCodeTxt.Text
            ItemModeTextBox.Text = ComboBox2.Text
            ItemUnitTextBox.Text = ComboBox1.Text
            ItemCategoryTextBox.Text = ComboBox3.Text
            ' DangerQty feeds the item's minimum quantity. MRPTxt is stored in the
            ' ItemCusCorrency01 field.
            ItemMinQtyTextBox.Text = DangerQty.Text

            ItemImagePictureBox.Image = PictureBox1.Image
            ItemCusCorrency01TextBox.Text = MRPTxt.Text
            ItemPurchaseTaxPerTextBox.Text = PurTax.Text

            ' The conversion flag is a text marker: "UnitConversionEnabled" only when the unit
            ' chosen is "Unit Conversion", otherwise "UnitConversionDisabled".
            If ComboBox1.Text = "Unit Conversion" Then
                ItemConversionTextBox.Text = "UnitConversionEnabled"

            Else

                ItemConversionTextBox.Text = "UnitConversionDisabled"

            End If


            ItemManufactureerTextBox.Text = ManufactCombo.Text
            ItemRackTextBox.Text = RackCombo.Text

            ' Validate and EndEdit commit the pending edits of the new row into the dataset.
            ' Without them, UpdateAll would not see the values just typed.
            Me.Validate()
            Me.ItemMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

            ' Unit conversion rows are saved separately through their own adapter, after the item
            ' row.
            Me.Validate()
            Me.UnitConversionBindingSource.EndEdit()
            Me.UnitConversionTableAdapter.Update(Me.RPDataDataSet)

            MsgBox("Saved")

            ' When MainTransaction is open, the new item's name is passed into its search box and
            ' this form closes. Closing triggers ItemFrm_Closed, which refills MainTransaction's
            ' item list so the new item can be found.
            If MainTransaction.Visible = True Then
                MainTransaction.SearchText2.Text = ItemNameText.Text
                MainTransaction.SearchText2.Focus()
                Me.Close()

            Else
                ItemNameTextBox.Enabled = False
                ItemCodeTxt.Enabled = False
                ComboBox2.Enabled = False
                ComboBox1.Enabled = False
                ComboBox3.Enabled = False

                ItemCostPriceTextBox.Enabled = False
                ItemSalePriceTextBox.Enabled = False
                ItemWholeSalePriceTextBox.Enabled = False
                ItemTaxPerTextBox.Enabled = False
                ItemDescriptionTextBox.Enabled = False
                SaveBtn.Enabled = False

                AddImageBtn.Enabled = False
                ' Rebuilds the form from scratch: the old controls are disposed, the collection is
                ' cleared, the designer layout is recreated, and the load handler is called again.
                ' This gives a fresh, empty entry form with reloaded data.
                DisposeOldControls()
                Me.Controls.Clear()
                Me.InitializeComponent()

                ' The event args are passed as both arguments; the load handler ignores its
                ' parameters.
                Call ItemFrm_Load(e, e)
                ' The background rectangle is stretched to cover the whole rebuilt form. The same
                ' four lines appear in each rebuild path and in ItemFrm_Activated.
                RectangleShape2.Width = Me.Width
                RectangleShape2.Height = Me.Height
                RectangleShape2.Left = 0
                RectangleShape2.Top = 0

            End If
        End If
    End Sub

    Private Sub ItemMasterBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemMasterBindingNavigator.RefreshItems


    End Sub

    ''' <summary>
    ''' Each tab's Enter handler colours the button that matches that tab Olive and the other three
    ''' Teal, so the active section stands out.
    ''' </summary>
    Private Sub ItemSearchTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemSearchTab.Enter

        HomeBtn.BackColor = Color.Olive

        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal

    End Sub

    
    Private Sub AddNewItemTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewItemTab.Enter

        HomeBtn.BackColor = Color.Teal

        NewBtn.BackColor = Color.Olive
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal

    End Sub

    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter

        HomeBtn.BackColor = Color.Teal

        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Olive
        DeleteBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

        HomeBtn.BackColor = Color.Teal

        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Olive

    End Sub

    Private Sub SmartSerchTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmartSerchTxt.TextChanged
        ' Live name search. Single quotes are doubled so the filter expression stays well formed;
        ' for example, O'Neil becomes O''Neil. Empty text yields Like '%%', which shows every row.
        ItemMasterBindingSource.Filter = "ItemName Like '%" & SmartSerchTxt.Text.Replace("'", "''") & "%'"


    End Sub

    Private Sub SmartSerchCodeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmartSerchCodeTxt.TextChanged


        ' Same contains-style filter as the name search, applied to item codes on the same binding
        ' source. Whichever search box changed last sets the filter.
        ItemMasterBindingSource.Filter = "ItemCode Like '%" & SmartSerchCodeTxt.Text.Replace("'", "''") & "%'"
    End Sub

    ''' <summary>
    ''' Switches between the combo-based search and the smart text search, and saves the choice as
    ''' "Yes" or "No" in the application settings so it persists.
    ''' </summary>
    Private Sub SmartSerchChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmartSerchChk.CheckedChanged

        If SmartSerchChk.Checked = False Then

            SerchItemCombo.Visible = True
            SerchItemCodeCombo.Visible = True
            SmartSerchTxt.Visible = False
            SmartSerchCodeTxt.Visible = False
            ' Clearing both boxes fires their TextChanged handlers, which resets the filter to
            ' match all rows before the boxes are hidden.
            SmartSerchCodeTxt.Text = ""
            SmartSerchTxt.Text = ""
            SmartSearchOnItemHeadTextBox.Text = "No"

            Me.Validate()
            Me.ApplicationSettingsBindingSource.EndEdit()
            Me.ApplicationSettingsTableAdapter.Update(Me.RPDataDataSet)

        Else
            SerchItemCombo.Visible = False
            SerchItemCodeCombo.Visible = False
            SmartSerchTxt.Visible = True
            SmartSerchCodeTxt.Visible = True
            SmartSearchOnItemHeadTextBox.Text = "Yes"

            Me.Validate()
            Me.ApplicationSettingsBindingSource.EndEdit()
            Me.ApplicationSettingsTableAdapter.Update(Me.RPDataDataSet)

        End If
    End Sub

    ''' <summary>
    ''' Duplicate-code check on leaving the code box. It narrows ItemMasterBindingSource to an exact
    ''' code match, then treats ItemCodeTextBox as showing the first match.
    ''' </summary>
    Private Sub ItemCodeTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.LostFocus
        If ItemCodeTxt.Text <> "" Then
            ItemMasterBindingSource.Filter = "ItemCode = '" & ItemCodeTxt.Text.Replace("'", "''") & "'"


            ' Equal text means a record with this code already exists. The entry is cleared and
            ' the whole form is rebuilt, which also drops the filter set above.
            If ItemCodeTxt.Text = ItemCodeTextBox.Text Then

                MsgBox("This item code already exist.")

                ItemCodeTxt.Text = ""
                DisposeOldControls()
                Me.Controls.Clear()
                InitializeComponent()

                Call ItemFrm_Load(e, e)

            End If

        End If

    End Sub

    Private Sub ItemCodeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.TextChanged
        ' Narrows the second item source to codes containing what is typed. This acts as a live
        ' list of similar codes while entering a new item.
        ItemMasterBindingSource2.Filter = "ItemCode Like '%" & ItemCodeTxt.Text.Replace("'", "''") & "%'"
    End Sub


    ''' <summary>
    ''' Loads an image file into the new-item picture box. The image is copied into the item record
    ''' only when SaveBtn_Click runs.
    ''' </summary>
    Private Sub AddImageBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddImageBtn.Click

        Try
            Dim dlg As FileDialog = New OpenFileDialog()
            dlg.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                imgName = dlg.FileName

                Dim resizeimage As Bitmap = New Bitmap(imgName)


                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                PictureBox1.Image = resizeimage
            End If
            dlg = Nothing

        Catch ex As ArgumentException
            imgName = " "
            MessageBox.Show(ex.Message.ToString())
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes MainTransaction's item table whenever this form closes, so items added or edited
    ''' here appear there.
    ''' </summary>
    Private Sub ItemFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        MainTransaction.ItemMasterTableAdapter.Fill(MainTransaction.RPDataDataSet.ItemMaster)
    End Sub


    ''' <summary>
    ''' Stops the permission countdown before closing, so the timer cannot fire again while the form
    ''' is closing.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ViewPerTimer.Enabled = False
        Me.Close()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' Drags the borderless form. The offset captured on mouse down is kept constant, so the form
    ''' follows the cursor.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records where the cursor sits inside the form. For example, with the form's Left at 100 and
    ''' the cursor X at 150, mousex is 50; moving the cursor to X 300 then sets Left to 250.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp

        drag = False
        Me.Refresh()
    End Sub

    Private Sub SerchItemCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerchItemCombo.SelectedIndexChanged


    End Sub

 
    ''' <summary>
    ''' Runs every time the form gains focus. It re-applies the layout, hides price columns the user
    ''' may not view, checks access to the form itself, and reapplies the number formats.
    ''' </summary>
    Private Sub ItemFrm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        ' Each check re-filters Form1's permission source to one user and one permission name,
        ' then reads PerViewTextBox. Filter and read must stay paired in this order. The user name
        ' has its quotes doubled.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Cost Price Display'"
        ' "Block" on the cost permission hides grid column 2. In the checks below, wholesale hides
        ' column 4 and sale hides column 3.
        If Form1.PerViewTextBox.Text = "Block" Then

            ItemMasterDataGridView.Columns(2).Visible = False

        End If

        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='WholeSale Price Display'"
        If Form1.PerViewTextBox.Text = "Block" Then

            ItemMasterDataGridView.Columns(4).Visible = False

        End If

        ' The permission name is matched as written, "Sales Prise Display", so the stored
        ' permission record must use the same text.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='Sales Prise Display'"
        If Form1.PerViewTextBox.Text = "Block" Then

            ItemMasterDataGridView.Columns(3).Visible = False

        End If
        ' Access to the form as a whole is keyed on the text of TittleHead. When it is blocked,
        ' the user is told and ViewPerTimer is started; ViewPerTimer_Tick then closes the form
        ' after five ticks.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & TittleHead.Text.Replace("'", "''") & "'"
        If Form1.PerViewTextBox.Text = "Block" Then

            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True


        End If

        ItemSearchModeComboBox.Text = "Smart Search"
        SearchText2.Focus()
        If Form1.DecimalPlTextBox.Text = "2" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N2"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N2"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N2"

        End If
        If Form1.DecimalPlTextBox.Text = "3" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N3"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N3"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N3"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N3"

        End If
        If Form1.DecimalPlTextBox.Text = "4" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N4"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N4"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N4"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N4"

        End If
        If Form1.DecimalPlTextBox.Text = "5" Then

            ItemMasterDataGridView.Columns(2).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(3).DefaultCellStyle.Format = "N5"
            ItemMasterDataGridView.Columns(4).DefaultCellStyle.Format = "N5"
            ConvGrid2.Columns(2).DefaultCellStyle.Format = "N5"
            ConvGrid2.Columns(3).DefaultCellStyle.Format = "N5"

        End If

    End Sub


    ''' <summary>
    ''' Pre-fills the code with the item name and selects it all, so the name becomes the default
    ''' code and typing replaces it.
    ''' </summary>
    Private Sub ItemCodeTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemCodeTxt.GotFocus

        ItemCodeTxt.Text = ItemNameText.Text
        ItemCodeTxt.SelectAll()
    End Sub

    Private Sub AddNewItemTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewItemTab.Click
        UnitConvPnl.Visible = False

    End Sub

    Private Sub UnitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the category editor modally; this form waits until it is closed.
    ''' </summary>
    Private Sub CategoryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryBtn.Click
        CategoryFrm.ShowDialog()
    End Sub


    Private Sub ItemNameTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNameTextBox1.TextChanged

        ' Live filter of the second item source by the name being edited.
        ItemMasterBindingSource2.Filter = "ItemName Like '%" & ItemNameTextBox1.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub ItemNameTextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemNameTextBox1.LostFocus

    End Sub

    ''' <summary>
    ''' Saves an edited item. It rewrites matching rows in Main, renames the item in BatchNoHead,
    ''' saves all three datasets, and rebuilds the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Update Button Event....
        Me.Cursor = Cursors.WaitCursor

        ' Sets the pass count for the loop. For example, 10 grid rows give totalcount 60, and the
        ' loop runs 59 times. Once the last row is reached, MoveNext leaves it current, so the
        ' remaining passes re-test that same row.
        totalcount.Text = MainDataGridView.RowCount + 50

        ' TextBox1 keeps the item's code from before the edit, so rows can be matched on the old
        ' code even after their code text is replaced.
        TextBox1.Text = ItemCodeTextBox2.Text

        MainBindingSource1.MoveFirst()

        Dim i As Integer = 1
        Do While i < Val(totalcount.Text)
            ' For each Main row whose code matches the old code, the item's code, name, mode,
            ' unit, category, rack and manufacturer are copied in from the edit controls.
            If TextBox1.Text = MItemCodeTextBox.Text Then

                MItemCodeTextBox.Text = ItemCodeTextBox1.Text
                MItemNameTextBox.Text = ItemNameTextBox1.Text
                MModeTextBox.Text = ItemModeComboBox.Text
                MUnitTextBox.Text = ItemUnitComboBox.Text
                MCategoryTextBox.Text = ItemCategoryComboBox.Text
                ItemRackTextBox1.Text = ItemRackComboBox.Text
                ItemManufactureerTextBox1.Text = ItemManufactureerComboBox.Text

            End If
            MainBindingSource1.MoveNext()

            i += 1
        Loop

        'Update Item Name On Batch Number Head Table

        Dim bname As String = ItemNameTextBox1.Text
        Dim mbname As String = ItemNameForBatchEdit.Text
        ' Renames the item in BatchNoHead with a direct command: rows whose BatChCus1 holds the
        ' old name (ItemNameForBatchEdit) get the new name.
        Dim nameConnection As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        Dim nameCommand As New System.Data.OleDb.OleDbCommand("Update BatchNoHead Set BatChCus1=@a where BatChCus1=@b", nameConnection)
        Dim x As Integer
        Try
            nameConnection.Open()
            ' OleDb binds parameters by position, not by name. The new value must be added first
            ' for @a and the old value second for @b; the repeated names do not matter.
            nameCommand.Parameters.AddWithValue("BatChCus1", bname)
            nameCommand.Parameters.AddWithValue("BatChCus1", mbname)
            x = nameCommand.ExecuteNonQuery

        Catch ex As Exception
            nameConnection.Close()
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        nameConnection.Close()

        ' Same rename for the item code stored in BatChCus2: the old code from
        ' ItemCodeForBatchEdit becomes the new code from ItemCodeTextBox1. Parameter order again
        ' follows the placeholders.
        Dim bcode As String = ItemCodeTextBox1.Text
        Dim mbcode As String = ItemCodeForBatchEdit.Text
        Dim codeConnection As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        Dim codeCommand As New System.Data.OleDb.OleDbCommand("Update BatchNoHead Set BatChCus2=@c where BatChCus2=@d", codeConnection)
        Try
            codeConnection.Open()
            codeCommand.Parameters.AddWithValue("BatChCus2", bcode)
            codeCommand.Parameters.AddWithValue("BatChCus2", mbcode)
            Dim x2 As Integer = codeCommand.ExecuteNonQuery

        Catch ex As Exception
            codeConnection.Close()
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        codeConnection.Close()


        ' The three saves follow the batch updates: item master first, then the Main rows edited
        ' in the loop, then unit conversions. Each is preceded by Validate and EndEdit so pending
        ' edits are committed.
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        Me.Validate()
        Me.MainBindingSource1.EndEdit()
        Me.MainTableAdapter.Update(Me.RPDataDataSet)

        Me.Validate()
        Me.UnitConversionBindingSource.EndEdit()
        Me.UnitConversionTableAdapter.Update(Me.RPDataDataSet)

        MsgBox("Updated")
        ' Rebuilds the form so the edit fields and grids show freshly loaded data.
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()

        Call ItemFrm_Load(e, e)

        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Disposes every control on the form and the designer's component container, so a fresh
    ''' InitializeComponent does not leave the old ones alive.
    ''' </summary>
    Private Sub DisposeOldControls()
        ' Walks the collection backwards because disposing a control removes it from its parent's
        ' Controls. A forward loop would skip every other control as the indexes shift.
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        If components IsNot Nothing Then components.Dispose()
    End Sub

    ''' <summary>
    ''' Picks a new image for the item being edited. The dataset is saved after the Try block, so
    ''' the save runs even when the dialog is cancelled or loading fails.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim dlg As FileDialog = New OpenFileDialog()
            dlg.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                imgName = dlg.FileName

                Dim resizeimage As Bitmap = New Bitmap(imgName)

                ItemImagePictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
                ItemImagePictureBox2.Image = resizeimage
            End If
            dlg = Nothing

        Catch ex As ArgumentException
            imgName = " "
            MessageBox.Show(ex.Message.ToString())
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString())
        End Try
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    Private Sub ItemNameText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNameText.TextChanged
        ' While a new name is typed, the second item source lists existing items whose names
        ' contain it.
        ItemMasterBindingSource2.Filter = "ItemName Like '%" & ItemNameText.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub ItemCodeTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTextBox1.TextChanged
        ' Unlike the contains-style searches, this uses an exact code match on the second item
        ' source.
        ItemMasterBindingSource2.Filter = "ItemCode = '" & ItemCodeTextBox1.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub ItemCodeTextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemCodeTextBox1.GotFocus


    End Sub

    ''' <summary>
    ''' Countdown started when access to the form is blocked. The counter lives in the text of
    ''' ViewPermissionclose; when it reaches 5, the form closes.
    ''' </summary>
    Private Sub ViewPerTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewPerTimer.Tick
        ViewPermissionclose.Text = Val(ViewPermissionclose.Text) + 1
        ' The text is compared with the number 5 through Visual Basic's implicit conversion, so
        ' "5" matches.
        If ViewPermissionclose.Text = 5 Then
            Me.Close()
        End If
    End Sub

    Private Sub ItemModeComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ItemModeComboBox.SelectedIndexChanged

    End Sub

    Private Sub ItemUnitComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemUnitComboBox.SelectedIndexChanged


        ' Choosing "Unit Conversion" as the unit shows the link to the conversion settings and
        ' marks the edited item with "UnitConversionEnabled". Any other unit hides the link and
        ' stores "UnitConversionDisabled".
        If ItemUnitComboBox.Text = "Unit Conversion" Then
            LinkLabel2.Visible = True
            ItemConversionTextBox2.Text = "UnitConversionEnabled"

        Else

            LinkLabel2.Visible = False
            ItemConversionTextBox2.Text = "UnitConversionDisabled"

        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Private Sub ItemMasterDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemMasterDataGridView.CellContentClick

    End Sub

    Private Sub ItemCodeTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCodeTextBox4.TextChanged

        ' Narrows MainBindingSource to rows with exactly this item code.
        MainBindingSource.Filter = "MItemCode = '" & ItemCodeTextBox4.Text.Replace("'", "''") & "'"
    End Sub

    ''' <summary>
    ''' Deletes the current item only when MainDataGridView1 has no rows; otherwise the delete is
    ''' refused with a message. The row count is compared with the string "0" through implicit
    ''' conversion.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MainDataGridView1.RowCount = "0" Then

            ' RemoveCurrent marks the current item row as deleted, and UpdateAll sends that
            ' deletion to the database. The form is then rebuilt to drop the stale row from every
            ' control.
            ItemMasterBindingSource.RemoveCurrent()
            Me.Validate()
            Me.ItemMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            MsgBox("Deleted")

            DisposeOldControls()
            Me.Controls.Clear()
            InitializeComponent()

            Call ItemFrm_Load(e, e)

            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        Else
            MsgBox("This Item Asinged Another Vouchers. Can't Delete.")

        End If
    End Sub

    Private Sub ItemCategoryComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ItemCategoryComboBox.SelectedIndexChanged

    End Sub

    Private Sub ViewPermissionclose_TextChanged(sender As System.Object, e As System.EventArgs) Handles ViewPermissionclose.TextChanged

    End Sub
End Class
