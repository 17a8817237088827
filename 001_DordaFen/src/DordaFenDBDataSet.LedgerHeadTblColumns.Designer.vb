Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LedgerHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerHeadTblRow)
        
        Private columnLedID As Global.System.Data.DataColumn
        
        Private columnLedName As Global.System.Data.DataColumn
        
        Private columnLedgID As Global.System.Data.DataColumn
        
        Private columnLedTaxReg As Global.System.Data.DataColumn
        
        Private columnLedMobNo As Global.System.Data.DataColumn
        
        Private columnLedAddress As Global.System.Data.DataColumn
        
        Private columnLedDescription As Global.System.Data.DataColumn
        
        Private columnLedCreditLimitAmt As Global.System.Data.DataColumn
        
        Private columnLedCreditLimitAmtPermission As Global.System.Data.DataColumn
        
        Private columnLedCreditDaysLimit As Global.System.Data.DataColumn
        
        Private columnLedCreditDaysPermission As Global.System.Data.DataColumn
        
        Private columnLedLedgerType As Global.System.Data.DataColumn
        
        Private columnLedgerUnder As Global.System.Data.DataColumn
        
        Private columnLedAccountSpecific As Global.System.Data.DataColumn
        
        Private columnLedDashboardDisplay As Global.System.Data.DataColumn
        
        Private columnLedPicture As Global.System.Data.DataColumn
        
        Private columnLedAct As Global.System.Data.DataColumn
        
        Private columnLedState As Global.System.Data.DataColumn
        
        Private columnLedStateID As Global.System.Data.DataColumn
        
        Private columnLedStatementBalance As Global.System.Data.DataColumn
        
        Private columnLedDefaultPricelist As Global.System.Data.DataColumn
        
        Private columnLedDefaultMOP As Global.System.Data.DataColumn
        
        Private columnLedDefaultSalesMan As Global.System.Data.DataColumn
        
        Private columnLedDefaultDiscPer As Global.System.Data.DataColumn
        
        Private columnLedEmail As Global.System.Data.DataColumn
        
        Private columnLedArea As Global.System.Data.DataColumn
        
        Private columnDefTAXCatShortNo As Global.System.Data.DataColumn
        
        Private columnTotalDebit As Global.System.Data.DataColumn
        
        Private columnTotalCredit As Global.System.Data.DataColumn
        
        Private columnLedDisplayName As Global.System.Data.DataColumn
        
        Private columnLedStatementLockStatus As Global.System.Data.DataColumn
        
        Private columnLedStatementLockDate As Global.System.Data.DataColumn
        
        Private columnLedFixedLine As Global.System.Data.DataColumn
        
        Private columnLedDefTaxCalculation As Global.System.Data.DataColumn
        
        Private columnPreviousPeriodDR As Global.System.Data.DataColumn
        
        Private columnPreviousPeriodCR As Global.System.Data.DataColumn
        
        Private columnPreviousPeriodTotal As Global.System.Data.DataColumn
        
        Private columnDisplayMOP As Global.System.Data.DataColumn
        
        Private columnLedShelfRent As Global.System.Data.DataColumn
        
        Private columnLED_TITTLE As Global.System.Data.DataColumn
        
        Private columnLED_MAINGROUP As Global.System.Data.DataColumn
        
        Private columnLED_GROUP As Global.System.Data.DataColumn
        
        Private columnLED_SUBGROUP As Global.System.Data.DataColumn
        
        Private columnEmployeePIN As Global.System.Data.DataColumn
        
        Private columnOver120Days As Global.System.Data.DataColumn
        
        Private columnDays0to30 As Global.System.Data.DataColumn
        
        Private columnDays31to60 As Global.System.Data.DataColumn
        
        Private columnDays61to90 As Global.System.Data.DataColumn
        
        Private columnDays91to120 As Global.System.Data.DataColumn
        
        Private columnCRIdentifier As Global.System.Data.DataColumn
        
        Private columnStreet As Global.System.Data.DataColumn
        
        Private columnBlock As Global.System.Data.DataColumn
        
        Private columnBuilding As Global.System.Data.DataColumn
        
        Private columnRoomUnit As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnCountryCode As Global.System.Data.DataColumn
        
        Private columnPartyCategory As Global.System.Data.DataColumn
        
        Private columnPartyCountry As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LedgerHeadTbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedgIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedTaxRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedTaxReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedMobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedMobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedCreditLimitAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedCreditLimitAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedCreditLimitAmtPermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedCreditLimitAmtPermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedCreditDaysLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedCreditDaysLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedCreditDaysPermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedCreditDaysPermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedLedgerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedLedgerType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedgerUnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerUnder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedAccountSpecificColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedAccountSpecific
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDashboardDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDashboardDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedPictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedPicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedStateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedStatementBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedStatementBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDefaultPricelistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDefaultPricelist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDefaultMOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDefaultMOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDefaultSalesManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDefaultSalesMan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDefaultDiscPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDefaultDiscPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property DefTAXCatShortNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefTAXCatShortNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TotalDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TotalCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedStatementLockStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedStatementLockStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedStatementLockDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedStatementLockDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedFixedLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedFixedLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedDefTaxCalculationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedDefTaxCalculation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PreviousPeriodDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousPeriodDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PreviousPeriodCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousPeriodCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PreviousPeriodTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousPeriodTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property DisplayMOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayMOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedShelfRentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedShelfRent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LED_TITTLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLED_TITTLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LED_MAINGROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLED_MAINGROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LED_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLED_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LED_SUBGROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLED_SUBGROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EmployeePINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeePIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Over120DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOver120Days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Days0to30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays0to30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Days31to60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays31to60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Days61to90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays61to90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Days91to120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays91to120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CRIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property StreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BuildingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuilding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RoomUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoomUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PartyCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartyCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PartyCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartyCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LedgerHeadTblRow
            Get
                Return CType(Me.Rows(index),LedgerHeadTblRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerHeadTblRowChanging As LedgerHeadTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerHeadTblRowChanged As LedgerHeadTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerHeadTblRowDeleting As LedgerHeadTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerHeadTblRowDeleted As LedgerHeadTblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddLedgerHeadTblRow(ByVal row As LedgerHeadTblRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
