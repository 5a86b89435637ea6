Partial Public Class RPDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BarcodeTbl() As BarcodeTblDataTable
        Get
            Return Me.tableBarcodeTbl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItemMasterSettings() As ItemMasterSettingsDataTable
        Get
            Return Me.tableItemMasterSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReBranding() As ReBrandingDataTable
        Get
            Return Me.tableReBranding
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServLocMaster() As ServLocMasterDataTable
        Get
            Return Me.tableServLocMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitConversion() As UnitConversionDataTable
        Get
            Return Me.tableUnitConversion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DressMaster() As DressMasterDataTable
        Get
            Return Me.tableDressMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DressSizee() As DressSizeeDataTable
        Get
            Return Me.tableDressSizee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScaleSettings() As ScaleSettingsDataTable
        Get
            Return Me.tableScaleSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BillWiseSettle() As BillWiseSettleDataTable
        Get
            Return Me.tableBillWiseSettle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB() As TBDataTable
        Get
            Return Me.tableTB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BVSettlement() As BVSettlementDataTable
        Get
            Return Me.tableBVSettlement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ThmMain() As ThmMainDataTable
        Get
            Return Me.tableThmMain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VCNoteMaster() As VCNoteMasterDataTable
        Get
            Return Me.tableVCNoteMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RPDataDataSet = CType(MyBase.Clone,RPDataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CategoryMaster")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryMasterDataTable(ds.Tables("CategoryMaster")))
            End If
            If (Not (ds.Tables("UnitMaster")) Is Nothing) Then
                MyBase.Tables.Add(New UnitMasterDataTable(ds.Tables("UnitMaster")))
            End If
            If (Not (ds.Tables("LedgerNamesMaster")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerNamesMasterDataTable(ds.Tables("LedgerNamesMaster")))
            End If
            If (Not (ds.Tables("ACGroupMaster")) Is Nothing) Then
                MyBase.Tables.Add(New ACGroupMasterDataTable(ds.Tables("ACGroupMaster")))
            End If
            If (Not (ds.Tables("LedgerTypeMaster")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerTypeMasterDataTable(ds.Tables("LedgerTypeMaster")))
            End If
            If (Not (ds.Tables("ApplicationSettings")) Is Nothing) Then
                MyBase.Tables.Add(New ApplicationSettingsDataTable(ds.Tables("ApplicationSettings")))
            End If
            If (Not (ds.Tables("MainSingle")) Is Nothing) Then
                MyBase.Tables.Add(New MainSingleDataTable(ds.Tables("MainSingle")))
            End If
            If (Not (ds.Tables("MainLastINV")) Is Nothing) Then
                MyBase.Tables.Add(New MainLastINVDataTable(ds.Tables("MainLastINV")))
            End If
            If (Not (ds.Tables("PmrRcptMain")) Is Nothing) Then
                MyBase.Tables.Add(New PmrRcptMainDataTable(ds.Tables("PmrRcptMain")))
            End If
            If (Not (ds.Tables("Invtitle")) Is Nothing) Then
                MyBase.Tables.Add(New InvtitleDataTable(ds.Tables("Invtitle")))
            End If
            If (Not (ds.Tables("Main")) Is Nothing) Then
                MyBase.Tables.Add(New MainDataTable(ds.Tables("Main")))
            End If
            If (Not (ds.Tables("ItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New ItemMasterDataTable(ds.Tables("ItemMaster")))
            End If
            If (Not (ds.Tables("LedgerMaster")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerMasterDataTable(ds.Tables("LedgerMaster")))
            End If
            If (Not (ds.Tables("HeadAllRpt")) Is Nothing) Then
                MyBase.Tables.Add(New HeadAllRptDataTable(ds.Tables("HeadAllRpt")))
            End If
            If (Not (ds.Tables("LedgerReport")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerReportDataTable(ds.Tables("LedgerReport")))
            End If
            If (Not (ds.Tables("VoucherSettings")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherSettingsDataTable(ds.Tables("VoucherSettings")))
            End If
            If (Not (ds.Tables("CompanyTbl")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyTblDataTable(ds.Tables("CompanyTbl")))
            End If
            If (Not (ds.Tables("UserPermissions")) Is Nothing) Then
                MyBase.Tables.Add(New UserPermissionsDataTable(ds.Tables("UserPermissions")))
            End If
            If (Not (ds.Tables("UserSingle")) Is Nothing) Then
                MyBase.Tables.Add(New UserSingleDataTable(ds.Tables("UserSingle")))
            End If
            If (Not (ds.Tables("PmtRcptSingle")) Is Nothing) Then
                MyBase.Tables.Add(New PmtRcptSingleDataTable(ds.Tables("PmtRcptSingle")))
            End If
            If (Not (ds.Tables("RptGenTimeTbl")) Is Nothing) Then
                MyBase.Tables.Add(New RptGenTimeTblDataTable(ds.Tables("RptGenTimeTbl")))
            End If
            If (Not (ds.Tables("ReportTittleTbl")) Is Nothing) Then
                MyBase.Tables.Add(New ReportTittleTblDataTable(ds.Tables("ReportTittleTbl")))
            End If
            If (Not (ds.Tables("ReportFromAndToTbl")) Is Nothing) Then
                MyBase.Tables.Add(New ReportFromAndToTblDataTable(ds.Tables("ReportFromAndToTbl")))
            End If
            If (Not (ds.Tables("ErgDatas")) Is Nothing) Then
                MyBase.Tables.Add(New ErgDatasDataTable(ds.Tables("ErgDatas")))
            End If
            If (Not (ds.Tables("BatchNoHead")) Is Nothing) Then
                MyBase.Tables.Add(New BatchNoHeadDataTable(ds.Tables("BatchNoHead")))
            End If
            If (Not (ds.Tables("GST")) Is Nothing) Then
                MyBase.Tables.Add(New GSTDataTable(ds.Tables("GST")))
            End If
            If (Not (ds.Tables("Attach")) Is Nothing) Then
                MyBase.Tables.Add(New AttachDataTable(ds.Tables("Attach")))
            End If
            If (Not (ds.Tables("Diary")) Is Nothing) Then
                MyBase.Tables.Add(New DiaryDataTable(ds.Tables("Diary")))
            End If
            If (Not (ds.Tables("SavePassword")) Is Nothing) Then
                MyBase.Tables.Add(New SavePasswordDataTable(ds.Tables("SavePassword")))
            End If
            If (Not (ds.Tables("ManufacturerMaster")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerMasterDataTable(ds.Tables("ManufacturerMaster")))
            End If
            If (Not (ds.Tables("RackMaster")) Is Nothing) Then
                MyBase.Tables.Add(New RackMasterDataTable(ds.Tables("RackMaster")))
            End If
            If (Not (ds.Tables("EmployeeMaster")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeMasterDataTable(ds.Tables("EmployeeMaster")))
            End If
            If (Not (ds.Tables("DBVer")) Is Nothing) Then
                MyBase.Tables.Add(New DBVerDataTable(ds.Tables("DBVer")))
            End If
            If (Not (ds.Tables("BarcodeTbl")) Is Nothing) Then
                MyBase.Tables.Add(New BarcodeTblDataTable(ds.Tables("BarcodeTbl")))
            End If
            If (Not (ds.Tables("ItemMasterSettings")) Is Nothing) Then
                MyBase.Tables.Add(New ItemMasterSettingsDataTable(ds.Tables("ItemMasterSettings")))
            End If
            If (Not (ds.Tables("ReBranding")) Is Nothing) Then
                MyBase.Tables.Add(New ReBrandingDataTable(ds.Tables("ReBranding")))
            End If
            If (Not (ds.Tables("ServLocMaster")) Is Nothing) Then
                MyBase.Tables.Add(New ServLocMasterDataTable(ds.Tables("ServLocMaster")))
            End If
            If (Not (ds.Tables("UnitConversion")) Is Nothing) Then
                MyBase.Tables.Add(New UnitConversionDataTable(ds.Tables("UnitConversion")))
            End If
            If (Not (ds.Tables("DressMaster")) Is Nothing) Then
                MyBase.Tables.Add(New DressMasterDataTable(ds.Tables("DressMaster")))
            End If
            If (Not (ds.Tables("DressSizee")) Is Nothing) Then
                MyBase.Tables.Add(New DressSizeeDataTable(ds.Tables("DressSizee")))
            End If
            If (Not (ds.Tables("ScaleSettings")) Is Nothing) Then
                MyBase.Tables.Add(New ScaleSettingsDataTable(ds.Tables("ScaleSettings")))
            End If
            If (Not (ds.Tables("BillWiseSettle")) Is Nothing) Then
                MyBase.Tables.Add(New BillWiseSettleDataTable(ds.Tables("BillWiseSettle")))
            End If
            If (Not (ds.Tables("TB")) Is Nothing) Then
                MyBase.Tables.Add(New TBDataTable(ds.Tables("TB")))
            End If
            If (Not (ds.Tables("BVSettlement")) Is Nothing) Then
                MyBase.Tables.Add(New BVSettlementDataTable(ds.Tables("BVSettlement")))
            End If
            If (Not (ds.Tables("ThmMain")) Is Nothing) Then
                MyBase.Tables.Add(New ThmMainDataTable(ds.Tables("ThmMain")))
            End If
            If (Not (ds.Tables("VCNoteMaster")) Is Nothing) Then
                MyBase.Tables.Add(New VCNoteMasterDataTable(ds.Tables("VCNoteMaster")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCategoryMaster = CType(MyBase.Tables("CategoryMaster"),CategoryMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategoryMaster) Is Nothing) Then
                Me.tableCategoryMaster.InitVars
            End If
        End If
        Me.tableUnitMaster = CType(MyBase.Tables("UnitMaster"),UnitMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitMaster) Is Nothing) Then
                Me.tableUnitMaster.InitVars
            End If
        End If
        Me.tableLedgerNamesMaster = CType(MyBase.Tables("LedgerNamesMaster"),LedgerNamesMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerNamesMaster) Is Nothing) Then
                Me.tableLedgerNamesMaster.InitVars
            End If
        End If
        Me.tableACGroupMaster = CType(MyBase.Tables("ACGroupMaster"),ACGroupMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACGroupMaster) Is Nothing) Then
                Me.tableACGroupMaster.InitVars
            End If
        End If
        Me.tableLedgerTypeMaster = CType(MyBase.Tables("LedgerTypeMaster"),LedgerTypeMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerTypeMaster) Is Nothing) Then
                Me.tableLedgerTypeMaster.InitVars
            End If
        End If
        Me.tableApplicationSettings = CType(MyBase.Tables("ApplicationSettings"),ApplicationSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApplicationSettings) Is Nothing) Then
                Me.tableApplicationSettings.InitVars
            End If
        End If
        Me.tableMainSingle = CType(MyBase.Tables("MainSingle"),MainSingleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMainSingle) Is Nothing) Then
                Me.tableMainSingle.InitVars
            End If
        End If
        Me.tableMainLastINV = CType(MyBase.Tables("MainLastINV"),MainLastINVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMainLastINV) Is Nothing) Then
                Me.tableMainLastINV.InitVars
            End If
        End If
        Me.tablePmrRcptMain = CType(MyBase.Tables("PmrRcptMain"),PmrRcptMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePmrRcptMain) Is Nothing) Then
                Me.tablePmrRcptMain.InitVars
            End If
        End If
        Me.tableInvtitle = CType(MyBase.Tables("Invtitle"),InvtitleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvtitle) Is Nothing) Then
                Me.tableInvtitle.InitVars
            End If
        End If
        Me.tableMain = CType(MyBase.Tables("Main"),MainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMain) Is Nothing) Then
                Me.tableMain.InitVars
            End If
        End If
        Me.tableItemMaster = CType(MyBase.Tables("ItemMaster"),ItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemMaster) Is Nothing) Then
                Me.tableItemMaster.InitVars
            End If
        End If
        Me.tableLedgerMaster = CType(MyBase.Tables("LedgerMaster"),LedgerMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerMaster) Is Nothing) Then
                Me.tableLedgerMaster.InitVars
            End If
        End If
        Me.tableHeadAllRpt = CType(MyBase.Tables("HeadAllRpt"),HeadAllRptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHeadAllRpt) Is Nothing) Then
                Me.tableHeadAllRpt.InitVars
            End If
        End If
        Me.tableLedgerReport = CType(MyBase.Tables("LedgerReport"),LedgerReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerReport) Is Nothing) Then
                Me.tableLedgerReport.InitVars
            End If
        End If
        Me.tableVoucherSettings = CType(MyBase.Tables("VoucherSettings"),VoucherSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucherSettings) Is Nothing) Then
                Me.tableVoucherSettings.InitVars
            End If
        End If
        Me.tableCompanyTbl = CType(MyBase.Tables("CompanyTbl"),CompanyTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyTbl) Is Nothing) Then
                Me.tableCompanyTbl.InitVars
            End If
        End If
        Me.tableUserPermissions = CType(MyBase.Tables("UserPermissions"),UserPermissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserPermissions) Is Nothing) Then
                Me.tableUserPermissions.InitVars
            End If
        End If
        Me.tableUserSingle = CType(MyBase.Tables("UserSingle"),UserSingleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserSingle) Is Nothing) Then
                Me.tableUserSingle.InitVars
            End If
        End If
        Me.tablePmtRcptSingle = CType(MyBase.Tables("PmtRcptSingle"),PmtRcptSingleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePmtRcptSingle) Is Nothing) Then
                Me.tablePmtRcptSingle.InitVars
            End If
        End If
        Me.tableRptGenTimeTbl = CType(MyBase.Tables("RptGenTimeTbl"),RptGenTimeTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRptGenTimeTbl) Is Nothing) Then
                Me.tableRptGenTimeTbl.InitVars
            End If
        End If
        Me.tableReportTittleTbl = CType(MyBase.Tables("ReportTittleTbl"),ReportTittleTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportTittleTbl) Is Nothing) Then
                Me.tableReportTittleTbl.InitVars
            End If
        End If
        Me.tableReportFromAndToTbl = CType(MyBase.Tables("ReportFromAndToTbl"),ReportFromAndToTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportFromAndToTbl) Is Nothing) Then
                Me.tableReportFromAndToTbl.InitVars
            End If
        End If
        Me.tableErgDatas = CType(MyBase.Tables("ErgDatas"),ErgDatasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableErgDatas) Is Nothing) Then
                Me.tableErgDatas.InitVars
            End If
        End If
        Me.tableBatchNoHead = CType(MyBase.Tables("BatchNoHead"),BatchNoHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBatchNoHead) Is Nothing) Then
                Me.tableBatchNoHead.InitVars
            End If
        End If
        Me.tableGST = CType(MyBase.Tables("GST"),GSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGST) Is Nothing) Then
                Me.tableGST.InitVars
            End If
        End If
        Me.tableAttach = CType(MyBase.Tables("Attach"),AttachDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttach) Is Nothing) Then
                Me.tableAttach.InitVars
            End If
        End If
        Me.tableDiary = CType(MyBase.Tables("Diary"),DiaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiary) Is Nothing) Then
                Me.tableDiary.InitVars
            End If
        End If
        Me.tableSavePassword = CType(MyBase.Tables("SavePassword"),SavePasswordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSavePassword) Is Nothing) Then
                Me.tableSavePassword.InitVars
            End If
        End If
        Me.tableManufacturerMaster = CType(MyBase.Tables("ManufacturerMaster"),ManufacturerMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManufacturerMaster) Is Nothing) Then
                Me.tableManufacturerMaster.InitVars
            End If
        End If
        Me.tableRackMaster = CType(MyBase.Tables("RackMaster"),RackMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRackMaster) Is Nothing) Then
                Me.tableRackMaster.InitVars
            End If
        End If
        Me.tableEmployeeMaster = CType(MyBase.Tables("EmployeeMaster"),EmployeeMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeMaster) Is Nothing) Then
                Me.tableEmployeeMaster.InitVars
            End If
        End If
        Me.tableDBVer = CType(MyBase.Tables("DBVer"),DBVerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDBVer) Is Nothing) Then
                Me.tableDBVer.InitVars
            End If
        End If
        Me.tableBarcodeTbl = CType(MyBase.Tables("BarcodeTbl"),BarcodeTblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarcodeTbl) Is Nothing) Then
                Me.tableBarcodeTbl.InitVars
            End If
        End If
        Me.tableItemMasterSettings = CType(MyBase.Tables("ItemMasterSettings"),ItemMasterSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemMasterSettings) Is Nothing) Then
                Me.tableItemMasterSettings.InitVars
            End If
        End If
        Me.tableReBranding = CType(MyBase.Tables("ReBranding"),ReBrandingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReBranding) Is Nothing) Then
                Me.tableReBranding.InitVars
            End If
        End If
        Me.tableServLocMaster = CType(MyBase.Tables("ServLocMaster"),ServLocMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServLocMaster) Is Nothing) Then
                Me.tableServLocMaster.InitVars
            End If
        End If
        Me.tableUnitConversion = CType(MyBase.Tables("UnitConversion"),UnitConversionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitConversion) Is Nothing) Then
                Me.tableUnitConversion.InitVars
            End If
        End If
        Me.tableDressMaster = CType(MyBase.Tables("DressMaster"),DressMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDressMaster) Is Nothing) Then
                Me.tableDressMaster.InitVars
            End If
        End If
        Me.tableDressSizee = CType(MyBase.Tables("DressSizee"),DressSizeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDressSizee) Is Nothing) Then
                Me.tableDressSizee.InitVars
            End If
        End If
        Me.tableScaleSettings = CType(MyBase.Tables("ScaleSettings"),ScaleSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScaleSettings) Is Nothing) Then
                Me.tableScaleSettings.InitVars
            End If
        End If
        Me.tableBillWiseSettle = CType(MyBase.Tables("BillWiseSettle"),BillWiseSettleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBillWiseSettle) Is Nothing) Then
                Me.tableBillWiseSettle.InitVars
            End If
        End If
        Me.tableTB = CType(MyBase.Tables("TB"),TBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB) Is Nothing) Then
                Me.tableTB.InitVars
            End If
        End If
        Me.tableBVSettlement = CType(MyBase.Tables("BVSettlement"),BVSettlementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBVSettlement) Is Nothing) Then
                Me.tableBVSettlement.InitVars
            End If
        End If
        Me.tableThmMain = CType(MyBase.Tables("ThmMain"),ThmMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableThmMain) Is Nothing) Then
                Me.tableThmMain.InitVars
            End If
        End If
        Me.tableVCNoteMaster = CType(MyBase.Tables("VCNoteMaster"),VCNoteMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVCNoteMaster) Is Nothing) Then
                Me.tableVCNoteMaster.InitVars
            End If
        End If
    End Sub
    
End Class
