<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenueRetailFrm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DeleteBtn As System.Windows.Forms.Button
    Friend WithEvents TransactionPNL As System.Windows.Forms.Panel
    Friend WithEvents SalesBtn As System.Windows.Forms.Button
    Friend WithEvents PurchaseBtn As System.Windows.Forms.Button
    Friend WithEvents SalesRtnBtn As System.Windows.Forms.Button
    Friend WithEvents ContraBtn As System.Windows.Forms.Button
    Friend WithEvents ReciptNoteBtn As System.Windows.Forms.Button
    Friend WithEvents DeliveryNoteBtn As System.Windows.Forms.Button
    Friend WithEvents QuotationBtn As System.Windows.Forms.Button
    Friend WithEvents StkAdjOutBtn As System.Windows.Forms.Button
    Friend WithEvents StkAdjInBtn As System.Windows.Forms.Button
    Friend WithEvents PaymentBtn As System.Windows.Forms.Button
    Friend WithEvents ReciptBtn As System.Windows.Forms.Button
    Friend WithEvents OpeningStockBtn As System.Windows.Forms.Button
    Friend WithEvents PurchaseOrderBtn As System.Windows.Forms.Button
    Friend WithEvents SalesOrderBtn As System.Windows.Forms.Button
    Friend WithEvents PurchaseRtnBtn As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AnalysisBtn As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents HeadPnl As System.Windows.Forms.Panel
    Friend WithEvents ItemHedBtn As System.Windows.Forms.Button
    Friend WithEvents CategoryHedBtn As System.Windows.Forms.Button
    Friend WithEvents EmployeeHedBtn As System.Windows.Forms.Button
    Friend WithEvents CustomerHddBtn As System.Windows.Forms.Button
    Friend WithEvents SupplierHddBtn As System.Windows.Forms.Button
    Friend WithEvents BankHedBtn As System.Windows.Forms.Button
    Friend WithEvents CashHedBtn As System.Windows.Forms.Button
    Friend WithEvents ExpenseHedBtn As System.Windows.Forms.Button
    Friend WithEvents IncomeHedBtn As System.Windows.Forms.Button
    Friend WithEvents UnitBtn As System.Windows.Forms.Button
    Friend WithEvents ReportPnl As System.Windows.Forms.Panel
    Friend WithEvents ReciptNoteRpt As System.Windows.Forms.Button
    Friend WithEvents DeliveryRpt As System.Windows.Forms.Button
    Friend WithEvents QotRpt As System.Windows.Forms.Button
    Friend WithEvents StockOutRpt As System.Windows.Forms.Button
    Friend WithEvents StkInRpt As System.Windows.Forms.Button
    Friend WithEvents OpeningRpt As System.Windows.Forms.Button
    Friend WithEvents PurchaseOrderRpt As System.Windows.Forms.Button
    Friend WithEvents SalesOrderRpt As System.Windows.Forms.Button
    Friend WithEvents PurchaRetReport As System.Windows.Forms.Button
    Friend WithEvents SalesRtnRpt As System.Windows.Forms.Button
    Friend WithEvents PurchRptBtn As System.Windows.Forms.Button
    Friend WithEvents SalesRptbtn As System.Windows.Forms.Button
    Friend WithEvents AccountHeadRptBtn As System.Windows.Forms.Button
    Friend WithEvents StockRptBtn As System.Windows.Forms.Button
    Friend WithEvents AnalysisPnl As System.Windows.Forms.Panel
    Friend WithEvents ProfitAnBtn As System.Windows.Forms.Button
    Friend WithEvents LogoPnl As System.Windows.Forms.Panel
    Friend WithEvents StkHistoryBtn As System.Windows.Forms.Button
    Friend WithEvents CusReviewBtn As System.Windows.Forms.Button
    Friend WithEvents Cash As System.Windows.Forms.Label
    Friend WithEvents supplier As System.Windows.Forms.Label
    Friend WithEvents customer As System.Windows.Forms.Label
    Friend WithEvents bank As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents SettingPnl As System.Windows.Forms.Panel
    Friend WithEvents ApplicationSetBtn As System.Windows.Forms.Button
    Friend WithEvents UserAccounts As System.Windows.Forms.Button
    Friend WithEvents StockValTxt As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CohPnl As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CobPnl As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents PriceUpdatorBtn As System.Windows.Forms.Button
    Friend WithEvents NetProfitBtn As System.Windows.Forms.Button
    Friend WithEvents BackupLink As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BkpRstrBtn As System.Windows.Forms.Button
    Friend WithEvents JobCardBtn As System.Windows.Forms.Button
    Friend WithEvents JournalBtn As System.Windows.Forms.Button
    Friend WithEvents AttachDocBtn As System.Windows.Forms.Button
    Friend WithEvents SMSSettings As System.Windows.Forms.Button
    Friend WithEvents JobcardRptBtn As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DashRefresh As System.Windows.Forms.Timer
    Friend WithEvents ChatBtn As System.Windows.Forms.Button
    Friend WithEvents LedgersBtn As Button
End Class
