Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectHeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjectHeadRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property FinishedPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinishedPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjVcNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjVcNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectAssignedPersonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectAssignedPersons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCashINVAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCashINVAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectBankINVAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectBankINVAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectReceiptAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectReceiptAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property DateModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectWIPCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectWIPCategory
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectHeadRow
            Get
                Return CType(Me.Rows(index),ProjectHeadRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProjectHeadRowChanging As ProjectHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProjectHeadRowChanged As ProjectHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProjectHeadRowDeleting As ProjectHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProjectHeadRowDeleted As ProjectHeadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddProjectHeadRow(ByVal row As ProjectHeadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddProjectHeadRow( _
                    ByVal ProjectDescription As String,  _
                    ByVal ProjectCustomer As String,  _
                    ByVal ProjectCustomerAddress As String,  _
                    ByVal ProjectCustomerMobile As String,  _
                    ByVal ProjectLocation As String,  _
                    ByVal ProjectStartDate As Date,  _
                    ByVal ProjectEndDate As Date,  _
                    ByVal ProjectActulDate As Date,  _
                    ByVal ProjectStatus As String,  _
                    ByVal ProjectEstimatedAmount As Decimal,  _
                    ByVal ProjectActualAmount As Decimal,  _
                    ByVal ProjectCost As Decimal,  _
                    ByVal ProjectTaxClass As String,  _
                    ByVal ProjectTaxPer As Decimal,  _
                    ByVal ProjectCollectedAmount As Decimal,  _
                    ByVal ProjectBalanceAmount As Decimal,  _
                    ByVal ProjectSupervaisor As String,  _
                    ByVal ProjectReference As String,  _
                    ByVal ProjectDetails As String,  _
                    ByVal ProjectFinishedInv As String,  _
                    ByVal ProjectInvDate As Date,  _
                    ByVal ProjectProfit As Decimal,  _
                    ByVal FinishedPer As String,  _
                    ByVal ProjBranch As String,  _
                    ByVal ProjVcNo As Integer,  _
                    ByVal ProjectAssignedPersons As String,  _
                    ByVal ProjectCashINVAmt As Decimal,  _
                    ByVal ProjectBankINVAmt As Decimal,  _
                    ByVal ProjectReceiptAmt As Decimal,  _
                    ByVal ProjectCustom1 As String,  _
                    ByVal ProjectCustom2 As String,  _
                    ByVal ProjectCustom3 As String,  _
                    ByVal ProjectCustom4 As String,  _
                    ByVal ProjectCustom5 As String,  _
                    ByVal ProjectRefNo As String,  _
                    ByVal DateModified As String,  _
                    ByVal ProjectWIPCategory As String) As ProjectHeadRow
            Dim rowProjectHeadRow As ProjectHeadRow = CType(Me.NewRow,ProjectHeadRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjectDescription, ProjectCustomer, ProjectCustomerAddress, ProjectCustomerMobile, ProjectLocation, ProjectStartDate, ProjectEndDate, ProjectActulDate, ProjectStatus, ProjectEstimatedAmount, ProjectActualAmount, ProjectCost, ProjectTaxClass, ProjectTaxPer, ProjectCollectedAmount, ProjectBalanceAmount, ProjectSupervaisor, ProjectReference, ProjectDetails, ProjectFinishedInv, ProjectInvDate, ProjectProfit, FinishedPer, ProjBranch, ProjVcNo, ProjectAssignedPersons, ProjectCashINVAmt, ProjectBankINVAmt, ProjectReceiptAmt, ProjectCustom1, ProjectCustom2, ProjectCustom3, ProjectCustom4, ProjectCustom5, ProjectRefNo, DateModified, ProjectWIPCategory}
            rowProjectHeadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectHeadRow)
            Return rowProjectHeadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByJobID(ByVal JobID As Integer) As ProjectHeadRow
            Return CType(Me.Rows.Find(New Object() {JobID}),ProjectHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectHeadDataTable = CType(MyBase.Clone,ProjectHeadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectHeadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnProjectDescription = MyBase.Columns("ProjectDescription")
            Me.columnProjectCustomer = MyBase.Columns("ProjectCustomer")
            Me.columnProjectCustomerAddress = MyBase.Columns("ProjectCustomerAddress")
            Me.columnProjectCustomerMobile = MyBase.Columns("ProjectCustomerMobile")
            Me.columnProjectLocation = MyBase.Columns("ProjectLocation")
            Me.columnProjectStartDate = MyBase.Columns("ProjectStartDate")
            Me.columnProjectEndDate = MyBase.Columns("ProjectEndDate")
            Me.columnProjectActulDate = MyBase.Columns("ProjectActulDate")
            Me.columnProjectStatus = MyBase.Columns("ProjectStatus")
            Me.columnProjectEstimatedAmount = MyBase.Columns("ProjectEstimatedAmount")
            Me.columnProjectActualAmount = MyBase.Columns("ProjectActualAmount")
            Me.columnProjectCost = MyBase.Columns("ProjectCost")
            Me.columnProjectTaxClass = MyBase.Columns("ProjectTaxClass")
            Me.columnProjectTaxPer = MyBase.Columns("ProjectTaxPer")
            Me.columnProjectCollectedAmount = MyBase.Columns("ProjectCollectedAmount")
            Me.columnProjectBalanceAmount = MyBase.Columns("ProjectBalanceAmount")
            Me.columnProjectSupervaisor = MyBase.Columns("ProjectSupervaisor")
            Me.columnProjectReference = MyBase.Columns("ProjectReference")
            Me.columnProjectDetails = MyBase.Columns("ProjectDetails")
            Me.columnProjectFinishedInv = MyBase.Columns("ProjectFinishedInv")
            Me.columnProjectInvDate = MyBase.Columns("ProjectInvDate")
            Me.columnProjectProfit = MyBase.Columns("ProjectProfit")
            Me.columnFinishedPer = MyBase.Columns("FinishedPer")
            Me.columnProjBranch = MyBase.Columns("ProjBranch")
            Me.columnProjVcNo = MyBase.Columns("ProjVcNo")
            Me.columnProjectAssignedPersons = MyBase.Columns("ProjectAssignedPersons")
            Me.columnProjectCashINVAmt = MyBase.Columns("ProjectCashINVAmt")
            Me.columnProjectBankINVAmt = MyBase.Columns("ProjectBankINVAmt")
            Me.columnProjectReceiptAmt = MyBase.Columns("ProjectReceiptAmt")
            Me.columnProjectCustom1 = MyBase.Columns("ProjectCustom1")
            Me.columnProjectCustom2 = MyBase.Columns("ProjectCustom2")
            Me.columnProjectCustom3 = MyBase.Columns("ProjectCustom3")
            Me.columnProjectCustom4 = MyBase.Columns("ProjectCustom4")
            Me.columnProjectCustom5 = MyBase.Columns("ProjectCustom5")
            Me.columnProjectRefNo = MyBase.Columns("ProjectRefNo")
            Me.columnDateModified = MyBase.Columns("DateModified")
            Me.columnProjectWIPCategory = MyBase.Columns("ProjectWIPCategory")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnProjectDescription = New Global.System.Data.DataColumn("ProjectDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDescription)
            Me.columnProjectCustomer = New Global.System.Data.DataColumn("ProjectCustomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustomer)
            Me.columnProjectCustomerAddress = New Global.System.Data.DataColumn("ProjectCustomerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustomerAddress)
            Me.columnProjectCustomerMobile = New Global.System.Data.DataColumn("ProjectCustomerMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustomerMobile)
            Me.columnProjectLocation = New Global.System.Data.DataColumn("ProjectLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectLocation)
            Me.columnProjectStartDate = New Global.System.Data.DataColumn("ProjectStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectStartDate)
            Me.columnProjectEndDate = New Global.System.Data.DataColumn("ProjectEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectEndDate)
            Me.columnProjectActulDate = New Global.System.Data.DataColumn("ProjectActulDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectActulDate)
            Me.columnProjectStatus = New Global.System.Data.DataColumn("ProjectStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectStatus)
            Me.columnProjectEstimatedAmount = New Global.System.Data.DataColumn("ProjectEstimatedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectEstimatedAmount)
            Me.columnProjectActualAmount = New Global.System.Data.DataColumn("ProjectActualAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectActualAmount)
            Me.columnProjectCost = New Global.System.Data.DataColumn("ProjectCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCost)
            Me.columnProjectTaxClass = New Global.System.Data.DataColumn("ProjectTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectTaxClass)
            Me.columnProjectTaxPer = New Global.System.Data.DataColumn("ProjectTaxPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectTaxPer)
            Me.columnProjectCollectedAmount = New Global.System.Data.DataColumn("ProjectCollectedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCollectedAmount)
            Me.columnProjectBalanceAmount = New Global.System.Data.DataColumn("ProjectBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectBalanceAmount)
            Me.columnProjectSupervaisor = New Global.System.Data.DataColumn("ProjectSupervaisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectSupervaisor)
            Me.columnProjectReference = New Global.System.Data.DataColumn("ProjectReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectReference)
            Me.columnProjectDetails = New Global.System.Data.DataColumn("ProjectDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDetails)
            Me.columnProjectFinishedInv = New Global.System.Data.DataColumn("ProjectFinishedInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectFinishedInv)
            Me.columnProjectInvDate = New Global.System.Data.DataColumn("ProjectInvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectInvDate)
            Me.columnProjectProfit = New Global.System.Data.DataColumn("ProjectProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectProfit)
            Me.columnFinishedPer = New Global.System.Data.DataColumn("FinishedPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinishedPer)
            Me.columnProjBranch = New Global.System.Data.DataColumn("ProjBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjBranch)
            Me.columnProjVcNo = New Global.System.Data.DataColumn("ProjVcNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjVcNo)
            Me.columnProjectAssignedPersons = New Global.System.Data.DataColumn("ProjectAssignedPersons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectAssignedPersons)
            Me.columnProjectCashINVAmt = New Global.System.Data.DataColumn("ProjectCashINVAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCashINVAmt)
            Me.columnProjectBankINVAmt = New Global.System.Data.DataColumn("ProjectBankINVAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectBankINVAmt)
            Me.columnProjectReceiptAmt = New Global.System.Data.DataColumn("ProjectReceiptAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectReceiptAmt)
            Me.columnProjectCustom1 = New Global.System.Data.DataColumn("ProjectCustom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustom1)
            Me.columnProjectCustom2 = New Global.System.Data.DataColumn("ProjectCustom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustom2)
            Me.columnProjectCustom3 = New Global.System.Data.DataColumn("ProjectCustom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustom3)
            Me.columnProjectCustom4 = New Global.System.Data.DataColumn("ProjectCustom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustom4)
            Me.columnProjectCustom5 = New Global.System.Data.DataColumn("ProjectCustom5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCustom5)
            Me.columnProjectRefNo = New Global.System.Data.DataColumn("ProjectRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectRefNo)
            Me.columnDateModified = New Global.System.Data.DataColumn("DateModified", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateModified)
            Me.columnProjectWIPCategory = New Global.System.Data.DataColumn("ProjectWIPCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectWIPCategory)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJobID}, true))
            Me.columnJobID.AutoIncrement = true
            Me.columnJobID.AutoIncrementSeed = -1
            Me.columnJobID.AutoIncrementStep = -1
            Me.columnJobID.AllowDBNull = false
            Me.columnJobID.ReadOnly = true
            Me.columnJobID.Unique = true
            Me.columnProjectDescription.MaxLength = 250
            Me.columnProjectCustomer.MaxLength = 250
            Me.columnProjectCustomerAddress.MaxLength = 2147483647
            Me.columnProjectCustomerMobile.MaxLength = 50
            Me.columnProjectLocation.MaxLength = 2147483647
            Me.columnProjectStatus.MaxLength = 50
            Me.columnProjectTaxClass.MaxLength = 50
            Me.columnProjectSupervaisor.MaxLength = 250
            Me.columnProjectReference.MaxLength = 2147483647
            Me.columnProjectDetails.MaxLength = 2147483647
            Me.columnProjectFinishedInv.MaxLength = 100
            Me.columnFinishedPer.MaxLength = 100
            Me.columnProjBranch.MaxLength = 100
            Me.columnProjectAssignedPersons.MaxLength = 2147483647
            Me.columnProjectCustom1.MaxLength = 250
            Me.columnProjectCustom2.MaxLength = 250
            Me.columnProjectCustom3.MaxLength = 250
            Me.columnProjectCustom4.MaxLength = 250
            Me.columnProjectCustom5.MaxLength = 250
            Me.columnProjectRefNo.MaxLength = 50
            Me.columnDateModified.MaxLength = 100
            Me.columnProjectWIPCategory.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewProjectHeadRow() As ProjectHeadRow
            Return CType(Me.NewRow,ProjectHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectHeadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectHeadRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectHeadRowChanged(Me, New ProjectHeadRowChangeEvent(CType(e.Row,ProjectHeadRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
