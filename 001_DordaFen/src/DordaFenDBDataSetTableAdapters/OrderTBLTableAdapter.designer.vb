Option Strict Off
Option Explicit On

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
    Public Class OrderTBLTableAdapter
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
            tableMapping.DataSetTable = "OrderTBL"
            tableMapping.ColumnMappings.Add("OrderID", "OrderID")
            tableMapping.ColumnMappings.Add("OrderBranch", "OrderBranch")
            tableMapping.ColumnMappings.Add("OrderGroup", "OrderGroup")
            tableMapping.ColumnMappings.Add("OrderArea", "OrderArea")
            tableMapping.ColumnMappings.Add("OrderType", "OrderType")
            tableMapping.ColumnMappings.Add("OrderSection", "OrderSection")
            tableMapping.ColumnMappings.Add("OrderStatus", "OrderStatus")
            tableMapping.ColumnMappings.Add("OrderWaiter", "OrderWaiter")
            tableMapping.ColumnMappings.Add("OrderDescription", "OrderDescription")
            tableMapping.ColumnMappings.Add("OrderDateandtime", "OrderDateandtime")
            tableMapping.ColumnMappings.Add("OrderBilledDateandtime", "OrderBilledDateandtime")
            tableMapping.ColumnMappings.Add("OrderItemCode", "OrderItemCode")
            tableMapping.ColumnMappings.Add("OrderItemName", "OrderItemName")
            tableMapping.ColumnMappings.Add("OrderNotes", "OrderNotes")
            tableMapping.ColumnMappings.Add("OrderQty", "OrderQty")
            tableMapping.ColumnMappings.Add("OrderKOTPrint", "OrderKOTPrint")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[OrderTBL] WHERE (([OrderID] = @Original_OrderID) AND ([OrderBr"& _ 
                "anch] = @Original_OrderBranch) AND ([OrderGroup] = @Original_OrderGroup) AND (["& _ 
                "OrderArea] = @Original_OrderArea) AND ([OrderType] = @Original_OrderType) AND (["& _ 
                "OrderSection] = @Original_OrderSection) AND ([OrderStatus] = @Original_OrderStatu"& _ 
                "s) AND ([OrderWaiter] = @Original_OrderWaiter) AND ((@IsNull_OrderDescription = "& _ 
                "1 AND [OrderDescription] IS NULL) OR ([OrderDescription] = @Original_OrderDescri"& _ 
                "ption)) AND ([OrderDateandtime] = @Original_OrderDateandtime) AND ((@IsNull_Orde"& _ 
                "rBilledDateandtime = 1 AND [OrderBilledDateandtime] IS NULL) OR ([OrderBilledDat"& _ 
                "eandtime] = @Original_OrderBilledDateandtime)) AND ([OrderItemCode] = @Original_"& _ 
                "OrderItemCode) AND ((@IsNull_OrderNotes = 1 AND [OrderNotes] IS NULL) OR ([Order"& _ 
                "Notes] = @Original_OrderNotes)) AND ([OrderQty] = @Original_OrderQty) AND ([Order"& _ 
                "KOTPrint] = @Original_OrderKOTPrint))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderArea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderSection", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderWaiter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderWaiter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrderDescription", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDateandtime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrderBilledDateandtime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBilledDateandtime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderBilledDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBilledDateandtime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderItemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrderNotes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNotes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderNotes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNotes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderKOTPrint", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderKOTPrint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[OrderTBL] ([OrderBranch], [OrderGroup], [OrderArea], [OrderTyp"& _ 
                "e], [OrderSection], [OrderStatus], [OrderWaiter], [OrderDescription], [OrderDate"& _ 
                "andtime], [OrderBilledDateandtime], [OrderItemCode], [OrderItemName], [OrderNote"& _ 
                "s], [OrderQty], [OrderKOTPrint]) VALUES (@OrderBranch, @OrderGroup, @OrderArea, "& _ 
                "@OrderType, @OrderSection, @OrderStatus, @OrderWaiter, @OrderDescription, @Order"& _ 
                "Dateandtime, @OrderBilledDateandtime, @OrderItemCode, @OrderItemName, @OrderNote"& _ 
                "s, @OrderQty, @OrderKOTPrint);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT OrderID, OrderBranch, OrderGroup, OrderA"& _ 
                "rea, OrderType, OrderSection, OrderStatus, OrderWaiter, OrderDescription, OrderD"& _ 
                "ateandtime, OrderBilledDateandtime, OrderItemCode, OrderItemName, OrderNotes, Or"& _ 
                "derQty, OrderKOTPrint FROM OrderTBL WHERE (OrderID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderSection", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderWaiter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderWaiter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDateandtime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderBilledDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBilledDateandtime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderItemName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderNotes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNotes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderKOTPrint", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderKOTPrint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[OrderTBL] SET [OrderBranch] = @OrderBranch, [OrderGroup] = @OrderGr"& _ 
                "oup, [OrderArea] = @OrderArea, [OrderType] = @OrderType, [OrderSection] = @Orde"& _ 
                "rSection, [OrderStatus] = @OrderStatus, [OrderWaiter] = @OrderWaiter, [OrderDesc"& _ 
                "ription] = @OrderDescription, [OrderDateandtime] = @OrderDateandtime, [OrderBill"& _ 
                "edDateandtime] = @OrderBilledDateandtime, [OrderItemCode] = @OrderItemCode, [Ord"& _ 
                "erItemName] = @OrderItemName, [OrderNotes] = @OrderNotes, [OrderQty] = @OrderQty"& _ 
                ", [OrderKOTPrint] = @OrderKOTPrint WHERE (([OrderID] = @Original_OrderID) AND (["& _ 
                "OrderBranch] = @Original_OrderBranch) AND ([OrderGroup] = @Original_OrderGroup) "& _ 
                "AND ([OrderArea] = @Original_OrderArea) AND ([OrderType] = @Original_OrderType) "& _ 
                "AND ([OrderSection] = @Original_OrderSection) AND ([OrderStatus] = @Original_Ord"& _ 
                "erStatus) AND ([OrderWaiter] = @Original_OrderWaiter) AND ((@IsNull_OrderDescrip"& _ 
                "tion = 1 AND [OrderDescription] IS NULL) OR ([OrderDescription] = @Original_Orde"& _ 
                "rDescription)) AND ([OrderDateandtime] = @Original_OrderDateandtime) AND ((@IsNu"& _ 
                "ll_OrderBilledDateandtime = 1 AND [OrderBilledDateandtime] IS NULL) OR ([OrderBi"& _ 
                "lledDateandtime] = @Original_OrderBilledDateandtime)) AND ([OrderItemCode] = @Or"& _ 
                "iginal_OrderItemCode) AND ((@IsNull_OrderNotes = 1 AND [OrderNotes] IS NULL) OR "& _ 
                "([OrderNotes] = @Original_OrderNotes)) AND ([OrderQty] = @Original_OrderQty) AND "& _ 
                "([OrderKOTPrint] = @Original_OrderKOTPrint));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT OrderID, OrderBranch, OrderGroup, Or"& _ 
                "derArea, OrderType, OrderSection, OrderStatus, OrderWaiter, OrderDescription, Ord"& _ 
                "erDateandtime, OrderBilledDateandtime, OrderItemCode, OrderItemName, OrderNotes,"& _ 
                " OrderQty, OrderKOTPrint FROM OrderTBL WHERE (OrderID = @OrderID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderSection", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderWaiter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderWaiter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDateandtime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderBilledDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBilledDateandtime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderItemName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderNotes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNotes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderKOTPrint", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderKOTPrint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderArea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderSection", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderWaiter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderWaiter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrderDescription", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDateandtime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrderBilledDateandtime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBilledDateandtime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderBilledDateandtime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderBilledDateandtime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderItemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrderNotes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNotes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderNotes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNotes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderKOTPrint", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderKOTPrint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DordaFen.My.MySettings.Default.DordaFenDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT OrderID, OrderBranch, OrderGroup, OrderArea, OrderType, OrderSection, Orde"& _ 
                "rStatus, OrderWaiter, OrderDescription, OrderDateandtime, OrderBilledDateandtime"& _ 
                ", OrderItemCode, OrderItemName, OrderNotes, OrderQty, OrderKOTPrint FROM dbo.Ord"& _ 
                "erTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.OrderTBLDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.OrderTBLDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.OrderTBLDataTable = New DordaFenDBDataSet.OrderTBLDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.OrderTBLDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "OrderTBL")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_OrderID As Integer,  _
                    ByVal Original_OrderBranch As String,  _
                    ByVal Original_OrderGroup As String,  _
                    ByVal Original_OrderArea As String,  _
                    ByVal Original_OrderType As String,  _
                    ByVal Original_OrderSection As String,  _
                    ByVal Original_OrderStatus As String,  _
                    ByVal Original_OrderWaiter As String,  _
                    ByVal Original_OrderDescription As String,  _
                    ByVal Original_OrderDateandtime As Date,  _
                    ByVal Original_OrderBilledDateandtime As Global.System.Nullable(Of Date),  _
                    ByVal Original_OrderItemCode As String,  _
                    ByVal Original_OrderNotes As String,  _
                    ByVal Original_OrderQty As Integer,  _
                    ByVal Original_OrderKOTPrint As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_OrderID,Integer)
            If (Original_OrderBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderBranch")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_OrderBranch,String)
            End If
            If (Original_OrderGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderGroup")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_OrderGroup,String)
            End If
            If (Original_OrderArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderArea")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_OrderArea,String)
            End If
            If (Original_OrderType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderType")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_OrderType,String)
            End If
            If (Original_OrderSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderSection")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_OrderSection,String)
            End If
            If (Original_OrderStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderStatus")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_OrderStatus,String)
            End If
            If (Original_OrderWaiter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderWaiter")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_OrderWaiter,String)
            End If
            If (Original_OrderDescription Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_OrderDescription,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_OrderDateandtime,Date)
            If (Original_OrderBilledDateandtime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_OrderBilledDateandtime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderItemCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_OrderItemCode,String)
            End If
            If (Original_OrderNotes Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_OrderNotes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_OrderQty,Integer)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_OrderKOTPrint,Boolean)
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
        Public Overloads Overridable Function Insert( _
                    ByVal OrderBranch As String,  _
                    ByVal OrderGroup As String,  _
                    ByVal OrderArea As String,  _
                    ByVal OrderType As String,  _
                    ByVal OrderSection As String,  _
                    ByVal OrderStatus As String,  _
                    ByVal OrderWaiter As String,  _
                    ByVal OrderDescription As String,  _
                    ByVal OrderDateandtime As Date,  _
                    ByVal OrderBilledDateandtime As Global.System.Nullable(Of Date),  _
                    ByVal OrderItemCode As String,  _
                    ByVal OrderItemName As String,  _
                    ByVal OrderNotes As String,  _
                    ByVal OrderQty As Integer,  _
                    ByVal OrderKOTPrint As Boolean) As Integer
            If (OrderBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderBranch")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(OrderBranch,String)
            End If
            If (OrderGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderGroup")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(OrderGroup,String)
            End If
            If (OrderArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderArea")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OrderArea,String)
            End If
            If (OrderType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderType")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(OrderType,String)
            End If
            If (OrderSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderSection")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(OrderSection,String)
            End If
            If (OrderStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OrderStatus,String)
            End If
            If (OrderWaiter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderWaiter")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OrderWaiter,String)
            End If
            If (OrderDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(OrderDescription,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(OrderDateandtime,Date)
            If (OrderBilledDateandtime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(OrderBilledDateandtime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OrderItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderItemCode")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(OrderItemCode,String)
            End If
            If (OrderItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderItemName")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(OrderItemName,String)
            End If
            If (OrderNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(OrderNotes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(OrderQty,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(OrderKOTPrint,Boolean)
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
        Public Overloads Overridable Function Update( _
                    ByVal OrderBranch As String,  _
                    ByVal OrderGroup As String,  _
                    ByVal OrderArea As String,  _
                    ByVal OrderType As String,  _
                    ByVal OrderSection As String,  _
                    ByVal OrderStatus As String,  _
                    ByVal OrderWaiter As String,  _
                    ByVal OrderDescription As String,  _
                    ByVal OrderDateandtime As Date,  _
                    ByVal OrderBilledDateandtime As Global.System.Nullable(Of Date),  _
                    ByVal OrderItemCode As String,  _
                    ByVal OrderItemName As String,  _
                    ByVal OrderNotes As String,  _
                    ByVal OrderQty As Integer,  _
                    ByVal OrderKOTPrint As Boolean,  _
                    ByVal Original_OrderID As Integer,  _
                    ByVal Original_OrderBranch As String,  _
                    ByVal Original_OrderGroup As String,  _
                    ByVal Original_OrderArea As String,  _
                    ByVal Original_OrderType As String,  _
                    ByVal Original_OrderSection As String,  _
                    ByVal Original_OrderStatus As String,  _
                    ByVal Original_OrderWaiter As String,  _
                    ByVal Original_OrderDescription As String,  _
                    ByVal Original_OrderDateandtime As Date,  _
                    ByVal Original_OrderBilledDateandtime As Global.System.Nullable(Of Date),  _
                    ByVal Original_OrderItemCode As String,  _
                    ByVal Original_OrderNotes As String,  _
                    ByVal Original_OrderQty As Integer,  _
                    ByVal Original_OrderKOTPrint As Boolean,  _
                    ByVal OrderID As Integer) As Integer
            If (OrderBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderBranch")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(OrderBranch,String)
            End If
            If (OrderGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OrderGroup,String)
            End If
            If (OrderArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderArea")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(OrderArea,String)
            End If
            If (OrderType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderType")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(OrderType,String)
            End If
            If (OrderSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderSection")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(OrderSection,String)
            End If
            If (OrderStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OrderStatus,String)
            End If
            If (OrderWaiter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderWaiter")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OrderWaiter,String)
            End If
            If (OrderDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(OrderDescription,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(OrderDateandtime,Date)
            If (OrderBilledDateandtime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OrderBilledDateandtime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OrderItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderItemCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OrderItemCode,String)
            End If
            If (OrderItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OrderItemName,String)
            End If
            If (OrderNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OrderNotes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(OrderQty,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OrderKOTPrint,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_OrderID,Integer)
            If (Original_OrderBranch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderBranch")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_OrderBranch,String)
            End If
            If (Original_OrderGroup Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderGroup")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_OrderGroup,String)
            End If
            If (Original_OrderArea Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderArea")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_OrderArea,String)
            End If
            If (Original_OrderType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderType")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_OrderType,String)
            End If
            If (Original_OrderSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderSection")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_OrderSection,String)
            End If
            If (Original_OrderStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_OrderStatus,String)
            End If
            If (Original_OrderWaiter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderWaiter")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_OrderWaiter,String)
            End If
            If (Original_OrderDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_OrderDescription,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_OrderDateandtime,Date)
            If (Original_OrderBilledDateandtime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_OrderBilledDateandtime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderItemCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_OrderItemCode,String)
            End If
            If (Original_OrderNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_OrderNotes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_OrderQty,Integer)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_OrderKOTPrint,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(OrderID,Integer)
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
        Public Overloads Overridable Function Update( _
                    ByVal OrderBranch As String,  _
                    ByVal OrderGroup As String,  _
                    ByVal OrderArea As String,  _
                    ByVal OrderType As String,  _
                    ByVal OrderSection As String,  _
                    ByVal OrderStatus As String,  _
                    ByVal OrderWaiter As String,  _
                    ByVal OrderDescription As String,  _
                    ByVal OrderDateandtime As Date,  _
                    ByVal OrderBilledDateandtime As Global.System.Nullable(Of Date),  _
                    ByVal OrderItemCode As String,  _
                    ByVal OrderItemName As String,  _
                    ByVal OrderNotes As String,  _
                    ByVal OrderQty As Integer,  _
                    ByVal OrderKOTPrint As Boolean,  _
                    ByVal Original_OrderID As Integer,  _
                    ByVal Original_OrderBranch As String,  _
                    ByVal Original_OrderGroup As String,  _
                    ByVal Original_OrderArea As String,  _
                    ByVal Original_OrderType As String,  _
                    ByVal Original_OrderSection As String,  _
                    ByVal Original_OrderStatus As String,  _
                    ByVal Original_OrderWaiter As String,  _
                    ByVal Original_OrderDescription As String,  _
                    ByVal Original_OrderDateandtime As Date,  _
                    ByVal Original_OrderBilledDateandtime As Global.System.Nullable(Of Date),  _
                    ByVal Original_OrderItemCode As String,  _
                    ByVal Original_OrderNotes As String,  _
                    ByVal Original_OrderQty As Integer,  _
                    ByVal Original_OrderKOTPrint As Boolean) As Integer
            Return Me.Update(OrderBranch, OrderGroup, OrderArea, OrderType, OrderSection, OrderStatus, OrderWaiter, OrderDescription, OrderDateandtime, OrderBilledDateandtime, OrderItemCode, OrderItemName, OrderNotes, OrderQty, OrderKOTPrint, Original_OrderID, Original_OrderBranch, Original_OrderGroup, Original_OrderArea, Original_OrderType, Original_OrderSection, Original_OrderStatus, Original_OrderWaiter, Original_OrderDescription, Original_OrderDateandtime, Original_OrderBilledDateandtime, Original_OrderItemCode, Original_OrderNotes, Original_OrderQty, Original_OrderKOTPrint, Original_OrderID)
        End Function
    End Class
    
End Namespace
