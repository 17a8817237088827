Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ERGDataTable
        Inherits Global.System.Data.TypedTableBase(Of ERGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SysErgSerConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysErgSerCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SysErgWarnSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysErgWarnSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SysErgDistSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysErgDistSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SysErgNorranixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysErgNorranix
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ERGRow
            Get
                Return CType(Me.Rows(index),ERGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ERGRowChanging As ERGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ERGRowChanged As ERGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ERGRowDeleting As ERGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ERGRowDeleted As ERGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddERGRow(ByVal row As ERGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddERGRow( _
                    ByVal SysErgSysID As String,  _
                    ByVal SysErgRegKey As String,  _
                    ByVal SysErgRegDate As Date,  _
                    ByVal SysErgEmail As String,  _
                    ByVal SysErgSoftwareName As String,  _
                    ByVal SysErgSoftwareType As String,  _
                    ByVal SysErgBusinessName As String,  _
                    ByVal SysErgBusinessAddress As String,  _
                    ByVal SysErgCountry As String,  _
                    ByVal SysErgPhone As String,  _
                    ByVal SysErgMobile As String,  _
                    ByVal SysErgWebsite As String,  _
                    ByVal SysErgLastLogingDate As Date,  _
                    ByVal SysErgTotalUseCount As String,  _
                    ByVal SysErgTotalLogin As String,  _
                    ByVal SysErgPermission As String,  _
                    ByVal SysErgPersonnelMsg As String,  _
                    ByVal SysErgPublicMsg As String,  _
                    ByVal SysErgServerConnectionCount As String,  _
                    ByVal SysErgExpDt As Date,  _
                    ByVal SysErgExpCount As String,  _
                    ByVal SysErgSerCon As Decimal,  _
                    ByVal SysErgWarnSeconds As String,  _
                    ByVal SysErgDistSeconds As String,  _
                    ByVal SysErgNorranix As String) As ERGRow
            Dim rowERGRow As ERGRow = CType(Me.NewRow,ERGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SysErgSysID, SysErgRegKey, SysErgRegDate, SysErgEmail, SysErgSoftwareName, SysErgSoftwareType, SysErgBusinessName, SysErgBusinessAddress, SysErgCountry, SysErgPhone, SysErgMobile, SysErgWebsite, SysErgLastLogingDate, SysErgTotalUseCount, SysErgTotalLogin, SysErgPermission, SysErgPersonnelMsg, SysErgPublicMsg, SysErgServerConnectionCount, SysErgExpDt, SysErgExpCount, SysErgSerCon, SysErgWarnSeconds, SysErgDistSeconds, SysErgNorranix}
            rowERGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowERGRow)
            Return rowERGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBySysErgID(ByVal SysErgID As Integer) As ERGRow
            Return CType(Me.Rows.Find(New Object() {SysErgID}),ERGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ERGDataTable = CType(MyBase.Clone,ERGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ERGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSysErgID = MyBase.Columns("SysErgID")
            Me.columnSysErgSysID = MyBase.Columns("SysErgSysID")
            Me.columnSysErgRegKey = MyBase.Columns("SysErgRegKey")
            Me.columnSysErgRegDate = MyBase.Columns("SysErgRegDate")
            Me.columnSysErgEmail = MyBase.Columns("SysErgEmail")
            Me.columnSysErgSoftwareName = MyBase.Columns("SysErgSoftwareName")
            Me.columnSysErgSoftwareType = MyBase.Columns("SysErgSoftwareType")
            Me.columnSysErgBusinessName = MyBase.Columns("SysErgBusinessName")
            Me.columnSysErgBusinessAddress = MyBase.Columns("SysErgBusinessAddress")
            Me.columnSysErgCountry = MyBase.Columns("SysErgCountry")
            Me.columnSysErgPhone = MyBase.Columns("SysErgPhone")
            Me.columnSysErgMobile = MyBase.Columns("SysErgMobile")
            Me.columnSysErgWebsite = MyBase.Columns("SysErgWebsite")
            Me.columnSysErgLastLogingDate = MyBase.Columns("SysErgLastLogingDate")
            Me.columnSysErgTotalUseCount = MyBase.Columns("SysErgTotalUseCount")
            Me.columnSysErgTotalLogin = MyBase.Columns("SysErgTotalLogin")
            Me.columnSysErgPermission = MyBase.Columns("SysErgPermission")
            Me.columnSysErgPersonnelMsg = MyBase.Columns("SysErgPersonnelMsg")
            Me.columnSysErgPublicMsg = MyBase.Columns("SysErgPublicMsg")
            Me.columnSysErgServerConnectionCount = MyBase.Columns("SysErgServerConnectionCount")
            Me.columnSysErgExpDt = MyBase.Columns("SysErgExpDt")
            Me.columnSysErgExpCount = MyBase.Columns("SysErgExpCount")
            Me.columnSysErgSerCon = MyBase.Columns("SysErgSerCon")
            Me.columnSysErgWarnSeconds = MyBase.Columns("SysErgWarnSeconds")
            Me.columnSysErgDistSeconds = MyBase.Columns("SysErgDistSeconds")
            Me.columnSysErgNorranix = MyBase.Columns("SysErgNorranix")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSysErgID = New Global.System.Data.DataColumn("SysErgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgID)
            Me.columnSysErgSysID = New Global.System.Data.DataColumn("SysErgSysID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgSysID)
            Me.columnSysErgRegKey = New Global.System.Data.DataColumn("SysErgRegKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgRegKey)
            Me.columnSysErgRegDate = New Global.System.Data.DataColumn("SysErgRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgRegDate)
            Me.columnSysErgEmail = New Global.System.Data.DataColumn("SysErgEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgEmail)
            Me.columnSysErgSoftwareName = New Global.System.Data.DataColumn("SysErgSoftwareName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgSoftwareName)
            Me.columnSysErgSoftwareType = New Global.System.Data.DataColumn("SysErgSoftwareType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgSoftwareType)
            Me.columnSysErgBusinessName = New Global.System.Data.DataColumn("SysErgBusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgBusinessName)
            Me.columnSysErgBusinessAddress = New Global.System.Data.DataColumn("SysErgBusinessAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgBusinessAddress)
            Me.columnSysErgCountry = New Global.System.Data.DataColumn("SysErgCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgCountry)
            Me.columnSysErgPhone = New Global.System.Data.DataColumn("SysErgPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgPhone)
            Me.columnSysErgMobile = New Global.System.Data.DataColumn("SysErgMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgMobile)
            Me.columnSysErgWebsite = New Global.System.Data.DataColumn("SysErgWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgWebsite)
            Me.columnSysErgLastLogingDate = New Global.System.Data.DataColumn("SysErgLastLogingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgLastLogingDate)
            Me.columnSysErgTotalUseCount = New Global.System.Data.DataColumn("SysErgTotalUseCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgTotalUseCount)
            Me.columnSysErgTotalLogin = New Global.System.Data.DataColumn("SysErgTotalLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgTotalLogin)
            Me.columnSysErgPermission = New Global.System.Data.DataColumn("SysErgPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgPermission)
            Me.columnSysErgPersonnelMsg = New Global.System.Data.DataColumn("SysErgPersonnelMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgPersonnelMsg)
            Me.columnSysErgPublicMsg = New Global.System.Data.DataColumn("SysErgPublicMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgPublicMsg)
            Me.columnSysErgServerConnectionCount = New Global.System.Data.DataColumn("SysErgServerConnectionCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgServerConnectionCount)
            Me.columnSysErgExpDt = New Global.System.Data.DataColumn("SysErgExpDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgExpDt)
            Me.columnSysErgExpCount = New Global.System.Data.DataColumn("SysErgExpCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgExpCount)
            Me.columnSysErgSerCon = New Global.System.Data.DataColumn("SysErgSerCon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgSerCon)
            Me.columnSysErgWarnSeconds = New Global.System.Data.DataColumn("SysErgWarnSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgWarnSeconds)
            Me.columnSysErgDistSeconds = New Global.System.Data.DataColumn("SysErgDistSeconds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgDistSeconds)
            Me.columnSysErgNorranix = New Global.System.Data.DataColumn("SysErgNorranix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysErgNorranix)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSysErgID}, true))
            Me.columnSysErgID.AutoIncrement = true
            Me.columnSysErgID.AutoIncrementSeed = -1
            Me.columnSysErgID.AutoIncrementStep = -1
            Me.columnSysErgID.AllowDBNull = false
            Me.columnSysErgID.ReadOnly = true
            Me.columnSysErgID.Unique = true
            Me.columnSysErgSysID.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgRegKey.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgEmail.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgSoftwareName.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgSoftwareType.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgBusinessName.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgBusinessAddress.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgCountry.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgPhone.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgMobile.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgWebsite.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgTotalUseCount.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgTotalLogin.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgPermission.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgPersonnelMsg.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgPublicMsg.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgServerConnectionCount.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgExpCount.MaxLength = Global.System.Int32.MaxValue
            Me.columnSysErgWarnSeconds.MaxLength = 50
            Me.columnSysErgDistSeconds.MaxLength = 50
            Me.columnSysErgNorranix.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewERGRow() As ERGRow
            Return CType(Me.NewRow,ERGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ERGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ERGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ERGRowChangedEvent) Is Nothing) Then
                RaiseEvent ERGRowChanged(Me, New ERGRowChangeEvent(CType(e.Row,ERGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ERGRowChangingEvent) Is Nothing) Then
                RaiseEvent ERGRowChanging(Me, New ERGRowChangeEvent(CType(e.Row,ERGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ERGRowDeletedEvent) Is Nothing) Then
                RaiseEvent ERGRowDeleted(Me, New ERGRowChangeEvent(CType(e.Row,ERGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ERGRowDeletingEvent) Is Nothing) Then
                RaiseEvent ERGRowDeleting(Me, New ERGRowChangeEvent(CType(e.Row,ERGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveERGRow(ByVal row As ERGRow)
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
            attribute2.FixedValue = "ERGDataTable"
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
    Partial Public Class ItemDescriptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemDescriptionRow)
        
        Private columnDesID As Global.System.Data.DataColumn
        
        Private columnDesTittle As Global.System.Data.DataColumn
        
        Private columnDesTxt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItemDescription"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
