' Brings an existing database up to the data this program expects. On load it points five table
' adapters at the connection string held in LoadingFrm.DataLinkFilal and fills their tables into
' RPDataDataSet. Button1 then runs a fixed sequence: it fills an empty settings field, stores a
' fixed version string, and adds each missing MainLastINV voucher mode, LedgerTypeMaster group and
' LedgerNamesMaster ledger, judging a row missing when the matching text box is empty after
' filtering to that key. After seeding it starts Timer2, which walks ListBox1 one item per tick
' and rewrites three ledger text boxes from the type value. On the last item it saves
' LedgerNamesMaster, closes the form and ends the program. Load must run before Button1, and
' Button1 must set COUNT and intexlxt before Timer2 ticks, because the tick compares those two
' texts to know when to stop.
Partial Public Class UpdateDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read right after each MainLastINVBindingSource filter change in Button1_Click; empty text is
    ''' taken to mean no MainLastINV row has that voucher mode yet.
    ''' </summary>
    Friend WithEvents LastInvVoucherModeTextBox As System.Windows.Forms.TextBox

    Private Sub LedgerTypeMasterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerTypeMasterBindingNavigatorSaveItem.Click
        ' Validate pushes any pending control edit into its binding, and EndEdit commits the
        ' current LedgerTypeMaster row; without them the last typed change could be left out of
        ' UpdateAll.
        Me.Validate()
        Me.LedgerTypeMasterBindingSource.EndEdit()
        ' UpdateAll writes pending changes for every table the TableAdapterManager covers, not
        ' only LedgerTypeMaster.
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    Private Sub UpdateDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection strings must be set before any Fill below, because each Fill opens its
        ' adapter's connection with whatever string it holds at that moment.
        Me.LedgerTypeMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ApplicationSettingsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.DBVerTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ' Each Fill loads its whole table into RPDataDataSet; Button1_Click's existence checks
        ' filter these in-memory tables, so rows written to the database after this load are not
        ' seen.
        Me.LedgerTypeMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerTypeMaster)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.ApplicationSettingsTableAdapter.Fill(Me.RPDataDataSet.ApplicationSettings)
        Me.DBVerTableAdapter.Fill(Me.RPDataDataSet.DBVer)
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)
    End Sub

    ''' <summary>
    ''' Runs the whole update once. Each seed block follows the same steps: filter a binding source
    ''' to one key, treat an empty text box as no such row, then AddNew, write the grid's current
    ''' row by column index and save at once. Because each check looks at one key only, running this
    ''' again adds no second row for keys already present.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor

        ' Both buttons stay disabled until Timer2_Tick finishes, so the update cannot be started
        ' twice or the form closed with Button2 midway through.
        Button1.Enabled = False
        Button2.Enabled = False
        Label1.Visible = True

        ' The test parses as (Text = "") = True, which is the same as checking for empty text;
        ' every check below uses this form. A non-empty setting is left as it is.
        If CusTxt04TextBox.Text = "" = True Then
            CusTxt04TextBox.Text = "Disable"
            Me.Validate()
            Me.ApplicationSettingsBindingSource.EndEdit()
            ' Update with the whole data set writes only the changes in this adapter's own table.
            Me.ApplicationSettingsTableAdapter.Update(RPDataDataSet)
        End If

        ' The version string is saved here, before any seed rows are added, so if a later step
        ' throws, the DBVer record already holds the new value while seeding is incomplete.
        RPDBVersionTextBox.Text = "8110619"
        Me.Validate()
        Me.DBVerBindingSource.EndEdit()
        Me.DBVerTableAdapter.Update(Me.RPDataDataSet)

        ' With the filter on, the current item is the first Cash Memo row if one exists; the
        ' empty-text test below relies on that to decide whether to add one.
        MainLastINVBindingSource.Filter = "LastInvVoucherMode = 'Cash Memo'"
        If LastInvVoucherModeTextBox.Text = "" = True Then
            ' AddNew appends a row and makes it current, which is what lets the next lines write
            ' to CurrentRow. Cells are set by grid column position, so reordering the grid's
            ' columns changes which fields receive these values.
            Me.MainLastINVBindingSource.AddNew()
            MainLastINVDataGridView.CurrentRow.Cells(1).Value = "Cash Memo"
            ' A new mode starts with the text "0" in column 2, and column 7 repeats the mode name
            ' from column 1.
            MainLastINVDataGridView.CurrentRow.Cells(2).Value = "0"
            MainLastINVDataGridView.CurrentRow.Cells(7).Value = "Cash Memo" 'LastInv7
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            ' Each mode is saved as soon as it is added, so a failure on a later mode keeps the
            ' earlier ones.
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        End If
        ' POS and Services repeat the Cash Memo steps; changing the filter moves the current item
        ' to the first row of the new mode, or to none.
        MainLastINVBindingSource.Filter = "LastInvVoucherMode = 'POS'"
        If LastInvVoucherModeTextBox.Text = "" = True Then
            Me.MainLastINVBindingSource.AddNew()
            MainLastINVDataGridView.CurrentRow.Cells(1).Value = "POS"
            MainLastINVDataGridView.CurrentRow.Cells(2).Value = "0"
            MainLastINVDataGridView.CurrentRow.Cells(7).Value = "POS" 'LastInv7
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        End If
        MainLastINVBindingSource.Filter = "LastInvVoucherMode = 'Services'"  'LastInv7
        If LastInvVoucherModeTextBox.Text = "" = True Then
            Me.MainLastINVBindingSource.AddNew()
            MainLastINVDataGridView.CurrentRow.Cells(1).Value = "Services"
            MainLastINVDataGridView.CurrentRow.Cells(2).Value = "0"
            MainLastINVDataGridView.CurrentRow.Cells(7).Value = "Services" 'LastInv7
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        End If

        ' LedgerTypeMaster blocks put the display name in column 1 and the ACGroup key in column
        ' 2. Uniqueness is checked by ACGroup alone, so several groups may share a name, as
        ' EXPENSE and EMPLOYEE both do with Indirect Expenses.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'INCOME'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Indirect Incomes"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "INCOME"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            ' These blocks save with TableAdapterManager.UpdateAll rather than one adapter, so
            ' pending changes in every managed table are written at this point too.
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If

        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'EXPENSE'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Indirect Expenses"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "EXPENSE" 'LeMaster01
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If

        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'EMPLOYEE'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Indirect Expenses"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "EMPLOYEE" 'LeMaster01
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If

        ' CASH and BANK both fall under Current Assets here; Timer2_Tick gives ledgers of these
        ' two types the group Current Assets as well.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'CASH'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Assets"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "CASH"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'BANK'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Assets"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "BANK"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        ' 'Bank OD' and 'BANK' are different key texts, so each is checked and seeded on its own.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Bank OD'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Liabilities"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Bank OD"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        ' The key is 'Capital Account' while the name in column 1 is 'Capital Accounts'; the
        ' filter matches the key only, so the plural text is never looked up here.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Capital Account'"  'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Capital Accounts"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Capital Account"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        ' For this group and several below, the name and the ACGroup key are the same text.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Current Assets'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Assets"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Current Assets"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Current Liability'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Liabilities" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Current Liability"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Deposits (Asset)'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Assets" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Deposits (Asset)"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Direct Expenses'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Direct Expenses" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Direct Expenses"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Direct Incomes'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Direct Incomes" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Direct Incomes"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Duties And Taxes'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Liabilities" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Duties And Taxes"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Indirect Expenses'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Indirect Expenses" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Indirect Expenses"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Indirect Incomes'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Indirect Incomes" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Indirect Incomes"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Provisions'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Liabilities" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Provisions"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If

        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Reserves And Surplus'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Capital Accounts"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Reserves And Surplus"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If


        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Secured Loans'" 'LeMaster01    
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Liabilities" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Secured Loans"

            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Stock In Hand'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Assets" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Stock In Hand"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        ' SUPPLIER and CUSTOMER are also ledger types that Timer2_Tick maps, to Current
        ' Liabilities and Current Assets, the same names given to these groups here.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'SUPPLIER'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Liabilities"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "SUPPLIER"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'CUSTOMER'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Current Assets" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "CUSTOMER"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If

        ' The LedgerNamesMaster rows added later for Sales, Sales Return, Purchase and Purchase
        ' Return carry these same group keys in their column 1.
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Sales'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Direct Incomes"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Sales"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Sales Return'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Direct Expenses"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Sales Return"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If

        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Purchase'"
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Direct Expenses"
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Purchase"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If
        LedgerTypeMasterBindingSource.Filter = "ACGroup = 'Purchase Return'" 'LeMaster01
        If ACGroupTextBox.Text = "" = True Then
            Me.LedgerTypeMasterBindingSource.AddNew()
            LedgerTypeMasterDataGridView.CurrentRow.Cells(1).Value = "Direct Incomes" '1 for name//2 for ACGroup
            LedgerTypeMasterDataGridView.CurrentRow.Cells(2).Value = "Purchase Return"
            Me.Validate()
            Me.LedgerTypeMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        End If 'LeMaster01
        ' LedgerNamesMaster rows fill columns 0 to 4: the ledger name, a group key seeded above,
        ' that group's name from its column 1, the type "Normal", and the ledger name again. Here
        ' the existence test reads LedgerNameTextBox after filtering on LedgerName.
        LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Discount'"
        If LedgerNameTextBox.Text = "" = True Then
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNamesMasterDataGridView.CurrentRow.Cells(0).Value = "Discount"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "EXPENSE"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(2).Value = "Indirect Expenses"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(3).Value = "Normal"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(4).Value = "Discount"
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            ' This adapter's Update writes only LedgerNamesMaster, unlike the UpdateAll calls used
            ' for the ledger groups.
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)
        End If

        LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Round Off'"
        If LedgerNameTextBox.Text = "" = True Then
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNamesMasterDataGridView.CurrentRow.Cells(0).Value = "Round Off"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "EXPENSE"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(2).Value = "Indirect Expenses"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(3).Value = "Normal"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(4).Value = "Round Off"
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)
        End If

        LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Sales'"
        If LedgerNameTextBox.Text = "" = True Then
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNamesMasterDataGridView.CurrentRow.Cells(0).Value = "Sales"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Sales"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(2).Value = "Direct Incomes"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(3).Value = "Normal"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(4).Value = "Sales"
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)
        End If

        LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Sales Return'"
        If LedgerNameTextBox.Text = "" = True Then
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNamesMasterDataGridView.CurrentRow.Cells(0).Value = "Sales Return"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Sales Return"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(2).Value = "Direct Expenses"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(3).Value = "Normal"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(4).Value = "Sales Return"
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)
        End If

        'LEDGERMASTER
        LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Purchase'"
        If LedgerNameTextBox.Text = "" = True Then
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNamesMasterDataGridView.CurrentRow.Cells(0).Value = "Purchase"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Purchase"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(2).Value = "Direct Expenses"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(3).Value = "Normal"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(4).Value = "Purchase"
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)
        End If
        LedgerNamesMasterBindingSource.Filter = "LedgerName = 'Purchase Return'"
        If LedgerNameTextBox.Text = "" = True Then 'LeMaster01
            Me.LedgerNamesMasterBindingSource.AddNew()
            LedgerNamesMasterDataGridView.CurrentRow.Cells(0).Value = "Purchase Return"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(1).Value = "Purchase Return"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(2).Value = "Direct Incomes"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(3).Value = "Normal"
            LedgerNamesMasterDataGridView.CurrentRow.Cells(4).Value = "Purchase Return"
            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)
        End If

        ' Resets the filter with a pattern that matches any LedgerName text, removing the
        ' narrowing from the last check before ListBox1 is counted and walked.
        LedgerNamesMasterBindingSource.Filter = "LedgerName Like '%%'"

        ' COUNT holds the item count as text, and Timer2_Tick stops when intexlxt reaches the same
        ' text. ListBox1 needs at least one item here, since index 0 is selected next.
        COUNT.Text = ListBox1.Items.Count
        ListBox1.SelectedIndex = 0
        ' Selecting index 0 may raise SelectedIndexChanged and write 1 into intexlxt; this line
        ' sets it back to 0, so the first tick never matches COUNT and the walk starts at item 0.
        intexlxt.Text = ListBox1.SelectedIndex
        ' Timer2 takes over from here. The update finishes in Timer2_Tick, not in this handler,
        ' and the wait cursor and disabled buttons stay until then.
        Timer2.Enabled = True
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Stores the 1-based position of the selection, so it equals COUNT exactly when the last
        ' item is selected; with 3 items, index 2 gives 3.
        intexlxt.Text = ListBox1.SelectedIndex + 1
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each tick handles the selected ListBox1 item, then either moves on or, on the last item,
    ''' saves and ends. With 3 items: tick 1 handles item 0, compares COUNT 3 against 0 and selects
    ''' item 1 (intexlxt becomes 2). Tick 2 handles item 1 and selects item 2 (intexlxt 3). Tick 3
    ''' handles item 2, finds 3 equal to 3 and saves.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick


        ' The checks are separate Ifs, not ElseIf, but no rewritten value equals a later test
        ' value, so at most one branch changes anything on a tick. ASSETS, LIABILITIES and CAPITAL
        ' also replace the type text itself; the rest keep the type and set only the group and the
        ' second type.
        If LedgerTypeTextBox1.Text = "ASSETS" = True Then 'LeMaster01
            LedgerTypeTextBox1.Text = "Current Assets"
            LedgerACGroupTextBox.Text = "Current Assets"
            LedgerType2TextBox.Text = "Normal"
        End If

        If LedgerTypeTextBox1.Text = "LIABILITIES" = True Then
            LedgerTypeTextBox1.Text = "Current Liabilities"
            LedgerACGroupTextBox.Text = "Current Liabilities"
            LedgerType2TextBox.Text = "Normal"
        End If
        If LedgerTypeTextBox1.Text = "CAPITAL" = True Then
            LedgerTypeTextBox1.Text = "Capital Accounts"
            LedgerACGroupTextBox.Text = "Capital Accounts"
            LedgerType2TextBox.Text = "Normal"
        End If
        ' CASH and BANK get the second type "Cash/Bank Account"; every other matched type gets
        ' "Normal".
        If LedgerTypeTextBox1.Text = "CASH" = True Then
            LedgerACGroupTextBox.Text = "Current Assets"
            LedgerType2TextBox.Text = "Cash/Bank Account"
        End If
        If LedgerTypeTextBox1.Text = "BANK" = True Then
            LedgerACGroupTextBox.Text = "Current Assets"
            LedgerType2TextBox.Text = "Cash/Bank Account"
        End If
        If LedgerTypeTextBox1.Text = "SUPPLIER" = True Then
            LedgerACGroupTextBox.Text = "Current Liabilities"
            LedgerType2TextBox.Text = "Normal"
        End If
        If LedgerTypeTextBox1.Text = "CUSTOMER" = True Then
            LedgerACGroupTextBox.Text = "Current Assets"
            LedgerType2TextBox.Text = "Normal"
        End If
        If LedgerTypeTextBox1.Text = "EMPLOYEE" = True Then
            LedgerACGroupTextBox.Text = "Indirect Expenses"
            LedgerType2TextBox.Text = "Normal"
        End If
        If LedgerTypeTextBox1.Text = "INCOME" = True Then
            LedgerACGroupTextBox.Text = "Indirect Incomes"
            LedgerType2TextBox.Text = "Normal"
        End If
        If LedgerTypeTextBox1.Text = "EXPENSE" = True Then
            LedgerACGroupTextBox.Text = "Indirect Expenses"
            LedgerType2TextBox.Text = "Normal"
        End If
        ' Compares the two texts as strings; they are equal only once the last item has been
        ' handled on this tick.
        If COUNT.Text = intexlxt.Text = True Then
            ' The selection moves once more before EndEdit and Update, which write the
            ' LedgerNamesMaster edits made while the list was walked.
            ListBox1.SelectedIndex = ListBox1.SelectedIndex - 1


            Me.Validate()
            Me.LedgerNamesMasterBindingSource.EndEdit()
            Me.LedgerNamesMasterTableAdapter.Update(RPDataDataSet)

            ' Timer2 is stopped before the message box, because a modal MsgBox keeps dispatching
            ' timer ticks and the next tick would run this final step again.
            Timer2.Enabled = False
            Me.Cursor = Cursors.Default
            MsgBox("Successfully Updated", MsgBoxStyle.OkOnly)
            Button1.Enabled = True
            Button2.Enabled = True
            ' After the form closes, End stops the whole program at once, not just this form, so
            ' nothing else runs after a completed update.
            Me.Close()
            End
        Else
            ' Advancing raises SelectedIndexChanged, which sets intexlxt to the new 1-based
            ' position for the next tick's check.
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
        End If
    End Sub
    ''' <summary>
    ''' Closes the form without running the update; Button1_Click disables this button while an
    ''' update is in progress.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
