' On load, sets the user's short-date format, points six table adapters at one shared connection
' string, fills the matching dataset tables, then copies Form1's icon and resizes a button.
Imports Microsoft.Win32
Partial Public Class NetProfitFrm
    Inherits System.Windows.Forms.Form

    Private Sub NetProfitFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This writes under HKEY_CURRENT_USER, so the date format changes for the whole Windows
        ' user account, not just this program.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' All six connection strings must be set before the Fill calls below, since each Fill
        ' connects with whatever string is current.
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.RptGenTimeTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportTittleTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ReportFromAndToTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.RptGenTimeTblTableAdapter.Fill(Me.RPDataDataSet.RptGenTimeTbl)
        Me.ReportTittleTblTableAdapter.Fill(Me.RPDataDataSet.ReportTittleTbl)
        Me.ReportFromAndToTblTableAdapter.Fill(Me.RPDataDataSet.ReportFromAndToTbl)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)
        Me.Icon = Form1.Icon
        POSTabBtn.Width = Button4.Width
    End Sub
End Class
