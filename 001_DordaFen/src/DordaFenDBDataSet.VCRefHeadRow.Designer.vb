Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VCRefHeadRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef2' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef3' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef4() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef4' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef5() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef5' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef6() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef6' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef7() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef7' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef8() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef8' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef9() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef9' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HRef10() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.HRef10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRef10' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.HRef10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RefVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCRefHead.RefVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefVoucher' in table 'VCRefHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCRefHead.RefVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef1Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef1Null()
            Me(Me.tableVCRefHead.HRef1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef2Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef2Null()
            Me(Me.tableVCRefHead.HRef2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef3Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef3Null()
            Me(Me.tableVCRefHead.HRef3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef4Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef4Null()
            Me(Me.tableVCRefHead.HRef4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef5Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef5Null()
            Me(Me.tableVCRefHead.HRef5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef6Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef6Null()
            Me(Me.tableVCRefHead.HRef6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef7Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef7Null()
            Me(Me.tableVCRefHead.HRef7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef8Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef8Null()
            Me(Me.tableVCRefHead.HRef8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef9Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef9Null()
            Me(Me.tableVCRefHead.HRef9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHRef10Null() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.HRef10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHRef10Null()
            Me(Me.tableVCRefHead.HRef10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsRefVoucherNull() As Boolean
            Return Me.IsNull(Me.tableVCRefHead.RefVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetRefVoucherNull()
            Me(Me.tableVCRefHead.RefVoucherColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CLTraItmRptRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLTraItmRpt As CLTraItmRptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLTraItmRpt = CType(Me.Table,CLTraItmRptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CLTID() As Integer
            Get
                Return CType(Me(Me.tableCLTraItmRpt.CLTIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCLTraItmRpt.CLTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDate' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iBranch' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iVoucher' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iVoucherType' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iInvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iInvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iInvNo' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iParty' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxNo' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iReference' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iPriceList' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iEmployee' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iMOP' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iUser' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iItemName' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iItemOthLang() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iItemOthLangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iItemOthLang' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iItemOthLangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iItemCode' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iBarcode' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iModeOfItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iModeOfItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iModeOfItem' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iModeOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iUnit' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iUnitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
