Namespace RPDataDataSetTableAdapters
    
    Partial Public Class MainTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal MDate As Global.System.Nullable(Of Date), ByVal MTime As Global.System.Nullable(Of Date), ByVal MMode As String, ByVal MParty As String, ByVal MItemCode As String, ByVal MItemName As String, ByVal MQty As Global.System.Nullable(Of Decimal), ByVal MUnit As String, ByVal MPrate As Global.System.Nullable(Of Decimal), ByVal MSrate As Global.System.Nullable(Of Decimal), ByVal MWhRate As Global.System.Nullable(Of Decimal), ByVal MAmt As Global.System.Nullable(Of Decimal), ByVal MTax As Global.System.Nullable(Of Decimal), ByVal MDiscount As Global.System.Nullable(Of Decimal), ByVal MTotalAmt As Global.System.Nullable(Of Decimal), ByVal MCostWTax As Global.System.Nullable(Of Decimal), ByVal MRTWTax As Global.System.Nullable(Of Decimal), ByVal MWHWTax As Global.System.Nullable(Of Decimal), ByVal MProfit As Global.System.Nullable(Of Decimal), ByVal MBillDiscount As Global.System.Nullable(Of Decimal), ByVal MNarration As String, ByVal MRefrence As String, ByVal MUser As String, ByVal MVoucherMode As String, ByVal MPurInv As Global.System.Nullable(Of Integer), ByVal MSalInv As Global.System.Nullable(Of Integer), ByVal MSLNo As Global.System.Nullable(Of Integer), ByVal MMOP As String, ByVal MCategory As String, ByVal MBarCode As String, ByVal MBatchNo As String, ByVal MCusCur01 As Global.System.Nullable(Of Decimal), ByVal MCusCur02 As Global.System.Nullable(Of Decimal), ByVal MCusTxt01 As String, ByVal MCusTxt010 As String, ByVal MCusTxt011 As String, ByVal MCusTxt012 As String, ByVal MCusTxt02 As String, ByVal MCusTxt03 As String, ByVal MCusTxt09 As String, ByVal MGstCus As String, ByVal MGstGroup As String, ByVal MRack As String, ByVal MgstPer As String, ByVal MBatchNumber As String, ByVal MEmployee As String, ByVal MManufactureerer As String, ByVal MQtyOut As Global.System.Nullable(Of Decimal), ByVal MQtyIn As Global.System.Nullable(Of Decimal), ByVal MItemDescription As String, ByVal MPackedStatus As String, ByVal MServeStatus As String, ByVal MServeType As String, ByVal MUnitPriceWithOutTax As Global.System.Nullable(Of Decimal), ByVal MTaxNo As String, ByVal MLineDescription As String, ByVal MMRP As Global.System.Nullable(Of Double), ByVal MCusDt01 As Global.System.Nullable(Of Date), ByVal MDiscTotal As Global.System.Nullable(Of Decimal)) As Integer
            If (MDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(MDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (MTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (MMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MMode,String)
            End If
            If (MParty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MParty,String)
            End If
            If (MItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MItemCode,String)
            End If
            If (MItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MItemName,String)
            End If
            If (MQty.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MUnit,String)
            End If
            If (MPrate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MPrate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MSrate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MSrate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MWhRate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MWhRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MAmt.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MTax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MDiscount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MTotalAmt.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MTotalAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MCostWTax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MCostWTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MRTWTax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MRTWTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MWHWTax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MWHWTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MProfit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MProfit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MBillDiscount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MBillDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MNarration Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MNarration,String)
            End If
            If (MRefrence Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MRefrence,String)
            End If
            If (MUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MUser,String)
            End If
            If (MVoucherMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MVoucherMode,String)
            End If
            If (MPurInv.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MPurInv.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MSalInv.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MSalInv.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MSLNo.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MSLNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (MMOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MMOP,String)
            End If
            If (MCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MCategory,String)
            End If
            If (MBarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MBarCode,String)
            End If
            If (MBatchNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MBatchNo,String)
            End If
            If (MCusCur01.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MCusCur01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MCusCur02.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MCusCur02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MCusTxt01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MCusTxt01,String)
            End If
            If (MCusTxt010 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MCusTxt010,String)
            End If
            If (MCusTxt011 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(MCusTxt011,String)
            End If
            If (MCusTxt012 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MCusTxt012,String)
            End If
            If (MCusTxt02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MCusTxt02,String)
            End If
            If (MCusTxt03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(MCusTxt03,String)
            End If
            If (MCusTxt09 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MCusTxt09,String)
            End If
            If (MGstCus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MGstCus,String)
            End If
            If (MGstGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MGstGroup,String)
            End If
            If (MRack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MRack,String)
            End If
            If (MgstPer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MgstPer,String)
            End If
            If (MBatchNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MBatchNumber,String)
            End If
            If (MEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MEmployee,String)
            End If
            If (MManufactureerer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(MManufactureerer,String)
            End If
            If (MQtyOut.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MQtyOut.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MQtyIn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MQtyIn.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MItemDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MItemDescription,String)
            End If
            If (MPackedStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MPackedStatus,String)
            End If
            If (MServeStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MServeStatus,String)
            End If
            If (MServeType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(MServeType,String)
            End If
            If (MUnitPriceWithOutTax.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(MUnitPriceWithOutTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(MTaxNo,String)
            End If
            If (MLineDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(MLineDescription,String)
            End If
            If (MMRP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(MMRP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (MCusDt01.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(MCusDt01.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (MDiscTotal.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(MDiscTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
