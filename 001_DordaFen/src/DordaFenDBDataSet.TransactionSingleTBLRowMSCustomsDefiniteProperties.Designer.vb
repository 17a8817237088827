Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsDefinite() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsDefiniteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsDefinite' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsDefiniteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsMOP' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTotalLastCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTotalLastCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotalLastCost' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTotalLastCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTotalAverageCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTotalAverageCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotalAverageCost' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTotalAverageCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTotalLandingCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTotalLandingCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotalLandingCost' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTotalLandingCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSWIPRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSWIPRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSWIPRef' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSWIPRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSEmployeeMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSEmployeeMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSEmployeeMob' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSEmployeeMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImageURL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImageURL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImageURL1' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImageURL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImage1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImage1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImage1' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImage1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImageURL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImageURL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImageURL2' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImageURL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImage2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImage2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImage2' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImage2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImageURL3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImageURL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImageURL3' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImageURL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImage3() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImage3Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImage3' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImage3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImageURL4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImageURL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImageURL4' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImageURL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImage4() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImage4Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImage4' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImage4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImageURL5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImageURL5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImageURL5' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImageURL5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImage5() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImage5Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImage5' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImage5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImageURL6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImageURL6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImageURL6' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImageURL6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRefImage6() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRefImage6Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRefImage6' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRefImage6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsOpenVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.IsOpenVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOpenVoucher' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.IsOpenVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpenVoucherPCName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.OpenVoucherPCNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenVoucherPCName' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.OpenVoucherPCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSVoucherNameNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSVoucherNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSVoucherNameNull()
            Me(Me.tableTransactionSingleTBL.MSVoucherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSVoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSVoucherTypeNull()
            Me(Me.tableTransactionSingleTBL.MSVoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSInvNoNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSInvNoNull()
            Me(Me.tableTransactionSingleTBL.MSInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSParytNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSParytColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSParytNull()
            Me(Me.tableTransactionSingleTBL.MSParytColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSTaxNoNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSTaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSTaxNoNull()
            Me(Me.tableTransactionSingleTBL.MSTaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSReferenceNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSReferenceNull()
            Me(Me.tableTransactionSingleTBL.MSReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSDateNull()
            Me(Me.tableTransactionSingleTBL.MSDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSTimeNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSTimeNull()
            Me(Me.tableTransactionSingleTBL.MSTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSPriceListNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSPriceListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSPriceListNull()
            Me(Me.tableTransactionSingleTBL.MSPriceListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSEmployeeNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSEmployeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSEmployeeNull()
            Me(Me.tableTransactionSingleTBL.MSEmployeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSUserNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSUserNull()
            Me(Me.tableTransactionSingleTBL.MSUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSBranchNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSBranchNull()
            Me(Me.tableTransactionSingleTBL.MSBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSTotalQtyNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSTotalQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSTotalQtyNull()
            Me(Me.tableTransactionSingleTBL.MSTotalQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSSgstTotalNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSSgstTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSSgstTotalNull()
            Me(Me.tableTransactionSingleTBL.MSSgstTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSCgstTotalNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSCgstTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSCgstTotalNull()
            Me(Me.tableTransactionSingleTBL.MSCgstTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSIgstTotalNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSIgstTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSIgstTotalNull()
            Me(Me.tableTransactionSingleTBL.MSIgstTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSCessTotalNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSCessTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSCessTotalNull()
            Me(Me.tableTransactionSingleTBL.MSCessTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSGrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMSGrandTotalNull()
            Me(Me.tableTransactionSingleTBL.MSGrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMSDiscountTotalNull() As Boolean
            Return Me.IsNull(Me.tableTransactionSingleTBL.MSDiscountTotalColumn)
        End Function
        
    End Class
    
End Class
