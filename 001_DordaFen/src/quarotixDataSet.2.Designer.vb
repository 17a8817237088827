Partial Public Class quarotixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RegData2018DataTable
        Inherits Global.System.Data.TypedTableBase(Of RegData2018Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegCusD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegCusD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegCusD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegCusD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RegData2018Row
            Get
                Return CType(Me.Rows(index),RegData2018Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRegData2018Row(ByVal row As RegData2018Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRegData2018Row( _
                    ByVal RegSysID As String,  _
                    ByVal RegCDKey As String,  _
                    ByVal RegRegDate As Date,  _
                    ByVal RegEmail As String,  _
                    ByVal RegSoftName As String,  _
                    ByVal RegSoftType As String,  _
                    ByVal RegBusinessName As String,  _
                    ByVal RegBusinessAddress As String,  _
                    ByVal RegCountry As String,  _
                    ByVal RegPhone As String,  _
                    ByVal RegMobile As String,  _
                    ByVal RegWebSite As String,  _
                    ByVal RegLastLoginDate As Date,  _
                    ByVal RegTotalUseCount As String,  _
                    ByVal RegTotalLogins As String,  _
                    ByVal RegOnlineExpDate As Date,  _
                    ByVal RegOfflineExpCount As String,  _
                    ByVal RegPermission As String,  _
                    ByVal RegPersonnelMsg As String,  _
                    ByVal RegPublicMst As String,  _
                    ByVal RegCust1 As String,  _
                    ByVal RegCust2 As String,  _
                    ByVal RegCust3 As String,  _
                    ByVal RegCust4 As String,  _
                    ByVal RegCust5 As String,  _
                    ByVal RegCust6 As String,  _
                    ByVal RegCust7 As String,  _
                    ByVal RegCust8 As String,  _
                    ByVal RegCust9 As String,  _
                    ByVal RegCust10 As String,  _
                    ByVal RegCusD1 As Date,  _
                    ByVal RegCusD2 As Date,  _
                    ByVal RegCusD3 As Date,  _
                    ByVal RegCusD4 As Date,  _
                    ByVal RegCusD5 As Date) As RegData2018Row
            Dim rowRegData2018Row As RegData2018Row = CType(Me.NewRow,RegData2018Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, RegSysID, RegCDKey, RegRegDate, RegEmail, RegSoftName, RegSoftType, RegBusinessName, RegBusinessAddress, RegCountry, RegPhone, RegMobile, RegWebSite, RegLastLoginDate, RegTotalUseCount, RegTotalLogins, RegOnlineExpDate, RegOfflineExpCount, RegPermission, RegPersonnelMsg, RegPublicMst, RegCust1, RegCust2, RegCust3, RegCust4, RegCust5, RegCust6, RegCust7, RegCust8, RegCust9, RegCust10, RegCusD1, RegCusD2, RegCusD3, RegCusD4, RegCusD5}
            rowRegData2018Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegData2018Row)
            Return rowRegData2018Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRegPKey(ByVal RegPKey As Integer) As RegData2018Row
            Return CType(Me.Rows.Find(New Object() {RegPKey}),RegData2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RegData2018DataTable = CType(MyBase.Clone,RegData2018DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RegData2018DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRegPKey = MyBase.Columns("RegPKey")
            Me.columnRegSysID = MyBase.Columns("RegSysID")
            Me.columnRegCDKey = MyBase.Columns("RegCDKey")
            Me.columnRegRegDate = MyBase.Columns("RegRegDate")
            Me.columnRegEmail = MyBase.Columns("RegEmail")
            Me.columnRegSoftName = MyBase.Columns("RegSoftName")
            Me.columnRegSoftType = MyBase.Columns("RegSoftType")
            Me.columnRegBusinessName = MyBase.Columns("RegBusinessName")
            Me.columnRegBusinessAddress = MyBase.Columns("RegBusinessAddress")
            Me.columnRegCountry = MyBase.Columns("RegCountry")
            Me.columnRegPhone = MyBase.Columns("RegPhone")
            Me.columnRegMobile = MyBase.Columns("RegMobile")
            Me.columnRegWebSite = MyBase.Columns("RegWebSite")
            Me.columnRegLastLoginDate = MyBase.Columns("RegLastLoginDate")
            Me.columnRegTotalUseCount = MyBase.Columns("RegTotalUseCount")
            Me.columnRegTotalLogins = MyBase.Columns("RegTotalLogins")
            Me.columnRegOnlineExpDate = MyBase.Columns("RegOnlineExpDate")
            Me.columnRegOfflineExpCount = MyBase.Columns("RegOfflineExpCount")
            Me.columnRegPermission = MyBase.Columns("RegPermission")
            Me.columnRegPersonnelMsg = MyBase.Columns("RegPersonnelMsg")
            Me.columnRegPublicMst = MyBase.Columns("RegPublicMst")
            Me.columnRegCust1 = MyBase.Columns("RegCust1")
            Me.columnRegCust2 = MyBase.Columns("RegCust2")
            Me.columnRegCust3 = MyBase.Columns("RegCust3")
            Me.columnRegCust4 = MyBase.Columns("RegCust4")
            Me.columnRegCust5 = MyBase.Columns("RegCust5")
            Me.columnRegCust6 = MyBase.Columns("RegCust6")
            Me.columnRegCust7 = MyBase.Columns("RegCust7")
            Me.columnRegCust8 = MyBase.Columns("RegCust8")
            Me.columnRegCust9 = MyBase.Columns("RegCust9")
            Me.columnRegCust10 = MyBase.Columns("RegCust10")
            Me.columnRegCusD1 = MyBase.Columns("RegCusD1")
            Me.columnRegCusD2 = MyBase.Columns("RegCusD2")
            Me.columnRegCusD3 = MyBase.Columns("RegCusD3")
            Me.columnRegCusD4 = MyBase.Columns("RegCusD4")
            Me.columnRegCusD5 = MyBase.Columns("RegCusD5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRegPKey = New Global.System.Data.DataColumn("RegPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegPKey)
            Me.columnRegSysID = New Global.System.Data.DataColumn("RegSysID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegSysID)
            Me.columnRegCDKey = New Global.System.Data.DataColumn("RegCDKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCDKey)
            Me.columnRegRegDate = New Global.System.Data.DataColumn("RegRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegRegDate)
            Me.columnRegEmail = New Global.System.Data.DataColumn("RegEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegEmail)
            Me.columnRegSoftName = New Global.System.Data.DataColumn("RegSoftName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegSoftName)
            Me.columnRegSoftType = New Global.System.Data.DataColumn("RegSoftType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegSoftType)
            Me.columnRegBusinessName = New Global.System.Data.DataColumn("RegBusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBusinessName)
            Me.columnRegBusinessAddress = New Global.System.Data.DataColumn("RegBusinessAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBusinessAddress)
            Me.columnRegCountry = New Global.System.Data.DataColumn("RegCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCountry)
            Me.columnRegPhone = New Global.System.Data.DataColumn("RegPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegPhone)
            Me.columnRegMobile = New Global.System.Data.DataColumn("RegMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegMobile)
            Me.columnRegWebSite = New Global.System.Data.DataColumn("RegWebSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegWebSite)
            Me.columnRegLastLoginDate = New Global.System.Data.DataColumn("RegLastLoginDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegLastLoginDate)
            Me.columnRegTotalUseCount = New Global.System.Data.DataColumn("RegTotalUseCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegTotalUseCount)
            Me.columnRegTotalLogins = New Global.System.Data.DataColumn("RegTotalLogins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegTotalLogins)
            Me.columnRegOnlineExpDate = New Global.System.Data.DataColumn("RegOnlineExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegOnlineExpDate)
            Me.columnRegOfflineExpCount = New Global.System.Data.DataColumn("RegOfflineExpCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegOfflineExpCount)
            Me.columnRegPermission = New Global.System.Data.DataColumn("RegPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegPermission)
            Me.columnRegPersonnelMsg = New Global.System.Data.DataColumn("RegPersonnelMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegPersonnelMsg)
            Me.columnRegPublicMst = New Global.System.Data.DataColumn("RegPublicMst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegPublicMst)
            Me.columnRegCust1 = New Global.System.Data.DataColumn("RegCust1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust1)
            Me.columnRegCust2 = New Global.System.Data.DataColumn("RegCust2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust2)
            Me.columnRegCust3 = New Global.System.Data.DataColumn("RegCust3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust3)
            Me.columnRegCust4 = New Global.System.Data.DataColumn("RegCust4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust4)
            Me.columnRegCust5 = New Global.System.Data.DataColumn("RegCust5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust5)
            Me.columnRegCust6 = New Global.System.Data.DataColumn("RegCust6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust6)
            Me.columnRegCust7 = New Global.System.Data.DataColumn("RegCust7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust7)
            Me.columnRegCust8 = New Global.System.Data.DataColumn("RegCust8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust8)
            Me.columnRegCust9 = New Global.System.Data.DataColumn("RegCust9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust9)
            Me.columnRegCust10 = New Global.System.Data.DataColumn("RegCust10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCust10)
            Me.columnRegCusD1 = New Global.System.Data.DataColumn("RegCusD1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCusD1)
            Me.columnRegCusD2 = New Global.System.Data.DataColumn("RegCusD2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCusD2)
            Me.columnRegCusD3 = New Global.System.Data.DataColumn("RegCusD3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCusD3)
            Me.columnRegCusD4 = New Global.System.Data.DataColumn("RegCusD4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCusD4)
            Me.columnRegCusD5 = New Global.System.Data.DataColumn("RegCusD5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegCusD5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRegPKey}, true))
            Me.columnRegPKey.AutoIncrement = true
            Me.columnRegPKey.AutoIncrementSeed = -1
            Me.columnRegPKey.AutoIncrementStep = -1
            Me.columnRegPKey.AllowDBNull = false
            Me.columnRegPKey.ReadOnly = true
            Me.columnRegPKey.Unique = true
            Me.columnRegSysID.MaxLength = 2147483647
            Me.columnRegCDKey.MaxLength = 2147483647
            Me.columnRegEmail.MaxLength = 2147483647
            Me.columnRegSoftName.MaxLength = 2147483647
            Me.columnRegSoftType.MaxLength = 2147483647
            Me.columnRegBusinessName.MaxLength = 2147483647
            Me.columnRegBusinessAddress.MaxLength = 2147483647
            Me.columnRegCountry.MaxLength = 2147483647
            Me.columnRegPhone.MaxLength = 2147483647
            Me.columnRegMobile.MaxLength = 2147483647
            Me.columnRegWebSite.MaxLength = 2147483647
            Me.columnRegTotalUseCount.MaxLength = 2147483647
            Me.columnRegTotalLogins.MaxLength = 2147483647
            Me.columnRegOfflineExpCount.MaxLength = 2147483647
            Me.columnRegPermission.MaxLength = 2147483647
            Me.columnRegPersonnelMsg.MaxLength = 2147483647
            Me.columnRegPublicMst.MaxLength = 2147483647
            Me.columnRegCust1.MaxLength = 2147483647
            Me.columnRegCust2.MaxLength = 2147483647
            Me.columnRegCust3.MaxLength = 2147483647
            Me.columnRegCust4.MaxLength = 2147483647
            Me.columnRegCust5.MaxLength = 2147483647
            Me.columnRegCust6.MaxLength = 2147483647
            Me.columnRegCust7.MaxLength = 2147483647
            Me.columnRegCust8.MaxLength = 2147483647
            Me.columnRegCust9.MaxLength = 2147483647
            Me.columnRegCust10.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRegData2018Row() As RegData2018Row
            Return CType(Me.NewRow,RegData2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RegData2018Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RegData2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RegData2018RowChanged(Me, New RegData2018RowChangeEvent(CType(e.Row,RegData2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RegData2018RowChanging(Me, New RegData2018RowChangeEvent(CType(e.Row,RegData2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RegData2018RowDeleted(Me, New RegData2018RowChangeEvent(CType(e.Row,RegData2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RegData2018RowDeleting(Me, New RegData2018RowChangeEvent(CType(e.Row,RegData2018Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRegData2018Row(ByVal row As RegData2018Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As quarotixDataSet = New quarotixDataSet()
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
            attribute2.FixedValue = "RegData2018DataTable"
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
    
End Class
