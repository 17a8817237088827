Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LedgerHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerHeadTblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddLedgerHeadTblRow( _
                    ByVal LedName As String,  _
                    ByVal LedgID As String,  _
                    ByVal LedTaxReg As String,  _
                    ByVal LedMobNo As String,  _
                    ByVal LedAddress As String,  _
                    ByVal LedDescription As String,  _
                    ByVal LedCreditLimitAmt As Decimal,  _
                    ByVal LedCreditLimitAmtPermission As String,  _
                    ByVal LedCreditDaysLimit As Integer,  _
                    ByVal LedCreditDaysPermission As String,  _
                    ByVal LedLedgerType As String,  _
                    ByVal LedgerUnder As String,  _
                    ByVal LedAccountSpecific As String,  _
                    ByVal LedDashboardDisplay As String,  _
                    ByVal LedPicture() As Byte,  _
                    ByVal LedAct As String,  _
                    ByVal LedState As String,  _
                    ByVal LedStateID As String,  _
                    ByVal LedStatementBalance As Decimal,  _
                    ByVal LedDefaultPricelist As String,  _
                    ByVal LedDefaultMOP As String,  _
                    ByVal LedDefaultSalesMan As String,  _
                    ByVal LedDefaultDiscPer As Decimal,  _
                    ByVal LedEmail As String,  _
                    ByVal LedArea As String,  _
                    ByVal DefTAXCatShortNo As String,  _
                    ByVal TotalDebit As Decimal,  _
                    ByVal TotalCredit As Decimal,  _
                    ByVal LedDisplayName As String,  _
                    ByVal LedStatementLockStatus As String,  _
                    ByVal LedStatementLockDate As Date,  _
                    ByVal LedFixedLine As String,  _
                    ByVal LedDefTaxCalculation As String,  _
                    ByVal PreviousPeriodDR As Decimal,  _
                    ByVal PreviousPeriodCR As Decimal,  _
                    ByVal PreviousPeriodTotal As Decimal,  _
                    ByVal DisplayMOP As String,  _
                    ByVal LedShelfRent As Decimal,  _
                    ByVal LED_TITTLE As String,  _
                    ByVal LED_MAINGROUP As String,  _
                    ByVal LED_GROUP As String,  _
                    ByVal LED_SUBGROUP As String,  _
                    ByVal EmployeePIN As String,  _
                    ByVal Over120Days As Decimal,  _
                    ByVal Days0to30 As Decimal,  _
                    ByVal Days31to60 As Decimal,  _
                    ByVal Days61to90 As Decimal,  _
                    ByVal Days91to120 As Decimal) As LedgerHeadTblRow
            Dim rowLedgerHeadTblRow As LedgerHeadTblRow = CType(Me.NewRow,LedgerHeadTblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription, LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit, LedCreditDaysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific, LedDashboardDisplay, LedPicture, LedAct, LedState, LedStateID, LedStatementBalance, LedDefaultPricelist, LedDefaultMOP, LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedArea, DefTAXCatShortNo, TotalDebit, TotalCredit, LedDisplayName, LedStatementLockStatus, LedStatementLockDate, LedFixedLine, LedDefTaxCalculation, PreviousPeriodDR, PreviousPeriodCR, PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_TITTLE, LED_MAINGROUP, LED_GROUP, LED_SUBGROUP, EmployeePIN, Over120Days, Days0to30, Days31to60, Days61to90, Days91to120}
            rowLedgerHeadTblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLedgerHeadTblRow)
            Return rowLedgerHeadTblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByLedID(ByVal LedID As Integer) As LedgerHeadTblRow
            Return CType(Me.Rows.Find(New Object() {LedID}),LedgerHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LedgerHeadTblDataTable = CType(MyBase.Clone,LedgerHeadTblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LedgerHeadTblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLedID = MyBase.Columns("LedID")
            Me.columnLedName = MyBase.Columns("LedName")
            Me.columnLedgID = MyBase.Columns("LedgID")
            Me.columnLedTaxReg = MyBase.Columns("LedTaxReg")
            Me.columnLedMobNo = MyBase.Columns("LedMobNo")
            Me.columnLedAddress = MyBase.Columns("LedAddress")
            Me.columnLedDescription = MyBase.Columns("LedDescription")
            Me.columnLedCreditLimitAmt = MyBase.Columns("LedCreditLimitAmt")
            Me.columnLedCreditLimitAmtPermission = MyBase.Columns("LedCreditLimitAmtPermission")
            Me.columnLedCreditDaysLimit = MyBase.Columns("LedCreditDaysLimit")
            Me.columnLedCreditDaysPermission = MyBase.Columns("LedCreditDaysPermission")
            Me.columnLedLedgerType = MyBase.Columns("LedLedgerType")
            Me.columnLedgerUnder = MyBase.Columns("LedgerUnder")
            Me.columnLedAccountSpecific = MyBase.Columns("LedAccountSpecific")
            Me.columnLedDashboardDisplay = MyBase.Columns("LedDashboardDisplay")
            Me.columnLedPicture = MyBase.Columns("LedPicture")
            Me.columnLedAct = MyBase.Columns("LedAct")
            Me.columnLedState = MyBase.Columns("LedState")
            Me.columnLedStateID = MyBase.Columns("LedStateID")
            Me.columnLedStatementBalance = MyBase.Columns("LedStatementBalance")
            Me.columnLedDefaultPricelist = MyBase.Columns("LedDefaultPricelist")
            Me.columnLedDefaultMOP = MyBase.Columns("LedDefaultMOP")
            Me.columnLedDefaultSalesMan = MyBase.Columns("LedDefaultSalesMan")
            Me.columnLedDefaultDiscPer = MyBase.Columns("LedDefaultDiscPer")
            Me.columnLedEmail = MyBase.Columns("LedEmail")
            Me.columnLedArea = MyBase.Columns("LedArea")
            Me.columnDefTAXCatShortNo = MyBase.Columns("DefTAXCatShortNo")
            Me.columnTotalDebit = MyBase.Columns("TotalDebit")
            Me.columnTotalCredit = MyBase.Columns("TotalCredit")
            Me.columnLedDisplayName = MyBase.Columns("LedDisplayName")
            Me.columnLedStatementLockStatus = MyBase.Columns("LedStatementLockStatus")
            Me.columnLedStatementLockDate = MyBase.Columns("LedStatementLockDate")
            Me.columnLedFixedLine = MyBase.Columns("LedFixedLine")
            Me.columnLedDefTaxCalculation = MyBase.Columns("LedDefTaxCalculation")
            Me.columnPreviousPeriodDR = MyBase.Columns("PreviousPeriodDR")
            Me.columnPreviousPeriodCR = MyBase.Columns("PreviousPeriodCR")
            Me.columnPreviousPeriodTotal = MyBase.Columns("PreviousPeriodTotal")
            Me.columnDisplayMOP = MyBase.Columns("DisplayMOP")
            Me.columnLedShelfRent = MyBase.Columns("LedShelfRent")
            Me.columnLED_TITTLE = MyBase.Columns("LED_TITTLE")
            Me.columnLED_MAINGROUP = MyBase.Columns("LED_MAINGROUP")
            Me.columnLED_GROUP = MyBase.Columns("LED_GROUP")
            Me.columnLED_SUBGROUP = MyBase.Columns("LED_SUBGROUP")
            Me.columnEmployeePIN = MyBase.Columns("EmployeePIN")
            Me.columnOver120Days = MyBase.Columns("Over120Days")
            Me.columnDays0to30 = MyBase.Columns("Days0to30")
            Me.columnDays31to60 = MyBase.Columns("Days31to60")
            Me.columnDays61to90 = MyBase.Columns("Days61to90")
            Me.columnDays91to120 = MyBase.Columns("Days91to120")
            Me.columnCRIdentifier = MyBase.Columns("CRIdentifier")
            Me.columnStreet = MyBase.Columns("Street")
            Me.columnBlock = MyBase.Columns("Block")
            Me.columnBuilding = MyBase.Columns("Building")
            Me.columnRoomUnit = MyBase.Columns("RoomUnit")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnPartyCategory = MyBase.Columns("PartyCategory")
            Me.columnPartyCountry = MyBase.Columns("PartyCountry")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLedID = New Global.System.Data.DataColumn("LedID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedID)
            Me.columnLedName = New Global.System.Data.DataColumn("LedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedName)
            Me.columnLedgID = New Global.System.Data.DataColumn("LedgID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgID)
            Me.columnLedTaxReg = New Global.System.Data.DataColumn("LedTaxReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedTaxReg)
            Me.columnLedMobNo = New Global.System.Data.DataColumn("LedMobNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedMobNo)
            Me.columnLedAddress = New Global.System.Data.DataColumn("LedAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAddress)
            Me.columnLedDescription = New Global.System.Data.DataColumn("LedDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDescription)
            Me.columnLedCreditLimitAmt = New Global.System.Data.DataColumn("LedCreditLimitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedCreditLimitAmt)
            Me.columnLedCreditLimitAmtPermission = New Global.System.Data.DataColumn("LedCreditLimitAmtPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedCreditLimitAmtPermission)
            Me.columnLedCreditDaysLimit = New Global.System.Data.DataColumn("LedCreditDaysLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedCreditDaysLimit)
            Me.columnLedCreditDaysPermission = New Global.System.Data.DataColumn("LedCreditDaysPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedCreditDaysPermission)
            Me.columnLedLedgerType = New Global.System.Data.DataColumn("LedLedgerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedLedgerType)
            Me.columnLedgerUnder = New Global.System.Data.DataColumn("LedgerUnder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerUnder)
            Me.columnLedAccountSpecific = New Global.System.Data.DataColumn("LedAccountSpecific", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAccountSpecific)
            Me.columnLedDashboardDisplay = New Global.System.Data.DataColumn("LedDashboardDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDashboardDisplay)
            Me.columnLedPicture = New Global.System.Data.DataColumn("LedPicture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedPicture)
            Me.columnLedAct = New Global.System.Data.DataColumn("LedAct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAct)
            Me.columnLedState = New Global.System.Data.DataColumn("LedState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedState)
            Me.columnLedStateID = New Global.System.Data.DataColumn("LedStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedStateID)
            Me.columnLedStatementBalance = New Global.System.Data.DataColumn("LedStatementBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedStatementBalance)
            Me.columnLedDefaultPricelist = New Global.System.Data.DataColumn("LedDefaultPricelist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDefaultPricelist)
            Me.columnLedDefaultMOP = New Global.System.Data.DataColumn("LedDefaultMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDefaultMOP)
            Me.columnLedDefaultSalesMan = New Global.System.Data.DataColumn("LedDefaultSalesMan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDefaultSalesMan)
            Me.columnLedDefaultDiscPer = New Global.System.Data.DataColumn("LedDefaultDiscPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDefaultDiscPer)
            Me.columnLedEmail = New Global.System.Data.DataColumn("LedEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedEmail)
            Me.columnLedArea = New Global.System.Data.DataColumn("LedArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedArea)
            Me.columnDefTAXCatShortNo = New Global.System.Data.DataColumn("DefTAXCatShortNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefTAXCatShortNo)
            Me.columnTotalDebit = New Global.System.Data.DataColumn("TotalDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDebit)
            Me.columnTotalCredit = New Global.System.Data.DataColumn("TotalCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCredit)
            Me.columnLedDisplayName = New Global.System.Data.DataColumn("LedDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDisplayName)
            Me.columnLedStatementLockStatus = New Global.System.Data.DataColumn("LedStatementLockStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedStatementLockStatus)
            Me.columnLedStatementLockDate = New Global.System.Data.DataColumn("LedStatementLockDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedStatementLockDate)
            Me.columnLedFixedLine = New Global.System.Data.DataColumn("LedFixedLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedFixedLine)
            Me.columnLedDefTaxCalculation = New Global.System.Data.DataColumn("LedDefTaxCalculation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDefTaxCalculation)
            Me.columnPreviousPeriodDR = New Global.System.Data.DataColumn("PreviousPeriodDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousPeriodDR)
            Me.columnPreviousPeriodCR = New Global.System.Data.DataColumn("PreviousPeriodCR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousPeriodCR)
            Me.columnPreviousPeriodTotal = New Global.System.Data.DataColumn("PreviousPeriodTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousPeriodTotal)
            Me.columnDisplayMOP = New Global.System.Data.DataColumn("DisplayMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayMOP)
            Me.columnLedShelfRent = New Global.System.Data.DataColumn("LedShelfRent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedShelfRent)
            Me.columnLED_TITTLE = New Global.System.Data.DataColumn("LED_TITTLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLED_TITTLE)
            Me.columnLED_MAINGROUP = New Global.System.Data.DataColumn("LED_MAINGROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLED_MAINGROUP)
            Me.columnLED_GROUP = New Global.System.Data.DataColumn("LED_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLED_GROUP)
            Me.columnLED_SUBGROUP = New Global.System.Data.DataColumn("LED_SUBGROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLED_SUBGROUP)
            Me.columnEmployeePIN = New Global.System.Data.DataColumn("EmployeePIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeePIN)
            Me.columnOver120Days = New Global.System.Data.DataColumn("Over120Days", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOver120Days)
            Me.columnDays0to30 = New Global.System.Data.DataColumn("Days0to30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays0to30)
            Me.columnDays31to60 = New Global.System.Data.DataColumn("Days31to60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays31to60)
            Me.columnDays61to90 = New Global.System.Data.DataColumn("Days61to90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays61to90)
            Me.columnDays91to120 = New Global.System.Data.DataColumn("Days91to120", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays91to120)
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
            Me.columnPartyCategory = New Global.System.Data.DataColumn("PartyCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartyCategory)
            Me.columnPartyCountry = New Global.System.Data.DataColumn("PartyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartyCountry)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedID}, true))
            Me.columnLedID.AutoIncrement = true
            Me.columnLedID.AutoIncrementSeed = -1
            Me.columnLedID.AutoIncrementStep = -1
            Me.columnLedID.AllowDBNull = false
            Me.columnLedID.ReadOnly = true
            Me.columnLedID.Unique = true
            Me.columnLedName.MaxLength = 250
            Me.columnLedgID.MaxLength = 250
            Me.columnLedTaxReg.MaxLength = 50
            Me.columnLedMobNo.MaxLength = 50
            Me.columnLedAddress.MaxLength = 2147483647
            Me.columnLedDescription.MaxLength = 2147483647
            Me.columnLedCreditLimitAmtPermission.MaxLength = 50
            Me.columnLedCreditDaysPermission.MaxLength = 50
            Me.columnLedLedgerType.MaxLength = 50
            Me.columnLedgerUnder.MaxLength = 50
            Me.columnLedAccountSpecific.MaxLength = 50
            Me.columnLedDashboardDisplay.MaxLength = 50
            Me.columnLedAct.MaxLength = 50
            Me.columnLedState.MaxLength = 50
            Me.columnLedStateID.MaxLength = 50
            Me.columnLedDefaultPricelist.MaxLength = 50
            Me.columnLedDefaultMOP.MaxLength = 50
            Me.columnLedDefaultSalesMan.MaxLength = 50
            Me.columnLedEmail.MaxLength = 100
            Me.columnLedArea.MaxLength = 100
            Me.columnDefTAXCatShortNo.MaxLength = 100
            Me.columnLedDisplayName.MaxLength = 250
            Me.columnLedStatementLockStatus.MaxLength = 50
            Me.columnLedFixedLine.MaxLength = 100
            Me.columnLedDefTaxCalculation.MaxLength = 100
            Me.columnDisplayMOP.MaxLength = 50
            Me.columnLED_TITTLE.MaxLength = 250
            Me.columnLED_MAINGROUP.MaxLength = 250
            Me.columnLED_GROUP.MaxLength = 250
            Me.columnLED_SUBGROUP.MaxLength = 250
            Me.columnEmployeePIN.MaxLength = 50
            Me.columnCRIdentifier.MaxLength = 100
            Me.columnStreet.MaxLength = 200
            Me.columnBlock.MaxLength = 100
            Me.columnBuilding.MaxLength = 100
            Me.columnRoomUnit.MaxLength = 100
            Me.columnCity.MaxLength = 100
            Me.columnCountryCode.MaxLength = 2
            Me.columnPartyCategory.MaxLength = 100
            Me.columnPartyCountry.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewLedgerHeadTblRow() As LedgerHeadTblRow
            Return CType(Me.NewRow,LedgerHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LedgerHeadTblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LedgerHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LedgerHeadTblRowChanged(Me, New LedgerHeadTblRowChangeEvent(CType(e.Row,LedgerHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LedgerHeadTblRowChanging(Me, New LedgerHeadTblRowChangeEvent(CType(e.Row,LedgerHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LedgerHeadTblRowDeleted(Me, New LedgerHeadTblRowChangeEvent(CType(e.Row,LedgerHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LedgerHeadTblRowDeleting(Me, New LedgerHeadTblRowChangeEvent(CType(e.Row,LedgerHeadTblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveLedgerHeadTblRow(ByVal row As LedgerHeadTblRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DordaFenDBDataSet = New DordaFenDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LedgerHeadTblDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LedgerMainTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerMainTBLRow)
        
        Private columnLedID As Global.System.Data.DataColumn
        
        Private columnLedVoucherName As Global.System.Data.DataColumn
        
        Private columnLedVoucherType As Global.System.Data.DataColumn
        
        Private columnLedBranch As Global.System.Data.DataColumn
        
        Private columnLedDate As Global.System.Data.DataColumn
        
        Private columnLedVoucherNumber As Global.System.Data.DataColumn
        
        Private columnLedSNo As Global.System.Data.DataColumn
        
        Private columnLedLedgerName As Global.System.Data.DataColumn
        
        Private columnLedDr As Global.System.Data.DataColumn
        
        Private columnLedCr As Global.System.Data.DataColumn
        
        Private columnLedBalance As Global.System.Data.DataColumn
        
        Private columnLedNarration As Global.System.Data.DataColumn
        
        Private columnLedInwords As Global.System.Data.DataColumn
        
        Private columnLedGroup As Global.System.Data.DataColumn
        
        Private columnLedUnder As Global.System.Data.DataColumn
        
        Private columnLedSettledAmt As Global.System.Data.DataColumn
        
        Private columnLedBalanceAmt As Global.System.Data.DataColumn
        
        Private columnLedStatus As Global.System.Data.DataColumn
        
        Private columnLedUser As Global.System.Data.DataColumn
        
        Private columnLedBank As Global.System.Data.DataColumn
        
        Private columnLedChqNo As Global.System.Data.DataColumn
        
        Private columnLedChqDate As Global.System.Data.DataColumn
        
        Private columnLedReconDate As Global.System.Data.DataColumn
        
        Private columnLedReconStatus As Global.System.Data.DataColumn
        
        Private columnLedReconDescription As Global.System.Data.DataColumn
        
        Private columnLedIdendify As Global.System.Data.DataColumn
        
        Private columnLedger2 As Global.System.Data.DataColumn
        
        Private columnSettledVoucher As Global.System.Data.DataColumn
        
        Private columnSettledVoucherNo As Global.System.Data.DataColumn
        
        Private columnLedEmployee As Global.System.Data.DataColumn
        
        Private columnLedOverdueDays As Global.System.Data.DataColumn
        
        Private columnLedDueDate As Global.System.Data.DataColumn
        
        Private columnSourceBranch As Global.System.Data.DataColumn
        
        Private columnDestinationBranch As Global.System.Data.DataColumn
        
        Private columnProjectOrWIPRef As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LedgerMainTBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerMainTBLRowChanging As LedgerMainTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerMainTBLRowChanged As LedgerMainTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerMainTBLRowDeleting As LedgerMainTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerMainTBLRowDeleted As LedgerMainTBLRowChangeEventHandler
        
    End Class
    
End Class
