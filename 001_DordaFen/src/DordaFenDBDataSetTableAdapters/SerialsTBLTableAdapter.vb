' Reads and writes the SerialsTBL table of a SQL Server database through one component that wraps
' a SqlDataAdapter, a shared SqlConnection and a one-element array holding a single SELECT
' command. The adapter, the connection and the command array are each built on first use of their
' properties. InitAdapter reads its connection through the Connection property, so every command
' shares the same connection. Fill and GetData load rows into the typed SerialsTBLDataTable
' through that SELECT. The Update overloads that take tables, data sets or rows hand changed rows
' to the adapter, while Delete, Insert and the parameter-list Update fill one command's parameters
' by position and run it directly. Deletes and updates must match the key and every original
' column value, so a row changed elsewhere since it was read is left alone and zero rows are
' reported.
Namespace DordaFenDBDataSetTableAdapters
	''' <summary>
	''' A Component marked with DataObjectAttribute, so data-binding tools offer its methods that
	''' carry DataObjectMethodAttribute as the select, fill, insert, update and delete operations
	''' for SerialsTBL.
	''' </summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
		", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class SerialsTBLTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		''' <summary>
		''' Holds the insert, update and delete commands plus the table mapping; it has no select
		''' command of its own until Fill or GetData installs CommandCollection(0).
		''' </summary>
		Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
		
		''' <summary>
		''' Shared by every command; it is changed only through the Connection property, so all
		''' commands switch together, or it is created from application settings on first read.
		''' </summary>
		Private _connection As Global.System.Data.SqlClient.SqlConnection
		
		''' <summary>
		''' The transaction last given to the Transaction setter; the getter returns this field and
		''' does not read it back from the commands.
		''' </summary>
		Private _transaction As Global.System.Data.SqlClient.SqlTransaction
		
		''' <summary>
		''' Array of select queries; index 0 is the full-table SELECT that Fill and GetData use.
		''' </summary>
		Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
		
		''' <summary>
		''' When True, Fill empties the target table before loading rows into it.
		''' </summary>
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Public Sub New()
			MyBase.New
			' Defaults to clearing, so calling Fill again on the same table replaces its rows
			' instead of merging into them.
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
			Get
				' InitAdapter in turn reads Connection, so the first use of Adapter can also
				' create the connection.
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		''' <summary>
		''' Friend access lets other code in the assembly swap the connection, for example to share
		''' one open connection among several adapters.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
			Get
				' The connection is only built here, not opened; each command method and the
				' adapter open it when they need it.
				If (Me._connection Is Nothing) Then
					Me.InitConnection
				End If
				Return Me._connection
			End Get
			Set
				' The field is stored before Adapter is touched: reading Adapter may run
				' InitAdapter, which reads Connection and then already receives the new value.
				Me._connection = value
				' Every existing write command is pointed at the new connection, so none keeps
				' running against the old one.
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				Dim i As Integer = 0
				' This also covers CommandCollection(0), which Fill and GetData install as the
				' adapter's select command, so reads follow the new connection too.
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		''' <summary>
		''' Set this before calling Fill, an Update overload or Delete or Insert to run them inside
		''' the given transaction; setting Nothing detaches every command from any transaction.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
			Get
				Return Me._transaction
			End Get
			Set
				' SqlClient refuses to run a command whose transaction belongs to a different
				' connection, so the transaction must come from the connection these commands use.
				Me._transaction = value
				Dim i As Integer = 0
				' Reading CommandCollection and Adapter here builds them if they do not exist yet,
				' so every command is enlisted even on a fresh instance.
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				' The three write commands are enlisted one by one; the select command is already
				' handled through the command array above.
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
					Me.Adapter.DeleteCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
					Me.Adapter.InsertCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
					Me.Adapter.UpdateCommand.Transaction = Me._transaction
				End If
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
			Get
				' The array is built once; later changes to Connection and Transaction are applied
				' to these same entries.
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Private Sub InitAdapter()
			' The parameter order added below is read by index in Delete, Insert and the
			' parameter-list Update, so reordering any Parameters.Add call changes which value
			' lands in which SQL parameter.
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
			' Maps the adapter's default result name "Table" onto the SerialsTBL data table, with
			' each column mapped to the same name, so Fill writes into the typed table's columns.
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "SerialsTBL"
			tableMapping.ColumnMappings.Add("SLID", "SLID")
			tableMapping.ColumnMappings.Add("ItemCodeStatus", "ItemCodeStatus")
			tableMapping.ColumnMappings.Add("ItemCodePrefix", "ItemCodePrefix")
			tableMapping.ColumnMappings.Add("ItemCodeStarting", "ItemCodeStarting")
			tableMapping.ColumnMappings.Add("BarcodeStatus", "BarcodeStatus")
			tableMapping.ColumnMappings.Add("BarcodePrefix", "BarcodePrefix")
			tableMapping.ColumnMappings.Add("BarcodeStaring", "BarcodeStaring")
			tableMapping.ColumnMappings.Add("ItemCodeAvoidSpecialChar", "ItemCodeAvoidSpecialChar")
			Me._adapter.TableMappings.Add(tableMapping)
			' Delete and Update use optimistic concurrency: their WHERE clause requires the key
			' and every original column value to still match what was read.
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			' Each nullable column is tested as (@IsNull_X = 1 AND X IS NULL) OR (X = @Original_X)
			' because X = NULL is never true in SQL. For example, an original ItemCodePrefix of
			' null gives a flag of 1 and matches only a NULL column, while an original "AB" gives
			' a flag of 0 and matches only where the column equals "AB".
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SerialsTBL] WHERE (([SLID] = @Original_SLID) AND ((@IsNull_ItemCo"& _ 
				"deStatus = 1 AND [ItemCodeStatus] IS NULL) OR ([ItemCodeStatus] = @Original_Ite"& _ 
				"mCodeStatus)) AND ((@IsNull_ItemCodePrefix = 1 AND [ItemCodePrefix] IS NULL) OR"& _ 
				" ([ItemCodePrefix] = @Original_ItemCodePrefix)) AND ((@IsNull_ItemCodeStarting ="& _ 
				" 1 AND [ItemCodeStarting] IS NULL) OR ([ItemCodeStarting] = @Original_ItemCodeSt"& _ 
				"arting)) AND ((@IsNull_BarcodeStatus = 1 AND [BarcodeStatus] IS NULL) OR ([Barco"& _ 
				"deStatus] = @Original_BarcodeStatus)) AND ((@IsNull_BarcodePrefix = 1 AND [Barco"& _ 
				"dePrefix] IS NULL) OR ([BarcodePrefix] = @Original_BarcodePrefix)) AND ((@IsNull"& _ 
				"_BarcodeStaring = 1 AND [BarcodeStaring] IS NULL) OR ([BarcodeStaring] = @Origin"& _ 
				"al_BarcodeStaring)) AND ((@IsNull_ItemCodeAvoidSpecialChar = 1 AND [ItemCodeAvoi"& _ 
				"dSpecialChar] IS NULL) OR ([ItemCodeAvoidSpecialChar] = @Original_ItemCodeAvoidS"& _ 
				"pecialChar)))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			' Parameters whose sourceColumnNullMapping argument is True are the IsNull flags: when
			' the adapter fills them from a row it supplies 1 if the original value is null and 0
			' otherwise. The others take the Original version of the named column, and a size of 0
			' lets the size follow the value.
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SLID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SLID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			' After the key at index 0, the parameters come in pairs of flag then value at indexes
			' 1 and 2, 3 and 4, up to 13 and 14.
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodeStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodePrefix", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodePrefix", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodePrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodeStarting", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStarting", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodeStarting", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStarting", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BarcodeStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarcodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BarcodePrefix", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodePrefix", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarcodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodePrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BarcodeStaring", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStaring", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarcodeStaring", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStaring", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodeAvoidSpecialChar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeAvoidSpecialChar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodeAvoidSpecialChar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeAvoidSpecialChar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			' SLID is left out of the INSERT because the database assigns it. The trailing SELECT
			' reads the new row back by SCOPE_IDENTITY(), the identity created in the same scope,
			' so the adapter can copy the generated SLID into the DataRow.
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			' The CR LF between the statements only separates the INSERT and the SELECT inside the
			' single batch this command sends.
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [SerialsTBL] ([ItemCodeStatus], [ItemCodePrefix], [ItemCodeStarting]"& _ 
				", [BarcodeStatus], [BarcodePrefix], [BarcodeStaring], [ItemCodeAvoidSpecialChar]"& _ 
				") VALUES (@ItemCodeStatus, @ItemCodePrefix, @ItemCodeStarting, @BarcodeStatus, @"& _ 
				"BarcodePrefix, @BarcodeStaring, @ItemCodeAvoidSpecialChar);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT SLID,"& _ 
				" ItemCodeStatus, ItemCodePrefix, ItemCodeStarting, BarcodeStatus, BarcodePrefix,"& _ 
				" BarcodeStaring, ItemCodeAvoidSpecialChar FROM SerialsTBL WHERE (SLID = SCOPE_ID"& _ 
				"ENTITY())"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			' Insert parameters take the Current row version; indexes 0 to 6 follow the column
			' order of the INSERT list, which the Insert method relies on.
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodeStarting", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStarting", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarcodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarcodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarcodeStaring", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStaring", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodeAvoidSpecialChar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeAvoidSpecialChar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			' The update sets all seven non-key columns from Current values but filters on
			' Original values, then reselects the row by @SLID so the adapter can refresh it.
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [SerialsTBL] SET [ItemCodeStatus] = @ItemCodeStatus, [ItemCodePrefix] = @"& _ 
				"ItemCodePrefix, [ItemCodeStarting] = @ItemCodeStarting, [BarcodeStatus] = @Barco"& _ 
				"deStatus, [BarcodePrefix] = @BarcodePrefix, [BarcodeStaring] = @BarcodeStaring, "& _ 
				"[ItemCodeAvoidSpecialChar] = @ItemCodeAvoidSpecialChar WHERE (([SLID] = @Origina"& _ 
				"l_SLID) AND ((@IsNull_ItemCodeStatus = 1 AND [ItemCodeStatus] IS NULL) OR ([Item"& _ 
				"CodeStatus] = @Original_ItemCodeStatus)) AND ((@IsNull_ItemCodePrefix = 1 AND [I"& _ 
				"temCodePrefix] IS NULL) OR ([ItemCodePrefix] = @Original_ItemCodePrefix)) AND (("& _ 
				"@IsNull_ItemCodeStarting = 1 AND [ItemCodeStarting] IS NULL) OR ([ItemCodeStarti"& _ 
				"ng] = @Original_ItemCodeStarting)) AND ((@IsNull_BarcodeStatus = 1 AND [BarcodeS"& _ 
				"tatus] IS NULL) OR ([BarcodeStatus] = @Original_BarcodeStatus)) AND ((@IsNull_Ba"& _ 
				"rcodePrefix = 1 AND [BarcodePrefix] IS NULL) OR ([BarcodePrefix] = @Original_Bar"& _ 
				"codePrefix)) AND ((@IsNull_BarcodeStaring = 1 AND [BarcodeStaring] IS NULL) OR ("& _ 
				"[BarcodeStaring] = @Original_BarcodeStaring)) AND ((@IsNull_ItemCodeAvoidSpecial"& _ 
				"Char = 1 AND [ItemCodeAvoidSpecialChar] IS NULL) OR ([ItemCodeAvoidSpecialChar] "& _ 
				"= @Original_ItemCodeAvoidSpecialChar)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT SLID, I"& _ 
				"temCodeStatus, ItemCodePrefix, ItemCodeStarting, BarcodeStatus, BarcodePrefix, B"& _ 
				"arcodeStaring, ItemCodeAvoidSpecialChar FROM SerialsTBL WHERE (SLID = @SLID)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			' Indexes 0 to 6 are the new values, 7 is @Original_SLID, 8 to 21 are flag and
			' original-value pairs, and 22 is @SLID; the parameter-list Update writes into this
			' layout.
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodeStarting", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStarting", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarcodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarcodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodePrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarcodeStaring", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStaring", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCodeAvoidSpecialChar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeAvoidSpecialChar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SLID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SLID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodeStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodePrefix", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodePrefix", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodePrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodeStarting", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStarting", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodeStarting", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeStarting", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BarcodeStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarcodeStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BarcodePrefix", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodePrefix", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarcodePrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodePrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BarcodeStaring", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStaring", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarcodeStaring", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarcodeStaring", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemCodeAvoidSpecialChar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeAvoidSpecialChar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCodeAvoidSpecialChar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCodeAvoidSpecialChar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			' @SLID takes the Current key and is read only by the trailing SELECT, so the
			' refreshed row is the one just written.
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SLID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SLID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Private Sub InitConnection()
			' The connection string comes from the application settings entry
			' DordaFenDBConnectionString, and the connection is not opened here.
			Me._connection = New Global.System.Data.SqlClient.SqlConnection()
			Me._connection.ConnectionString = My.MySettings.Default.DordaFenDBConnectionString
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
		Private Sub InitCommandCollection()
			' An upper bound of 0 makes a one-element array, so CommandCollection.Length is 1.
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			' There is no WHERE clause, so Fill and GetData always load the whole table in
			' whatever order the server returns.
			Me._commandCollection(0).CommandText = "SELECT SLID, ItemCodeStatus, ItemCodePrefix, ItemCodeStarting, BarcodeStatus, Ba"& _ 
				"rcodePrefix, BarcodeStaring, ItemCodeAvoidSpecialChar FROM SerialsTBL"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.SerialsTBLDataTable) As Integer
			' The select command is installed on every call, so reads always use the command held
			' in CommandCollection with its current connection and transaction.
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			' With ClearBeforeFill False, rows are added to what the table already holds; if the
			' table defines a primary key, rows with a matching key are refreshed instead of
			' duplicated.
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			' Returns the number of rows added or refreshed; the adapter opens a closed connection
			' for the read and closes it again afterwards.
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As DordaFenDBDataSet.SerialsTBLDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			' A fresh table is created on each call, so ClearBeforeFill has no effect here and the
			' caller owns the result.
			Dim dataTable As DordaFenDBDataSet.SerialsTBLDataTable = New DordaFenDBDataSet.SerialsTBLDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.SerialsTBLDataTable) As Integer
			' Runs InsertCommand, UpdateCommand or DeleteCommand for each added, modified or
			' deleted row and returns the total rows affected. A row whose concurrency check
			' matches nothing raises DBConcurrencyException and, by default, stops the remaining
			' rows.
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
			' Only the SerialsTBL table inside the data set is saved; its other tables are ignored
			' by this call.
			Return Me.Adapter.Update(dataSet, "SerialsTBL")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			' Wraps the single row in an array so it goes through the same path as the array
			' overload.
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			' Rows left unchanged since the last AcceptChanges are skipped; the rest are written
			' with the same per-state commands as the table overload.
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_SLID As Integer, ByVal Original_ItemCodeStatus As String, ByVal Original_ItemCodePrefix As String, ByVal Original_ItemCodeStarting As String, ByVal Original_BarcodeStatus As String, ByVal Original_BarcodePrefix As String, ByVal Original_BarcodeStaring As String, ByVal Original_ItemCodeAvoidSpecialChar As String) As Integer
			' The key goes to index 0, and each later column fills a flag and a value at the
			' positions set up in InitAdapter.
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_SLID,Integer)
			' A Nothing original value means the stored column must be NULL, so the flag is 1 and
			' the value is DBNull; a non-null value sets the flag to 0 and compares by equality.
			' For example, Original_ItemCodeStatus = "X" gives parameters 1 and 2 the values 0 and
			' "X".
			If (Original_ItemCodeStatus Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ItemCodeStatus,String)
			End If
			If (Original_ItemCodePrefix Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ItemCodePrefix,String)
			End If
			If (Original_ItemCodeStarting Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ItemCodeStarting,String)
			End If
			If (Original_BarcodeStatus Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_BarcodeStatus,String)
			End If
			If (Original_BarcodePrefix Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_BarcodePrefix,String)
			End If
			If (Original_BarcodeStaring Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_BarcodeStaring,String)
			End If
			If (Original_ItemCodeAvoidSpecialChar Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ItemCodeAvoidSpecialChar,String)
			End If
			' The prior state is recorded so the connection is closed afterwards only if this
			' method opened it; a connection the caller opened, for example for a transaction,
			' stays open.
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			' State is a flags value, so Open is tested by masking rather than by equality.
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				' Returns the rows affected: 1 when the row matched every original value, 0 when
				' it was changed or removed since it was read, with no exception raised for 0.
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				' The Finally block runs even when ExecuteNonQuery throws, so a connection opened
				' here is not left open.
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal ItemCodeStatus As String, ByVal ItemCodePrefix As String, ByVal ItemCodeStarting As String, ByVal BarcodeStatus As String, ByVal BarcodePrefix As String, ByVal BarcodeStaring As String, ByVal ItemCodeAvoidSpecialChar As String) As Integer
			' Nothing is sent as DBNull so the column is stored as NULL; whether NULL is accepted
			' is left to the database's own column rules.
			If (ItemCodeStatus Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(ItemCodeStatus,String)
			End If
			If (ItemCodePrefix Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemCodePrefix,String)
			End If
			If (ItemCodeStarting Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemCodeStarting,String)
			End If
			If (BarcodeStatus Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(BarcodeStatus,String)
			End If
			If (BarcodePrefix Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(BarcodePrefix,String)
			End If
			If (BarcodeStaring Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(BarcodeStaring,String)
			End If
			If (ItemCodeAvoidSpecialChar Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(ItemCodeAvoidSpecialChar,String)
			End If
			' The connection is opened and restored with the same pattern as in Delete.
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				' ExecuteNonQuery does not read the rows of the trailing SELECT, so the new SLID
				' is not returned; the result is the count of inserted rows.
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal ItemCodeStatus As String, ByVal ItemCodePrefix As String, ByVal ItemCodeStarting As String, ByVal BarcodeStatus As String, ByVal BarcodePrefix As String, ByVal BarcodeStaring As String, ByVal ItemCodeAvoidSpecialChar As String, ByVal Original_SLID As Integer, ByVal Original_ItemCodeStatus As String, ByVal Original_ItemCodePrefix As String, ByVal Original_ItemCodeStarting As String, ByVal Original_BarcodeStatus As String, ByVal Original_BarcodePrefix As String, ByVal Original_BarcodeStaring As String, ByVal Original_ItemCodeAvoidSpecialChar As String, ByVal SLID As Integer) As Integer
			' New values fill indexes 0 to 6 and become DBNull when Nothing, with no flag, because
			' the SET clause needs no null test.
			If (ItemCodeStatus Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ItemCodeStatus,String)
			End If
			If (ItemCodePrefix Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemCodePrefix,String)
			End If
			If (ItemCodeStarting Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemCodeStarting,String)
			End If
			If (BarcodeStatus Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BarcodeStatus,String)
			End If
			If (BarcodePrefix Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BarcodePrefix,String)
			End If
			If (BarcodeStaring Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(BarcodeStaring,String)
			End If
			If (ItemCodeAvoidSpecialChar Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ItemCodeAvoidSpecialChar,String)
			End If
			' The original key sits at index 7, and the flag and value pairs start at 8, each
			' seven positions later than in Delete.
			Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_SLID,Integer)
			' Same null rule as in Delete: Nothing sets the flag to 1 and the value to DBNull so
			' only a NULL column matches, and any other value sets the flag to 0.
			If (Original_ItemCodeStatus Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ItemCodeStatus,String)
			End If
			If (Original_ItemCodePrefix Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ItemCodePrefix,String)
			End If
			If (Original_ItemCodeStarting Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ItemCodeStarting,String)
			End If
			If (Original_BarcodeStatus Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_BarcodeStatus,String)
			End If
			If (Original_BarcodePrefix Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_BarcodePrefix,String)
			End If
			If (Original_BarcodeStaring Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_BarcodeStaring,String)
			End If
			If (Original_ItemCodeAvoidSpecialChar Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_ItemCodeAvoidSpecialChar,String)
			End If
			' Index 22 is read only by the trailing SELECT, whose rows ExecuteNonQuery does not
			' read; the SET clause never changes the key.
			Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SLID,Integer)
			' The connection is opened only if needed and closed afterwards only if it was closed
			' before, as in Delete and Insert.
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				' Returns 1 when the original values still matched and 0 otherwise; as with
				' Delete, a 0 is returned rather than thrown.
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal ItemCodeStatus As String, ByVal ItemCodePrefix As String, ByVal ItemCodeStarting As String, ByVal BarcodeStatus As String, ByVal BarcodePrefix As String, ByVal BarcodeStaring As String, ByVal ItemCodeAvoidSpecialChar As String, ByVal Original_SLID As Integer, ByVal Original_ItemCodeStatus As String, ByVal Original_ItemCodePrefix As String, ByVal Original_ItemCodeStarting As String, ByVal Original_BarcodeStatus As String, ByVal Original_BarcodePrefix As String, ByVal Original_BarcodeStaring As String, ByVal Original_ItemCodeAvoidSpecialChar As String) As Integer
			' Passes Original_SLID again as the final SLID argument, so the row's key is treated
			' as unchanged and the trailing SELECT looks up the same row.
			Return Me.Update(ItemCodeStatus, ItemCodePrefix, ItemCodeStarting, BarcodeStatus, BarcodePrefix, BarcodeStaring, ItemCodeAvoidSpecialChar, Original_SLID, Original_ItemCodeStatus, Original_ItemCodePrefix, Original_ItemCodeStarting, Original_BarcodeStatus, Original_BarcodePrefix, Original_BarcodeStaring, Original_ItemCodeAvoidSpecialChar, Original_SLID)
		End Function
	End Class
	
End Namespace
