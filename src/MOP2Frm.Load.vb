' On load, sets the user's short date format, fills the ledger names table and splits it into cash
' and bank lists.
Imports Microsoft.Win32
Partial Public Class MOP2Frm
    Inherits System.Windows.Forms.Form

    Private Sub MOP2Frm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This writes the current user's regional setting in the registry, not just this form's.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string comes from the loading form's field, which must already hold it
        ' before this form loads.
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = My.Forms.LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        ' Both binding sources share one filled table, and each filter picks out one ledger type.
        Me.LedgerNamesMasterBindingSource.Filter = "LedgerType = 'CASH'"
        Me.LedgerNamesMasterBindingSource1.Filter = "LedgerType = 'BANK'"
    End Sub

    Private Sub CreditSaveBtn_Click(sender As System.Object, e As System.EventArgs)

    End Sub

End Class
