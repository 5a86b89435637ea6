Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("quarotixDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class quarotixDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableQuaroTix As QuaroTixDataTable
    
    Private tableLicenBank2018 As LicenBank2018DataTable
    
    Private tableLisenseStock As LisenseStockDataTable
    
    Private tableRegData2018 As RegData2018DataTable
    
    Private tableBlockSysID As BlockSysIDDataTable
    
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
    Public ReadOnly Property QuaroTix() As QuaroTixDataTable
        Get
            Return Me.tableQuaroTix
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LicenBank2018() As LicenBank2018DataTable
        Get
            Return Me.tableLicenBank2018
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LisenseStock() As LisenseStockDataTable
        Get
            Return Me.tableLisenseStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RegData2018() As RegData2018DataTable
        Get
            Return Me.tableRegData2018
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BlockSysID() As BlockSysIDDataTable
        Get
            Return Me.tableBlockSysID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "quarotixDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/quarotixDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableQuaroTix = New QuaroTixDataTable()
        MyBase.Tables.Add(Me.tableQuaroTix)
        Me.tableLicenBank2018 = New LicenBank2018DataTable()
        MyBase.Tables.Add(Me.tableLicenBank2018)
        Me.tableLisenseStock = New LisenseStockDataTable()
        MyBase.Tables.Add(Me.tableLisenseStock)
        Me.tableRegData2018 = New RegData2018DataTable()
        MyBase.Tables.Add(Me.tableRegData2018)
        Me.tableBlockSysID = New BlockSysIDDataTable()
        MyBase.Tables.Add(Me.tableBlockSysID)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub LicenBank2018RowChangeEventHandler(ByVal sender As Object, ByVal e As LicenBank2018RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RegData2018RowChangeEventHandler(ByVal sender As Object, ByVal e As RegData2018RowChangeEvent)
    
    Partial Public Class LicenBank2018DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LicenBank2018"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LicenBank2018RowChanging As LicenBank2018RowChangeEventHandler
    End Class
    
    Partial Public Class LisenseStockDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLisenStokID = MyBase.Columns("LisenStokID")
            Me.columnIssDate = MyBase.Columns("IssDate")
            Me.columnLicenseCode = MyBase.Columns("LicenseCode")
            Me.columnLisenseStatus = MyBase.Columns("LisenseStatus")
            Me.columnGivenSuplier = MyBase.Columns("GivenSuplier")
            Me.columnRegisterDate = MyBase.Columns("RegisterDate")
            Me.columnRegisterPCCode = MyBase.Columns("RegisterPCCode")
            Me.columnNoteForRay = MyBase.Columns("NoteForRay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLisenStokID = New Global.System.Data.DataColumn("LisenStokID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLisenStokID)
            Me.columnIssDate = New Global.System.Data.DataColumn("IssDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssDate)
            Me.columnLicenseCode = New Global.System.Data.DataColumn("LicenseCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseCode)
            Me.columnLisenseStatus = New Global.System.Data.DataColumn("LisenseStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLisenseStatus)
            Me.columnGivenSuplier = New Global.System.Data.DataColumn("GivenSuplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGivenSuplier)
            Me.columnRegisterDate = New Global.System.Data.DataColumn("RegisterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterDate)
            Me.columnRegisterPCCode = New Global.System.Data.DataColumn("RegisterPCCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterPCCode)
            Me.columnNoteForRay = New Global.System.Data.DataColumn("NoteForRay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteForRay)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLisenStokID}, true))
            Me.columnLisenStokID.AutoIncrement = true
            Me.columnLisenStokID.AutoIncrementSeed = -1
            Me.columnLisenStokID.AutoIncrementStep = -1
            Me.columnLisenStokID.AllowDBNull = false
            Me.columnLisenStokID.ReadOnly = true
            Me.columnLisenStokID.Unique = true
            Me.columnLicenseCode.MaxLength = 2147483647
            Me.columnLisenseStatus.MaxLength = 2147483647
            Me.columnGivenSuplier.MaxLength = 2147483647
            Me.columnRegisterPCCode.MaxLength = 2147483647
            Me.columnNoteForRay.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LisenseStockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LisenseStockRow)
        End Function
    End Class
    
    Partial Public Class RegData2018DataTable
        
        Private columnRegPKey As Global.System.Data.DataColumn
        
        Private columnRegSysID As Global.System.Data.DataColumn
        
        Private columnRegCDKey As Global.System.Data.DataColumn
        
        Private columnRegRegDate As Global.System.Data.DataColumn
        
        Private columnRegEmail As Global.System.Data.DataColumn
        
        Private columnRegSoftName As Global.System.Data.DataColumn
        
        Private columnRegSoftType As Global.System.Data.DataColumn
        
        Private columnRegBusinessName As Global.System.Data.DataColumn
        
        Private columnRegBusinessAddress As Global.System.Data.DataColumn
        
        Private columnRegCountry As Global.System.Data.DataColumn
        
        Private columnRegPhone As Global.System.Data.DataColumn
        
        Private columnRegMobile As Global.System.Data.DataColumn
        
        Private columnRegWebSite As Global.System.Data.DataColumn
        
        Private columnRegLastLoginDate As Global.System.Data.DataColumn
        
        Private columnRegTotalUseCount As Global.System.Data.DataColumn
        
        Private columnRegTotalLogins As Global.System.Data.DataColumn
        
        Private columnRegOnlineExpDate As Global.System.Data.DataColumn
        
        Private columnRegOfflineExpCount As Global.System.Data.DataColumn
        
        Private columnRegPermission As Global.System.Data.DataColumn
        
        Private columnRegPersonnelMsg As Global.System.Data.DataColumn
        
        Private columnRegPublicMst As Global.System.Data.DataColumn
        
        Private columnRegCust1 As Global.System.Data.DataColumn
        
        Private columnRegCust2 As Global.System.Data.DataColumn
        
        Private columnRegCust3 As Global.System.Data.DataColumn
        
        Private columnRegCust4 As Global.System.Data.DataColumn
        
        Private columnRegCust5 As Global.System.Data.DataColumn
        
        Private columnRegCust6 As Global.System.Data.DataColumn
        
        Private columnRegCust7 As Global.System.Data.DataColumn
        
        Private columnRegCust8 As Global.System.Data.DataColumn
        
        Private columnRegCust9 As Global.System.Data.DataColumn
        
        Private columnRegCust10 As Global.System.Data.DataColumn
        
        Private columnRegCusD1 As Global.System.Data.DataColumn
        
        Private columnRegCusD2 As Global.System.Data.DataColumn
        
        Private columnRegCusD3 As Global.System.Data.DataColumn
        
        Private columnRegCusD4 As Global.System.Data.DataColumn
        
        Private columnRegCusD5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RegData2018"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class QuaroTixDataTable
        Inherits Global.System.Data.TypedTableBase(Of QuaroTixRow)
        
        Private columnRRegID As Global.System.Data.DataColumn
        
        Private columnRLicense As Global.System.Data.DataColumn
        
        Private columnRSystemCode As Global.System.Data.DataColumn
        
        Private columnRSoftwareName As Global.System.Data.DataColumn
        
        Private columnRRegsterDate As Global.System.Data.DataColumn
        
        Private columnRRegisterTime As Global.System.Data.DataColumn
        
        Private columnRCompanyName As Global.System.Data.DataColumn
        
        Private columnRCountry As Global.System.Data.DataColumn
        
        Private columnRCountryIP As Global.System.Data.DataColumn
        
        Private columnRTown As Global.System.Data.DataColumn
        
        Private columnRAddress As Global.System.Data.DataColumn
        
        Private columnRFixedPhoneNo As Global.System.Data.DataColumn
        
        Private columnRMobilePhoneNo As Global.System.Data.DataColumn
        
        Private columnREmailID As Global.System.Data.DataColumn
        
        Private columnRWebsite As Global.System.Data.DataColumn
        
        Private columnRExpiryDate As Global.System.Data.DataColumn
        
        Private columnRLoginPermission As Global.System.Data.DataColumn
        
        Private columnRPersonnelMsg As Global.System.Data.DataColumn
        
        Private columnRLastLoginDate As Global.System.Data.DataColumn
        
        Private columnRTotalIssueChq As Global.System.Data.DataColumn
        
        Private columnRTotalAddedPayee As Global.System.Data.DataColumn
        
        Private columnRTotalAddedBank As Global.System.Data.DataColumn
        
        Private columnRTotalAddedCompany As Global.System.Data.DataColumn
        
        Private columnRLastCompanyName As Global.System.Data.DataColumn
        
        Private columnRLastCompanyAddress As Global.System.Data.DataColumn
        
        Private columnRTotalLogins As Global.System.Data.DataColumn
        
        Private columnRNoteForCyneLix As Global.System.Data.DataColumn
        
        Private columnRSoftVer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QuaroTix"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRRegID = New Global.System.Data.DataColumn("RRegID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRRegID)
            Me.columnRLicense = New Global.System.Data.DataColumn("RLicense", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLicense)
            Me.columnRSystemCode = New Global.System.Data.DataColumn("RSystemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSystemCode)
            Me.columnRSoftwareName = New Global.System.Data.DataColumn("RSoftwareName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSoftwareName)
            Me.columnRRegsterDate = New Global.System.Data.DataColumn("RRegsterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRRegsterDate)
            Me.columnRRegisterTime = New Global.System.Data.DataColumn("RRegisterTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRRegisterTime)
            Me.columnRCompanyName = New Global.System.Data.DataColumn("RCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCompanyName)
            Me.columnRCountry = New Global.System.Data.DataColumn("RCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCountry)
            Me.columnRCountryIP = New Global.System.Data.DataColumn("RCountryIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCountryIP)
            Me.columnRTown = New Global.System.Data.DataColumn("RTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTown)
            Me.columnRAddress = New Global.System.Data.DataColumn("RAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddress)
            Me.columnRFixedPhoneNo = New Global.System.Data.DataColumn("RFixedPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFixedPhoneNo)
            Me.columnRMobilePhoneNo = New Global.System.Data.DataColumn("RMobilePhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMobilePhoneNo)
            Me.columnREmailID = New Global.System.Data.DataColumn("REmailID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREmailID)
            Me.columnRWebsite = New Global.System.Data.DataColumn("RWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRWebsite)
            Me.columnRExpiryDate = New Global.System.Data.DataColumn("RExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRExpiryDate)
            Me.columnRLoginPermission = New Global.System.Data.DataColumn("RLoginPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLoginPermission)
            Me.columnRPersonnelMsg = New Global.System.Data.DataColumn("RPersonnelMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPersonnelMsg)
            Me.columnRLastLoginDate = New Global.System.Data.DataColumn("RLastLoginDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLastLoginDate)
            Me.columnRTotalIssueChq = New Global.System.Data.DataColumn("RTotalIssueChq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotalIssueChq)
            Me.columnRTotalAddedPayee = New Global.System.Data.DataColumn("RTotalAddedPayee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotalAddedPayee)
            Me.columnRTotalAddedBank = New Global.System.Data.DataColumn("RTotalAddedBank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotalAddedBank)
            Me.columnRTotalAddedCompany = New Global.System.Data.DataColumn("RTotalAddedCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotalAddedCompany)
            Me.columnRLastCompanyName = New Global.System.Data.DataColumn("RLastCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLastCompanyName)
            Me.columnRLastCompanyAddress = New Global.System.Data.DataColumn("RLastCompanyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLastCompanyAddress)
            Me.columnRTotalLogins = New Global.System.Data.DataColumn("RTotalLogins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotalLogins)
            Me.columnRNoteForCyneLix = New Global.System.Data.DataColumn("RNoteForCyneLix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNoteForCyneLix)
            Me.columnRSoftVer = New Global.System.Data.DataColumn("RSoftVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSoftVer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRRegID}, true))
            Me.columnRRegID.AutoIncrement = true
            Me.columnRRegID.AutoIncrementSeed = -1
            Me.columnRRegID.AutoIncrementStep = -1
            Me.columnRRegID.AllowDBNull = false
            Me.columnRRegID.ReadOnly = true
            Me.columnRRegID.Unique = true
            Me.columnRLicense.MaxLength = 2147483647
            Me.columnRSystemCode.MaxLength = 2147483647
            Me.columnRSoftwareName.MaxLength = 2147483647
            Me.columnRCompanyName.MaxLength = 2147483647
            Me.columnRCountry.MaxLength = 2147483647
            Me.columnRCountryIP.MaxLength = 2147483647
            Me.columnRTown.MaxLength = 2147483647
            Me.columnRAddress.MaxLength = 2147483647
            Me.columnRFixedPhoneNo.MaxLength = 2147483647
            Me.columnRMobilePhoneNo.MaxLength = 2147483647
            Me.columnREmailID.MaxLength = 2147483647
            Me.columnRWebsite.MaxLength = 2147483647
            Me.columnRLoginPermission.MaxLength = 2147483647
            Me.columnRPersonnelMsg.MaxLength = 2147483647
            Me.columnRTotalIssueChq.MaxLength = 2147483647
            Me.columnRTotalAddedPayee.MaxLength = 2147483647
            Me.columnRTotalAddedBank.MaxLength = 2147483647
            Me.columnRTotalAddedCompany.MaxLength = 2147483647
            Me.columnRLastCompanyName.MaxLength = 2147483647
            Me.columnRLastCompanyAddress.MaxLength = 2147483647
            Me.columnRTotalLogins.MaxLength = 2147483647
            Me.columnRNoteForCyneLix.MaxLength = 2147483647
            Me.columnRSoftVer.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QuaroTixRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QuaroTixRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BlockSysIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of BlockSysIDRow)
        
        Private columnBlkStatus As Global.System.Data.DataColumn
        
        Private columnBlkSystemID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BlockSysID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBlkStatus = New Global.System.Data.DataColumn("BlkStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkStatus)
            Me.columnBlkSystemID = New Global.System.Data.DataColumn("BlkSystemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkSystemID)
            Me.columnBlkStatus.MaxLength = 2147483647
            Me.columnBlkSystemID.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BlockSysIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BlockSysIDRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class QuaroTixRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LicenBank2018Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LisenseStockRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RegData2018Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BlockSysIDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class LicenBank2018RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LicenBank2018Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As LicenBank2018Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As LicenBank2018Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class RegData2018RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RegData2018Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As RegData2018Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As RegData2018Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
