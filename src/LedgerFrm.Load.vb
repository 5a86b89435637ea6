' Loads ledger data into the shared RPDataDataSet and saves edits back to it. On load, every table
' adapter is pointed at the connection text held on LoadingFrm, then its table is filled. Text
' copied from Form1 then decides the row filter and which controls show. The save button commits
' the pending edit before TableAdapterManager writes all changed tables.
Imports Microsoft.Win32

Partial Public Class LedgerFrm
    Inherits System.Windows.Forms.Form

    Private Sub LedgerNamesMasterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerNamesMasterBindingNavigatorSaveItem.Click
        ' Validate and EndEdit move the typed value into the dataset row first, so UpdateAll sees
        ' the edit.
        Me.Validate()
        Me.LedgerNamesMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub LedgerFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' This changes the short date pattern for the whole Windows user, not only this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
      
        ' The connection strings must be set before the Fill calls below, or each adapter would
        ' fill from its designer default.
        Me.PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerTypeMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ACGroupMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.LedgerTypeMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerTypeMaster)
        Me.ACGroupMasterTableAdapter.Fill(Me.RPDataDataSet.ACGroupMaster)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)

        TittleHead.Text = Form1.ledgerhedd.Text
        GroupName.Text = Form1.ledgertypetemp.Text
        If TittleHead.Text <> "Ledger" Then
            ' Quotes are doubled, so Men's becomes 'Men''s' and does not end the filter literal
            ' early.
            LedgerNamesMasterBindingSource.Filter = "LedgerType = '" + GroupName.Text.Replace("'", "''") + "'"
            LedgerNamesMasterBindingSource1.Filter = "LedgerType = '" + GroupName.Text.Replace("'", "''") + "'"
        End If

        If TittleHead.Text = "Ledger" Then
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
        End If

        ItemSearchModeComboBox.Text = "Search By Name"
        SearchText2.Focus()

        ' The button label offers the other party, so a Supplier Head form offers customer search.
        If TittleHead.Text = "Supplier Head" Then

            Switch.Text = "Shift To Customer Search"

        Else
            Switch.Text = "Shift To Supplier Search"

        End If
        ' The switch shows only for the supplier and customer heads.
        If TittleHead.Text = "Supplier Head" Or TittleHead.Text = "Customer Head" Then
            Switch.Visible = True
        Else
            Switch.Visible = False

        End If

    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs)

    End Sub
End Class
