' Moves rows between the PandLAccount table in SQL Server and the typed PandLAccountDataTable, and
' offers per-row insert, update and delete calls. The class builds its SqlConnection,
' SqlDataAdapter and one-entry command array lazily on first access and shares them across every
' method, so the same connection and commands are reused. Fill and GetData run the single SELECT
' held in the command array, and the Update overloads that take tables, data sets or rows let the
' adapter pick INSERT, UPDATE or DELETE from each row's state. The parameterised Insert, Update
' and Delete methods write values into the adapter's command parameters by position and run that
' one command, opening the connection only when it is closed. The Connection and Transaction
' setters push their value into every command so that all statements run on the same connection
' and transaction.
Namespace DordaFenDBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PandLAccountTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the adapter once InitAdapter has built it; code should reach it through the
        ''' Adapter property so the lazy build happens first.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Holds the connection shared by all commands; it stays Nothing until the Connection
        ''' getter or InitConnection creates it from the settings connection string.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the transaction last given to the Transaction setter; only the setter copies it
        ''' onto the commands, so writing this field directly would leave the commands unchanged.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the query commands used by Fill and GetData; InitCommandCollection creates one
        ''' entry, at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Holds whether Fill empties the target table before loading; the constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Creates the component with ClearBeforeFill on; no connection, adapter or command exists
        ''' until a property or method first needs it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With this default, repeated Fill calls replace the table contents instead of merging
            ' into them.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Returns the shared SqlDataAdapter and builds it, with its table mapping and its insert,
        ''' update and delete commands, on the first read, so callers never see Nothing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' InitAdapter reads Me.Connection, so building the adapter also creates the
                ' connection if it does not exist yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Gets or replaces the connection used by every command. Reading it creates the connection
        ''' from the settings connection string on first use; writing it repoints the adapter's
        ''' write commands and all query commands at the new connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the adapter is touched, so if the next line's Adapter
                ' read runs InitAdapter, the commands it creates already take this new connection.
                Me._connection = value
                ' The adapter's SelectCommand is not set here; Fill and GetData assign
                ' CommandCollection(0) to it, and the loop below updates that command.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may call InitCommandCollection, which reads
                ' Me.Connection and so already receives the value stored above; the loop then sets
                ' it again with no change.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets the transaction that every command takes part in. A caller that begins a
        ''' transaction on Connection should assign it here before calling Fill, Update, Insert or
        ''' Delete, because SqlCommand refuses to run on a connection with a pending local
        ''' transaction unless the command carries that transaction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The field is stored first so each command below receives the same object.
                Me._transaction = value
                ' Covers the SELECT in the command array, which Fill and GetData hand to the
                ' adapter as its SelectCommand.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the adapter when needed and never returns Nothing, so
                ' these checks in practice test only the individual commands.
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
        
        ''' <summary>
        ''' Returns the query commands and builds them on first read; Fill and GetData both use
        ''' index 0 of this array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' This lazy build runs when any caller first reads the array, including the
                ' Connection and Transaction setters.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When True, Fill clears the passed table before loading. When False, loaded rows go into
        ''' the existing contents, and a row whose primary key is already there is refreshed in
        ''' place rather than added twice.
        ''' </summary>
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
        
        ''' <summary>
        ''' Builds the adapter with a mapping from query results to the PandLAccount table and with
        ''' the DELETE, INSERT and UPDATE commands that Adapter.Update and the parameterised methods
        ''' run. The parameter order set here is the order that Delete, Insert and Update index by
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitAdapter()
            ' Assigns the field before the mapping and commands are attached.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names the first result set "Table" when no source table is given, so this
            ' mapping sends the SELECT results into the PandLAccount DataTable.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PandLAccount"
            ' Each result column is mapped to a DataTable column of the same name; a renamed
            ' column in the SELECT or the table would need a matching change here.
            tableMapping.ColumnMappings.Add("PandLID", "PandLID")
            tableMapping.ColumnMappings.Add("DrParticularsP", "DrParticularsP")
            tableMapping.ColumnMappings.Add("DrAdjustAmtP", "DrAdjustAmtP")
            tableMapping.ColumnMappings.Add("DrAmtP", "DrAmtP")
            tableMapping.ColumnMappings.Add("CrParticularsP", "CrParticularsP")
            tableMapping.ColumnMappings.Add("CrAdjustAmtP", "CrAdjustAmtP")
            tableMapping.ColumnMappings.Add("CrAmtP", "CrAmtP")
            ' The mapping is also used by Update(dataSet), which passes the "PandLAccount" table
            ' name.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The DELETE uses optimistic concurrency. A row is removed only if its key and every
            ' other column still match the values originally read, so a row changed by someone
            ' else since it was read is left alone and the command affects 0 rows.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each nullable column is tested in two ways, because "column = NULL" is never true in
            ' SQL. For example, if DrAmtP was originally NULL, @IsNull_DrAmtP is 1 and
            ' @Original_DrAmtP is NULL, and the clause holds only while the column is still NULL.
            ' If it was originally 50, @IsNull_DrAmtP is 0 and the clause needs the column to
            ' equal 50.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PandLAccount] WHERE (([PandLID] = @Original_PandLID) AND ((@IsN"& _ 
                "ull_DrParticularsP = 1 AND [DrParticularsP] IS NULL) OR ([DrParticularsP] = @Ori"& _ 
                "ginal_DrParticularsP)) AND ((@IsNull_DrAdjustAmtP = 1 AND [DrAdjustAmtP] IS NULL"& _ 
                ") OR ([DrAdjustAmtP] = @Original_DrAdjustAmtP)) AND ((@IsNull_DrAmtP = 1 AND [Dr"& _ 
                "AmtP] IS NULL) OR ([DrAmtP] = @Original_DrAmtP)) AND ((@IsNull_CrParticularsP = "& _ 
                "1 AND [CrParticularsP] IS NULL) OR ([CrParticularsP] = @Original_CrParticularsP)"& _ 
                ") AND ((@IsNull_CrAdjustAmtP = 1 AND [CrAdjustAmtP] IS NULL) OR ([CrAdjustAmtP] "& _ 
                "= @Original_CrAdjustAmtP)) AND ((@IsNull_CrAmtP = 1 AND [CrAmtP] IS NULL) OR ([C"& _ 
                "rAmtP] = @Original_CrAmtP)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SqlParameter arguments are name, SQL type, size, direction, precision, scale,
            ' source column, row version, null-mapping flag, value and three schema names.
            ' DataRowVersion.Original makes Adapter.Update fill this parameter from the row's
            ' value as it was first loaded.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PandLID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PandLID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The null-mapping flag True makes Adapter.Update set this parameter to 1 when the
            ' row's original value in that column is null and 0 otherwise, which feeds the IS NULL
            ' branch of the WHERE clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DrParticularsP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrParticularsP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrParticularsP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DrAdjustAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAdjustAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAdjustAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DrAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CrParticularsP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrParticularsP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrParticularsP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CrAdjustAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAdjustAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAdjustAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CrAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The INSERT omits PandLID, so the database supplies the key. The SELECT that follows
            ' reads the new row back.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' SCOPE_IDENTITY() returns the identity value created by this INSERT in the current
            ' scope, so the SELECT finds the new row. During Adapter.Update the returned row is
            ' copied into the DataRow, which gives it the server's PandLID in place of its
            ' temporary value.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PandLAccount] ([DrParticularsP], [DrAdjustAmtP], [DrAmtP], [Cr"& _ 
                "ParticularsP], [CrAdjustAmtP], [CrAmtP]) VALUES (@DrParticularsP, @DrAdjustAmtP"& _ 
                ", @DrAmtP, @CrParticularsP, @CrAdjustAmtP, @CrAmtP);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PandLI"& _ 
                "D, DrParticularsP, DrAdjustAmtP, DrAmtP, CrParticularsP, CrAdjustAmtP, CrAmtP FR"& _ 
                "OM PandLAccount WHERE (PandLID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters use DataRowVersion.Current, the values the row holds when it is
            ' saved.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrParticularsP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAdjustAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrParticularsP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAdjustAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The UPDATE sets all six non-key columns from current values, guarded by the same
            ' original-value WHERE clause as the DELETE, and then reselects the row.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The trailing SELECT filters on @PandLID, the row's current key, so the refreshed
            ' values are copied back into the DataRow after the update.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PandLAccount] SET [DrParticularsP] = @DrParticularsP, [DrAdjustAmtP"& _ 
                "] = @DrAdjustAmtP, [DrAmtP] = @DrAmtP, [CrParticularsP] = @CrParticularsP, [CrAd"& _ 
                "justAmtP] = @CrAdjustAmtP, [CrAmtP] = @CrAmtP WHERE (([PandLID] = @Original_PandL"& _ 
                "ID) AND ((@IsNull_DrParticularsP = 1 AND [DrParticularsP] IS NULL) OR ([DrPartic"& _ 
                "ularsP] = @Original_DrParticularsP)) AND ((@IsNull_DrAdjustAmtP = 1 AND [DrAdjus"& _ 
                "tAmtP] IS NULL) OR ([DrAdjustAmtP] = @Original_DrAdjustAmtP)) AND ((@IsNull_DrAm"& _ 
                "tP = 1 AND [DrAmtP] IS NULL) OR ([DrAmtP] = @Original_DrAmtP)) AND ((@IsNull_CrP"& _ 
                "articularsP = 1 AND [CrParticularsP] IS NULL) OR ([CrParticularsP] = @Original_C"& _ 
                "rParticularsP)) AND ((@IsNull_CrAdjustAmtP = 1 AND [CrAdjustAmtP] IS NULL) OR (["& _ 
                "CrAdjustAmtP] = @Original_CrAdjustAmtP)) AND ((@IsNull_CrAmtP = 1 AND [CrAmtP] I"& _ 
                "S NULL) OR ([CrAmtP] = @Original_CrAmtP)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PandLID, DrParti"& _ 
                "cularsP, DrAdjustAmtP, DrAmtP, CrParticularsP, CrAdjustAmtP, CrAmtP FROM PandLAc"& _ 
                "count WHERE (PandLID = @PandLID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 5 hold the new column values in SET order; the Update method writes
            ' to them by these positions.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrParticularsP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAdjustAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrParticularsP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAdjustAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAmtP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Parameter 6 is the original key, and parameters 7 to 18 are IsNull and Original
            ' pairs in the same column order as the DELETE command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PandLID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PandLID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DrParticularsP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrParticularsP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrParticularsP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DrAdjustAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAdjustAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAdjustAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DrAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DrAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CrParticularsP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrParticularsP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrParticularsP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrParticularsP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CrAdjustAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAdjustAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrAdjustAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAdjustAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CrAmtP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAmtP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrAmtP", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrAmtP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Parameter 19 is the current key used only by the trailing SELECT; it is the only
            ' parameter here with a fixed size of 4, the byte width of an int.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PandLID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PandLID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the shared connection and reads its connection string from the
        ''' DordaFenDBConnectionString application setting; the connection is not opened here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Editing that setting changes the database every adapter command uses, because all
            ' commands share this one connection.
            Me._connection.ConnectionString = My.MySettings.Default.DordaFenDBConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds a one-entry array holding the SELECT that reads all seven PandLAccount columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic, (0) is the upper bound, so this array has exactly one element.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The query has no WHERE clause, so Fill and GetData always load every row of the
            ' table.
            Me._commandCollection(0).CommandText = "SELECT PandLID, DrParticularsP, DrAdjustAmtP, DrAmtP, CrParticularsP, CrAdjustAmt"& _ 
                "P, CrAmtP FROM dbo.PandLAccount"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads every PandLAccount row into the given table and returns how many rows were added
        ''' or refreshed. The adapter opens the connection if it is closed and restores its previous
        ''' state afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.PandLAccountDataTable) As Integer
            ' The query command is assigned on every call so the adapter always runs index 0, even
            ' if other code has changed SelectCommand.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill False, rows already in the table stay, and loaded rows with a
            ' matching primary key replace their values instead of being duplicated.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' A Nothing table raises an exception from the adapter before any query runs.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new PandLAccountDataTable with every row loaded. ClearBeforeFill has no effect
        ''' here because the table starts empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.PandLAccountDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A fresh table on each call means that changes made to a previously returned table
            ' are not visible here.
            Dim dataTable As DordaFenDBDataSet.PandLAccountDataTable = New DordaFenDBDataSet.PandLAccountDataTable()
            ' The row count returned by Fill is not used; callers can read the table's Rows.Count
            ' instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Saves every changed row in the table. The adapter runs INSERT for Added rows, UPDATE for
        ''' Modified rows and DELETE for Deleted rows, and returns the number of rows it saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.PandLAccountDataTable) As Integer
            ' If an UPDATE or DELETE affects 0 rows because the database row no longer matches the
            ' original values, the adapter raises a DBConcurrencyException and stops, unless its
            ' ContinueUpdateOnError is set.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves the changed rows of the data set's PandLAccount table in the same way as the table
        ''' overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            ' The "PandLAccount" name here must match the DataSetTable name in the mapping built
            ' in InitAdapter, or no mapping is found.
            Return Me.Adapter.Update(dataSet, "PandLAccount")
        End Function
        
        ''' <summary>
        ''' Saves a single row by wrapping it in a one-element array. The row must belong to a table
        ''' whose columns match the source column names used by the commands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' A row in the Unchanged state causes no command to run, and the call returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves exactly the given rows, which lets a caller save a chosen subset, for example only
        ''' the rows returned by the table's GetChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are saved in array order, so a parent-child ordering, if needed, is the
            ' caller's responsibility.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes a row by key, but only while every stored column still equals the original
        ''' values passed in. It returns the number of rows deleted: 1 on a match, or 0 if the row
        ''' is gone or has changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_PandLID As Integer, ByVal Original_DrParticularsP As String, ByVal Original_DrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal Original_DrAmtP As Global.System.Nullable(Of Decimal), ByVal Original_CrParticularsP As String, ByVal Original_CrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal Original_CrAmtP As Global.System.Nullable(Of Decimal)) As Integer
            ' Positions 0 to 12 follow the order in which InitAdapter added the DELETE parameters;
            ' inserting or reordering a parameter there would shift every index used here.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PandLID,Integer)
            ' A Nothing string counts as an original NULL. The flag 1 selects the IS NULL branch,
            ' and DBNull is sent as the compared value; a non-Nothing string sets flag 0 and
            ' compares by equality.
            If (Original_DrParticularsP Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DrParticularsP,String)
            End If
            ' Nullable decimals use HasValue; the flag values are reversed compared with the
            ' string checks above because the test asks for presence rather than absence. For
            ' example, Original_DrAmtP = 12.50 sends 0 and 12.50, while an empty value sends 1 and
            ' DBNull.
            If (Original_DrAdjustAmtP.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_DrAmtP.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DrAmtP.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_CrParticularsP Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CrParticularsP,String)
            End If
            If (Original_CrAdjustAmtP.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_CrAmtP.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CrAmtP.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' The state is captured before opening so the Finally block can restore it. A
            ' connection the caller opened, for example to hold a transaction across several
            ' calls, is left open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Masking with Open treats any state without the Open flag, such as Closed, as needing
            ' Open; an already-open connection is reused as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' ExecuteNonQuery returns the rows affected by the DELETE; an exception from it still
            ' reaches the Finally block, so the connection is closed again.
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only when this method opened it from Closed; otherwise
                ' it keeps the state the caller left it in.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row from the six column values and returns the number of rows inserted.
        ''' PandLID is assigned by the database and is not returned here, because the trailing
        ''' SELECT's row is not read by ExecuteNonQuery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DrParticularsP As String, ByVal DrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal DrAmtP As Global.System.Nullable(Of Decimal), ByVal CrParticularsP As String, ByVal CrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal CrAmtP As Global.System.Nullable(Of Decimal)) As Integer
            ' Each Nothing string or empty Nullable becomes DBNull, so the column is stored as
            ' NULL instead of an empty string or zero.
            If (DrParticularsP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DrParticularsP,String)
            End If
            If (DrAdjustAmtP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DrAmtP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DrAmtP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CrParticularsP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CrParticularsP,String)
            End If
            If (CrAdjustAmtP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CrAmtP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CrAmtP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' This follows the same open-only-if-closed and restore-in-Finally pattern as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The result counts rows inserted, normally 1. A failing INSERT, for example a NOT
                ' NULL column given DBNull, raises a SqlException after the Finally block has run.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Updates the row whose stored values still equal the Original_ arguments, setting its six
        ''' non-key columns to the new values, and returns the rows affected: 1 on a match, 0 if the
        ''' row was changed or deleted in the meantime. PandLID is passed only to the trailing
        ''' SELECT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DrParticularsP As String, ByVal DrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal DrAmtP As Global.System.Nullable(Of Decimal), ByVal CrParticularsP As String, ByVal CrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal CrAmtP As Global.System.Nullable(Of Decimal), ByVal Original_PandLID As Integer, ByVal Original_DrParticularsP As String, ByVal Original_DrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal Original_DrAmtP As Global.System.Nullable(Of Decimal), ByVal Original_CrParticularsP As String, ByVal Original_CrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal Original_CrAmtP As Global.System.Nullable(Of Decimal), ByVal PandLID As Integer) As Integer
            ' Positions 0 to 5 receive the new values in the SET order of the command; Nothing or
            ' an empty value is written as NULL.
            If (DrParticularsP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DrParticularsP,String)
            End If
            If (DrAdjustAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DrAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DrAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CrParticularsP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CrParticularsP,String)
            End If
            If (CrAdjustAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CrAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CrAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' Position 6 is the original key that the WHERE clause must match.
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_PandLID,Integer)
            ' Positions 7 to 18 are the IsNull and Original pairs, filled with the same 1/DBNull
            ' or 0/value rule as the Delete method.
            If (Original_DrParticularsP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_DrParticularsP,String)
            End If
            If (Original_DrAdjustAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_DrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_DrAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_DrAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_CrParticularsP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_CrParticularsP,String)
            End If
            If (Original_CrAdjustAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CrAdjustAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_CrAmtP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CrAmtP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' Position 19 feeds only the SELECT after the UPDATE; it does not change the key,
            ' because the SET list does not include PandLID.
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PandLID,Integer)
            ' The connection handling matches Delete and Insert: open only if closed, and close
            ' again in Finally only if this call opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Overload for callers that do not pass a separate current key; it forwards every argument
        ''' and reuses Original_PandLID as the current key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DrParticularsP As String, ByVal DrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal DrAmtP As Global.System.Nullable(Of Decimal), ByVal CrParticularsP As String, ByVal CrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal CrAmtP As Global.System.Nullable(Of Decimal), ByVal Original_PandLID As Integer, ByVal Original_DrParticularsP As String, ByVal Original_DrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal Original_DrAmtP As Global.System.Nullable(Of Decimal), ByVal Original_CrParticularsP As String, ByVal Original_CrAdjustAmtP As Global.System.Nullable(Of Decimal), ByVal Original_CrAmtP As Global.System.Nullable(Of Decimal)) As Integer
            ' The last argument repeats Original_PandLID, so the trailing SELECT reads back the
            ' same row that the WHERE clause matched; PandLID cannot change through this call.
            Return Me.Update(DrParticularsP, DrAdjustAmtP, DrAmtP, CrParticularsP, CrAdjustAmtP, CrAmtP, Original_PandLID, Original_DrParticularsP, Original_DrAdjustAmtP, Original_DrAmtP, Original_CrParticularsP, Original_CrAdjustAmtP, Original_CrAmtP, Original_PandLID)
        End Function
    End Class
    
End Namespace
