Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class SummarisedTraItmRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SummDate As Global.System.Nullable(Of Date), ByVal SummBranch As String, ByVal SummVoucher As String, ByVal SummVoucherType As String, ByVal SummInvNo As Global.System.Nullable(Of Integer), ByVal SummParty As String, ByVal SummTaxNo As String, ByVal SummReference As String, ByVal SummPriceList As String, ByVal SummEmployee As String, ByVal SummMOP As String, ByVal SummUser As String, ByVal SummItemName As String, ByVal SummItemOthLang As String, ByVal SummItemCode As String, ByVal SummBarcode As String, ByVal SummModeOfItem As String, ByVal SummUnit As String, ByVal SummCategory As String, ByVal SummManufacturer As String, ByVal SummRack As String, ByVal SummSection As String, ByVal SummSummCountryOfOrigin As String, ByVal SummBatchCode As String, ByVal SummExpiryDate As Global.System.Nullable(Of Date), ByVal SummTaxClass As String, ByVal SummTaxPer As Global.System.Nullable(Of Decimal), ByVal SummQty As Global.System.Nullable(Of Decimal), ByVal SummRate As Global.System.Nullable(Of Decimal), ByVal SummDiscountPerPerItem As Global.System.Nullable(Of Decimal), ByVal SummDiscountAmtPerItem As Global.System.Nullable(Of Decimal), ByVal SummTaxableRatePerItem As Global.System.Nullable(Of Decimal), ByVal SummTaxRatePerItem As Global.System.Nullable(Of Decimal), ByVal SummTaxableRateWithTax As Global.System.Nullable(Of Decimal), ByVal SummSGSTPer As Global.System.Nullable(Of Decimal), ByVal SummSGSTAmt As Global.System.Nullable(Of Decimal), ByVal SummCGSTPer As Global.System.Nullable(Of Decimal), ByVal SummCGSTAmt As Global.System.Nullable(Of Decimal), ByVal SummIGSTPer As Global.System.Nullable(Of Decimal), ByVal SummIGSTAmt As Global.System.Nullable(Of Decimal), ByVal SummCessPer As Global.System.Nullable(Of Decimal), ByVal SummCessAmt As Global.System.Nullable(Of Decimal), ByVal SummGrandTotal As Global.System.Nullable(Of Decimal), ByVal SummDiscountTotal As Global.System.Nullable(Of Decimal), ByVal SummTaxableTotal As Global.System.Nullable(Of Decimal), ByVal SummTaxTotal As Global.System.Nullable(Of Decimal), ByVal SummNetTotal As Global.System.Nullable(Of Decimal), ByVal SummLineDescription As String, ByVal SummImportingStatus As String, ByVal SummCostRate As Global.System.Nullable(Of Decimal), ByVal SummProfitPerqty As Global.System.Nullable(Of Decimal), ByVal SummProfitTotal As Global.System.Nullable(Of Decimal)) As Integer
            If (SummDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SummDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SummBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SummBranch,String)
            End If
            If (SummVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SummVoucher,String)
            End If
            If (SummVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SummVoucherType,String)
            End If
            If (SummInvNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SummInvNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SummParty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SummParty,String)
            End If
            If (SummTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SummTaxNo,String)
            End If
            If (SummReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SummReference,String)
            End If
            If (SummPriceList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SummPriceList,String)
            End If
            If (SummEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SummEmployee,String)
            End If
            If (SummMOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SummMOP,String)
            End If
            If (SummUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SummUser,String)
            End If
            If (SummItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SummItemName,String)
            End If
            If (SummItemOthLang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SummItemOthLang,String)
            End If
            If (SummItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SummItemCode,String)
            End If
            If (SummBarcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SummBarcode,String)
            End If
            If (SummModeOfItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SummModeOfItem,String)
            End If
            If (SummUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SummUnit,String)
            End If
            If (SummCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SummCategory,String)
            End If
            If (SummManufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SummManufacturer,String)
            End If
            If (SummRack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SummRack,String)
            End If
            If (SummSection Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SummSection,String)
            End If
            If (SummSummCountryOfOrigin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SummSummCountryOfOrigin,String)
            End If
            If (SummBatchCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SummBatchCode,String)
            End If
            If (SummExpiryDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SummExpiryDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SummTaxClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SummTaxClass,String)
            End If
            If (SummTaxPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SummTaxPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SummQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SummQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SummRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SummRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (SummDiscountPerPerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SummDiscountPerPerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SummDiscountAmtPerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SummDiscountAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SummTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SummTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SummTaxRatePerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SummTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SummTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SummTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SummSGSTPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SummSGSTPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SummSGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SummSGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SummCGSTPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SummCGSTPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SummCGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SummCGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SummIGSTPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SummIGSTPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SummIGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SummIGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SummCessPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SummCessPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SummCessAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SummCessAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SummGrandTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SummGrandTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SummDiscountTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SummDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SummTaxableTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SummTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SummTaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SummTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SummNetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SummNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SummLineDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SummLineDescription,String)
            End If
            If (SummImportingStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SummImportingStatus,String)
            End If
            If (SummCostRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SummCostRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (SummProfitPerqty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SummProfitPerqty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (SummProfitTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SummProfitTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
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
