Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RPDataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RPDataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCategoryMaster As CategoryMasterDataTable
    
    Private tableUnitMaster As UnitMasterDataTable
    
    Private tableLedgerNamesMaster As LedgerNamesMasterDataTable
    
    Private tableACGroupMaster As ACGroupMasterDataTable
    
    Private tableLedgerTypeMaster As LedgerTypeMasterDataTable
    
    Private tableApplicationSettings As ApplicationSettingsDataTable
    
    Private tableMainSingle As MainSingleDataTable
    
    Private tableMainLastINV As MainLastINVDataTable
    
    Private tablePmrRcptMain As PmrRcptMainDataTable
    
    Private tableInvtitle As InvtitleDataTable
    
    Private tableMain As MainDataTable
    
    Private tableItemMaster As ItemMasterDataTable
    
    Private tableLedgerMaster As LedgerMasterDataTable
    
    Private tableHeadAllRpt As HeadAllRptDataTable
    
    Private tableLedgerReport As LedgerReportDataTable
    
    Private tableVoucherSettings As VoucherSettingsDataTable
    
    Private tableCompanyTbl As CompanyTblDataTable
    
    Private tableUserPermissions As UserPermissionsDataTable
    
    Private tableUserSingle As UserSingleDataTable
    
    Private tablePmtRcptSingle As PmtRcptSingleDataTable
    
    Private tableRptGenTimeTbl As RptGenTimeTblDataTable
    
    Private tableReportTittleTbl As ReportTittleTblDataTable
    
    Private tableReportFromAndToTbl As ReportFromAndToTblDataTable
    
    Private tableErgDatas As ErgDatasDataTable
    
    Private tableBatchNoHead As BatchNoHeadDataTable
    
    Private tableGST As GSTDataTable
    
    Private tableAttach As AttachDataTable
    
    Private tableDiary As DiaryDataTable
    
    Private tableSavePassword As SavePasswordDataTable
    
    Private tableManufacturerMaster As ManufacturerMasterDataTable
    
    Private tableRackMaster As RackMasterDataTable
    
    Private tableEmployeeMaster As EmployeeMasterDataTable
    
    Private tableDBVer As DBVerDataTable
    
    Private tableBarcodeTbl As BarcodeTblDataTable
    
    Private tableItemMasterSettings As ItemMasterSettingsDataTable
    
    Private tableReBranding As ReBrandingDataTable
    
    Private tableServLocMaster As ServLocMasterDataTable
    
    Private tableUnitConversion As UnitConversionDataTable
    
    Private tableDressMaster As DressMasterDataTable
    
    Private tableDressSizee As DressSizeeDataTable
    
    Private tableScaleSettings As ScaleSettingsDataTable
    
    Private tableBillWiseSettle As BillWiseSettleDataTable
    
    Private tableTB As TBDataTable
    
    Private tableBVSettlement As BVSettlementDataTable
    
    Private tableThmMain As ThmMainDataTable
    
    Private tableVCNoteMaster As VCNoteMasterDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CategoryMaster() As CategoryMasterDataTable
        Get
            Return Me.tableCategoryMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitMaster() As UnitMasterDataTable
        Get
            Return Me.tableUnitMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerNamesMaster() As LedgerNamesMasterDataTable
        Get
            Return Me.tableLedgerNamesMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACGroupMaster() As ACGroupMasterDataTable
        Get
            Return Me.tableACGroupMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerTypeMaster() As LedgerTypeMasterDataTable
        Get
            Return Me.tableLedgerTypeMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ApplicationSettings() As ApplicationSettingsDataTable
        Get
            Return Me.tableApplicationSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MainSingle() As MainSingleDataTable
        Get
            Return Me.tableMainSingle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MainLastINV() As MainLastINVDataTable
        Get
            Return Me.tableMainLastINV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PmrRcptMain() As PmrRcptMainDataTable
        Get
            Return Me.tablePmrRcptMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invtitle() As InvtitleDataTable
        Get
            Return Me.tableInvtitle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Main() As MainDataTable
        Get
            Return Me.tableMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItemMaster() As ItemMasterDataTable
        Get
            Return Me.tableItemMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerMaster() As LedgerMasterDataTable
        Get
            Return Me.tableLedgerMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HeadAllRpt() As HeadAllRptDataTable
        Get
            Return Me.tableHeadAllRpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerReport() As LedgerReportDataTable
        Get
            Return Me.tableLedgerReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VoucherSettings() As VoucherSettingsDataTable
        Get
            Return Me.tableVoucherSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyTbl() As CompanyTblDataTable
        Get
            Return Me.tableCompanyTbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserPermissions() As UserPermissionsDataTable
        Get
            Return Me.tableUserPermissions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserSingle() As UserSingleDataTable
        Get
            Return Me.tableUserSingle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PmtRcptSingle() As PmtRcptSingleDataTable
        Get
            Return Me.tablePmtRcptSingle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RptGenTimeTbl() As RptGenTimeTblDataTable
        Get
            Return Me.tableRptGenTimeTbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportTittleTbl() As ReportTittleTblDataTable
        Get
            Return Me.tableReportTittleTbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportFromAndToTbl() As ReportFromAndToTblDataTable
        Get
            Return Me.tableReportFromAndToTbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ErgDatas() As ErgDatasDataTable
        Get
            Return Me.tableErgDatas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatchNoHead() As BatchNoHeadDataTable
        Get
            Return Me.tableBatchNoHead
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GST() As GSTDataTable
        Get
            Return Me.tableGST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attach() As AttachDataTable
        Get
            Return Me.tableAttach
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Diary() As DiaryDataTable
        Get
            Return Me.tableDiary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SavePassword() As SavePasswordDataTable
        Get
            Return Me.tableSavePassword
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ManufacturerMaster() As ManufacturerMasterDataTable
        Get
            Return Me.tableManufacturerMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RackMaster() As RackMasterDataTable
        Get
            Return Me.tableRackMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeMaster() As EmployeeMasterDataTable
        Get
            Return Me.tableEmployeeMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DBVer() As DBVerDataTable
        Get
            Return Me.tableDBVer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RPDataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RPDataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCategoryMaster = New CategoryMasterDataTable()
        MyBase.Tables.Add(Me.tableCategoryMaster)
        Me.tableUnitMaster = New UnitMasterDataTable()
        MyBase.Tables.Add(Me.tableUnitMaster)
        Me.tableLedgerNamesMaster = New LedgerNamesMasterDataTable()
        MyBase.Tables.Add(Me.tableLedgerNamesMaster)
        Me.tableACGroupMaster = New ACGroupMasterDataTable()
        MyBase.Tables.Add(Me.tableACGroupMaster)
        Me.tableLedgerTypeMaster = New LedgerTypeMasterDataTable()
        MyBase.Tables.Add(Me.tableLedgerTypeMaster)
        Me.tableApplicationSettings = New ApplicationSettingsDataTable()
        MyBase.Tables.Add(Me.tableApplicationSettings)
        Me.tableMainSingle = New MainSingleDataTable()
        MyBase.Tables.Add(Me.tableMainSingle)
        Me.tableMainLastINV = New MainLastINVDataTable()
        MyBase.Tables.Add(Me.tableMainLastINV)
        Me.tablePmrRcptMain = New PmrRcptMainDataTable()
        MyBase.Tables.Add(Me.tablePmrRcptMain)
        Me.tableInvtitle = New InvtitleDataTable()
        MyBase.Tables.Add(Me.tableInvtitle)
        Me.tableMain = New MainDataTable()
        MyBase.Tables.Add(Me.tableMain)
        Me.tableItemMaster = New ItemMasterDataTable()
        MyBase.Tables.Add(Me.tableItemMaster)
        Me.tableLedgerMaster = New LedgerMasterDataTable()
        MyBase.Tables.Add(Me.tableLedgerMaster)
        Me.tableHeadAllRpt = New HeadAllRptDataTable()
        MyBase.Tables.Add(Me.tableHeadAllRpt)
        Me.tableLedgerReport = New LedgerReportDataTable()
        MyBase.Tables.Add(Me.tableLedgerReport)
        Me.tableVoucherSettings = New VoucherSettingsDataTable()
        MyBase.Tables.Add(Me.tableVoucherSettings)
        Me.tableCompanyTbl = New CompanyTblDataTable()
        MyBase.Tables.Add(Me.tableCompanyTbl)
        Me.tableUserPermissions = New UserPermissionsDataTable()
        MyBase.Tables.Add(Me.tableUserPermissions)
        Me.tableUserSingle = New UserSingleDataTable()
        MyBase.Tables.Add(Me.tableUserSingle)
        Me.tablePmtRcptSingle = New PmtRcptSingleDataTable()
        MyBase.Tables.Add(Me.tablePmtRcptSingle)
        Me.tableRptGenTimeTbl = New RptGenTimeTblDataTable()
        MyBase.Tables.Add(Me.tableRptGenTimeTbl)
        Me.tableReportTittleTbl = New ReportTittleTblDataTable()
        MyBase.Tables.Add(Me.tableReportTittleTbl)
        Me.tableReportFromAndToTbl = New ReportFromAndToTblDataTable()
        MyBase.Tables.Add(Me.tableReportFromAndToTbl)
        Me.tableErgDatas = New ErgDatasDataTable()
        MyBase.Tables.Add(Me.tableErgDatas)
        Me.tableBatchNoHead = New BatchNoHeadDataTable()
        MyBase.Tables.Add(Me.tableBatchNoHead)
        Me.tableGST = New GSTDataTable()
        MyBase.Tables.Add(Me.tableGST)
        Me.tableAttach = New AttachDataTable()
        MyBase.Tables.Add(Me.tableAttach)
        Me.tableDiary = New DiaryDataTable()
        MyBase.Tables.Add(Me.tableDiary)
        Me.tableSavePassword = New SavePasswordDataTable()
        MyBase.Tables.Add(Me.tableSavePassword)
        Me.tableManufacturerMaster = New ManufacturerMasterDataTable()
        MyBase.Tables.Add(Me.tableManufacturerMaster)
        Me.tableRackMaster = New RackMasterDataTable()
        MyBase.Tables.Add(Me.tableRackMaster)
        Me.tableEmployeeMaster = New EmployeeMasterDataTable()
        MyBase.Tables.Add(Me.tableEmployeeMaster)
        Me.tableDBVer = New DBVerDataTable()
        MyBase.Tables.Add(Me.tableDBVer)
        Me.tableBarcodeTbl = New BarcodeTblDataTable()
        MyBase.Tables.Add(Me.tableBarcodeTbl)
        Me.tableItemMasterSettings = New ItemMasterSettingsDataTable()
        MyBase.Tables.Add(Me.tableItemMasterSettings)
        Me.tableReBranding = New ReBrandingDataTable()
        MyBase.Tables.Add(Me.tableReBranding)
        Me.tableServLocMaster = New ServLocMasterDataTable()
        MyBase.Tables.Add(Me.tableServLocMaster)
        Me.tableUnitConversion = New UnitConversionDataTable()
        MyBase.Tables.Add(Me.tableUnitConversion)
        Me.tableDressMaster = New DressMasterDataTable()
        MyBase.Tables.Add(Me.tableDressMaster)
        Me.tableDressSizee = New DressSizeeDataTable()
        MyBase.Tables.Add(Me.tableDressSizee)
        Me.tableScaleSettings = New ScaleSettingsDataTable()
        MyBase.Tables.Add(Me.tableScaleSettings)
        Me.tableBillWiseSettle = New BillWiseSettleDataTable()
        MyBase.Tables.Add(Me.tableBillWiseSettle)
        Me.tableTB = New TBDataTable()
        MyBase.Tables.Add(Me.tableTB)
        Me.tableBVSettlement = New BVSettlementDataTable()
        MyBase.Tables.Add(Me.tableBVSettlement)
        Me.tableThmMain = New ThmMainDataTable()
        MyBase.Tables.Add(Me.tableThmMain)
        Me.tableVCNoteMaster = New VCNoteMasterDataTable()
        MyBase.Tables.Add(Me.tableVCNoteMaster)
    End Sub
    
End Class
