Partial Public Class RPDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainLastINVRow
        Inherits Global.System.Data.DataRow
        
        Private tableMainLastINV As MainLastINVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DefaultPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.DefaultPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultPrinter' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.DefaultPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InvoiceTittle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.InvoiceTittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceTittle' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.InvoiceTittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SelectedInvTemplate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.SelectedInvTemplateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelectedInvTemplate' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.SelectedInvTemplateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DefaultPrinter2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.DefaultPrinter2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultPrinter2' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.DefaultPrinter2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SpecialNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.SpecialNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialNotes' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.SpecialNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cust01() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.Cust01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust01' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.Cust01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cust02() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.Cust02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust02' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.Cust02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cust03() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.Cust03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust03' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.Cust03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cust04() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.Cust04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust04' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.Cust04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cust05() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.Cust05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust05' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.Cust05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusTxt01() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusTxt01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTxt01' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusTxt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusTxt02() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusTxt02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTxt02' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusTxt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusTxt03() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusTxt03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTxt03' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusTxt03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusTxt04() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusTxt04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTxt04' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusTxt04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusTxt05() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusTxt05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusTxt05' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusTxt05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusDt01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusDt01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusDt01' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusDt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusDt02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusDt02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusDt02' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusDt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusDt03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusDt03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusDt03' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusDt03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusDt04() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusDt04Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusDt04' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusDt04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusCur01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusCur01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCur01' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusCur01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusCur02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusCur02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCur02' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusCur02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusCur03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusCur03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCur03' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusCur03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusCur04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusCur04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCur04' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusCur04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CusCur05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.CusCur05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CusCur05' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.CusCur05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthSNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthSNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthSNo' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthSNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthItemCode' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthItemName' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthQty' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthUnit' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthCost' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthTaxPersendage() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthTaxPersendageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthTaxPersendage' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthTaxPersendageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthTaxAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthTaxAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthTaxAmt' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthTotalTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthTotalTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthTotalTax' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthTotalTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthTaxPerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthTaxPerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthTaxPerItem' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthTaxPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthWithOutTaxAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthWithOutTaxAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthWithOutTaxAmt' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthWithOutTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthItemDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthItemDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthItemDiscount' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthItemDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthWithOutTaxTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthWithOutTaxTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthWithOutTaxTotal' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthWithOutTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WidthTotalAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainLastINV.WidthTotalAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthTotalAmt' in table 'MainLastINV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainLastINV.WidthTotalAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
