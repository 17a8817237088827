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
    Public Class WIPNotesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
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
                Me._connection = value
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
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "WIPNotes"
            tableMapping.ColumnMappings.Add("WIPNoteID", "WIPNoteID")
            tableMapping.ColumnMappings.Add("WIPNoteNo", "WIPNoteNo")
            tableMapping.ColumnMappings.Add("WIPNoteBranch", "WIPNoteBranch")
            tableMapping.ColumnMappings.Add("WIPNoteDatetime", "WIPNoteDatetime")
            tableMapping.ColumnMappings.Add("WIPNoteUser", "WIPNoteUser")
            tableMapping.ColumnMappings.Add("WIPNoteAction", "WIPNoteAction")
            tableMapping.ColumnMappings.Add("WIPNoteDetails", "WIPNoteDetails")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[WIPNotes] WHERE (([WIPNoteID] = @Original_WIPNoteID) AND ([WIP"& _ 
                "NoteNo] = @Original_WIPNoteNo) AND ([WIPNoteBranch] = @Original_WIPNoteBranch) A"& _ 
                "ND ([WIPNoteDatetime] = @Original_WIPNoteDatetime) AND ([WIPNoteUser] = @Origina"& _ 
                "l_WIPNoteUser) AND ([WIPNoteAction] = @Original_WIPNoteAction))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteDatetime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteDatetime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteAction", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteAction", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[WIPNotes] ([WIPNoteNo], [WIPNoteBranch], [WIPNoteDatetime], [W"& _ 
                "IPNoteUser], [WIPNoteAction], [WIPNoteDetails]) VALUES (@WIPNoteNo, @WIPNoteBran"& _ 
                "ch, @WIPNoteDatetime, @WIPNoteUser, @WIPNoteAction, @WIPNoteDetails);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT WIPNoteID, WIPN"& _ 
                "oteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNoteAction, WIPNoteDetail"& _ 
                "s FROM WIPNotes WHERE (WIPNoteID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteDatetime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteDatetime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteAction", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteAction", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteDetails", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteDetails", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[WIPNotes] SET [WIPNoteNo] = @WIPNoteNo, [WIPNoteBranch] = @WIPNoteB"& _ 
                "ranch, [WIPNoteDatetime] = @WIPNoteDatetime, [WIPNoteUser] = @WIPNoteUser, [WIPN"& _ 
                "oteAction] = @WIPNoteAction, [WIPNoteDetails] = @WIPNoteDetails WHERE (([WIPNote"& _ 
                "ID] = @Original_WIPNoteID) AND ([WIPNoteNo] = @Original_WIPNoteNo) AND ([WIPNote"& _ 
                "Branch] = @Original_WIPNoteBranch) AND ([WIPNoteDatetime] = @Original_WIPNoteDat"& _ 
                "etime) AND ([WIPNoteUser] = @Original_WIPNoteUser) AND ([WIPNoteAction] = @Origi"& _ 
                "nal_WIPNoteAction));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT WIPNoteID, WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNot"& _ 
                "eUser, WIPNoteAction, WIPNoteDetails FROM WIPNotes WHERE (WIPNoteID = @WIPNoteID"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteDatetime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteDatetime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteAction", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteAction", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteDetails", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteDetails", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteDatetime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteDatetime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WIPNoteAction", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteAction", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DordaFenDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT WIPNoteID, WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNote"& _ 
                "Action, WIPNoteDetails FROM dbo.WIPNotes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT WIPNoteID, WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNote"& _ 
                "Action, WIPNoteDetails FROM dbo.WIPNotes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (WIPNoteNo = @WIPNoteNo) AND (WIPN"& _ 
                "oteBranch = @WIPNoteBranch)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteNo", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WIPNoteBranch", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "WIPNoteBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.WIPNotesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.WIPNotesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.WIPNotesDataTable = New DordaFenDBDataSet.WIPNotesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByWIPNoBranch(ByVal dataTable As DordaFenDBDataSet.WIPNotesDataTable, ByVal WIPNoteNo As String, ByVal WIPNoteBranch As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (WIPNoteNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(WIPNoteNo,String)
            End If
            If (WIPNoteBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteBranch")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(WIPNoteBranch,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.WIPNotesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "WIPNotes")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_WIPNoteID As Integer, ByVal Original_WIPNoteNo As String, ByVal Original_WIPNoteBranch As String, ByVal Original_WIPNoteDatetime As String, ByVal Original_WIPNoteUser As String, ByVal Original_WIPNoteAction As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_WIPNoteID,Integer)
            If (Original_WIPNoteNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_WIPNoteNo,String)
            End If
            If (Original_WIPNoteBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteBranch")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_WIPNoteBranch,String)
            End If
            If (Original_WIPNoteDatetime Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteDatetime")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_WIPNoteDatetime,String)
            End If
            If (Original_WIPNoteUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteUser")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_WIPNoteUser,String)
            End If
            If (Original_WIPNoteAction Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteAction")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_WIPNoteAction,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal WIPNoteNo As String, ByVal WIPNoteBranch As String, ByVal WIPNoteDatetime As String, ByVal WIPNoteUser As String, ByVal WIPNoteAction As String, ByVal WIPNoteDetails As String) As Integer
            If (WIPNoteNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(WIPNoteNo,String)
            End If
            If (WIPNoteBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteBranch")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(WIPNoteBranch,String)
            End If
            If (WIPNoteDatetime Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteDatetime")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(WIPNoteDatetime,String)
            End If
            If (WIPNoteUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteUser")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(WIPNoteUser,String)
            End If
            If (WIPNoteAction Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteAction")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(WIPNoteAction,String)
            End If
            If (WIPNoteDetails Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteDetails")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(WIPNoteDetails,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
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
        Public Overloads Overridable Function Update(ByVal WIPNoteNo As String, ByVal WIPNoteBranch As String, ByVal WIPNoteDatetime As String, ByVal WIPNoteUser As String, ByVal WIPNoteAction As String, ByVal WIPNoteDetails As String, ByVal Original_WIPNoteID As Integer, ByVal Original_WIPNoteNo As String, ByVal Original_WIPNoteBranch As String, ByVal Original_WIPNoteDatetime As String, ByVal Original_WIPNoteUser As String, ByVal Original_WIPNoteAction As String, ByVal WIPNoteID As Integer) As Integer
            If (WIPNoteNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(WIPNoteNo,String)
            End If
            If (WIPNoteBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteBranch")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(WIPNoteBranch,String)
            End If
            If (WIPNoteDatetime Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteDatetime")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(WIPNoteDatetime,String)
            End If
            If (WIPNoteUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(WIPNoteUser,String)
            End If
            If (WIPNoteAction Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteAction")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(WIPNoteAction,String)
            End If
            If (WIPNoteDetails Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WIPNoteDetails")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(WIPNoteDetails,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_WIPNoteID,Integer)
            If (Original_WIPNoteNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_WIPNoteNo,String)
            End If
            If (Original_WIPNoteBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteBranch")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_WIPNoteBranch,String)
            End If
            If (Original_WIPNoteDatetime Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteDatetime")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_WIPNoteDatetime,String)
            End If
            If (Original_WIPNoteUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_WIPNoteUser,String)
            End If
            If (Original_WIPNoteAction Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WIPNoteAction")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_WIPNoteAction,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(WIPNoteID,Integer)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal WIPNoteNo As String, ByVal WIPNoteBranch As String, ByVal WIPNoteDatetime As String, ByVal WIPNoteUser As String, ByVal WIPNoteAction As String, ByVal WIPNoteDetails As String, ByVal Original_WIPNoteID As Integer, ByVal Original_WIPNoteNo As String, ByVal Original_WIPNoteBranch As String, ByVal Original_WIPNoteDatetime As String, ByVal Original_WIPNoteUser As String, ByVal Original_WIPNoteAction As String) As Integer
            Return Me.Update(WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNoteAction, WIPNoteDetails, Original_WIPNoteID, Original_WIPNoteNo, Original_WIPNoteBranch, Original_WIPNoteDatetime, Original_WIPNoteUser, Original_WIPNoteAction, Original_WIPNoteID)
        End Function
    End Class
    
End Namespace
