Option Strict Off
Option Explicit On

Partial Public Class quarotixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LicenBank2018DataTable
        Inherits Global.System.Data.TypedTableBase(Of LicenBank2018Row)
        
        Private columnLBKey As Global.System.Data.DataColumn
        
        Private columnLBCDKey As Global.System.Data.DataColumn
        
        Private columnLBCDKeyStatus As Global.System.Data.DataColumn
        
        Private columnLBExpiryDate As Global.System.Data.DataColumn
        
        Private columnLBSoftwareName As Global.System.Data.DataColumn
        
        Private columnLBSoftPlan As Global.System.Data.DataColumn
        
        Private columnLBRegPCCode As Global.System.Data.DataColumn
        
        Private columnLBRegEmailID As Global.System.Data.DataColumn
        
        Private columnLBAutorizedDealer As Global.System.Data.DataColumn
        
        Private columnLBNotes As Global.System.Data.DataColumn
        
        Private columnLBCusT1 As Global.System.Data.DataColumn
        
        Private columnLBCusT2 As Global.System.Data.DataColumn
        
        Private columnLBCusT3 As Global.System.Data.DataColumn
        
        Private columnLBCusT4 As Global.System.Data.DataColumn
        
        Private columnLBCusT5 As Global.System.Data.DataColumn
        
        Private columnLBCusT6 As Global.System.Data.DataColumn
        
        Private columnLBCusT7 As Global.System.Data.DataColumn
        
        Private columnLBCusT8 As Global.System.Data.DataColumn
        
        Private columnLBCusT9 As Global.System.Data.DataColumn
        
        Private columnLBCusT10 As Global.System.Data.DataColumn
        
        Private columnLBCusD1 As Global.System.Data.DataColumn
        
        Private columnLBCusD2 As Global.System.Data.DataColumn
        
        Private columnLBCusD3 As Global.System.Data.DataColumn
        
        Private columnLBCusD4 As Global.System.Data.DataColumn
        
        Private columnLBCusD5 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LicenBank2018RowChanged As LicenBank2018RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LicenBank2018RowDeleting As LicenBank2018RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LicenBank2018RowDeleted As LicenBank2018RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddLicenBank2018Row(ByVal row As LicenBank2018Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddLicenBank2018Row( _
                    ByVal LBCDKey As String,  _
                    ByVal LBCDKeyStatus As String,  _
                    ByVal LBExpiryDate As Date,  _
                    ByVal LBSoftwareName As String,  _
                    ByVal LBSoftPlan As String,  _
                    ByVal LBRegPCCode As String,  _
                    ByVal LBRegEmailID As String,  _
                    ByVal LBAutorizedDealer As String,  _
                    ByVal LBNotes As String,  _
                    ByVal LBCusT1 As String,  _
                    ByVal LBCusT2 As String,  _
                    ByVal LBCusT3 As String,  _
                    ByVal LBCusT4 As String,  _
                    ByVal LBCusT5 As String,  _
                    ByVal LBCusT6 As String,  _
                    ByVal LBCusT7 As String,  _
                    ByVal LBCusT8 As String,  _
                    ByVal LBCusT9 As String,  _
                    ByVal LBCusT10 As String,  _
                    ByVal LBCusD1 As Date,  _
                    ByVal LBCusD2 As Date,  _
                    ByVal LBCusD3 As Date,  _
                    ByVal LBCusD4 As Date,  _
                    ByVal LBCusD5 As Date) As LicenBank2018Row
            Dim rowLicenBank2018Row As LicenBank2018Row = CType(Me.NewRow,LicenBank2018Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, LBCDKey, LBCDKeyStatus, LBExpiryDate, LBSoftwareName, LBSoftPlan, LBRegPCCode, LBRegEmailID, LBAutorizedDealer, LBNotes, LBCusT1, LBCusT2, LBCusT3, LBCusT4, LBCusT5, LBCusT6, LBCusT7, LBCusT8, LBCusT9, LBCusT10, LBCusD1, LBCusD2, LBCusD3, LBCusD4, LBCusD5}
            rowLicenBank2018Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowLicenBank2018Row)
            Return rowLicenBank2018Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByLBKey(ByVal LBKey As Integer) As LicenBank2018Row
            Return CType(Me.Rows.Find(New Object() {LBKey}),LicenBank2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LicenBank2018DataTable = CType(MyBase.Clone,LicenBank2018DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LicenBank2018DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLBKey = MyBase.Columns("LBKey")
            Me.columnLBCDKey = MyBase.Columns("LBCDKey")
            Me.columnLBCDKeyStatus = MyBase.Columns("LBCDKeyStatus")
            Me.columnLBExpiryDate = MyBase.Columns("LBExpiryDate")
            Me.columnLBSoftwareName = MyBase.Columns("LBSoftwareName")
            Me.columnLBSoftPlan = MyBase.Columns("LBSoftPlan")
            Me.columnLBRegPCCode = MyBase.Columns("LBRegPCCode")
            Me.columnLBRegEmailID = MyBase.Columns("LBRegEmailID")
            Me.columnLBAutorizedDealer = MyBase.Columns("LBAutorizedDealer")
            Me.columnLBNotes = MyBase.Columns("LBNotes")
            Me.columnLBCusT1 = MyBase.Columns("LBCusT1")
            Me.columnLBCusT2 = MyBase.Columns("LBCusT2")
            Me.columnLBCusT3 = MyBase.Columns("LBCusT3")
            Me.columnLBCusT4 = MyBase.Columns("LBCusT4")
            Me.columnLBCusT5 = MyBase.Columns("LBCusT5")
            Me.columnLBCusT6 = MyBase.Columns("LBCusT6")
            Me.columnLBCusT7 = MyBase.Columns("LBCusT7")
            Me.columnLBCusT8 = MyBase.Columns("LBCusT8")
            Me.columnLBCusT9 = MyBase.Columns("LBCusT9")
            Me.columnLBCusT10 = MyBase.Columns("LBCusT10")
            Me.columnLBCusD1 = MyBase.Columns("LBCusD1")
            Me.columnLBCusD2 = MyBase.Columns("LBCusD2")
            Me.columnLBCusD3 = MyBase.Columns("LBCusD3")
            Me.columnLBCusD4 = MyBase.Columns("LBCusD4")
            Me.columnLBCusD5 = MyBase.Columns("LBCusD5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLBKey = New Global.System.Data.DataColumn("LBKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBKey)
            Me.columnLBCDKey = New Global.System.Data.DataColumn("LBCDKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCDKey)
            Me.columnLBCDKeyStatus = New Global.System.Data.DataColumn("LBCDKeyStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCDKeyStatus)
            Me.columnLBExpiryDate = New Global.System.Data.DataColumn("LBExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBExpiryDate)
            Me.columnLBSoftwareName = New Global.System.Data.DataColumn("LBSoftwareName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBSoftwareName)
            Me.columnLBSoftPlan = New Global.System.Data.DataColumn("LBSoftPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBSoftPlan)
            Me.columnLBRegPCCode = New Global.System.Data.DataColumn("LBRegPCCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBRegPCCode)
            Me.columnLBRegEmailID = New Global.System.Data.DataColumn("LBRegEmailID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBRegEmailID)
            Me.columnLBAutorizedDealer = New Global.System.Data.DataColumn("LBAutorizedDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBAutorizedDealer)
            Me.columnLBNotes = New Global.System.Data.DataColumn("LBNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBNotes)
            Me.columnLBCusT1 = New Global.System.Data.DataColumn("LBCusT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT1)
            Me.columnLBCusT2 = New Global.System.Data.DataColumn("LBCusT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT2)
            Me.columnLBCusT3 = New Global.System.Data.DataColumn("LBCusT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT3)
            Me.columnLBCusT4 = New Global.System.Data.DataColumn("LBCusT4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT4)
            Me.columnLBCusT5 = New Global.System.Data.DataColumn("LBCusT5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT5)
            Me.columnLBCusT6 = New Global.System.Data.DataColumn("LBCusT6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT6)
            Me.columnLBCusT7 = New Global.System.Data.DataColumn("LBCusT7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT7)
            Me.columnLBCusT8 = New Global.System.Data.DataColumn("LBCusT8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT8)
            Me.columnLBCusT9 = New Global.System.Data.DataColumn("LBCusT9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT9)
            Me.columnLBCusT10 = New Global.System.Data.DataColumn("LBCusT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT10)
            Me.columnLBCusD1 = New Global.System.Data.DataColumn("LBCusD1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD1)
            Me.columnLBCusD2 = New Global.System.Data.DataColumn("LBCusD2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD2)
            Me.columnLBCusD3 = New Global.System.Data.DataColumn("LBCusD3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD3)
            Me.columnLBCusD4 = New Global.System.Data.DataColumn("LBCusD4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD4)
            Me.columnLBCusD5 = New Global.System.Data.DataColumn("LBCusD5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLBKey}, true))
            Me.columnLBKey.AutoIncrement = true
            Me.columnLBKey.AutoIncrementSeed = -1
            Me.columnLBKey.AutoIncrementStep = -1
            Me.columnLBKey.AllowDBNull = false
            Me.columnLBKey.ReadOnly = true
            Me.columnLBKey.Unique = true
            Me.columnLBCDKey.MaxLength = 2147483647
            Me.columnLBCDKeyStatus.MaxLength = 2147483647
            Me.columnLBSoftwareName.MaxLength = 2147483647
            Me.columnLBSoftPlan.MaxLength = 2147483647
            Me.columnLBRegPCCode.MaxLength = 2147483647
            Me.columnLBRegEmailID.MaxLength = 2147483647
            Me.columnLBAutorizedDealer.MaxLength = 2147483647
            Me.columnLBNotes.MaxLength = 2147483647
            Me.columnLBCusT1.MaxLength = 2147483647
            Me.columnLBCusT2.MaxLength = 2147483647
            Me.columnLBCusT3.MaxLength = 2147483647
            Me.columnLBCusT4.MaxLength = 2147483647
            Me.columnLBCusT5.MaxLength = 2147483647
            Me.columnLBCusT6.MaxLength = 2147483647
            Me.columnLBCusT7.MaxLength = 2147483647
            Me.columnLBCusT8.MaxLength = 2147483647
            Me.columnLBCusT9.MaxLength = 2147483647
            Me.columnLBCusT10.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLicenBank2018Row() As LicenBank2018Row
            Return CType(Me.NewRow,LicenBank2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LicenBank2018Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LicenBank2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LicenBank2018RowChanged(Me, New LicenBank2018RowChangeEvent(CType(e.Row,LicenBank2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LicenBank2018RowChanging(Me, New LicenBank2018RowChangeEvent(CType(e.Row,LicenBank2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LicenBank2018RowDeleted(Me, New LicenBank2018RowChangeEvent(CType(e.Row,LicenBank2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LicenBank2018RowDeleting(Me, New LicenBank2018RowChangeEvent(CType(e.Row,LicenBank2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLicenBank2018Row(ByVal row As LicenBank2018Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As quarotixDataSet = New quarotixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LicenBank2018DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LisenseStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of LisenseStockRow)
        
        Private columnLisenStokID As Global.System.Data.DataColumn
        
        Private columnIssDate As Global.System.Data.DataColumn
        
        Private columnLicenseCode As Global.System.Data.DataColumn
        
        Private columnLisenseStatus As Global.System.Data.DataColumn
        
        Private columnGivenSuplier As Global.System.Data.DataColumn
        
        Private columnRegisterDate As Global.System.Data.DataColumn
        
        Private columnRegisterPCCode As Global.System.Data.DataColumn
        
        Private columnNoteForRay As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LisenseStock"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LisenStokIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLisenStokID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IssDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LicenseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LisenseStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLisenseStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GivenSuplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGivenSuplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RegisterDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisterDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RegisterPCCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisterPCCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NoteForRayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteForRay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LisenseStockRow
            Get
                Return CType(Me.Rows(index),LisenseStockRow)
            End Get
        End Property
        
    End Class
    
End Class
