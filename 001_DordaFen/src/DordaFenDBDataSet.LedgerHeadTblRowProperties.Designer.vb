Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgerHeadTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAddress' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDescription' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedCreditLimitAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedCreditLimitAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedCreditLimitAmt' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedCreditLimitAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedCreditLimitAmtPermission() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedCreditLimitAmtPermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedCreditLimitAmtPermission' in table 'LedgerHeadTbl' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedCreditLimitAmtPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedCreditDaysLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedCreditDaysLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedCreditDaysLimit' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedCreditDaysLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedCreditDaysPermission() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedCreditDaysPermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedCreditDaysPermission' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedCreditDaysPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedLedgerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedLedgerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedLedgerType' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedLedgerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedgerUnder() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedgerUnderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedgerUnder' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedgerUnderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAccountSpecific() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedAccountSpecificColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAccountSpecific' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedAccountSpecificColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDashboardDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDashboardDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDashboardDisplay' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDashboardDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedPicture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedPictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedPicture' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedPictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedAct() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedActColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedAct' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedState() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedState' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedStateID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedStateIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedStateID' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedStateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedStatementBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedStatementBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedStatementBalance' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedStatementBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDefaultPricelist() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDefaultPricelistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDefaultPricelist' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDefaultPricelistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDefaultMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDefaultMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDefaultMOP' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDefaultMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDefaultSalesMan() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDefaultSalesManColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDefaultSalesMan' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDefaultSalesManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDefaultDiscPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDefaultDiscPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDefaultDiscPer' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDefaultDiscPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedEmail' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedArea' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefTAXCatShortNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.DefTAXCatShortNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefTAXCatShortNo' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.DefTAXCatShortNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalDebit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.TotalDebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalDebit' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.TotalDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalCredit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.TotalCreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCredit' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.TotalCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDisplayName' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedStatementLockStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedStatementLockStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedStatementLockStatus' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedStatementLockStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedStatementLockDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedStatementLockDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedStatementLockDate' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedStatementLockDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedFixedLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedFixedLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedFixedLine' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedFixedLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedDefTaxCalculation() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedDefTaxCalculationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedDefTaxCalculation' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedDefTaxCalculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PreviousPeriodDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.PreviousPeriodDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousPeriodDR' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.PreviousPeriodDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PreviousPeriodCR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.PreviousPeriodCRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousPeriodCR' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.PreviousPeriodCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PreviousPeriodTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.PreviousPeriodTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousPeriodTotal' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.PreviousPeriodTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DisplayMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.DisplayMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayMOP' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.DisplayMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LedShelfRent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LedShelfRentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedShelfRent' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LedShelfRentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LED_TITTLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LED_TITTLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LED_TITTLE' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LED_TITTLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LED_MAINGROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerHeadTbl.LED_MAINGROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LED_MAINGROUP' in table 'LedgerHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerHeadTbl.LED_MAINGROUPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
