Option Strict Off
Option Explicit On

Namespace RPDataDataSetTableAdapters
    
    Partial Public Class MainLastINVTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal LastInvNo As String,  _
                    ByVal LastInvVoucherMode As String,  _
                    ByVal Field1 As String,  _
                    ByVal DefVoucherDesign As String,  _
                    ByVal DefaultPrinter As String,  _
                    ByVal InvoiceTittle As String,  _
                    ByVal SelectedInvTemplate As String,  _
                    ByVal Cust01 As String,  _
                    ByVal Cust02 As String,  _
                    ByVal Cust03 As String,  _
                    ByVal Cust04 As String,  _
                    ByVal Cust05 As String,  _
                    ByVal DefaultPrinter2 As String,  _
                    ByVal SpecialNotes As String,  _
                    ByVal CusCur01 As Global.System.Nullable(Of Decimal),  _
                    ByVal CusCur02 As Global.System.Nullable(Of Decimal),  _
                    ByVal CusCur03 As Global.System.Nullable(Of Decimal),  _
                    ByVal CusCur04 As Global.System.Nullable(Of Decimal),  _
                    ByVal CusCur05 As Global.System.Nullable(Of Decimal),  _
                    ByVal CusDt01 As Global.System.Nullable(Of Date),  _
                    ByVal CusDt02 As Global.System.Nullable(Of Date),  _
                    ByVal CusDt03 As Global.System.Nullable(Of Date),  _
                    ByVal CusDt04 As Global.System.Nullable(Of Date),  _
                    ByVal CusTxt01 As String,  _
                    ByVal CusTxt02 As String,  _
                    ByVal CusTxt03 As String,  _
                    ByVal CusTxt04 As String,  _
                    ByVal CusTxt05 As String,  _
                    ByVal WidthCost As String,  _
                    ByVal WidthItemCode As String,  _
                    ByVal WidthItemDiscount As String,  _
                    ByVal WidthItemName As String,  _
                    ByVal WidthProfitPerItem As String,  _
                    ByVal WidthQty As String,  _
                    ByVal WidthSNo As String,  _
                    ByVal WidthTaxAmt As String,  _
                    ByVal WidthTaxPerItem As String,  _
                    ByVal WidthTaxPersendage As String,  _
                    ByVal WidthTotalAmt As String,  _
                    ByVal WidthTotalTax As String,  _
                    ByVal WidthUnit As String,  _
                    ByVal WidthWithOutTaxAmt As String,  _
                    ByVal WidthWithOutTaxTotal As String,  _
                    ByVal WidthSalesPrice As String,  _
                    ByVal WidthWithTaxAmt As String,  _
                    ByVal BillDiscount As String,  _
                    ByVal ChaingingVoucherDateAndTime As String,  _
                    ByVal EditCostRate As String,  _
                    ByVal EditSalesRate As String,  _
                    ByVal ExtraAccounts As String,  _
                    ByVal ItemSearchMode As String,  _
                    ByVal NegetiveQtyProcess As String,  _
                    ByVal PrintPreviewOnSave As String,  _
                    ByVal Processing As String,  _
                    ByVal RestrictRePrint As String,  _
                    ByVal RoundOffSettings As String,  _
                    ByVal SalesManPasswordValidation As String,  _
                    ByVal Setting1 As String,  _
                    ByVal Setting13 As String,  _
                    ByVal Setting2 As String,  _
                    ByVal ShowItemCost As String,  _
                    ByVal ShowProfitDetails As String,  _
                    ByVal WindowClosingWithoutSaving As String,  _
                    ByVal ZeroValueItemEntry As String,  _
                    ByVal ZeroValueVoucher As String,  _
                    ByVal EditOrDeletePreviousVoucher As String,  _
                    ByVal ViewPreviousVoucher As String,  _
                    ByVal Prefix As String,  _
                    ByVal Suffix As String,  _
                    ByVal VcNoTittle As String,  _
                    ByVal PrintVcNo As String,  _
                    ByVal _UpdateItemHead_Cost_SalesPrice_ As String,  _
                    ByVal Setting3 As String) As Integer
            If (LastInvNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(LastInvNo,String)
            End If
            If (LastInvVoucherMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LastInvVoucherMode,String)
            End If
            If (Field1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Field1,String)
            End If
            If (DefVoucherDesign Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DefVoucherDesign,String)
            End If
            If (DefaultPrinter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DefaultPrinter,String)
            End If
            If (InvoiceTittle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(InvoiceTittle,String)
            End If
            If (SelectedInvTemplate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SelectedInvTemplate,String)
            End If
            If (Cust01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Cust01,String)
            End If
            If (Cust02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Cust02,String)
            End If
            If (Cust03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Cust03,String)
            End If
            If (Cust04 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cust04,String)
            End If
            If (Cust05 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cust05,String)
            End If
            If (DefaultPrinter2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DefaultPrinter2,String)
            End If
            If (SpecialNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SpecialNotes,String)
            End If
            If (CusCur01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CusCur01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CusCur02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CusCur02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CusCur03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CusCur03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CusCur04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CusCur04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CusCur05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CusCur05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CusDt01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CusDt01.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CusDt02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CusDt02.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CusDt03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CusDt03.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CusDt04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CusDt04.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CusTxt01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CusTxt01,String)
            End If
            If (CusTxt02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CusTxt02,String)
            End If
            If (CusTxt03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CusTxt03,String)
            End If
            If (CusTxt04 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CusTxt04,String)
            End If
            If (CusTxt05 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CusTxt05,String)
            End If
            If (WidthCost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(WidthCost,String)
            End If
            If (WidthItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(WidthItemCode,String)
            End If
            If (WidthItemDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(WidthItemDiscount,String)
            End If
            If (WidthItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(WidthItemName,String)
            End If
            If (WidthProfitPerItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(WidthProfitPerItem,String)
            End If
            If (WidthQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(WidthQty,String)
            End If
            If (WidthSNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(WidthSNo,String)
            End If
            If (WidthTaxAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(WidthTaxAmt,String)
            End If
            If (WidthTaxPerItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(WidthTaxPerItem,String)
            End If
            If (WidthTaxPersendage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(WidthTaxPersendage,String)
            End If
            If (WidthTotalAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(WidthTotalAmt,String)
            End If
            If (WidthTotalTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(WidthTotalTax,String)
            End If
            If (WidthUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(WidthUnit,String)
            End If
            If (WidthWithOutTaxAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(WidthWithOutTaxAmt,String)
            End If
            If (WidthWithOutTaxTotal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(WidthWithOutTaxTotal,String)
            End If
            If (WidthSalesPrice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(WidthSalesPrice,String)
            End If
            If (WidthWithTaxAmt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(WidthWithTaxAmt,String)
            End If
            If (BillDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(BillDiscount,String)
            End If
            If (ChaingingVoucherDateAndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ChaingingVoucherDateAndTime,String)
            End If
            If (EditCostRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EditCostRate,String)
            End If
            If (EditSalesRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(EditSalesRate,String)
            End If
            If (ExtraAccounts Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ExtraAccounts,String)
            End If
            If (ItemSearchMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ItemSearchMode,String)
            End If
            If (NegetiveQtyProcess Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(NegetiveQtyProcess,String)
            End If
            If (PrintPreviewOnSave Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PrintPreviewOnSave,String)
            End If
            If (Processing Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Processing,String)
            End If
            If (RestrictRePrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(RestrictRePrint,String)
            End If
            If (RoundOffSettings Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(RoundOffSettings,String)
            End If
            If (SalesManPasswordValidation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SalesManPasswordValidation,String)
            End If
            If (Setting1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Setting1,String)
            End If
            If (Setting13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Setting13,String)
            End If
            If (Setting2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Setting2,String)
            End If
            If (ShowItemCost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ShowItemCost,String)
            End If
            If (ShowProfitDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ShowProfitDetails,String)
            End If
            If (WindowClosingWithoutSaving Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(WindowClosingWithoutSaving,String)
            End If
            If (ZeroValueItemEntry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ZeroValueItemEntry,String)
            End If
            If (ZeroValueVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ZeroValueVoucher,String)
            End If
            If (EditOrDeletePreviousVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(EditOrDeletePreviousVoucher,String)
            End If
            If (ViewPreviousVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ViewPreviousVoucher,String)
            End If
            If (Prefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Prefix,String)
            End If
            If (Suffix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Suffix,String)
            End If
            If (VcNoTittle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(VcNoTittle,String)
            End If
            If (PrintVcNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PrintVcNo,String)
            End If
            If (_UpdateItemHead_Cost_SalesPrice_ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(_UpdateItemHead_Cost_SalesPrice_,String)
            End If
            If (Setting3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Setting3,String)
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
