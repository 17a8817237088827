Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ComTaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.ComTaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComTaxType' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.ComTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ComStockCalculationMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.ComStockCalculationModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComStockCalculationMode' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.ComStockCalculationModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ComBatchWiseCosting() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.ComBatchWiseCostingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComBatchWiseCosting' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.ComBatchWiseCostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ComTransactionQRcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.ComTransactionQRcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComTransactionQRcode' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.ComTransactionQRcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DutyAndTaxesPosting() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.DutyAndTaxesPostingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAndTaxesPosting' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.DutyAndTaxesPostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CompContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CompContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompContactNo' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CompContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CompEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CompEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompEmail' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CompEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CompLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CompLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompLocation' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CompLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CompBasicSettings() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CompBasicSettingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompBasicSettings' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CompBasicSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CompNHRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CompNHRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompNHRA' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CompNHRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Zreport() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.ZreportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zreport' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.ZreportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CompKOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CompKOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompKOT' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CompKOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WeighingScaleStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WeighingScaleStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeighingScaleStatus' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WeighingScaleStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WScaleWeightIdendification() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WScaleWeightIdendificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WScaleWeightIdendification' in table 'CompanyTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WScaleWeightIdendificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WScaleQtyIdendification() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WScaleQtyIdendificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WScaleQtyIdendification' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WScaleQtyIdendificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WScaleBarcodeDigits() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WScaleBarcodeDigitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WScaleBarcodeDigits' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WScaleBarcodeDigitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WScaleWeightDigits() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WScaleWeightDigitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WScaleWeightDigits' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WScaleWeightDigitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WScaleRateDigits() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WScaleRateDigitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WScaleRateDigits' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WScaleRateDigitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WScaleWeightFraction() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.WScaleWeightFractionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WScaleWeightFraction' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.WScaleWeightFractionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CostingMethod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CostingMethodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostingMethod' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CostingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BankPaymetnQR() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BankPaymetnQRColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankPaymetnQR' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BankPaymetnQRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankName' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BankAccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BankAccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccountName' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BankAccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccountNumber' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BankAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BankTranferIDorIBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BankTranferIDorIBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankTranferIDorIBAN' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BankTranferIDorIBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BankSWIFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BankSWIFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankSWIFT' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BankSWIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property InventoryLedgerPosting() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.InventoryLedgerPostingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InventoryLedgerPosting' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.InventoryLedgerPostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property KotDailyOrderNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.KotDailyOrderNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KotDailyOrderNo' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.KotDailyOrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PaymentVatIsEnable() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.PaymentVatIsEnableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentVatIsEnable' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.PaymentVatIsEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CRIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CRIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRIdentifier' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CRIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Street() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.StreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.StreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Block() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BlockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BlockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Building() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.BuildingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Building' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.BuildingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RoomUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.RoomUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoomUnit' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.RoomUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyTBL.CountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryCode' in table 'CompanyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyTBL.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComNameNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComNameNull()
            Me(Me.tableCompanyTBL.ComNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComTaxNoNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComTaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComTaxNoNull()
            Me(Me.tableCompanyTBL.ComTaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComCountryNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComCountryNull()
            Me(Me.tableCompanyTBL.ComCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComStateNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComStateNull()
            Me(Me.tableCompanyTBL.ComStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComAddressNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComAddressNull()
            Me(Me.tableCompanyTBL.ComAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComLogoNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComLogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComLogoNull()
            Me(Me.tableCompanyTBL.ComLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComCurrencyModeNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComCurrencyModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComCurrencyModeNull()
            Me(Me.tableCompanyTBL.ComCurrencyModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComMajorCurNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComMajorCurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComMajorCurNull()
            Me(Me.tableCompanyTBL.ComMajorCurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComMinorCurNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComMinorCurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComMinorCurNull()
            Me(Me.tableCompanyTBL.ComMinorCurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComSymbolNull() As Boolean
            Return Me.IsNull(Me.tableCompanyTBL.ComSymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComSymbolNull()
            Me(Me.tableCompanyTBL.ComSymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
