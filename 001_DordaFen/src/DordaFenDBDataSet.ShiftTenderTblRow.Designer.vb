Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PandLVerticalTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlTBDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlTBDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlTBDate' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlTBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlTBParticulars() As String
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlTBParticularsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlTBParticulars' in table 'PandLVerticalTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlTBParticularsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlTBDr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlTBDrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlTBDr' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlTBDrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlTBCr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlTBCrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlTBCr' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlTBCrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlTBTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlTBTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlTBTotal' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlTBTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlLedGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlLedGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlLedGroup' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlLedGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlAccLedgerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlAccLedgerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlAccLedgerName' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlAccLedgerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlPreviousPeriod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlPreviousPeriodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlPreviousPeriod' in table 'PandLVerticalTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlPreviousPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PnlCurrentPeriod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePandLVerticalTBL.PnlCurrentPeriodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlCurrentPeriod' in table 'PandLVerticalTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePandLVerticalTBL.PnlCurrentPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlTBDateNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlTBDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlTBDateNull()
            Me(Me.tablePandLVerticalTBL.PnlTBDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlTBParticularsNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlTBParticularsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlTBParticularsNull()
            Me(Me.tablePandLVerticalTBL.PnlTBParticularsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlTBDrNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlTBDrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlTBDrNull()
            Me(Me.tablePandLVerticalTBL.PnlTBDrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlTBCrNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlTBCrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlTBCrNull()
            Me(Me.tablePandLVerticalTBL.PnlTBCrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlTBTotalNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlTBTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlTBTotalNull()
            Me(Me.tablePandLVerticalTBL.PnlTBTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlLedGroupNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlLedGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlLedGroupNull()
            Me(Me.tablePandLVerticalTBL.PnlLedGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlAccLedgerNameNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlAccLedgerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlAccLedgerNameNull()
            Me(Me.tablePandLVerticalTBL.PnlAccLedgerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlPreviousPeriodNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlPreviousPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlPreviousPeriodNull()
            Me(Me.tablePandLVerticalTBL.PnlPreviousPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPnlCurrentPeriodNull() As Boolean
            Return Me.IsNull(Me.tablePandLVerticalTBL.PnlCurrentPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPnlCurrentPeriodNull()
            Me(Me.tablePandLVerticalTBL.PnlCurrentPeriodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ShiftTenderTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableShiftTenderTbl As ShiftTenderTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShiftTenderTbl = CType(Me.Table,ShiftTenderTblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TenderID() As Integer
            Get
                Return CType(Me(Me.tableShiftTenderTbl.TenderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TShiftID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TShiftIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TShiftID' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TShiftIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TShiftUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TShiftUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TShiftUser' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TShiftUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TMopAccounts() As String
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TMopAccountsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TMopAccounts' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TMopAccountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TOpening() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TOpeningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOpening' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TOpeningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSales' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TSalesRtn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TSalesRtnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSalesRtn' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TSalesRtnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TPurchase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TPurchaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TPurchase' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TPurchaseTrn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TPurchaseTrnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TPurchaseTrn' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TPurchaseTrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TCashinHand() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TCashinHandColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCashinHand' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TCashinHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TCounted() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TCountedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCounted' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TCountedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TVariation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShiftTenderTbl.TVariationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVariation' in table 'ShiftTenderTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShiftTenderTbl.TVariationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTShiftIDNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TShiftIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTShiftIDNull()
            Me(Me.tableShiftTenderTbl.TShiftIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTShiftUserNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TShiftUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTShiftUserNull()
            Me(Me.tableShiftTenderTbl.TShiftUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTMopAccountsNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TMopAccountsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTMopAccountsNull()
            Me(Me.tableShiftTenderTbl.TMopAccountsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTOpeningNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TOpeningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTOpeningNull()
            Me(Me.tableShiftTenderTbl.TOpeningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTSalesNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTSalesNull()
            Me(Me.tableShiftTenderTbl.TSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTSalesRtnNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TSalesRtnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTSalesRtnNull()
            Me(Me.tableShiftTenderTbl.TSalesRtnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTPurchaseNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TPurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTPurchaseNull()
            Me(Me.tableShiftTenderTbl.TPurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTPurchaseTrnNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TPurchaseTrnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTPurchaseTrnNull()
            Me(Me.tableShiftTenderTbl.TPurchaseTrnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTCashinHandNull() As Boolean
            Return Me.IsNull(Me.tableShiftTenderTbl.TCashinHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTCashinHandNull()
            Me(Me.tableShiftTenderTbl.TCashinHandColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
