Partial Class MenueRetailFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenueRetailFrm))
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.TransactionPNL = New System.Windows.Forms.Panel()
        Me.JournalBtn = New System.Windows.Forms.Button()
        Me.JobCardBtn = New System.Windows.Forms.Button()
        Me.ContraBtn = New System.Windows.Forms.Button()
        Me.ReciptNoteBtn = New System.Windows.Forms.Button()
        Me.DeliveryNoteBtn = New System.Windows.Forms.Button()
        Me.QuotationBtn = New System.Windows.Forms.Button()
        Me.StkAdjOutBtn = New System.Windows.Forms.Button()
        Me.StkAdjInBtn = New System.Windows.Forms.Button()
        Me.PaymentBtn = New System.Windows.Forms.Button()
        Me.ReciptBtn = New System.Windows.Forms.Button()
        Me.OpeningStockBtn = New System.Windows.Forms.Button()
        Me.PurchaseOrderBtn = New System.Windows.Forms.Button()
        Me.SalesOrderBtn = New System.Windows.Forms.Button()
        Me.PurchaseRtnBtn = New System.Windows.Forms.Button()
        Me.SalesRtnBtn = New System.Windows.Forms.Button()
        Me.PurchaseBtn = New System.Windows.Forms.Button()
        Me.SalesBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AnalysisBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.HeadPnl = New System.Windows.Forms.Panel()
        Me.LedgersBtn = New System.Windows.Forms.Button()
        Me.UnitBtn = New System.Windows.Forms.Button()
        Me.BankHedBtn = New System.Windows.Forms.Button()
        Me.CashHedBtn = New System.Windows.Forms.Button()
        Me.ExpenseHedBtn = New System.Windows.Forms.Button()
        Me.IncomeHedBtn = New System.Windows.Forms.Button()
        Me.EmployeeHedBtn = New System.Windows.Forms.Button()
        Me.CustomerHddBtn = New System.Windows.Forms.Button()
        Me.SupplierHddBtn = New System.Windows.Forms.Button()
        Me.CategoryHedBtn = New System.Windows.Forms.Button()
        Me.ItemHedBtn = New System.Windows.Forms.Button()
        Me.ReportPnl = New System.Windows.Forms.Panel()
        Me.JobcardRptBtn = New System.Windows.Forms.Button()
        Me.StockRptBtn = New System.Windows.Forms.Button()
        Me.AccountHeadRptBtn = New System.Windows.Forms.Button()
        Me.ReciptNoteRpt = New System.Windows.Forms.Button()
        Me.DeliveryRpt = New System.Windows.Forms.Button()
        Me.QotRpt = New System.Windows.Forms.Button()
        Me.StockOutRpt = New System.Windows.Forms.Button()
        Me.StkInRpt = New System.Windows.Forms.Button()
        Me.OpeningRpt = New System.Windows.Forms.Button()
        Me.PurchaseOrderRpt = New System.Windows.Forms.Button()
        Me.SalesOrderRpt = New System.Windows.Forms.Button()
        Me.PurchaRetReport = New System.Windows.Forms.Button()
        Me.SalesRtnRpt = New System.Windows.Forms.Button()
        Me.PurchRptBtn = New System.Windows.Forms.Button()
        Me.SalesRptbtn = New System.Windows.Forms.Button()
        Me.AnalysisPnl = New System.Windows.Forms.Panel()
        Me.NetProfitBtn = New System.Windows.Forms.Button()
        Me.CusReviewBtn = New System.Windows.Forms.Button()
        Me.StkHistoryBtn = New System.Windows.Forms.Button()
        Me.ProfitAnBtn = New System.Windows.Forms.Button()
        Me.LogoPnl = New System.Windows.Forms.Panel()
        Me.ChatBtn = New System.Windows.Forms.Button()
        Me.CobPnl = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.CohPnl = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.StockValTxt = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Cash = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.supplier = New System.Windows.Forms.Label()
        Me.customer = New System.Windows.Forms.Label()
        Me.bank = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SettingPnl = New System.Windows.Forms.Panel()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.SMSSettings = New System.Windows.Forms.Button()
        Me.AttachDocBtn = New System.Windows.Forms.Button()
        Me.BkpRstrBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BackupLink = New System.Windows.Forms.TextBox()
        Me.PriceUpdatorBtn = New System.Windows.Forms.Button()
        Me.UserAccounts = New System.Windows.Forms.Button()
        Me.ApplicationSetBtn = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DashRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.TransactionPNL.SuspendLayout()
        Me.HeadPnl.SuspendLayout()
        Me.ReportPnl.SuspendLayout()
        Me.AnalysisPnl.SuspendLayout()
        Me.LogoPnl.SuspendLayout()
        Me.CobPnl.SuspendLayout()
        Me.CohPnl.SuspendLayout()
        Me.SettingPnl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Transparent
        Me.DeleteBtn.BackgroundImage = CType(resources.GetObject("DeleteBtn.BackgroundImage"), System.Drawing.Image)
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DeleteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSeaGreen
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBtn.Location = New System.Drawing.Point(20, 445)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(143, 90)
        Me.DeleteBtn.TabIndex = 265
        Me.DeleteBtn.Text = "Transaction"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'TransactionPNL
        '
        Me.TransactionPNL.BackColor = System.Drawing.Color.Azure
        Me.TransactionPNL.Controls.Add(Me.JournalBtn)
        Me.TransactionPNL.Controls.Add(Me.JobCardBtn)
        Me.TransactionPNL.Controls.Add(Me.ContraBtn)
        Me.TransactionPNL.Controls.Add(Me.ReciptNoteBtn)
        Me.TransactionPNL.Controls.Add(Me.DeliveryNoteBtn)
        Me.TransactionPNL.Controls.Add(Me.QuotationBtn)
        Me.TransactionPNL.Controls.Add(Me.StkAdjOutBtn)
        Me.TransactionPNL.Controls.Add(Me.StkAdjInBtn)
        Me.TransactionPNL.Controls.Add(Me.PaymentBtn)
        Me.TransactionPNL.Controls.Add(Me.ReciptBtn)
        Me.TransactionPNL.Controls.Add(Me.OpeningStockBtn)
        Me.TransactionPNL.Controls.Add(Me.PurchaseOrderBtn)
        Me.TransactionPNL.Controls.Add(Me.SalesOrderBtn)
        Me.TransactionPNL.Controls.Add(Me.PurchaseRtnBtn)
        Me.TransactionPNL.Controls.Add(Me.SalesRtnBtn)
        Me.TransactionPNL.Controls.Add(Me.PurchaseBtn)
        Me.TransactionPNL.Controls.Add(Me.SalesBtn)
        Me.TransactionPNL.Location = New System.Drawing.Point(1215, 60)
        Me.TransactionPNL.Name = "TransactionPNL"
        Me.TransactionPNL.Size = New System.Drawing.Size(173, 23)
        Me.TransactionPNL.TabIndex = 266
        Me.TransactionPNL.Visible = False
        '
        'JournalBtn
        '
        Me.JournalBtn.BackColor = System.Drawing.Color.Transparent
        Me.JournalBtn.BackgroundImage = CType(resources.GetObject("JournalBtn.BackgroundImage"), System.Drawing.Image)
        Me.JournalBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JournalBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JournalBtn.FlatAppearance.BorderSize = 0
        Me.JournalBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JournalBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JournalBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JournalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JournalBtn.Location = New System.Drawing.Point(895, 30)
        Me.JournalBtn.Name = "JournalBtn"
        Me.JournalBtn.Size = New System.Drawing.Size(143, 91)
        Me.JournalBtn.TabIndex = 282
        Me.JournalBtn.Text = "Accounts Adjustment (Journal)"
        Me.JournalBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JournalBtn.UseVisualStyleBackColor = False
        '
        'JobCardBtn
        '
        Me.JobCardBtn.BackColor = System.Drawing.Color.Transparent
        Me.JobCardBtn.BackgroundImage = CType(resources.GetObject("JobCardBtn.BackgroundImage"), System.Drawing.Image)
        Me.JobCardBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JobCardBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JobCardBtn.FlatAppearance.BorderSize = 0
        Me.JobCardBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JobCardBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JobCardBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JobCardBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobCardBtn.Location = New System.Drawing.Point(895, 165)
        Me.JobCardBtn.Name = "JobCardBtn"
        Me.JobCardBtn.Size = New System.Drawing.Size(143, 81)
        Me.JobCardBtn.TabIndex = 281
        Me.JobCardBtn.Text = "Job Card"
        Me.JobCardBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JobCardBtn.UseVisualStyleBackColor = False
        '
        'ContraBtn
        '
        Me.ContraBtn.BackColor = System.Drawing.Color.Transparent
        Me.ContraBtn.BackgroundImage = CType(resources.GetObject("ContraBtn.BackgroundImage"), System.Drawing.Image)
        Me.ContraBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ContraBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContraBtn.FlatAppearance.BorderSize = 0
        Me.ContraBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ContraBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ContraBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ContraBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContraBtn.Location = New System.Drawing.Point(727, 30)
        Me.ContraBtn.Name = "ContraBtn"
        Me.ContraBtn.Size = New System.Drawing.Size(143, 93)
        Me.ContraBtn.TabIndex = 280
        Me.ContraBtn.Text = "Deposit To Account (Contra)"
        Me.ContraBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ContraBtn.UseVisualStyleBackColor = False
        '
        'ReciptNoteBtn
        '
        Me.ReciptNoteBtn.BackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteBtn.BackgroundImage = CType(resources.GetObject("ReciptNoteBtn.BackgroundImage"), System.Drawing.Image)
        Me.ReciptNoteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReciptNoteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReciptNoteBtn.FlatAppearance.BorderSize = 0
        Me.ReciptNoteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ReciptNoteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReciptNoteBtn.Location = New System.Drawing.Point(214, 290)
        Me.ReciptNoteBtn.Name = "ReciptNoteBtn"
        Me.ReciptNoteBtn.Size = New System.Drawing.Size(143, 81)
        Me.ReciptNoteBtn.TabIndex = 279
        Me.ReciptNoteBtn.Text = "Recipt Note"
        Me.ReciptNoteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReciptNoteBtn.UseVisualStyleBackColor = False
        '
        'DeliveryNoteBtn
        '
        Me.DeliveryNoteBtn.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteBtn.BackgroundImage = CType(resources.GetObject("DeliveryNoteBtn.BackgroundImage"), System.Drawing.Image)
        Me.DeliveryNoteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DeliveryNoteBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeliveryNoteBtn.FlatAppearance.BorderSize = 0
        Me.DeliveryNoteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.DeliveryNoteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryNoteBtn.Location = New System.Drawing.Point(45, 290)
        Me.DeliveryNoteBtn.Name = "DeliveryNoteBtn"
        Me.DeliveryNoteBtn.Size = New System.Drawing.Size(143, 81)
        Me.DeliveryNoteBtn.TabIndex = 278
        Me.DeliveryNoteBtn.Text = "Delivery Note"
        Me.DeliveryNoteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeliveryNoteBtn.UseVisualStyleBackColor = False
        '
        'QuotationBtn
        '
        Me.QuotationBtn.BackColor = System.Drawing.Color.Transparent
        Me.QuotationBtn.BackgroundImage = CType(resources.GetObject("QuotationBtn.BackgroundImage"), System.Drawing.Image)
        Me.QuotationBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QuotationBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QuotationBtn.FlatAppearance.BorderSize = 0
        Me.QuotationBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.QuotationBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.QuotationBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.QuotationBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuotationBtn.Location = New System.Drawing.Point(385, 290)
        Me.QuotationBtn.Name = "QuotationBtn"
        Me.QuotationBtn.Size = New System.Drawing.Size(143, 81)
        Me.QuotationBtn.TabIndex = 277
        Me.QuotationBtn.Text = "Quotation"
        Me.QuotationBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QuotationBtn.UseVisualStyleBackColor = False
        '
        'StkAdjOutBtn
        '
        Me.StkAdjOutBtn.BackColor = System.Drawing.Color.Transparent
        Me.StkAdjOutBtn.BackgroundImage = CType(resources.GetObject("StkAdjOutBtn.BackgroundImage"), System.Drawing.Image)
        Me.StkAdjOutBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkAdjOutBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkAdjOutBtn.FlatAppearance.BorderSize = 0
        Me.StkAdjOutBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkAdjOutBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkAdjOutBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkAdjOutBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkAdjOutBtn.Location = New System.Drawing.Point(558, 164)
        Me.StkAdjOutBtn.Name = "StkAdjOutBtn"
        Me.StkAdjOutBtn.Size = New System.Drawing.Size(143, 81)
        Me.StkAdjOutBtn.TabIndex = 276
        Me.StkAdjOutBtn.Text = "Stock Adjustment (Out)"
        Me.StkAdjOutBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkAdjOutBtn.UseVisualStyleBackColor = False
        '
        'StkAdjInBtn
        '
        Me.StkAdjInBtn.BackColor = System.Drawing.Color.Transparent
        Me.StkAdjInBtn.BackgroundImage = CType(resources.GetObject("StkAdjInBtn.BackgroundImage"), System.Drawing.Image)
        Me.StkAdjInBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkAdjInBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkAdjInBtn.FlatAppearance.BorderSize = 0
        Me.StkAdjInBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkAdjInBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkAdjInBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkAdjInBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkAdjInBtn.Location = New System.Drawing.Point(727, 164)
        Me.StkAdjInBtn.Name = "StkAdjInBtn"
        Me.StkAdjInBtn.Size = New System.Drawing.Size(143, 81)
        Me.StkAdjInBtn.TabIndex = 275
        Me.StkAdjInBtn.Text = "Stock Adjustment (IN)"
        Me.StkAdjInBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkAdjInBtn.UseVisualStyleBackColor = False
        '
        'PaymentBtn
        '
        Me.PaymentBtn.BackColor = System.Drawing.Color.Transparent
        Me.PaymentBtn.BackgroundImage = CType(resources.GetObject("PaymentBtn.BackgroundImage"), System.Drawing.Image)
        Me.PaymentBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PaymentBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentBtn.FlatAppearance.BorderSize = 0
        Me.PaymentBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PaymentBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PaymentBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PaymentBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentBtn.Location = New System.Drawing.Point(558, 30)
        Me.PaymentBtn.Name = "PaymentBtn"
        Me.PaymentBtn.Size = New System.Drawing.Size(143, 81)
        Me.PaymentBtn.TabIndex = 274
        Me.PaymentBtn.Text = "To Pay (Payment)"
        Me.PaymentBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PaymentBtn.UseVisualStyleBackColor = False
        '
        'ReciptBtn
        '
        Me.ReciptBtn.BackColor = System.Drawing.Color.Transparent
        Me.ReciptBtn.BackgroundImage = CType(resources.GetObject("ReciptBtn.BackgroundImage"), System.Drawing.Image)
        Me.ReciptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReciptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReciptBtn.FlatAppearance.BorderSize = 0
        Me.ReciptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ReciptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReciptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ReciptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReciptBtn.Location = New System.Drawing.Point(386, 30)
        Me.ReciptBtn.Name = "ReciptBtn"
        Me.ReciptBtn.Size = New System.Drawing.Size(143, 81)
        Me.ReciptBtn.TabIndex = 273
        Me.ReciptBtn.Text = "To Receive (Recipt)"
        Me.ReciptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReciptBtn.UseVisualStyleBackColor = False
        '
        'OpeningStockBtn
        '
        Me.OpeningStockBtn.BackColor = System.Drawing.Color.Transparent
        Me.OpeningStockBtn.BackgroundImage = CType(resources.GetObject("OpeningStockBtn.BackgroundImage"), System.Drawing.Image)
        Me.OpeningStockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OpeningStockBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpeningStockBtn.FlatAppearance.BorderSize = 0
        Me.OpeningStockBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.OpeningStockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OpeningStockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.OpeningStockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningStockBtn.Location = New System.Drawing.Point(386, 164)
        Me.OpeningStockBtn.Name = "OpeningStockBtn"
        Me.OpeningStockBtn.Size = New System.Drawing.Size(143, 81)
        Me.OpeningStockBtn.TabIndex = 272
        Me.OpeningStockBtn.Text = "Opening Stock"
        Me.OpeningStockBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OpeningStockBtn.UseVisualStyleBackColor = False
        '
        'PurchaseOrderBtn
        '
        Me.PurchaseOrderBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderBtn.BackgroundImage = CType(resources.GetObject("PurchaseOrderBtn.BackgroundImage"), System.Drawing.Image)
        Me.PurchaseOrderBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseOrderBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseOrderBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseOrderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseOrderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseOrderBtn.Location = New System.Drawing.Point(726, 290)
        Me.PurchaseOrderBtn.Name = "PurchaseOrderBtn"
        Me.PurchaseOrderBtn.Size = New System.Drawing.Size(143, 81)
        Me.PurchaseOrderBtn.TabIndex = 271
        Me.PurchaseOrderBtn.Text = "Purchase Order"
        Me.PurchaseOrderBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseOrderBtn.UseVisualStyleBackColor = False
        '
        'SalesOrderBtn
        '
        Me.SalesOrderBtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesOrderBtn.BackgroundImage = CType(resources.GetObject("SalesOrderBtn.BackgroundImage"), System.Drawing.Image)
        Me.SalesOrderBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesOrderBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesOrderBtn.FlatAppearance.BorderSize = 0
        Me.SalesOrderBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesOrderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesOrderBtn.Location = New System.Drawing.Point(557, 290)
        Me.SalesOrderBtn.Name = "SalesOrderBtn"
        Me.SalesOrderBtn.Size = New System.Drawing.Size(143, 81)
        Me.SalesOrderBtn.TabIndex = 270
        Me.SalesOrderBtn.Text = "Sales Order"
        Me.SalesOrderBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesOrderBtn.UseVisualStyleBackColor = False
        '
        'PurchaseRtnBtn
        '
        Me.PurchaseRtnBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseRtnBtn.BackgroundImage = CType(resources.GetObject("PurchaseRtnBtn.BackgroundImage"), System.Drawing.Image)
        Me.PurchaseRtnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseRtnBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseRtnBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseRtnBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseRtnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseRtnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseRtnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseRtnBtn.Location = New System.Drawing.Point(216, 164)
        Me.PurchaseRtnBtn.Name = "PurchaseRtnBtn"
        Me.PurchaseRtnBtn.Size = New System.Drawing.Size(143, 81)
        Me.PurchaseRtnBtn.TabIndex = 269
        Me.PurchaseRtnBtn.Text = "Purchase Return"
        Me.PurchaseRtnBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseRtnBtn.UseVisualStyleBackColor = False
        '
        'SalesRtnBtn
        '
        Me.SalesRtnBtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesRtnBtn.BackgroundImage = CType(resources.GetObject("SalesRtnBtn.BackgroundImage"), System.Drawing.Image)
        Me.SalesRtnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesRtnBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesRtnBtn.FlatAppearance.BorderSize = 0
        Me.SalesRtnBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesRtnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRtnBtn.Location = New System.Drawing.Point(46, 164)
        Me.SalesRtnBtn.Name = "SalesRtnBtn"
        Me.SalesRtnBtn.Size = New System.Drawing.Size(143, 81)
        Me.SalesRtnBtn.TabIndex = 268
        Me.SalesRtnBtn.Text = "Sales Return"
        Me.SalesRtnBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesRtnBtn.UseVisualStyleBackColor = False
        '
        'PurchaseBtn
        '
        Me.PurchaseBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseBtn.BackgroundImage = CType(resources.GetObject("PurchaseBtn.BackgroundImage"), System.Drawing.Image)
        Me.PurchaseBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseBtn.Location = New System.Drawing.Point(215, 30)
        Me.PurchaseBtn.Name = "PurchaseBtn"
        Me.PurchaseBtn.Size = New System.Drawing.Size(143, 81)
        Me.PurchaseBtn.TabIndex = 267
        Me.PurchaseBtn.Text = "Purchase"
        Me.PurchaseBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseBtn.UseVisualStyleBackColor = False
        '
        'SalesBtn
        '
        Me.SalesBtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesBtn.BackgroundImage = CType(resources.GetObject("SalesBtn.BackgroundImage"), System.Drawing.Image)
        Me.SalesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesBtn.FlatAppearance.BorderSize = 0
        Me.SalesBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesBtn.Location = New System.Drawing.Point(46, 30)
        Me.SalesBtn.Name = "SalesBtn"
        Me.SalesBtn.Size = New System.Drawing.Size(143, 81)
        Me.SalesBtn.TabIndex = 266
        Me.SalesBtn.Text = "Sales (Billing)"
        Me.SalesBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesBtn.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSeaGreen
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(259, 445)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(143, 90)
        Me.Button1.TabIndex = 267
        Me.Button1.Text = "Head Creation"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSeaGreen
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(502, 445)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 90)
        Me.Button2.TabIndex = 268
        Me.Button2.Text = "Reports"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'AnalysisBtn
        '
        Me.AnalysisBtn.BackColor = System.Drawing.Color.Transparent
        Me.AnalysisBtn.BackgroundImage = CType(resources.GetObject("AnalysisBtn.BackgroundImage"), System.Drawing.Image)
        Me.AnalysisBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AnalysisBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AnalysisBtn.FlatAppearance.BorderSize = 0
        Me.AnalysisBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.AnalysisBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AnalysisBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSeaGreen
        Me.AnalysisBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AnalysisBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalysisBtn.Location = New System.Drawing.Point(729, 445)
        Me.AnalysisBtn.Name = "AnalysisBtn"
        Me.AnalysisBtn.Size = New System.Drawing.Size(143, 90)
        Me.AnalysisBtn.TabIndex = 269
        Me.AnalysisBtn.Text = "Analysis"
        Me.AnalysisBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AnalysisBtn.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSeaGreen
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(963, 445)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(143, 90)
        Me.Button4.TabIndex = 270
        Me.Button4.Text = "Settings"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'HeadPnl
        '
        Me.HeadPnl.Controls.Add(Me.LedgersBtn)
        Me.HeadPnl.Controls.Add(Me.UnitBtn)
        Me.HeadPnl.Controls.Add(Me.BankHedBtn)
        Me.HeadPnl.Controls.Add(Me.CashHedBtn)
        Me.HeadPnl.Controls.Add(Me.ExpenseHedBtn)
        Me.HeadPnl.Controls.Add(Me.IncomeHedBtn)
        Me.HeadPnl.Controls.Add(Me.EmployeeHedBtn)
        Me.HeadPnl.Controls.Add(Me.CustomerHddBtn)
        Me.HeadPnl.Controls.Add(Me.SupplierHddBtn)
        Me.HeadPnl.Controls.Add(Me.CategoryHedBtn)
        Me.HeadPnl.Controls.Add(Me.ItemHedBtn)
        Me.HeadPnl.Location = New System.Drawing.Point(1216, 141)
        Me.HeadPnl.Name = "HeadPnl"
        Me.HeadPnl.Size = New System.Drawing.Size(133, 19)
        Me.HeadPnl.TabIndex = 271
        Me.HeadPnl.Visible = False
        '
        'LedgersBtn
        '
        Me.LedgersBtn.BackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn.BackgroundImage = CType(resources.GetObject("LedgersBtn.BackgroundImage"), System.Drawing.Image)
        Me.LedgersBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LedgersBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LedgersBtn.FlatAppearance.BorderSize = 0
        Me.LedgersBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LedgersBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.LedgersBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgersBtn.Location = New System.Drawing.Point(487, 302)
        Me.LedgersBtn.Name = "LedgersBtn"
        Me.LedgersBtn.Size = New System.Drawing.Size(143, 81)
        Me.LedgersBtn.TabIndex = 278
        Me.LedgersBtn.Text = "Ledger Head"
        Me.LedgersBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LedgersBtn.UseVisualStyleBackColor = False
        '
        'UnitBtn
        '
        Me.UnitBtn.BackColor = System.Drawing.Color.Transparent
        Me.UnitBtn.BackgroundImage = CType(resources.GetObject("UnitBtn.BackgroundImage"), System.Drawing.Image)
        Me.UnitBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.UnitBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnitBtn.FlatAppearance.BorderSize = 0
        Me.UnitBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.UnitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UnitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.UnitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitBtn.Location = New System.Drawing.Point(487, 55)
        Me.UnitBtn.Name = "UnitBtn"
        Me.UnitBtn.Size = New System.Drawing.Size(143, 81)
        Me.UnitBtn.TabIndex = 276
        Me.UnitBtn.Text = "Unit Head"
        Me.UnitBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UnitBtn.UseVisualStyleBackColor = False
        '
        'BankHedBtn
        '
        Me.BankHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.BankHedBtn.BackgroundImage = CType(resources.GetObject("BankHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.BankHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BankHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BankHedBtn.FlatAppearance.BorderSize = 0
        Me.BankHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BankHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BankHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BankHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankHedBtn.Location = New System.Drawing.Point(811, 178)
        Me.BankHedBtn.Name = "BankHedBtn"
        Me.BankHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.BankHedBtn.TabIndex = 275
        Me.BankHedBtn.Text = "Bank Head"
        Me.BankHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BankHedBtn.UseVisualStyleBackColor = False
        '
        'CashHedBtn
        '
        Me.CashHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.CashHedBtn.BackgroundImage = CType(resources.GetObject("CashHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.CashHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CashHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CashHedBtn.FlatAppearance.BorderSize = 0
        Me.CashHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CashHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CashHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CashHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashHedBtn.Location = New System.Drawing.Point(648, 178)
        Me.CashHedBtn.Name = "CashHedBtn"
        Me.CashHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.CashHedBtn.TabIndex = 274
        Me.CashHedBtn.Text = "Cash Head"
        Me.CashHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CashHedBtn.UseVisualStyleBackColor = False
        '
        'ExpenseHedBtn
        '
        Me.ExpenseHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.ExpenseHedBtn.BackgroundImage = CType(resources.GetObject("ExpenseHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.ExpenseHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ExpenseHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExpenseHedBtn.FlatAppearance.BorderSize = 0
        Me.ExpenseHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ExpenseHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ExpenseHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ExpenseHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseHedBtn.Location = New System.Drawing.Point(486, 178)
        Me.ExpenseHedBtn.Name = "ExpenseHedBtn"
        Me.ExpenseHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.ExpenseHedBtn.TabIndex = 273
        Me.ExpenseHedBtn.Text = "Expense Head"
        Me.ExpenseHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ExpenseHedBtn.UseVisualStyleBackColor = False
        '
        'IncomeHedBtn
        '
        Me.IncomeHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.IncomeHedBtn.BackgroundImage = CType(resources.GetObject("IncomeHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.IncomeHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.IncomeHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IncomeHedBtn.FlatAppearance.BorderSize = 0
        Me.IncomeHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.IncomeHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IncomeHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.IncomeHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IncomeHedBtn.Location = New System.Drawing.Point(323, 178)
        Me.IncomeHedBtn.Name = "IncomeHedBtn"
        Me.IncomeHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.IncomeHedBtn.TabIndex = 272
        Me.IncomeHedBtn.Text = "Income Head"
        Me.IncomeHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.IncomeHedBtn.UseVisualStyleBackColor = False
        '
        'EmployeeHedBtn
        '
        Me.EmployeeHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.EmployeeHedBtn.BackgroundImage = CType(resources.GetObject("EmployeeHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.EmployeeHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EmployeeHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmployeeHedBtn.FlatAppearance.BorderSize = 0
        Me.EmployeeHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.EmployeeHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.EmployeeHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.EmployeeHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmployeeHedBtn.Location = New System.Drawing.Point(162, 178)
        Me.EmployeeHedBtn.Name = "EmployeeHedBtn"
        Me.EmployeeHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.EmployeeHedBtn.TabIndex = 271
        Me.EmployeeHedBtn.Text = "Employee Head"
        Me.EmployeeHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EmployeeHedBtn.UseVisualStyleBackColor = False
        '
        'CustomerHddBtn
        '
        Me.CustomerHddBtn.BackColor = System.Drawing.Color.Transparent
        Me.CustomerHddBtn.BackgroundImage = CType(resources.GetObject("CustomerHddBtn.BackgroundImage"), System.Drawing.Image)
        Me.CustomerHddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CustomerHddBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomerHddBtn.FlatAppearance.BorderSize = 0
        Me.CustomerHddBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CustomerHddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomerHddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CustomerHddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerHddBtn.Location = New System.Drawing.Point(811, 55)
        Me.CustomerHddBtn.Name = "CustomerHddBtn"
        Me.CustomerHddBtn.Size = New System.Drawing.Size(143, 81)
        Me.CustomerHddBtn.TabIndex = 270
        Me.CustomerHddBtn.Text = "Customers Head"
        Me.CustomerHddBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CustomerHddBtn.UseVisualStyleBackColor = False
        '
        'SupplierHddBtn
        '
        Me.SupplierHddBtn.BackColor = System.Drawing.Color.Transparent
        Me.SupplierHddBtn.BackgroundImage = CType(resources.GetObject("SupplierHddBtn.BackgroundImage"), System.Drawing.Image)
        Me.SupplierHddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SupplierHddBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SupplierHddBtn.FlatAppearance.BorderSize = 0
        Me.SupplierHddBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SupplierHddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SupplierHddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SupplierHddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SupplierHddBtn.Location = New System.Drawing.Point(648, 55)
        Me.SupplierHddBtn.Name = "SupplierHddBtn"
        Me.SupplierHddBtn.Size = New System.Drawing.Size(143, 81)
        Me.SupplierHddBtn.TabIndex = 269
        Me.SupplierHddBtn.Text = "Suppliers Head"
        Me.SupplierHddBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SupplierHddBtn.UseVisualStyleBackColor = False
        '
        'CategoryHedBtn
        '
        Me.CategoryHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.CategoryHedBtn.BackgroundImage = CType(resources.GetObject("CategoryHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.CategoryHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CategoryHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CategoryHedBtn.FlatAppearance.BorderSize = 0
        Me.CategoryHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CategoryHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CategoryHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CategoryHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryHedBtn.Location = New System.Drawing.Point(325, 55)
        Me.CategoryHedBtn.Name = "CategoryHedBtn"
        Me.CategoryHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.CategoryHedBtn.TabIndex = 268
        Me.CategoryHedBtn.Text = "Category Head"
        Me.CategoryHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CategoryHedBtn.UseVisualStyleBackColor = False
        '
        'ItemHedBtn
        '
        Me.ItemHedBtn.BackColor = System.Drawing.Color.Transparent
        Me.ItemHedBtn.BackgroundImage = CType(resources.GetObject("ItemHedBtn.BackgroundImage"), System.Drawing.Image)
        Me.ItemHedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ItemHedBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ItemHedBtn.FlatAppearance.BorderSize = 0
        Me.ItemHedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ItemHedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ItemHedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ItemHedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemHedBtn.Location = New System.Drawing.Point(162, 55)
        Me.ItemHedBtn.Name = "ItemHedBtn"
        Me.ItemHedBtn.Size = New System.Drawing.Size(143, 81)
        Me.ItemHedBtn.TabIndex = 267
        Me.ItemHedBtn.Text = "Items Head"
        Me.ItemHedBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ItemHedBtn.UseVisualStyleBackColor = False
        '
        'ReportPnl
        '
        Me.ReportPnl.BackColor = System.Drawing.Color.Azure
        Me.ReportPnl.Controls.Add(Me.JobcardRptBtn)
        Me.ReportPnl.Controls.Add(Me.StockRptBtn)
        Me.ReportPnl.Controls.Add(Me.AccountHeadRptBtn)
        Me.ReportPnl.Controls.Add(Me.ReciptNoteRpt)
        Me.ReportPnl.Controls.Add(Me.DeliveryRpt)
        Me.ReportPnl.Controls.Add(Me.QotRpt)
        Me.ReportPnl.Controls.Add(Me.StockOutRpt)
        Me.ReportPnl.Controls.Add(Me.StkInRpt)
        Me.ReportPnl.Controls.Add(Me.OpeningRpt)
        Me.ReportPnl.Controls.Add(Me.PurchaseOrderRpt)
        Me.ReportPnl.Controls.Add(Me.SalesOrderRpt)
        Me.ReportPnl.Controls.Add(Me.PurchaRetReport)
        Me.ReportPnl.Controls.Add(Me.SalesRtnRpt)
        Me.ReportPnl.Controls.Add(Me.PurchRptBtn)
        Me.ReportPnl.Controls.Add(Me.SalesRptbtn)
        Me.ReportPnl.Location = New System.Drawing.Point(1218, 210)
        Me.ReportPnl.Name = "ReportPnl"
        Me.ReportPnl.Size = New System.Drawing.Size(180, 17)
        Me.ReportPnl.TabIndex = 272
        Me.ReportPnl.Visible = False
        '
        'JobcardRptBtn
        '
        Me.JobcardRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.JobcardRptBtn.BackgroundImage = CType(resources.GetObject("JobcardRptBtn.BackgroundImage"), System.Drawing.Image)
        Me.JobcardRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JobcardRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JobcardRptBtn.FlatAppearance.BorderSize = 0
        Me.JobcardRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.JobcardRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.JobcardRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.JobcardRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobcardRptBtn.Location = New System.Drawing.Point(818, 298)
        Me.JobcardRptBtn.Name = "JobcardRptBtn"
        Me.JobcardRptBtn.Size = New System.Drawing.Size(143, 81)
        Me.JobcardRptBtn.TabIndex = 282
        Me.JobcardRptBtn.Text = "Job Card Report"
        Me.JobcardRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JobcardRptBtn.UseVisualStyleBackColor = False
        '
        'StockRptBtn
        '
        Me.StockRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.StockRptBtn.BackgroundImage = CType(resources.GetObject("StockRptBtn.BackgroundImage"), System.Drawing.Image)
        Me.StockRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StockRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockRptBtn.FlatAppearance.BorderSize = 0
        Me.StockRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StockRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StockRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StockRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockRptBtn.Location = New System.Drawing.Point(307, 37)
        Me.StockRptBtn.Name = "StockRptBtn"
        Me.StockRptBtn.Size = New System.Drawing.Size(143, 81)
        Me.StockRptBtn.TabIndex = 281
        Me.StockRptBtn.Text = "Stock Report"
        Me.StockRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StockRptBtn.UseVisualStyleBackColor = False
        '
        'AccountHeadRptBtn
        '
        Me.AccountHeadRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.AccountHeadRptBtn.BackgroundImage = CType(resources.GetObject("AccountHeadRptBtn.BackgroundImage"), System.Drawing.Image)
        Me.AccountHeadRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AccountHeadRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccountHeadRptBtn.FlatAppearance.BorderSize = 0
        Me.AccountHeadRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.AccountHeadRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AccountHeadRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.AccountHeadRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccountHeadRptBtn.Location = New System.Drawing.Point(138, 37)
        Me.AccountHeadRptBtn.Name = "AccountHeadRptBtn"
        Me.AccountHeadRptBtn.Size = New System.Drawing.Size(143, 81)
        Me.AccountHeadRptBtn.TabIndex = 280
        Me.AccountHeadRptBtn.Text = "Account Head Report"
        Me.AccountHeadRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AccountHeadRptBtn.UseVisualStyleBackColor = False
        '
        'ReciptNoteRpt
        '
        Me.ReciptNoteRpt.BackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteRpt.BackgroundImage = CType(resources.GetObject("ReciptNoteRpt.BackgroundImage"), System.Drawing.Image)
        Me.ReciptNoteRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReciptNoteRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReciptNoteRpt.FlatAppearance.BorderSize = 0
        Me.ReciptNoteRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReciptNoteRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ReciptNoteRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReciptNoteRpt.Location = New System.Drawing.Point(480, 298)
        Me.ReciptNoteRpt.Name = "ReciptNoteRpt"
        Me.ReciptNoteRpt.Size = New System.Drawing.Size(143, 81)
        Me.ReciptNoteRpt.TabIndex = 279
        Me.ReciptNoteRpt.Text = "Recipt Note Report"
        Me.ReciptNoteRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReciptNoteRpt.UseVisualStyleBackColor = False
        '
        'DeliveryRpt
        '
        Me.DeliveryRpt.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryRpt.BackgroundImage = CType(resources.GetObject("DeliveryRpt.BackgroundImage"), System.Drawing.Image)
        Me.DeliveryRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DeliveryRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeliveryRpt.FlatAppearance.BorderSize = 0
        Me.DeliveryRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.DeliveryRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DeliveryRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.DeliveryRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryRpt.Location = New System.Drawing.Point(307, 298)
        Me.DeliveryRpt.Name = "DeliveryRpt"
        Me.DeliveryRpt.Size = New System.Drawing.Size(143, 81)
        Me.DeliveryRpt.TabIndex = 278
        Me.DeliveryRpt.Text = "Delivery Note Report"
        Me.DeliveryRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeliveryRpt.UseVisualStyleBackColor = False
        '
        'QotRpt
        '
        Me.QotRpt.BackColor = System.Drawing.Color.Transparent
        Me.QotRpt.BackgroundImage = CType(resources.GetObject("QotRpt.BackgroundImage"), System.Drawing.Image)
        Me.QotRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QotRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QotRpt.FlatAppearance.BorderSize = 0
        Me.QotRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.QotRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.QotRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.QotRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QotRpt.Location = New System.Drawing.Point(138, 298)
        Me.QotRpt.Name = "QotRpt"
        Me.QotRpt.Size = New System.Drawing.Size(143, 81)
        Me.QotRpt.TabIndex = 277
        Me.QotRpt.Text = "Quotation Report"
        Me.QotRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QotRpt.UseVisualStyleBackColor = False
        '
        'StockOutRpt
        '
        Me.StockOutRpt.BackColor = System.Drawing.Color.Transparent
        Me.StockOutRpt.BackgroundImage = CType(resources.GetObject("StockOutRpt.BackgroundImage"), System.Drawing.Image)
        Me.StockOutRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StockOutRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockOutRpt.FlatAppearance.BorderSize = 0
        Me.StockOutRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StockOutRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StockOutRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StockOutRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockOutRpt.Location = New System.Drawing.Point(818, 163)
        Me.StockOutRpt.Name = "StockOutRpt"
        Me.StockOutRpt.Size = New System.Drawing.Size(143, 94)
        Me.StockOutRpt.TabIndex = 276
        Me.StockOutRpt.Text = "Stock Adjustment (Out) Report"
        Me.StockOutRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StockOutRpt.UseVisualStyleBackColor = False
        '
        'StkInRpt
        '
        Me.StkInRpt.BackColor = System.Drawing.Color.Transparent
        Me.StkInRpt.BackgroundImage = CType(resources.GetObject("StkInRpt.BackgroundImage"), System.Drawing.Image)
        Me.StkInRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkInRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkInRpt.FlatAppearance.BorderSize = 0
        Me.StkInRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkInRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkInRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkInRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkInRpt.Location = New System.Drawing.Point(649, 164)
        Me.StkInRpt.Name = "StkInRpt"
        Me.StkInRpt.Size = New System.Drawing.Size(143, 93)
        Me.StkInRpt.TabIndex = 275
        Me.StkInRpt.Text = "Stock Adjustment (IN) Report"
        Me.StkInRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkInRpt.UseVisualStyleBackColor = False
        '
        'OpeningRpt
        '
        Me.OpeningRpt.BackColor = System.Drawing.Color.Transparent
        Me.OpeningRpt.BackgroundImage = CType(resources.GetObject("OpeningRpt.BackgroundImage"), System.Drawing.Image)
        Me.OpeningRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OpeningRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpeningRpt.FlatAppearance.BorderSize = 0
        Me.OpeningRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.OpeningRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OpeningRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.OpeningRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningRpt.Location = New System.Drawing.Point(308, 164)
        Me.OpeningRpt.Name = "OpeningRpt"
        Me.OpeningRpt.Size = New System.Drawing.Size(143, 81)
        Me.OpeningRpt.TabIndex = 272
        Me.OpeningRpt.Text = "Opening Stock Report"
        Me.OpeningRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OpeningRpt.UseVisualStyleBackColor = False
        '
        'PurchaseOrderRpt
        '
        Me.PurchaseOrderRpt.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderRpt.BackgroundImage = CType(resources.GetObject("PurchaseOrderRpt.BackgroundImage"), System.Drawing.Image)
        Me.PurchaseOrderRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaseOrderRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseOrderRpt.FlatAppearance.BorderSize = 0
        Me.PurchaseOrderRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaseOrderRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaseOrderRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseOrderRpt.Location = New System.Drawing.Point(480, 164)
        Me.PurchaseOrderRpt.Name = "PurchaseOrderRpt"
        Me.PurchaseOrderRpt.Size = New System.Drawing.Size(143, 81)
        Me.PurchaseOrderRpt.TabIndex = 271
        Me.PurchaseOrderRpt.Text = "Purchase Order Report"
        Me.PurchaseOrderRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseOrderRpt.UseVisualStyleBackColor = False
        '
        'SalesOrderRpt
        '
        Me.SalesOrderRpt.BackColor = System.Drawing.Color.Transparent
        Me.SalesOrderRpt.BackgroundImage = CType(resources.GetObject("SalesOrderRpt.BackgroundImage"), System.Drawing.Image)
        Me.SalesOrderRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesOrderRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesOrderRpt.FlatAppearance.BorderSize = 0
        Me.SalesOrderRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesOrderRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesOrderRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesOrderRpt.Location = New System.Drawing.Point(649, 298)
        Me.SalesOrderRpt.Name = "SalesOrderRpt"
        Me.SalesOrderRpt.Size = New System.Drawing.Size(143, 81)
        Me.SalesOrderRpt.TabIndex = 270
        Me.SalesOrderRpt.Text = "Sales Order Report"
        Me.SalesOrderRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesOrderRpt.UseVisualStyleBackColor = False
        '
        'PurchaRetReport
        '
        Me.PurchaRetReport.BackColor = System.Drawing.Color.Transparent
        Me.PurchaRetReport.BackgroundImage = CType(resources.GetObject("PurchaRetReport.BackgroundImage"), System.Drawing.Image)
        Me.PurchaRetReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchaRetReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaRetReport.FlatAppearance.BorderSize = 0
        Me.PurchaRetReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchaRetReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchaRetReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchaRetReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaRetReport.Location = New System.Drawing.Point(138, 164)
        Me.PurchaRetReport.Name = "PurchaRetReport"
        Me.PurchaRetReport.Size = New System.Drawing.Size(143, 81)
        Me.PurchaRetReport.TabIndex = 269
        Me.PurchaRetReport.Text = "Purchase Return Report"
        Me.PurchaRetReport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaRetReport.UseVisualStyleBackColor = False
        '
        'SalesRtnRpt
        '
        Me.SalesRtnRpt.BackColor = System.Drawing.Color.Transparent
        Me.SalesRtnRpt.BackgroundImage = CType(resources.GetObject("SalesRtnRpt.BackgroundImage"), System.Drawing.Image)
        Me.SalesRtnRpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesRtnRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesRtnRpt.FlatAppearance.BorderSize = 0
        Me.SalesRtnRpt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnRpt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesRtnRpt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesRtnRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRtnRpt.Location = New System.Drawing.Point(818, 37)
        Me.SalesRtnRpt.Name = "SalesRtnRpt"
        Me.SalesRtnRpt.Size = New System.Drawing.Size(143, 81)
        Me.SalesRtnRpt.TabIndex = 268
        Me.SalesRtnRpt.Text = "Sales Return Report"
        Me.SalesRtnRpt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesRtnRpt.UseVisualStyleBackColor = False
        '
        'PurchRptBtn
        '
        Me.PurchRptBtn.BackColor = System.Drawing.Color.Transparent
        Me.PurchRptBtn.BackgroundImage = CType(resources.GetObject("PurchRptBtn.BackgroundImage"), System.Drawing.Image)
        Me.PurchRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PurchRptBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchRptBtn.FlatAppearance.BorderSize = 0
        Me.PurchRptBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PurchRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PurchRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PurchRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchRptBtn.Location = New System.Drawing.Point(649, 37)
        Me.PurchRptBtn.Name = "PurchRptBtn"
        Me.PurchRptBtn.Size = New System.Drawing.Size(143, 81)
        Me.PurchRptBtn.TabIndex = 267
        Me.PurchRptBtn.Text = "Purchase Report"
        Me.PurchRptBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchRptBtn.UseVisualStyleBackColor = False
        '
        'SalesRptbtn
        '
        Me.SalesRptbtn.BackColor = System.Drawing.Color.Transparent
        Me.SalesRptbtn.BackgroundImage = CType(resources.GetObject("SalesRptbtn.BackgroundImage"), System.Drawing.Image)
        Me.SalesRptbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SalesRptbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SalesRptbtn.FlatAppearance.BorderSize = 0
        Me.SalesRptbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SalesRptbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SalesRptbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SalesRptbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRptbtn.Location = New System.Drawing.Point(477, 37)
        Me.SalesRptbtn.Name = "SalesRptbtn"
        Me.SalesRptbtn.Size = New System.Drawing.Size(143, 81)
        Me.SalesRptbtn.TabIndex = 266
        Me.SalesRptbtn.Text = "Sales Report"
        Me.SalesRptbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesRptbtn.UseVisualStyleBackColor = False
        '
        'AnalysisPnl
        '
        Me.AnalysisPnl.Controls.Add(Me.NetProfitBtn)
        Me.AnalysisPnl.Controls.Add(Me.CusReviewBtn)
        Me.AnalysisPnl.Controls.Add(Me.StkHistoryBtn)
        Me.AnalysisPnl.Controls.Add(Me.ProfitAnBtn)
        Me.AnalysisPnl.Location = New System.Drawing.Point(1216, 293)
        Me.AnalysisPnl.Name = "AnalysisPnl"
        Me.AnalysisPnl.Size = New System.Drawing.Size(109, 24)
        Me.AnalysisPnl.TabIndex = 273
        Me.AnalysisPnl.Visible = False
        '
        'NetProfitBtn
        '
        Me.NetProfitBtn.BackColor = System.Drawing.Color.Transparent
        Me.NetProfitBtn.BackgroundImage = CType(resources.GetObject("NetProfitBtn.BackgroundImage"), System.Drawing.Image)
        Me.NetProfitBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NetProfitBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetProfitBtn.FlatAppearance.BorderSize = 0
        Me.NetProfitBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.NetProfitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.NetProfitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.NetProfitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NetProfitBtn.Location = New System.Drawing.Point(574, 180)
        Me.NetProfitBtn.Name = "NetProfitBtn"
        Me.NetProfitBtn.Size = New System.Drawing.Size(143, 81)
        Me.NetProfitBtn.TabIndex = 284
        Me.NetProfitBtn.Text = "Net Profit Analysis"
        Me.NetProfitBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NetProfitBtn.UseVisualStyleBackColor = False
        '
        'CusReviewBtn
        '
        Me.CusReviewBtn.BackColor = System.Drawing.Color.Transparent
        Me.CusReviewBtn.BackgroundImage = CType(resources.GetObject("CusReviewBtn.BackgroundImage"), System.Drawing.Image)
        Me.CusReviewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CusReviewBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CusReviewBtn.FlatAppearance.BorderSize = 0
        Me.CusReviewBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CusReviewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CusReviewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.CusReviewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusReviewBtn.Location = New System.Drawing.Point(408, 180)
        Me.CusReviewBtn.Name = "CusReviewBtn"
        Me.CusReviewBtn.Size = New System.Drawing.Size(143, 81)
        Me.CusReviewBtn.TabIndex = 283
        Me.CusReviewBtn.Text = "Accounts Head Review"
        Me.CusReviewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CusReviewBtn.UseVisualStyleBackColor = False
        '
        'StkHistoryBtn
        '
        Me.StkHistoryBtn.BackColor = System.Drawing.Color.Transparent
        Me.StkHistoryBtn.BackgroundImage = CType(resources.GetObject("StkHistoryBtn.BackgroundImage"), System.Drawing.Image)
        Me.StkHistoryBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StkHistoryBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StkHistoryBtn.FlatAppearance.BorderSize = 0
        Me.StkHistoryBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.StkHistoryBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StkHistoryBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.StkHistoryBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkHistoryBtn.Location = New System.Drawing.Point(236, 179)
        Me.StkHistoryBtn.Name = "StkHistoryBtn"
        Me.StkHistoryBtn.Size = New System.Drawing.Size(143, 81)
        Me.StkHistoryBtn.TabIndex = 282
        Me.StkHistoryBtn.Text = "Item History"
        Me.StkHistoryBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StkHistoryBtn.UseVisualStyleBackColor = False
        '
        'ProfitAnBtn
        '
        Me.ProfitAnBtn.BackColor = System.Drawing.Color.Transparent
        Me.ProfitAnBtn.BackgroundImage = CType(resources.GetObject("ProfitAnBtn.BackgroundImage"), System.Drawing.Image)
        Me.ProfitAnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ProfitAnBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProfitAnBtn.FlatAppearance.BorderSize = 0
        Me.ProfitAnBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ProfitAnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ProfitAnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ProfitAnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProfitAnBtn.Location = New System.Drawing.Point(738, 180)
        Me.ProfitAnBtn.Name = "ProfitAnBtn"
        Me.ProfitAnBtn.Size = New System.Drawing.Size(143, 81)
        Me.ProfitAnBtn.TabIndex = 281
        Me.ProfitAnBtn.Text = "Sales Profit Analysis"
        Me.ProfitAnBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ProfitAnBtn.UseVisualStyleBackColor = False
        '
        'LogoPnl
        '
        Me.LogoPnl.BackColor = System.Drawing.Color.Azure
        Me.LogoPnl.BackgroundImage = CType(resources.GetObject("LogoPnl.BackgroundImage"), System.Drawing.Image)
        Me.LogoPnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LogoPnl.Controls.Add(Me.ChatBtn)
        Me.LogoPnl.Controls.Add(Me.CobPnl)
        Me.LogoPnl.Controls.Add(Me.CohPnl)
        Me.LogoPnl.Controls.Add(Me.StockValTxt)
        Me.LogoPnl.Controls.Add(Me.Button3)
        Me.LogoPnl.Controls.Add(Me.Button9)
        Me.LogoPnl.Controls.Add(Me.Cash)
        Me.LogoPnl.Controls.Add(Me.Button5)
        Me.LogoPnl.Controls.Add(Me.supplier)
        Me.LogoPnl.Controls.Add(Me.customer)
        Me.LogoPnl.Controls.Add(Me.bank)
        Me.LogoPnl.Controls.Add(Me.Button7)
        Me.LogoPnl.Controls.Add(Me.Button8)
        Me.LogoPnl.Controls.Add(Me.Button6)
        Me.LogoPnl.Location = New System.Drawing.Point(1215, 109)
        Me.LogoPnl.Name = "LogoPnl"
        Me.LogoPnl.Size = New System.Drawing.Size(120, 10)
        Me.LogoPnl.TabIndex = 274
        '
        'ChatBtn
        '
        Me.ChatBtn.BackColor = System.Drawing.Color.Transparent
        Me.ChatBtn.BackgroundImage = CType(resources.GetObject("ChatBtn.BackgroundImage"), System.Drawing.Image)
        Me.ChatBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ChatBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ChatBtn.FlatAppearance.BorderSize = 0
        Me.ChatBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGoldenrod
        Me.ChatBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleGoldenrod
        Me.ChatBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatBtn.ForeColor = System.Drawing.Color.White
        Me.ChatBtn.Location = New System.Drawing.Point(950, 238)
        Me.ChatBtn.Name = "ChatBtn"
        Me.ChatBtn.Size = New System.Drawing.Size(154, 57)
        Me.ChatBtn.TabIndex = 453
        Me.ChatBtn.UseVisualStyleBackColor = False
        '
        'CobPnl
        '
        Me.CobPnl.Controls.Add(Me.Button13)
        Me.CobPnl.Controls.Add(Me.Button14)
        Me.CobPnl.Controls.Add(Me.Button15)
        Me.CobPnl.Controls.Add(Me.Button16)
        Me.CobPnl.Location = New System.Drawing.Point(237, 69)
        Me.CobPnl.Name = "CobPnl"
        Me.CobPnl.Size = New System.Drawing.Size(185, 155)
        Me.CobPnl.TabIndex = 276
        Me.CobPnl.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(3, 104)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(179, 27)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "View Report"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(3, 70)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(179, 27)
        Me.Button14.TabIndex = 11
        Me.Button14.Text = "Fund Transfer"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(3, 36)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(179, 27)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Receive To Bank"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(3, 3)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(179, 27)
        Me.Button16.TabIndex = 9
        Me.Button16.Text = "Pay From Bank"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'CohPnl
        '
        Me.CohPnl.Controls.Add(Me.Button12)
        Me.CohPnl.Controls.Add(Me.Button11)
        Me.CohPnl.Controls.Add(Me.Button10)
        Me.CohPnl.Controls.Add(Me.AddBtn)
        Me.CohPnl.Location = New System.Drawing.Point(17, 69)
        Me.CohPnl.Name = "CohPnl"
        Me.CohPnl.Size = New System.Drawing.Size(185, 155)
        Me.CohPnl.TabIndex = 275
        Me.CohPnl.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(3, 104)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(179, 27)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "View Report"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(3, 70)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(179, 27)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Fund Transfer"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(3, 36)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(179, 27)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Receive To Cash"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.Teal
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(3, 3)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(179, 27)
        Me.AddBtn.TabIndex = 9
        Me.AddBtn.Text = "Pay From Cash"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'StockValTxt
        '
        Me.StockValTxt.AutoSize = True
        Me.StockValTxt.BackColor = System.Drawing.Color.White
        Me.StockValTxt.Location = New System.Drawing.Point(526, 38)
        Me.StockValTxt.Name = "StockValTxt"
        Me.StockValTxt.Size = New System.Drawing.Size(13, 13)
        Me.StockValTxt.TabIndex = 273
        Me.StockValTxt.Text = "0"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button3.Location = New System.Drawing.Point(451, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(192, 61)
        Me.Button3.TabIndex = 274
        Me.Button3.Text = "Available Stock Value"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button9.Location = New System.Drawing.Point(2, 27)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(19, 43)
        Me.Button9.TabIndex = 272
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Cash
        '
        Me.Cash.AutoSize = True
        Me.Cash.BackColor = System.Drawing.Color.White
        Me.Cash.Location = New System.Drawing.Point(91, 38)
        Me.Cash.Name = "Cash"
        Me.Cash.Size = New System.Drawing.Size(13, 13)
        Me.Cash.TabIndex = 0
        Me.Cash.Text = "0"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button5.Location = New System.Drawing.Point(17, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(192, 61)
        Me.Button5.TabIndex = 268
        Me.Button5.Text = "Cash On Hand"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'supplier
        '
        Me.supplier.AutoSize = True
        Me.supplier.BackColor = System.Drawing.Color.White
        Me.supplier.Location = New System.Drawing.Point(975, 39)
        Me.supplier.Name = "supplier"
        Me.supplier.Size = New System.Drawing.Size(13, 13)
        Me.supplier.TabIndex = 3
        Me.supplier.Text = "0"
        '
        'customer
        '
        Me.customer.AutoSize = True
        Me.customer.BackColor = System.Drawing.Color.White
        Me.customer.Location = New System.Drawing.Point(753, 40)
        Me.customer.Name = "customer"
        Me.customer.Size = New System.Drawing.Size(13, 13)
        Me.customer.TabIndex = 2
        Me.customer.Text = "0"
        '
        'bank
        '
        Me.bank.AutoSize = True
        Me.bank.BackColor = System.Drawing.Color.White
        Me.bank.Location = New System.Drawing.Point(310, 39)
        Me.bank.Name = "bank"
        Me.bank.Size = New System.Drawing.Size(13, 13)
        Me.bank.TabIndex = 1
        Me.bank.Text = "0"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button7.Location = New System.Drawing.Point(678, 9)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(203, 61)
        Me.Button7.TabIndex = 270
        Me.Button7.Text = "Receivables From Customers"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button8.Location = New System.Drawing.Point(900, 9)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(192, 61)
        Me.Button8.TabIndex = 271
        Me.Button8.Text = "Payables For Suppliers"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button6.Location = New System.Drawing.Point(235, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(192, 61)
        Me.Button6.TabIndex = 269
        Me.Button6.Text = "Cash On Bank"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'SettingPnl
        '
        Me.SettingPnl.Controls.Add(Me.Button17)
        Me.SettingPnl.Controls.Add(Me.SMSSettings)
        Me.SettingPnl.Controls.Add(Me.AttachDocBtn)
        Me.SettingPnl.Controls.Add(Me.BkpRstrBtn)
        Me.SettingPnl.Controls.Add(Me.Panel1)
        Me.SettingPnl.Controls.Add(Me.PriceUpdatorBtn)
        Me.SettingPnl.Controls.Add(Me.UserAccounts)
        Me.SettingPnl.Controls.Add(Me.ApplicationSetBtn)
        Me.SettingPnl.Location = New System.Drawing.Point(1216, 245)
        Me.SettingPnl.Name = "SettingPnl"
        Me.SettingPnl.Size = New System.Drawing.Size(207, 30)
        Me.SettingPnl.TabIndex = 275
        Me.SettingPnl.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(548, 253)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(143, 81)
        Me.Button17.TabIndex = 291
        Me.Button17.Text = "Reminders"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button17.UseVisualStyleBackColor = False
        '
        'SMSSettings
        '
        Me.SMSSettings.BackColor = System.Drawing.Color.Transparent
        Me.SMSSettings.BackgroundImage = CType(resources.GetObject("SMSSettings.BackgroundImage"), System.Drawing.Image)
        Me.SMSSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SMSSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SMSSettings.FlatAppearance.BorderSize = 0
        Me.SMSSettings.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.SMSSettings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SMSSettings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.SMSSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMSSettings.Location = New System.Drawing.Point(372, 253)
        Me.SMSSettings.Name = "SMSSettings"
        Me.SMSSettings.Size = New System.Drawing.Size(143, 81)
        Me.SMSSettings.TabIndex = 290
        Me.SMSSettings.Text = "SMS And Settings"
        Me.SMSSettings.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SMSSettings.UseVisualStyleBackColor = False
        '
        'AttachDocBtn
        '
        Me.AttachDocBtn.BackColor = System.Drawing.Color.Transparent
        Me.AttachDocBtn.BackgroundImage = CType(resources.GetObject("AttachDocBtn.BackgroundImage"), System.Drawing.Image)
        Me.AttachDocBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AttachDocBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AttachDocBtn.FlatAppearance.BorderSize = 0
        Me.AttachDocBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.AttachDocBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AttachDocBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.AttachDocBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AttachDocBtn.Location = New System.Drawing.Point(199, 117)
        Me.AttachDocBtn.Name = "AttachDocBtn"
        Me.AttachDocBtn.Size = New System.Drawing.Size(143, 81)
        Me.AttachDocBtn.TabIndex = 289
        Me.AttachDocBtn.Text = "Attach Document"
        Me.AttachDocBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AttachDocBtn.UseVisualStyleBackColor = False
        '
        'BkpRstrBtn
        '
        Me.BkpRstrBtn.BackColor = System.Drawing.Color.Transparent
        Me.BkpRstrBtn.BackgroundImage = CType(resources.GetObject("BkpRstrBtn.BackgroundImage"), System.Drawing.Image)
        Me.BkpRstrBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BkpRstrBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BkpRstrBtn.FlatAppearance.BorderSize = 0
        Me.BkpRstrBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BkpRstrBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BkpRstrBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.BkpRstrBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BkpRstrBtn.Location = New System.Drawing.Point(196, 253)
        Me.BkpRstrBtn.Name = "BkpRstrBtn"
        Me.BkpRstrBtn.Size = New System.Drawing.Size(143, 81)
        Me.BkpRstrBtn.TabIndex = 288
        Me.BkpRstrBtn.Text = "Data Backup/Restore"
        Me.BkpRstrBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BkpRstrBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BackupLink)
        Me.Panel1.Location = New System.Drawing.Point(826, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(195, 15)
        Me.Panel1.TabIndex = 287
        '
        'BackupLink
        '
        Me.BackupLink.Location = New System.Drawing.Point(25, 27)
        Me.BackupLink.Name = "BackupLink"
        Me.BackupLink.Size = New System.Drawing.Size(234, 20)
        Me.BackupLink.TabIndex = 286
        '
        'PriceUpdatorBtn
        '
        Me.PriceUpdatorBtn.BackColor = System.Drawing.Color.Transparent
        Me.PriceUpdatorBtn.BackgroundImage = CType(resources.GetObject("PriceUpdatorBtn.BackgroundImage"), System.Drawing.Image)
        Me.PriceUpdatorBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PriceUpdatorBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PriceUpdatorBtn.FlatAppearance.BorderSize = 0
        Me.PriceUpdatorBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.PriceUpdatorBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PriceUpdatorBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.PriceUpdatorBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PriceUpdatorBtn.Location = New System.Drawing.Point(372, 117)
        Me.PriceUpdatorBtn.Name = "PriceUpdatorBtn"
        Me.PriceUpdatorBtn.Size = New System.Drawing.Size(143, 81)
        Me.PriceUpdatorBtn.TabIndex = 283
        Me.PriceUpdatorBtn.Text = "Price Updator"
        Me.PriceUpdatorBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PriceUpdatorBtn.UseVisualStyleBackColor = False
        '
        'UserAccounts
        '
        Me.UserAccounts.BackColor = System.Drawing.Color.Transparent
        Me.UserAccounts.BackgroundImage = CType(resources.GetObject("UserAccounts.BackgroundImage"), System.Drawing.Image)
        Me.UserAccounts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.UserAccounts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UserAccounts.FlatAppearance.BorderSize = 0
        Me.UserAccounts.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.UserAccounts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UserAccounts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.UserAccounts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserAccounts.Location = New System.Drawing.Point(726, 117)
        Me.UserAccounts.Name = "UserAccounts"
        Me.UserAccounts.Size = New System.Drawing.Size(143, 81)
        Me.UserAccounts.TabIndex = 282
        Me.UserAccounts.Text = "User Accounts"
        Me.UserAccounts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UserAccounts.UseVisualStyleBackColor = False
        '
        'ApplicationSetBtn
        '
        Me.ApplicationSetBtn.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationSetBtn.BackgroundImage = CType(resources.GetObject("ApplicationSetBtn.BackgroundImage"), System.Drawing.Image)
        Me.ApplicationSetBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ApplicationSetBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplicationSetBtn.FlatAppearance.BorderSize = 0
        Me.ApplicationSetBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ApplicationSetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ApplicationSetBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Khaki
        Me.ApplicationSetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplicationSetBtn.Location = New System.Drawing.Point(548, 117)
        Me.ApplicationSetBtn.Name = "ApplicationSetBtn"
        Me.ApplicationSetBtn.Size = New System.Drawing.Size(143, 81)
        Me.ApplicationSetBtn.TabIndex = 281
        Me.ApplicationSetBtn.Text = "Application Settings"
        Me.ApplicationSetBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ApplicationSetBtn.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSeaGreen
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(555, 405)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(33, 34)
        Me.Button18.TabIndex = 277
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button18.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(1206, 177)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 278
        Me.TextBox1.Text = "0"
        '
        'DashRefresh
        '
        Me.DashRefresh.Interval = 10
        '
        'MenueRetailFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1124, 539)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.DeleteBtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.AnalysisBtn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TransactionPNL)
        Me.Controls.Add(Me.ReportPnl)
        Me.Controls.Add(Me.HeadPnl)
        Me.Controls.Add(Me.LogoPnl)
        Me.Controls.Add(Me.AnalysisPnl)
        Me.Controls.Add(Me.SettingPnl)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MenueRetailFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransactionPNL.ResumeLayout(False)
        Me.HeadPnl.ResumeLayout(False)
        Me.ReportPnl.ResumeLayout(False)
        Me.AnalysisPnl.ResumeLayout(False)
        Me.LogoPnl.ResumeLayout(False)
        Me.LogoPnl.PerformLayout()
        Me.CobPnl.ResumeLayout(False)
        Me.CohPnl.ResumeLayout(False)
        Me.SettingPnl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
