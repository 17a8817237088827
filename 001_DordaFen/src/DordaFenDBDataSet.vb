' Defines a typed DataTable for tax summary rows, nested in the dataset class, whose 32 columns
' are reached through cached DataColumn fields. Those fields are filled by InitVars, which looks
' each column up by name. The deserialization constructor and Clone call InitVars after the base
' class has built the columns, so the typed accessors point at the right table. Rows enter either
' as ready-made TaxSummaryTBLRow objects or through the value-based AddTaxSummaryTBLRow overload,
' which fills every column except TSID. FindByTSID retrieves a row by its TSID key.
Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TaxSummaryTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TaxSummaryTBLRow)
        
        ''' <summary>
        ''' Builds an empty table named TaxSummaryTBL. InitClass runs between BeginInit and EndInit,
        ''' so the table treats the setup inside that bracket as one initialization and applies it
        ''' when EndInit is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs, so the setup steps that follow already see
            ' the final table name.
            Me.TableName = "TaxSummaryTBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, but not its columns or rows. It
        ''' reads table.DataSet, so the source table must already belong to a DataSet; for a
        ''' standalone table these comparisons throw a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A table inside a DataSet follows the DataSet's CaseSensitive value until it is set
            ' explicitly. Copying the value only when it differs keeps the new table inheriting
            ' the setting in the common case.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings. For example, "en-US" on both the
            ' table and the DataSet counts as equal, so Locale is left unset and stays inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule as above: an explicit Namespace is copied only when it differs from the
            ' DataSet's, so matching tables keep inheriting it.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because neither is inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is read back. The base constructor restores the schema and
        ''' rows from the SerializationInfo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' After deserialization the typed column fields are still empty. InitVars binds them
            ' to the restored columns by name, so the column properties and row accessors work
            ' again.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field InitVars last assigned. If that name was not
        ''' found when InitVars ran, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSVoucherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSVoucherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSVoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSTaxClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSTaxClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSGrossAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSGrossAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSTaxable
            End Get
        End Property
        
        ''' <summary>
        ''' The VAT, SGST, CGST, IGST and cess columns each come in a percent and amount pair. Both
        ''' values are stored as passed in, and nothing in this class derives one from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSVatPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSVatPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSVatAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSVatAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSSGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSSGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSSGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSSGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSCGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSCGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSCGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSCGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSIGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSIGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSIGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSIGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSCEssPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSCEssPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSCessAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSCessAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSProfitMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSProfitMargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSProfitMarginVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSProfitMarginVAT
            End Get
        End Property
        
        ''' <summary>
        ''' TSTAXTotal is likewise stored as given; no code here checks it against the individual
        ''' tax amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSTAXTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSTAXTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSTransactionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSTransactionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSBusinessTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSBusinessType
            End Get
        End Property
        
        ''' <summary>
        ''' TSDate is the only date-typed value in the row builder below; every other non-text field
        ''' is passed as Decimal, except TSVoucherNo, which is an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TSUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSUnit
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers through Browsable(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows also holds rows that are marked deleted but not yet accepted, so this count
                ' includes them until AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TaxSummaryTBLRow
            Get
                ' Indexes by position in Rows. An index outside 0 to Count - 1 throws an
                ' IndexOutOfRangeException from the row collection.
                Return CType(Me.Rows(index),TaxSummaryTBLRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events follow the changing/changed and deleting/deleted pattern, and each takes
        ''' a TaxSummaryTBLRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TaxSummaryTBLRowChanging As TaxSummaryTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TaxSummaryTBLRowChanged As TaxSummaryTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TaxSummaryTBLRowDeleting As TaxSummaryTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TaxSummaryTBLRowDeleted As TaxSummaryTBLRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row the caller has already built. Rows.Add throws an ArgumentException if the
        ''' row belongs to another table or is already in this one, and a ConstraintException if its
        ''' values break a table constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddTaxSummaryTBLRow(ByVal row As TaxSummaryTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row from 31 values, one per column except TSID. The caller never
        ''' supplies the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddTaxSummaryTBLRow( _
                    ByVal TSBranch As String,  _
                    ByVal TSVoucherName As String,  _
                    ByVal TSVoucherType As String,  _
                    ByVal TSVoucherNo As Integer,  _
                    ByVal TSParty As String,  _
                    ByVal TSTaxNo As String,  _
                    ByVal TSState As String,  _
                    ByVal TSReference As String,  _
                    ByVal TSTaxClass As String,  _
                    ByVal TSGrossAmt As Decimal,  _
                    ByVal TSDiscount As Decimal,  _
                    ByVal TSTaxable As Decimal,  _
                    ByVal TSVatPer As Decimal,  _
                    ByVal TSVatAmt As Decimal,  _
                    ByVal TSSGSTPer As Decimal,  _
                    ByVal TSSGSTAmt As Decimal,  _
                    ByVal TSCGSTPer As Decimal,  _
                    ByVal TSCGSTAmt As Decimal,  _
                    ByVal TSIGSTPer As Decimal,  _
                    ByVal TSIGSTAmt As Decimal,  _
                    ByVal TSCEssPer As Decimal,  _
                    ByVal TSCessAmt As Decimal,  _
                    ByVal TSProfitMargin As Decimal,  _
                    ByVal TSProfitMarginVAT As Decimal,  _
                    ByVal TSTAXTotal As Decimal,  _
                    ByVal TSTransactionType As String,  _
                    ByVal TSBusinessType As String,  _
                    ByVal TSDate As Date,  _
                    ByVal TSTaxRate As Decimal,  _
                    ByVal TSQty As Decimal,  _
                    ByVal TSUnit As String) As TaxSummaryTBLRow
            ' NewRow gives a detached row carrying this table's schema and column defaults.
            ' Nothing is added to Rows until the Add call below.
            Dim rowTaxSummaryTBLRow As TaxSummaryTBLRow = CType(Me.NewRow,TaxSummaryTBLRow)
            ' The array order must match the column order that InitVars reads: TSID first, then
            ' TSBranch through TSUnit. That makes 1 + 31 = 32 entries for the 32 columns. The
            ' leading Nothing leaves TSID to its column default or auto-increment value, because
            ' ItemArray keeps that value for null entries.
            Dim columnValuesArray() As Object = New Object() {Nothing, TSBranch, TSVoucherName, TSVoucherType, TSVoucherNo, TSParty, TSTaxNo, TSState, TSReference, TSTaxClass, TSGrossAmt, TSDiscount, TSTaxable, TSVatPer, TSVatAmt, TSSGSTPer, TSSGSTAmt, TSCGSTPer, TSCGSTAmt, TSIGSTPer, TSIGSTAmt, TSCEssPer, TSCessAmt, TSProfitMargin, TSProfitMarginVAT, TSTAXTotal, TSTransactionType, TSBusinessType, TSDate, TSTaxRate, TSQty, TSUnit}
            ' Each value is converted to its column's type on assignment. A value that cannot be
            ' converted throws here, while the row is still detached, so the table is left
            ' unchanged.
            rowTaxSummaryTBLRow.ItemArray = columnValuesArray
            ' Constraint checks such as key uniqueness happen here. On failure the row stays
            ' detached and no row is added.
            Me.Rows.Add(rowTaxSummaryTBLRow)
            ' The attached row is returned so the caller can read its TSID once it has been
            ' assigned.
            Return rowTaxSummaryTBLRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by primary key. Rows.Find requires the table to have a primary key, and
        ''' the one-element array means that key must be the single TSID column. If the table has no
        ''' primary key, Find throws a MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByTSID(ByVal TSID As Integer) As TaxSummaryTBLRow
            ' Find returns Nothing when no row has this TSID, so callers must check for Nothing
            ' before using the result.
            Return CType(Me.Rows.Find(New Object() {TSID}),TaxSummaryTBLRow)
        End Function
        
        ''' <summary>
        ''' Copies the structure only; the returned table has no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is why this cast
            ' to the typed table succeeds.
            Dim cln As TaxSummaryTBLDataTable = CType(MyBase.Clone,TaxSummaryTBLDataTable)
            ' Without this call, the clone's column fields would not be bound to its own columns,
            ' so typed accessors on the copy could return Nothing or reach into this table
            ' instead.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new table of the same kind, such as in
        ''' Clone, so copies come back as TaxSummaryTBLDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The public constructor runs, so the new instance has its name and InitClass setup
            ' before the base class copies anything into it.
            Return New TaxSummaryTBLDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by looking the column up by name in this table's
        ''' Columns collection. A name that is not present sets its field to Nothing rather than
        ''' throwing, and the error only shows up later when that column is used. The lookup order
        ''' has no effect on the fields, but the row builder above depends on the columns' actual
        ''' positions in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            ' The TSID lookup matters beyond the typed accessor: FindByTSID and the leading
            ' Nothing in the row builder both assume TSID is the table's first, key column.
            Me.columnTSID = MyBase.Columns("TSID")
            Me.columnTSBranch = MyBase.Columns("TSBranch")
            Me.columnTSVoucherName = MyBase.Columns("TSVoucherName")
            Me.columnTSVoucherType = MyBase.Columns("TSVoucherType")
            Me.columnTSVoucherNo = MyBase.Columns("TSVoucherNo")
            Me.columnTSParty = MyBase.Columns("TSParty")
            Me.columnTSTaxNo = MyBase.Columns("TSTaxNo")
            Me.columnTSState = MyBase.Columns("TSState")
            Me.columnTSReference = MyBase.Columns("TSReference")
            Me.columnTSTaxClass = MyBase.Columns("TSTaxClass")
            Me.columnTSGrossAmt = MyBase.Columns("TSGrossAmt")
            Me.columnTSDiscount = MyBase.Columns("TSDiscount")
            Me.columnTSTaxable = MyBase.Columns("TSTaxable")
            Me.columnTSVatPer = MyBase.Columns("TSVatPer")
            Me.columnTSVatAmt = MyBase.Columns("TSVatAmt")
            Me.columnTSSGSTPer = MyBase.Columns("TSSGSTPer")
            Me.columnTSSGSTAmt = MyBase.Columns("TSSGSTAmt")
            Me.columnTSCGSTPer = MyBase.Columns("TSCGSTPer")
            Me.columnTSCGSTAmt = MyBase.Columns("TSCGSTAmt")
            Me.columnTSIGSTPer = MyBase.Columns("TSIGSTPer")
            Me.columnTSIGSTAmt = MyBase.Columns("TSIGSTAmt")
            Me.columnTSCEssPer = MyBase.Columns("TSCEssPer")
            Me.columnTSCessAmt = MyBase.Columns("TSCessAmt")
            Me.columnTSProfitMargin = MyBase.Columns("TSProfitMargin")
            Me.columnTSProfitMarginVAT = MyBase.Columns("TSProfitMarginVAT")
            Me.columnTSTAXTotal = MyBase.Columns("TSTAXTotal")
            Me.columnTSTransactionType = MyBase.Columns("TSTransactionType")
            Me.columnTSBusinessType = MyBase.Columns("TSBusinessType")
            Me.columnTSDate = MyBase.Columns("TSDate")
            Me.columnTSTaxRate = MyBase.Columns("TSTaxRate")
            Me.columnTSQty = MyBase.Columns("TSQty")
            ' TSUnit is the 32nd column and the last entry in the row builder's value array;
            ' adding a column means updating both in step.
            Me.columnTSUnit = MyBase.Columns("TSUnit")
        End Sub
        
    End Class
    
End Class
