Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SMSSettingsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of SMSSettingsTBLRow)
        
        Private columnSMSSetID As Global.System.Data.DataColumn
        
        Private columnSMSSetWebsite As Global.System.Data.DataColumn
        
        Private columnSMSSetAPI1 As Global.System.Data.DataColumn
        
        Private columnSMSSetUserName As Global.System.Data.DataColumn
        
        Private columnSMSSetAPI2 As Global.System.Data.DataColumn
        
        Private columnSMSSetPassword As Global.System.Data.DataColumn
        
        Private columnSMSSetAPI3 As Global.System.Data.DataColumn
        
        Private columnSMSSetSMSTxt As Global.System.Data.DataColumn
        
        Private columnSMSSetAPI4 As Global.System.Data.DataColumn
        
        Private columnSMSSetMobNo As Global.System.Data.DataColumn
        
        Private columnSMSSetAPI5 As Global.System.Data.DataColumn
        
        Private columnSMSSettCountryCode As Global.System.Data.DataColumn
        
        Private columnSMSSender As Global.System.Data.DataColumn
        
        Private columnSMSSenderCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SMSSettingsTBL"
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
        Public ReadOnly Property SMSSetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetWebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetAPI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetAPI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetAPI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetAPI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetAPI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetAPI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetSMSTxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetSMSTxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetAPI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetAPI4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetMobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetMobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSetAPI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSetAPI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSettCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSettCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSSenderCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSSenderCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SMSSettingsTBLRow
            Get
                Return CType(Me.Rows(index),SMSSettingsTBLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSSettingsTBLRowChanging As SMSSettingsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSSettingsTBLRowChanged As SMSSettingsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSSettingsTBLRowDeleting As SMSSettingsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSSettingsTBLRowDeleted As SMSSettingsTBLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSMSSettingsTBLRow(ByVal row As SMSSettingsTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSMSSettingsTBLRow(ByVal SMSSetWebsite As String, ByVal SMSSetAPI1 As String, ByVal SMSSetUserName As String, ByVal SMSSetAPI2 As String, ByVal SMSSetPassword As String, ByVal SMSSetAPI3 As String, ByVal SMSSetSMSTxt As String, ByVal SMSSetAPI4 As String, ByVal SMSSetMobNo As String, ByVal SMSSetAPI5 As String, ByVal SMSSettCountryCode As String, ByVal SMSSender As String, ByVal SMSSenderCode As String) As SMSSettingsTBLRow
            Dim rowSMSSettingsTBLRow As SMSSettingsTBLRow = CType(Me.NewRow,SMSSettingsTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SMSSetWebsite, SMSSetAPI1, SMSSetUserName, SMSSetAPI2, SMSSetPassword, SMSSetAPI3, SMSSetSMSTxt, SMSSetAPI4, SMSSetMobNo, SMSSetAPI5, SMSSettCountryCode, SMSSender, SMSSenderCode}
            rowSMSSettingsTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSMSSettingsTBLRow)
            Return rowSMSSettingsTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBySMSSetID(ByVal SMSSetID As Integer) As SMSSettingsTBLRow
            Return CType(Me.Rows.Find(New Object() {SMSSetID}),SMSSettingsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SMSSettingsTBLDataTable = CType(MyBase.Clone,SMSSettingsTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SMSSettingsTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSMSSetID = MyBase.Columns("SMSSetID")
            Me.columnSMSSetWebsite = MyBase.Columns("SMSSetWebsite")
            Me.columnSMSSetAPI1 = MyBase.Columns("SMSSetAPI1")
            Me.columnSMSSetUserName = MyBase.Columns("SMSSetUserName")
            Me.columnSMSSetAPI2 = MyBase.Columns("SMSSetAPI2")
            Me.columnSMSSetPassword = MyBase.Columns("SMSSetPassword")
            Me.columnSMSSetAPI3 = MyBase.Columns("SMSSetAPI3")
            Me.columnSMSSetSMSTxt = MyBase.Columns("SMSSetSMSTxt")
            Me.columnSMSSetAPI4 = MyBase.Columns("SMSSetAPI4")
            Me.columnSMSSetMobNo = MyBase.Columns("SMSSetMobNo")
            Me.columnSMSSetAPI5 = MyBase.Columns("SMSSetAPI5")
            Me.columnSMSSettCountryCode = MyBase.Columns("SMSSettCountryCode")
            Me.columnSMSSender = MyBase.Columns("SMSSender")
            Me.columnSMSSenderCode = MyBase.Columns("SMSSenderCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSMSSetID = New Global.System.Data.DataColumn("SMSSetID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetID)
            Me.columnSMSSetWebsite = New Global.System.Data.DataColumn("SMSSetWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetWebsite)
            Me.columnSMSSetAPI1 = New Global.System.Data.DataColumn("SMSSetAPI1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetAPI1)
            Me.columnSMSSetUserName = New Global.System.Data.DataColumn("SMSSetUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetUserName)
            Me.columnSMSSetAPI2 = New Global.System.Data.DataColumn("SMSSetAPI2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetAPI2)
            Me.columnSMSSetPassword = New Global.System.Data.DataColumn("SMSSetPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetPassword)
            Me.columnSMSSetAPI3 = New Global.System.Data.DataColumn("SMSSetAPI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetAPI3)
            Me.columnSMSSetSMSTxt = New Global.System.Data.DataColumn("SMSSetSMSTxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetSMSTxt)
            Me.columnSMSSetAPI4 = New Global.System.Data.DataColumn("SMSSetAPI4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetAPI4)
            Me.columnSMSSetMobNo = New Global.System.Data.DataColumn("SMSSetMobNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetMobNo)
            Me.columnSMSSetAPI5 = New Global.System.Data.DataColumn("SMSSetAPI5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSetAPI5)
            Me.columnSMSSettCountryCode = New Global.System.Data.DataColumn("SMSSettCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSettCountryCode)
            Me.columnSMSSender = New Global.System.Data.DataColumn("SMSSender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSender)
            Me.columnSMSSenderCode = New Global.System.Data.DataColumn("SMSSenderCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSSenderCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSMSSetID}, true))
            Me.columnSMSSetID.AutoIncrement = true
            Me.columnSMSSetID.AutoIncrementSeed = -1
            Me.columnSMSSetID.AutoIncrementStep = -1
            Me.columnSMSSetID.AllowDBNull = false
            Me.columnSMSSetID.ReadOnly = true
            Me.columnSMSSetID.Unique = true
            Me.columnSMSSetWebsite.MaxLength = 250
            Me.columnSMSSetAPI1.MaxLength = 250
            Me.columnSMSSetUserName.MaxLength = 250
            Me.columnSMSSetAPI2.MaxLength = 250
            Me.columnSMSSetPassword.MaxLength = 250
            Me.columnSMSSetAPI3.MaxLength = 250
            Me.columnSMSSetSMSTxt.MaxLength = 2147483647
            Me.columnSMSSetAPI4.MaxLength = 250
            Me.columnSMSSetMobNo.MaxLength = 100
            Me.columnSMSSetAPI5.MaxLength = 250
            Me.columnSMSSettCountryCode.MaxLength = 50
            Me.columnSMSSender.MaxLength = 50
            Me.columnSMSSenderCode.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewSMSSettingsTBLRow() As SMSSettingsTBLRow
            Return CType(Me.NewRow,SMSSettingsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMSSettingsTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMSSettingsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SMSSettingsTBLRowChangedEvent) Is Nothing) Then
                RaiseEvent SMSSettingsTBLRowChanged(Me, New SMSSettingsTBLRowChangeEvent(CType(e.Row,SMSSettingsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SMSSettingsTBLRowChangingEvent) Is Nothing) Then
                RaiseEvent SMSSettingsTBLRowChanging(Me, New SMSSettingsTBLRowChangeEvent(CType(e.Row,SMSSettingsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SMSSettingsTBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent SMSSettingsTBLRowDeleted(Me, New SMSSettingsTBLRowChangeEvent(CType(e.Row,SMSSettingsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SMSSettingsTBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent SMSSettingsTBLRowDeleting(Me, New SMSSettingsTBLRowChangeEvent(CType(e.Row,SMSSettingsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveSMSSettingsTBLRow(ByVal row As SMSSettingsTBLRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
