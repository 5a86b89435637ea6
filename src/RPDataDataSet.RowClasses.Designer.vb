Option Strict Off
Option Explicit On

Partial Public Class RPDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CategoryMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableCategoryMaster As CategoryMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCategoryMaster = CType(Me.Table,CategoryMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class UnitMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableUnitMaster As UnitMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUnitMaster = CType(Me.Table,UnitMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class LedgerNamesMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableLedgerNamesMaster As LedgerNamesMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerNamesMaster = CType(Me.Table,LedgerNamesMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class ACGroupMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableACGroupMaster As ACGroupMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableACGroupMaster = CType(Me.Table,ACGroupMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class LedgerTypeMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableLedgerTypeMaster As LedgerTypeMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerTypeMaster = CType(Me.Table,LedgerTypeMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class ApplicationSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableApplicationSettings As ApplicationSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApplicationSettings = CType(Me.Table,ApplicationSettingsDataTable)
        End Sub
    End Class
    
    Partial Public Class MainSingleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainSingle = CType(Me.Table,MainSingleDataTable)
        End Sub
    End Class
    
    Partial Public Class MainLastINVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainLastINV = CType(Me.Table,MainLastINVDataTable)
        End Sub
    End Class
    
    Partial Public Class PmrRcptMainRow
        Inherits Global.System.Data.DataRow
        
        Private tablePmrRcptMain As PmrRcptMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePmrRcptMain = CType(Me.Table,PmrRcptMainDataTable)
        End Sub
    End Class
    
    Partial Public Class InvtitleRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvtitle As InvtitleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvtitle = CType(Me.Table,InvtitleDataTable)
        End Sub
    End Class
    
    Partial Public Class MainRow
        Inherits Global.System.Data.DataRow
        
        Private tableMain As MainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMain = CType(Me.Table,MainDataTable)
        End Sub
    End Class
    
    Partial Public Class ItemMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableItemMaster As ItemMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemMaster = CType(Me.Table,ItemMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class LedgerMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableLedgerMaster As LedgerMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerMaster = CType(Me.Table,LedgerMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class HeadAllRptRow
        Inherits Global.System.Data.DataRow
        
        Private tableHeadAllRpt As HeadAllRptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHeadAllRpt = CType(Me.Table,HeadAllRptDataTable)
        End Sub
    End Class
    
    Partial Public Class LedgerReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableLedgerReport As LedgerReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerReport = CType(Me.Table,LedgerReportDataTable)
        End Sub
    End Class
    
    Partial Public Class VoucherSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVoucherSettings As VoucherSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVoucherSettings = CType(Me.Table,VoucherSettingsDataTable)
        End Sub
    End Class
    
    Partial Public Class CompanyTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompanyTbl As CompanyTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompanyTbl = CType(Me.Table,CompanyTblDataTable)
        End Sub
    End Class
    
    Partial Public Class UserPermissionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserPermissions As UserPermissionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserPermissions = CType(Me.Table,UserPermissionsDataTable)
        End Sub
    End Class
    
    Partial Public Class UserSingleRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserSingle As UserSingleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserSingle = CType(Me.Table,UserSingleDataTable)
        End Sub
    End Class
    
    Partial Public Class PmtRcptSingleRow
        Inherits Global.System.Data.DataRow
        
        Private tablePmtRcptSingle As PmtRcptSingleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePmtRcptSingle = CType(Me.Table,PmtRcptSingleDataTable)
        End Sub
    End Class
    
    Partial Public Class RptGenTimeTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableRptGenTimeTbl As RptGenTimeTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRptGenTimeTbl = CType(Me.Table,RptGenTimeTblDataTable)
        End Sub
    End Class
    
    Partial Public Class ReportTittleTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportTittleTbl As ReportTittleTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportTittleTbl = CType(Me.Table,ReportTittleTblDataTable)
        End Sub
    End Class
    
    Partial Public Class ReportFromAndToTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportFromAndToTbl As ReportFromAndToTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportFromAndToTbl = CType(Me.Table,ReportFromAndToTblDataTable)
        End Sub
    End Class
    
    Partial Public Class ErgDatasRow
        Inherits Global.System.Data.DataRow
        
        Private tableErgDatas As ErgDatasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableErgDatas = CType(Me.Table,ErgDatasDataTable)
        End Sub
    End Class
    
    Partial Public Class BatchNoHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatchNoHead As BatchNoHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatchNoHead = CType(Me.Table,BatchNoHeadDataTable)
        End Sub
    End Class
    
    Partial Public Class GSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableGST As GSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGST = CType(Me.Table,GSTDataTable)
        End Sub
    End Class
    
    Partial Public Class AttachRow
        Inherits Global.System.Data.DataRow
        
        Private tableAttach As AttachDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttach = CType(Me.Table,AttachDataTable)
        End Sub
    End Class
    
    Partial Public Class DiaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiary As DiaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiary = CType(Me.Table,DiaryDataTable)
        End Sub
    End Class
    
    Partial Public Class SavePasswordRow
        Inherits Global.System.Data.DataRow
        
        Private tableSavePassword As SavePasswordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSavePassword = CType(Me.Table,SavePasswordDataTable)
        End Sub
    End Class
    
    Partial Public Class ManufacturerMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableManufacturerMaster As ManufacturerMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManufacturerMaster = CType(Me.Table,ManufacturerMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class RackMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableRackMaster As RackMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRackMaster = CType(Me.Table,RackMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class EmployeeMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployeeMaster As EmployeeMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployeeMaster = CType(Me.Table,EmployeeMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class DBVerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDBVer As DBVerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDBVer = CType(Me.Table,DBVerDataTable)
        End Sub
    End Class
    
    Partial Public Class BarcodeTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableBarcodeTbl As BarcodeTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBarcodeTbl = CType(Me.Table,BarcodeTblDataTable)
        End Sub
    End Class
    
    Partial Public Class ItemMasterSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableItemMasterSettings As ItemMasterSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemMasterSettings = CType(Me.Table,ItemMasterSettingsDataTable)
        End Sub
    End Class
    
    Partial Public Class ReBrandingRow
        Inherits Global.System.Data.DataRow
        
        Private tableReBranding As ReBrandingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReBranding = CType(Me.Table,ReBrandingDataTable)
        End Sub
    End Class
    
    Partial Public Class ServLocMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableServLocMaster As ServLocMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServLocMaster = CType(Me.Table,ServLocMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class UnitConversionRow
        Inherits Global.System.Data.DataRow
        
        Private tableUnitConversion As UnitConversionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUnitConversion = CType(Me.Table,UnitConversionDataTable)
        End Sub
    End Class
    
    Partial Public Class DressMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableDressMaster As DressMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDressMaster = CType(Me.Table,DressMasterDataTable)
        End Sub
    End Class
    
    Partial Public Class DressSizeeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDressSizee As DressSizeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDressSizee = CType(Me.Table,DressSizeeDataTable)
        End Sub
    End Class
    
    Partial Public Class ScaleSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableScaleSettings As ScaleSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableScaleSettings = CType(Me.Table,ScaleSettingsDataTable)
        End Sub
    End Class
    
    Partial Public Class BillWiseSettleRow
        Inherits Global.System.Data.DataRow
        
        Private tableBillWiseSettle As BillWiseSettleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBillWiseSettle = CType(Me.Table,BillWiseSettleDataTable)
        End Sub
    End Class
    
    Partial Public Class TBRow
        Inherits Global.System.Data.DataRow
        
        Private tableTB As TBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB = CType(Me.Table,TBDataTable)
        End Sub
    End Class
    
    Partial Public Class BVSettlementRow
        Inherits Global.System.Data.DataRow
        
        Private tableBVSettlement As BVSettlementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBVSettlement = CType(Me.Table,BVSettlementDataTable)
        End Sub
    End Class
    
    Partial Public Class ThmMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableThmMain As ThmMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableThmMain = CType(Me.Table,ThmMainDataTable)
        End Sub
    End Class
    
    Partial Public Class VCNoteMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableVCNoteMaster As VCNoteMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVCNoteMaster = CType(Me.Table,VCNoteMasterDataTable)
        End Sub
    End Class
    
End Class
