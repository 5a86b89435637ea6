Partial Public Class RPDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainSingleRow
        Inherits Global.System.Data.DataRow
        
        Private tableMainSingle As MainSingleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSNetAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSNetAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNetAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSNetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNarration' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSReference' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSLedgerInvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSLedgerInvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSLedgerInvNo' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSLedgerInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSPurInv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSPurInvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPurInv' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSPurInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSVoucherMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSVoucherModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSVoucherMode' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSVoucherModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSalInv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSalInvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSalInv' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSalInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOP' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTime' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSPricelist() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSPricelistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPricelist' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSPricelistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSCashPayment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSCashPaymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCashPayment' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSCashPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSBankPayment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSBankPaymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSBankPayment' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSBankPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSUser' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSInWords() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSInWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSInWords' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSInWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSymbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSymbol' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSQtyTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSQtyTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSQtyTotal' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSQtyTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxTotal' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSVoucherNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSVoucherNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSVoucherNote' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSVoucherNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSInvProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSInvProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSInvProfit' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSInvProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSCreditPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSCreditPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCreditPayment' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSCreditPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MsBillWiseSettledAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MsBillWiseSettledAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsBillWiseSettledAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MsBillWiseSettledAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MsBillWiseBalanceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MsBillWiseBalanceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsBillWiseBalanceAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MsBillWiseBalanceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MsBillWise01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MsBillWise01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsBillWise01' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MsBillWise01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MsBillWise02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MsBillWise02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsBillWise02' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MsBillWise02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MsBillWiseStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MsBillWiseStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsBillWiseStatus' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MsBillWiseStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSStatus' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSEmployee' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTraiversionNotice() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSTraiversionNoticeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTraiversionNotice' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSTraiversionNoticeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MsBillWiseVoucherNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MsBillWiseVoucherNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsBillWiseVoucherNo' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MsBillWiseVoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxNo' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSGrossAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSGrossAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSGrossAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSGrossAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSDiscountAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSDiscountAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSDiscountAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSDiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSTaxableAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSTaxableAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSTaxableAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSTaxableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSTaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSTaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSTaxAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSNetAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSSNetAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSNetAmt' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSSNetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSDiscountPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainSingle.MSDiscountPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDiscountPer' in table 'MainSingle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainSingle.MSDiscountPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsMSDateNull() As Boolean
            Return Me.IsNull(Me.tableMainSingle.MSDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetMSDateNull()
            Me(Me.tableMainSingle.MSDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsMSPartyNull() As Boolean
            Return Me.IsNull(Me.tableMainSingle.MSPartyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetMSPartyNull()
            Me(Me.tableMainSingle.MSPartyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
