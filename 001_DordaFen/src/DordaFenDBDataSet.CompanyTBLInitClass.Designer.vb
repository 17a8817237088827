Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddCompanyTBLRow(ByVal row As CompanyTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddCompanyTBLRow( _
                    ByVal ComName As String,  _
                    ByVal ComTaxNo As String,  _
                    ByVal ComCountry As String,  _
                    ByVal ComState As String,  _
                    ByVal ComAddress As String,  _
                    ByVal ComLogo As Byte(),  _
                    ByVal ComCurrencyMode As String,  _
                    ByVal ComMajorCur As String,  _
                    ByVal ComMinorCur As String,  _
                    ByVal ComSymbol As String,  _
                    ByVal ComFinancialYearStart As Date,  _
                    ByVal ComFinancialYearEnd As Date,  _
                    ByVal ComDesimalPls As String,  _
                    ByVal ComBranch As String,  _
                    ByVal ComTaxType As String,  _
                    ByVal ComStockCalculationMode As String,  _
                    ByVal ComBatchWiseCosting As String,  _
                    ByVal ComTransactionQRcode As String,  _
                    ByVal DutyAndTaxesPosting As String,  _
                    ByVal CompContactNo As String,  _
                    ByVal CompEmail As String,  _
                    ByVal CompLocation As String,  _
                    ByVal CompBasicSettings As String,  _
                    ByVal CompNHRA As String,  _
                    ByVal Zreport As String,  _
                    ByVal CompKOT As String,  _
                    ByVal WeighingScaleStatus As String,  _
                    ByVal WScaleWeightIdendification As String,  _
                    ByVal WScaleQtyIdendification As String,  _
                    ByVal WScaleBarcodeDigits As String,  _
                    ByVal WScaleWeightDigits As String,  _
                    ByVal WScaleRateDigits As String,  _
                    ByVal WScaleWeightFraction As String,  _
                    ByVal CostingMethod As Decimal,  _
                    ByVal BankPaymetnQR As Byte(),  _
                    ByVal BankName As String,  _
                    ByVal BankAccountName As String,  _
                    ByVal BankAccountNumber As String,  _
                    ByVal BankTranferIDorIBAN As String,  _
                    ByVal BankSWIFT As String,  _
                    ByVal InventoryLedgerPosting As String,  _
                    ByVal KotDailyOrderNo As Decimal,  _
                    ByVal PaymentVatIsEnable As String) As CompanyTBLRow
            Dim rowCompanyTBLRow As CompanyTBLRow = CType(Me.NewRow,CompanyTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ComName, ComTaxNo, ComCountry, ComState, ComAddress, ComLogo, ComCurrencyMode, ComMajorCur, ComMinorCur, ComSymbol, ComFinancialYearStart, ComFinancialYearEnd, ComDesimalPls, ComBranch, ComTaxType, ComStockCalculationMode, ComBatchWiseCosting, ComTransactionQRcode, DutyAndTaxesPosting, CompContactNo, CompEmail, CompLocation, CompBasicSettings, CompNHRA, Zreport, CompKOT, WeighingScaleStatus, WScaleWeightIdendification, WScaleQtyIdendification, WScaleBarcodeDigits, WScaleWeightDigits, WScaleRateDigits, WScaleWeightFraction, CostingMethod, BankPaymetnQR, BankName, BankAccountName, BankAccountNumber, BankTranferIDorIBAN, BankSWIFT, InventoryLedgerPosting, KotDailyOrderNo, PaymentVatIsEnable}
            rowCompanyTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompanyTBLRow)
            Return rowCompanyTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByComID(ByVal ComID As Integer) As CompanyTBLRow
            Return CType(Me.Rows.Find(New Object() {ComID}),CompanyTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyTBLDataTable = CType(MyBase.Clone,CompanyTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnComID = MyBase.Columns("ComID")
            Me.columnComName = MyBase.Columns("ComName")
            Me.columnComTaxNo = MyBase.Columns("ComTaxNo")
            Me.columnComCountry = MyBase.Columns("ComCountry")
            Me.columnComState = MyBase.Columns("ComState")
            Me.columnComAddress = MyBase.Columns("ComAddress")
            Me.columnComLogo = MyBase.Columns("ComLogo")
            Me.columnComCurrencyMode = MyBase.Columns("ComCurrencyMode")
            Me.columnComMajorCur = MyBase.Columns("ComMajorCur")
            Me.columnComMinorCur = MyBase.Columns("ComMinorCur")
            Me.columnComSymbol = MyBase.Columns("ComSymbol")
            Me.columnComFinancialYearStart = MyBase.Columns("ComFinancialYearStart")
            Me.columnComFinancialYearEnd = MyBase.Columns("ComFinancialYearEnd")
            Me.columnComDesimalPls = MyBase.Columns("ComDesimalPls")
            Me.columnComBranch = MyBase.Columns("ComBranch")
            Me.columnComTaxType = MyBase.Columns("ComTaxType")
            Me.columnComStockCalculationMode = MyBase.Columns("ComStockCalculationMode")
            Me.columnComBatchWiseCosting = MyBase.Columns("ComBatchWiseCosting")
            Me.columnComTransactionQRcode = MyBase.Columns("ComTransactionQRcode")
            Me.columnDutyAndTaxesPosting = MyBase.Columns("DutyAndTaxesPosting")
            Me.columnCompContactNo = MyBase.Columns("CompContactNo")
            Me.columnCompEmail = MyBase.Columns("CompEmail")
            Me.columnCompLocation = MyBase.Columns("CompLocation")
            Me.columnCompBasicSettings = MyBase.Columns("CompBasicSettings")
            Me.columnCompNHRA = MyBase.Columns("CompNHRA")
            Me.columnZreport = MyBase.Columns("Zreport")
            Me.columnCompKOT = MyBase.Columns("CompKOT")
            Me.columnWeighingScaleStatus = MyBase.Columns("WeighingScaleStatus")
            Me.columnWScaleWeightIdendification = MyBase.Columns("WScaleWeightIdendification")
            Me.columnWScaleQtyIdendification = MyBase.Columns("WScaleQtyIdendification")
            Me.columnWScaleBarcodeDigits = MyBase.Columns("WScaleBarcodeDigits")
            Me.columnWScaleWeightDigits = MyBase.Columns("WScaleWeightDigits")
            Me.columnWScaleRateDigits = MyBase.Columns("WScaleRateDigits")
            Me.columnWScaleWeightFraction = MyBase.Columns("WScaleWeightFraction")
            Me.columnCostingMethod = MyBase.Columns("CostingMethod")
            Me.columnBankPaymetnQR = MyBase.Columns("BankPaymetnQR")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnBankAccountName = MyBase.Columns("BankAccountName")
            Me.columnBankAccountNumber = MyBase.Columns("BankAccountNumber")
            Me.columnBankTranferIDorIBAN = MyBase.Columns("BankTranferIDorIBAN")
            Me.columnBankSWIFT = MyBase.Columns("BankSWIFT")
            Me.columnInventoryLedgerPosting = MyBase.Columns("InventoryLedgerPosting")
            Me.columnKotDailyOrderNo = MyBase.Columns("KotDailyOrderNo")
            Me.columnPaymentVatIsEnable = MyBase.Columns("PaymentVatIsEnable")
            Me.columnCRIdentifier = MyBase.Columns("CRIdentifier")
            Me.columnStreet = MyBase.Columns("Street")
            Me.columnBlock = MyBase.Columns("Block")
            Me.columnBuilding = MyBase.Columns("Building")
            Me.columnRoomUnit = MyBase.Columns("RoomUnit")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnComID = New Global.System.Data.DataColumn("ComID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComID)
            Me.columnComName = New Global.System.Data.DataColumn("ComName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComName)
            Me.columnComTaxNo = New Global.System.Data.DataColumn("ComTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTaxNo)
            Me.columnComCountry = New Global.System.Data.DataColumn("ComCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComCountry)
            Me.columnComState = New Global.System.Data.DataColumn("ComState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComState)
            Me.columnComAddress = New Global.System.Data.DataColumn("ComAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComAddress)
            Me.columnComLogo = New Global.System.Data.DataColumn("ComLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComLogo)
            Me.columnComCurrencyMode = New Global.System.Data.DataColumn("ComCurrencyMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComCurrencyMode)
            Me.columnComMajorCur = New Global.System.Data.DataColumn("ComMajorCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComMajorCur)
            Me.columnComMinorCur = New Global.System.Data.DataColumn("ComMinorCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComMinorCur)
            Me.columnComSymbol = New Global.System.Data.DataColumn("ComSymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComSymbol)
            Me.columnComFinancialYearStart = New Global.System.Data.DataColumn("ComFinancialYearStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComFinancialYearStart)
            Me.columnComFinancialYearEnd = New Global.System.Data.DataColumn("ComFinancialYearEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComFinancialYearEnd)
            Me.columnComDesimalPls = New Global.System.Data.DataColumn("ComDesimalPls", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComDesimalPls)
            Me.columnComBranch = New Global.System.Data.DataColumn("ComBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComBranch)
            Me.columnComTaxType = New Global.System.Data.DataColumn("ComTaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTaxType)
            Me.columnComStockCalculationMode = New Global.System.Data.DataColumn("ComStockCalculationMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComStockCalculationMode)
            Me.columnComBatchWiseCosting = New Global.System.Data.DataColumn("ComBatchWiseCosting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComBatchWiseCosting)
            Me.columnComTransactionQRcode = New Global.System.Data.DataColumn("ComTransactionQRcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTransactionQRcode)
            Me.columnDutyAndTaxesPosting = New Global.System.Data.DataColumn("DutyAndTaxesPosting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAndTaxesPosting)
            Me.columnCompContactNo = New Global.System.Data.DataColumn("CompContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompContactNo)
            Me.columnCompEmail = New Global.System.Data.DataColumn("CompEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompEmail)
            Me.columnCompLocation = New Global.System.Data.DataColumn("CompLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompLocation)
            Me.columnCompBasicSettings = New Global.System.Data.DataColumn("CompBasicSettings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompBasicSettings)
            Me.columnCompNHRA = New Global.System.Data.DataColumn("CompNHRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompNHRA)
            Me.columnZreport = New Global.System.Data.DataColumn("Zreport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZreport)
            Me.columnCompKOT = New Global.System.Data.DataColumn("CompKOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompKOT)
            Me.columnWeighingScaleStatus = New Global.System.Data.DataColumn("WeighingScaleStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeighingScaleStatus)
            Me.columnWScaleWeightIdendification = New Global.System.Data.DataColumn("WScaleWeightIdendification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWScaleWeightIdendification)
            Me.columnWScaleQtyIdendification = New Global.System.Data.DataColumn("WScaleQtyIdendification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWScaleQtyIdendification)
            Me.columnWScaleBarcodeDigits = New Global.System.Data.DataColumn("WScaleBarcodeDigits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWScaleBarcodeDigits)
            Me.columnWScaleWeightDigits = New Global.System.Data.DataColumn("WScaleWeightDigits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWScaleWeightDigits)
            Me.columnWScaleRateDigits = New Global.System.Data.DataColumn("WScaleRateDigits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWScaleRateDigits)
            Me.columnWScaleWeightFraction = New Global.System.Data.DataColumn("WScaleWeightFraction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWScaleWeightFraction)
            Me.columnCostingMethod = New Global.System.Data.DataColumn("CostingMethod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostingMethod)
            Me.columnBankPaymetnQR = New Global.System.Data.DataColumn("BankPaymetnQR", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankPaymetnQR)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnBankAccountName = New Global.System.Data.DataColumn("BankAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountName)
            Me.columnBankAccountNumber = New Global.System.Data.DataColumn("BankAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountNumber)
            Me.columnBankTranferIDorIBAN = New Global.System.Data.DataColumn("BankTranferIDorIBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankTranferIDorIBAN)
            Me.columnBankSWIFT = New Global.System.Data.DataColumn("BankSWIFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankSWIFT)
            Me.columnInventoryLedgerPosting = New Global.System.Data.DataColumn("InventoryLedgerPosting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventoryLedgerPosting)
            Me.columnKotDailyOrderNo = New Global.System.Data.DataColumn("KotDailyOrderNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKotDailyOrderNo)
            Me.columnPaymentVatIsEnable = New Global.System.Data.DataColumn("PaymentVatIsEnable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentVatIsEnable)
            Me.columnCRIdentifier = New Global.System.Data.DataColumn("CRIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRIdentifier)
            Me.columnStreet = New Global.System.Data.DataColumn("Street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreet)
            Me.columnBlock = New Global.System.Data.DataColumn("Block", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock)
            Me.columnBuilding = New Global.System.Data.DataColumn("Building", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuilding)
            Me.columnRoomUnit = New Global.System.Data.DataColumn("RoomUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoomUnit)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnComID}, true))
            Me.columnComID.AutoIncrement = true
            Me.columnComID.AutoIncrementSeed = -1
            Me.columnComID.AutoIncrementStep = -1
            Me.columnComID.AllowDBNull = false
            Me.columnComID.ReadOnly = true
            Me.columnComID.Unique = true
            Me.columnComName.MaxLength = 250
            Me.columnComTaxNo.MaxLength = 50
            Me.columnComCountry.MaxLength = 50
            Me.columnComState.MaxLength = 50
            Me.columnComAddress.MaxLength = 2147483647
            Me.columnComCurrencyMode.MaxLength = 50
            Me.columnComMajorCur.MaxLength = 50
            Me.columnComMinorCur.MaxLength = 50
            Me.columnComSymbol.MaxLength = 50
            Me.columnComDesimalPls.MaxLength = 50
            Me.columnComBranch.MaxLength = 50
            Me.columnComTaxType.MaxLength = 50
            Me.columnComStockCalculationMode.MaxLength = 50
            Me.columnComBatchWiseCosting.MaxLength = 50
            Me.columnComTransactionQRcode.MaxLength = 50
            Me.columnDutyAndTaxesPosting.MaxLength = 50
            Me.columnCompContactNo.MaxLength = 100
            Me.columnCompEmail.MaxLength = 100
            Me.columnCompLocation.MaxLength = 100
            Me.columnCompBasicSettings.MaxLength = 100
            Me.columnCompNHRA.MaxLength = 100
            Me.columnZreport.MaxLength = 100
            Me.columnCompKOT.MaxLength = 100
            Me.columnWeighingScaleStatus.MaxLength = 50
            Me.columnWScaleWeightIdendification.MaxLength = 50
            Me.columnWScaleQtyIdendification.MaxLength = 50
            Me.columnWScaleBarcodeDigits.MaxLength = 50
            Me.columnWScaleWeightDigits.MaxLength = 50
            Me.columnWScaleRateDigits.MaxLength = 50
            Me.columnWScaleWeightFraction.MaxLength = 50
            Me.columnBankName.MaxLength = 100
            Me.columnBankAccountName.MaxLength = 100
            Me.columnBankAccountNumber.MaxLength = 100
            Me.columnBankTranferIDorIBAN.MaxLength = 100
            Me.columnBankSWIFT.MaxLength = 100
            Me.columnInventoryLedgerPosting.MaxLength = 100
            Me.columnPaymentVatIsEnable.MaxLength = 50
            Me.columnCRIdentifier.MaxLength = 100
            Me.columnStreet.MaxLength = 200
            Me.columnBlock.MaxLength = 100
            Me.columnBuilding.MaxLength = 100
            Me.columnRoomUnit.MaxLength = 100
            Me.columnCity.MaxLength = 100
            Me.columnCountryCode.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewCompanyTBLRow() As CompanyTBLRow
            Return CType(Me.NewRow,CompanyTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompanyTBLRowChanged(Me, New CompanyTBLRowChangeEvent(CType(e.Row,CompanyTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompanyTBLRowChanging(Me, New CompanyTBLRowChangeEvent(CType(e.Row,CompanyTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompanyTBLRowDeleted(Me, New CompanyTBLRowChangeEvent(CType(e.Row,CompanyTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompanyTBLRowDeleting(Me, New CompanyTBLRowChangeEvent(CType(e.Row,CompanyTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveCompanyTBLRow(ByVal row As CompanyTBLRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
