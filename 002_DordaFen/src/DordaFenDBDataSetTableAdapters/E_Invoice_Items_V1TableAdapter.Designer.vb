Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class E_Invoice_Items_V1TableAdapter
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
            tableMapping.DataSetTable = "E_Invoice_Items_V1"
            tableMapping.ColumnMappings.Add("InvoiceUUID", "InvoiceUUID")
            tableMapping.ColumnMappings.Add("RevisionNo", "RevisionNo")
            tableMapping.ColumnMappings.Add("ERP_Branch", "ERP_Branch")
            tableMapping.ColumnMappings.Add("ERP_VoucherType", "ERP_VoucherType")
            tableMapping.ColumnMappings.Add("ERP_Voucher", "ERP_Voucher")
            tableMapping.ColumnMappings.Add("ERP_VcNumber", "ERP_VcNumber")
            tableMapping.ColumnMappings.Add("SourceLineUUID", "SourceLineUUID")
            tableMapping.ColumnMappings.Add("LineID", "LineID")
            tableMapping.ColumnMappings.Add("LineNumber", "LineNumber")
            tableMapping.ColumnMappings.Add("ItemName", "ItemName")
            tableMapping.ColumnMappings.Add("Quantity", "Quantity")
            tableMapping.ColumnMappings.Add("UnitCode", "UnitCode")
            tableMapping.ColumnMappings.Add("UnitPrice", "UnitPrice")
            tableMapping.ColumnMappings.Add("DiscountAmount", "DiscountAmount")
            tableMapping.ColumnMappings.Add("DiscountReason", "DiscountReason")
            tableMapping.ColumnMappings.Add("ChargeAmount", "ChargeAmount")
            tableMapping.ColumnMappings.Add("ChargeReasonCode", "ChargeReasonCode")
            tableMapping.ColumnMappings.Add("ChargeReason", "ChargeReason")
            tableMapping.ColumnMappings.Add("VATCategory", "VATCategory")
            tableMapping.ColumnMappings.Add("VATRate", "VATRate")
            tableMapping.ColumnMappings.Add("TaxExemptionReasonCode", "TaxExemptionReasonCode")
            tableMapping.ColumnMappings.Add("TaxExemptionReason", "TaxExemptionReason")
            tableMapping.ColumnMappings.Add("NetAmount", "NetAmount")
            tableMapping.ColumnMappings.Add("VATAmount", "VATAmount")
            tableMapping.ColumnMappings.Add("GrossAmount", "GrossAmount")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[E_Invoice_Items_V1] WHERE (([InvoiceUUID] = @Original_Invoice"& _ 
                "UUID) AND ([RevisionNo] = @Original_RevisionNo) AND ([ERP_Branch] = @Original_ER"& _ 
                "P_Branch) AND ([ERP_VoucherType] = @Original_ERP_VoucherType) AND ([ERP_Voucher"& _ 
                "] = @Original_ERP_Voucher) AND ([ERP_VcNumber] = @Original_ERP_VcNumber) AND ((@"& _ 
                "IsNull_SourceLineUUID = 1 AND [SourceLineUUID] IS NULL) OR ([SourceLineUUID] = @"& _ 
                "Original_SourceLineUUID)) AND ([LineID] = @Original_LineID) AND ([LineNumber] = "& _ 
                "@Original_LineNumber) AND ([ItemName] = @Original_ItemName) AND ([Quantity] = @O"& _ 
                "riginal_Quantity) AND ([UnitCode] = @Original_UnitCode) AND ([UnitPrice] = @Orig"& _ 
                "inal_UnitPrice) AND ([DiscountAmount] = @Original_DiscountAmount) AND ((@IsNull_"& _ 
                "DiscountReason = 1 AND [DiscountReason] IS NULL) OR ([DiscountReason] = @Origina"& _ 
                "l_DiscountReason)) AND ([ChargeAmount] = @Original_ChargeAmount) AND ((@IsNull_C"& _ 
                "hargeReasonCode = 1 AND [ChargeReasonCode] IS NULL) OR ([ChargeReasonCode] = @Or"& _ 
                "iginal_ChargeReasonCode)) AND ((@IsNull_ChargeReason = 1 AND [ChargeReason] IS N"& _ 
                "ULL) OR ([ChargeReason] = @Original_ChargeReason)) AND ([VATCategory] = @Origina"& _ 
                "l_VATCategory) AND ((@IsNull_VATRate = 1 AND [VATRate] IS NULL) OR ([VATRate] = "& _ 
                "@Original_VATRate)) AND ((@IsNull_TaxExemptionReasonCode = 1 AND [TaxExemptionRe"& _ 
                "asonCode] IS NULL) OR ([TaxExemptionReasonCode] = @Original_TaxExemptionReasonCo"& _ 
                "de)) AND ((@IsNull_TaxExemptionReason = 1 AND [TaxExemptionReason] IS NULL) OR ("& _ 
                "[TaxExemptionReason] = @Original_TaxExemptionReason)) AND ([NetAmount] = @Origina"& _ 
                "l_NetAmount) AND ([VATAmount] = @Original_VATAmount) AND ([GrossAmount] = @Origi"& _ 
                "nal_GrossAmount))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceUUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RevisionNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_Branch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Branch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_VoucherType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VoucherType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_Voucher", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Voucher", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_VcNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VcNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SourceLineUUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SourceLineUUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SourceLineUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SourceLineUUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Quantity", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "Quantity", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "UnitPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "DiscountAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountReason", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountReason", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountReason", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "ChargeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChargeReasonCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReasonCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReasonCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChargeReason", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReason", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReason", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VATCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VATCategory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VATRate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VATRate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VATRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "VATRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TaxExemptionReasonCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReasonCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxExemptionReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReasonCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TaxExemptionReason", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReason", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxExemptionReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReason", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NetAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "NetAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VATAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "VATAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GrossAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "GrossAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[E_Invoice_Items_V1] ([InvoiceUUID], [RevisionNo], [ERP_Branch]"& _ 
                ", [ERP_VoucherType], [ERP_Voucher], [ERP_VcNumber], [SourceLineUUID], [LineID], "& _ 
                "[LineNumber], [ItemName], [Quantity], [UnitCode], [UnitPrice], [DiscountAmount],"& _ 
                " [DiscountReason], [ChargeAmount], [ChargeReasonCode], [ChargeReason], [VATCateg"& _ 
                "ory], [VATRate], [TaxExemptionReasonCode], [TaxExemptionReason], [NetAmount], [V"& _ 
                "ATAmount], [GrossAmount]) VALUES (@InvoiceUUID, @RevisionNo, @ERP_Branch, @ERP_V"& _ 
                "oucherType, @ERP_Voucher, @ERP_VcNumber, @SourceLineUUID, @LineID, @LineNumber, "& _ 
                "@ItemName, @Quantity, @UnitCode, @UnitPrice, @DiscountAmount, @DiscountReason, @"& _ 
                "ChargeAmount, @ChargeReasonCode, @ChargeReason, @VATCategory, @VATRate, @TaxExem"& _ 
                "ptionReasonCode, @TaxExemptionReason, @NetAmount, @VATAmount, @GrossAmount);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT InvoiceUUID, Rev"& _ 
                "isionNo, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_VcNumber, SourceLineUUID,"& _ 
                " LineID, LineNumber, ItemName, Quantity, UnitCode, UnitPrice, DiscountAmount, Di"& _ 
                "scountReason, ChargeAmount, ChargeReasonCode, ChargeReason, VATCategory, VATRate"& _ 
                ", TaxExemptionReasonCode, TaxExemptionReason, NetAmount, VATAmount, GrossAmount "& _ 
                "FROM E_Invoice_Items_V1 WHERE (InvoiceUUID = @InvoiceUUID) AND (LineID = @LineID"& _ 
                ") AND (RevisionNo = @RevisionNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceUUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_Branch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Branch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_VoucherType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_Voucher", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Voucher", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_VcNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VcNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SourceLineUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SourceLineUUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Quantity", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "Quantity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "DiscountAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "ChargeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReasonCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VATCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "VATRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxExemptionReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReasonCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxExemptionReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NetAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "NetAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "VATAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrossAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "GrossAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[E_Invoice_Items_V1] SET [InvoiceUUID] = @InvoiceUUID, [RevisionNo] "& _ 
                "= @RevisionNo, [ERP_Branch] = @ERP_Branch, [ERP_VoucherType] = @ERP_VoucherType,"& _ 
                " [ERP_Voucher] = @ERP_Voucher, [ERP_VcNumber] = @ERP_VcNumber, [SourceLineUUID] "& _ 
                "= @SourceLineUUID, [LineID] = @LineID, [LineNumber] = @LineNumber, [ItemName] = "& _ 
                "@ItemName, [Quantity] = @Quantity, [UnitCode] = @UnitCode, [UnitPrice] = @UnitPr"& _ 
                "ice, [DiscountAmount] = @DiscountAmount, [DiscountReason] = @DiscountReason, [Ch"& _ 
                "argeAmount] = @ChargeAmount, [ChargeReasonCode] = @ChargeReasonCode, [ChargeReas"& _ 
                "on] = @ChargeReason, [VATCategory] = @VATCategory, [VATRate] = @VATRate, [TaxExe"& _ 
                "mptionReasonCode] = @TaxExemptionReasonCode, [TaxExemptionReason] = @TaxExemption"& _ 
                "Reason, [NetAmount] = @NetAmount, [VATAmount] = @VATAmount, [GrossAmount] = @Gro"& _ 
                "ssAmount WHERE (([InvoiceUUID] = @Original_InvoiceUUID) AND ([RevisionNo] = @Ori"& _ 
                "ginal_RevisionNo) AND ([ERP_Branch] = @Original_ERP_Branch) AND ([ERP_VoucherTyp"& _ 
                "e] = @Original_ERP_VoucherType) AND ([ERP_Voucher] = @Original_ERP_Voucher) AND "& _ 
                "([ERP_VcNumber] = @Original_ERP_VcNumber) AND ((@IsNull_SourceLineUUID = 1 AND ["& _ 
                "SourceLineUUID] IS NULL) OR ([SourceLineUUID] = @Original_SourceLineUUID)) AND (["& _ 
                "LineID] = @Original_LineID) AND ([LineNumber] = @Original_LineNumber) AND ([Item"& _ 
                "Name] = @Original_ItemName) AND ([Quantity] = @Original_Quantity) AND ([UnitCode"& _ 
                "] = @Original_UnitCode) AND ([UnitPrice] = @Original_UnitPrice) AND ([DiscountAm"& _ 
                "ount] = @Original_DiscountAmount) AND ((@IsNull_DiscountReason = 1 AND [Discount"& _ 
                "Reason] IS NULL) OR ([DiscountReason] = @Original_DiscountReason)) AND ([ChargeA"& _ 
                "mount] = @Original_ChargeAmount) AND ((@IsNull_ChargeReasonCode = 1 AND [ChargeR"& _ 
                "easonCode] IS NULL) OR ([ChargeReasonCode] = @Original_ChargeReasonCode)) AND (("& _ 
                "@IsNull_ChargeReason = 1 AND [ChargeReason] IS NULL) OR ([ChargeReason] = @Origi"& _ 
                "nal_ChargeReason)) AND ([VATCategory] = @Original_VATCategory) AND ((@IsNull_VAT"& _ 
                "Rate = 1 AND [VATRate] IS NULL) OR ([VATRate] = @Original_VATRate)) AND ((@IsNull"& _ 
                "_TaxExemptionReasonCode = 1 AND [TaxExemptionReasonCode] IS NULL) OR ([TaxExempti"& _ 
                "onReasonCode] = @Original_TaxExemptionReasonCode)) AND ((@IsNull_TaxExemptionReas"& _ 
                "on = 1 AND [TaxExemptionReason] IS NULL) OR ([TaxExemptionReason] = @Original_Tax"& _ 
                "ExemptionReason)) AND ([NetAmount] = @Original_NetAmount) AND ([VATAmount] = @Or"& _ 
                "iginal_VATAmount) AND ([GrossAmount] = @Original_GrossAmount));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT InvoiceUU"& _ 
                "ID, RevisionNo, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_VcNumber, SourceLi"& _ 
                "neUUID, LineID, LineNumber, ItemName, Quantity, UnitCode, UnitPrice, DiscountAmo"& _ 
                "unt, DiscountReason, ChargeAmount, ChargeReasonCode, ChargeReason, VATCategory, "& _ 
                "VATRate, TaxExemptionReasonCode, TaxExemptionReason, NetAmount, VATAmount, GrossA"& _ 
                "mount FROM E_Invoice_Items_V1 WHERE (InvoiceUUID = @InvoiceUUID) AND (LineID = @"& _ 
                "LineID) AND (RevisionNo = @RevisionNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceUUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_Branch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Branch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_VoucherType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_Voucher", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Voucher", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ERP_VcNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VcNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SourceLineUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SourceLineUUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Quantity", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "Quantity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "DiscountAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "ChargeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReasonCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VATCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "VATRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxExemptionReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReasonCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxExemptionReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NetAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "NetAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VATAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "VATAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrossAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "GrossAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceUUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RevisionNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_Branch", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Branch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_VoucherType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VoucherType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_Voucher", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_Voucher", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ERP_VcNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ERP_VcNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SourceLineUUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SourceLineUUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SourceLineUUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SourceLineUUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Quantity", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "Quantity", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "UnitPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "DiscountAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountReason", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountReason", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountReason", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "ChargeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChargeReasonCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReasonCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReasonCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChargeReason", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReason", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeReason", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VATCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VATCategory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VATRate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VATRate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VATRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "VATRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TaxExemptionReasonCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReasonCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxExemptionReasonCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReasonCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TaxExemptionReason", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReason", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxExemptionReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxExemptionReason", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NetAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "NetAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VATAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "VATAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GrossAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 19, 3, "GrossAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT InvoiceUUID, RevisionNo, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_Vc"& _ 
                "Number, SourceLineUUID, LineID, LineNumber, ItemName, Quantity, UnitCode, UnitPr"& _ 
                "ice, DiscountAmount, DiscountReason, ChargeAmount, ChargeReasonCode, ChargeReaso"& _ 
                "n, VATCategory, VATRate, TaxExemptionReasonCode, TaxExemptionReason, NetAmount, "& _ 
                "VATAmount, GrossAmount FROM dbo.E_Invoice_Items_V1"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.E_Invoice_Items_V1DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.E_Invoice_Items_V1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.E_Invoice_Items_V1DataTable = New DordaFenDBDataSet.E_Invoice_Items_V1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.E_Invoice_Items_V1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "E_Invoice_Items_V1")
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
        Public Overloads Overridable Function Delete(ByVal Original_InvoiceUUID As System.Guid, ByVal Original_RevisionNo As Integer, ByVal Original_ERP_Branch As String, ByVal Original_ERP_VoucherType As String, ByVal Original_ERP_Voucher As String, ByVal Original_ERP_VcNumber As Integer, ByVal Original_SourceLineUUID As Global.System.Nullable(Of System.Guid), ByVal Original_LineID As String, ByVal Original_LineNumber As Integer, ByVal Original_ItemName As String, ByVal Original_Quantity As Decimal, ByVal Original_UnitCode As String, ByVal Original_UnitPrice As Decimal, ByVal Original_DiscountAmount As Decimal, ByVal Original_DiscountReason As String, ByVal Original_ChargeAmount As Decimal, ByVal Original_ChargeReasonCode As String, ByVal Original_ChargeReason As String, ByVal Original_VATCategory As String, ByVal Original_VATRate As Global.System.Nullable(Of Decimal), ByVal Original_TaxExemptionReasonCode As String, ByVal Original_TaxExemptionReason As String, ByVal Original_NetAmount As Decimal, ByVal Original_VATAmount As Decimal, ByVal Original_GrossAmount As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_InvoiceUUID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_RevisionNo,Integer)
            If (Original_ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Branch")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ERP_Branch,String)
            End If
            If (Original_ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_VoucherType")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ERP_VoucherType,String)
            End If
            If (Original_ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Voucher")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ERP_Voucher,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ERP_VcNumber,Integer)
            If (Original_SourceLineUUID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SourceLineUUID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_LineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LineID")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_LineID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_LineNumber,Integer)
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemName")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ItemName,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Quantity,Decimal)
            If (Original_UnitCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UnitCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_UnitCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_UnitPrice,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_DiscountAmount,Decimal)
            If (Original_DiscountReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DiscountReason,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_ChargeAmount,Decimal)
            If (Original_ChargeReasonCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_ChargeReasonCode,String)
            End If
            If (Original_ChargeReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ChargeReason,String)
            End If
            If (Original_VATCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VATCategory")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_VATCategory,String)
            End If
            If (Original_VATRate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_VATRate.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxExemptionReasonCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_TaxExemptionReasonCode,String)
            End If
            If (Original_TaxExemptionReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_TaxExemptionReason,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_NetAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_VATAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_GrossAmount,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal InvoiceUUID As System.Guid, ByVal RevisionNo As Integer, ByVal ERP_Branch As String, ByVal ERP_VoucherType As String, ByVal ERP_Voucher As String, ByVal ERP_VcNumber As Integer, ByVal SourceLineUUID As Global.System.Nullable(Of System.Guid), ByVal LineID As String, ByVal LineNumber As Integer, ByVal ItemName As String, ByVal Quantity As Decimal, ByVal UnitCode As String, ByVal UnitPrice As Decimal, ByVal DiscountAmount As Decimal, ByVal DiscountReason As String, ByVal ChargeAmount As Decimal, ByVal ChargeReasonCode As String, ByVal ChargeReason As String, ByVal VATCategory As String, ByVal VATRate As Global.System.Nullable(Of Decimal), ByVal TaxExemptionReasonCode As String, ByVal TaxExemptionReason As String, ByVal NetAmount As Decimal, ByVal VATAmount As Decimal, ByVal GrossAmount As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(InvoiceUUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(RevisionNo,Integer)
            If (ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Branch")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ERP_Branch,String)
            End If
            If (ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_VoucherType")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ERP_VoucherType,String)
            End If
            If (ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Voucher")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ERP_Voucher,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ERP_VcNumber,Integer)
            If (SourceLineUUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SourceLineUUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LineID")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LineID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(LineNumber,Integer)
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemName")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ItemName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Quantity,Decimal)
            If (UnitCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UnitCode")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(UnitCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(UnitPrice,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(DiscountAmount,Decimal)
            If (DiscountReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DiscountReason,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(ChargeAmount,Decimal)
            If (ChargeReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ChargeReasonCode,String)
            End If
            If (ChargeReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ChargeReason,String)
            End If
            If (VATCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VATCategory")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(VATCategory,String)
            End If
            If (VATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(VATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TaxExemptionReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TaxExemptionReasonCode,String)
            End If
            If (TaxExemptionReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TaxExemptionReason,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(NetAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(VATAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(GrossAmount,Decimal)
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
        Public Overloads Overridable Function Update(ByVal InvoiceUUID As System.Guid, ByVal RevisionNo As Integer, ByVal ERP_Branch As String, ByVal ERP_VoucherType As String, ByVal ERP_Voucher As String, ByVal ERP_VcNumber As Integer, ByVal SourceLineUUID As Global.System.Nullable(Of System.Guid), ByVal LineID As String, ByVal LineNumber As Integer, ByVal ItemName As String, ByVal Quantity As Decimal, ByVal UnitCode As String, ByVal UnitPrice As Decimal, ByVal DiscountAmount As Decimal, ByVal DiscountReason As String, ByVal ChargeAmount As Decimal, ByVal ChargeReasonCode As String, ByVal ChargeReason As String, ByVal VATCategory As String, ByVal VATRate As Global.System.Nullable(Of Decimal), ByVal TaxExemptionReasonCode As String, ByVal TaxExemptionReason As String, ByVal NetAmount As Decimal, ByVal VATAmount As Decimal, ByVal GrossAmount As Decimal, ByVal Original_InvoiceUUID As System.Guid, ByVal Original_RevisionNo As Integer, ByVal Original_ERP_Branch As String, ByVal Original_ERP_VoucherType As String, ByVal Original_ERP_Voucher As String, ByVal Original_ERP_VcNumber As Integer, ByVal Original_SourceLineUUID As Global.System.Nullable(Of System.Guid), ByVal Original_LineID As String, ByVal Original_LineNumber As Integer, ByVal Original_ItemName As String, ByVal Original_Quantity As Decimal, ByVal Original_UnitCode As String, ByVal Original_UnitPrice As Decimal, ByVal Original_DiscountAmount As Decimal, ByVal Original_DiscountReason As String, ByVal Original_ChargeAmount As Decimal, ByVal Original_ChargeReasonCode As String, ByVal Original_ChargeReason As String, ByVal Original_VATCategory As String, ByVal Original_VATRate As Global.System.Nullable(Of Decimal), ByVal Original_TaxExemptionReasonCode As String, ByVal Original_TaxExemptionReason As String, ByVal Original_NetAmount As Decimal, ByVal Original_VATAmount As Decimal, ByVal Original_GrossAmount As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(InvoiceUUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(RevisionNo,Integer)
            If (ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Branch")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ERP_Branch,String)
            End If
            If (ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_VoucherType")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ERP_VoucherType,String)
            End If
            If (ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Voucher")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ERP_Voucher,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ERP_VcNumber,Integer)
            If (SourceLineUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SourceLineUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LineID")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LineID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LineNumber,Integer)
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ItemName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Quantity,Decimal)
            If (UnitCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UnitCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(UnitCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(UnitPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DiscountAmount,Decimal)
            If (DiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DiscountReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ChargeAmount,Decimal)
            If (ChargeReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ChargeReasonCode,String)
            End If
            If (ChargeReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ChargeReason,String)
            End If
            If (VATCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VATCategory")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(VATCategory,String)
            End If
            If (VATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(VATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TaxExemptionReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TaxExemptionReasonCode,String)
            End If
            If (TaxExemptionReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TaxExemptionReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(NetAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(VATAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(GrossAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_InvoiceUUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_RevisionNo,Integer)
            If (Original_ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Branch")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ERP_Branch,String)
            End If
            If (Original_ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_VoucherType")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ERP_VoucherType,String)
            End If
            If (Original_ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Voucher")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ERP_Voucher,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_ERP_VcNumber,Integer)
            If (Original_SourceLineUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SourceLineUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_LineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LineID")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_LineID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_LineNumber,Integer)
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_ItemName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Quantity,Decimal)
            If (Original_UnitCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UnitCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_UnitCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_UnitPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_DiscountAmount,Decimal)
            If (Original_DiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_DiscountReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ChargeAmount,Decimal)
            If (Original_ChargeReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ChargeReasonCode,String)
            End If
            If (Original_ChargeReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ChargeReason,String)
            End If
            If (Original_VATCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VATCategory")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_VATCategory,String)
            End If
            If (Original_VATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_VATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxExemptionReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_TaxExemptionReasonCode,String)
            End If
            If (Original_TaxExemptionReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_TaxExemptionReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_NetAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_VATAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_GrossAmount,Decimal)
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
        Public Overloads Overridable Function Update(ByVal ERP_Branch As String, ByVal ERP_VoucherType As String, ByVal ERP_Voucher As String, ByVal ERP_VcNumber As Integer, ByVal SourceLineUUID As Global.System.Nullable(Of System.Guid), ByVal LineNumber As Integer, ByVal ItemName As String, ByVal Quantity As Decimal, ByVal UnitCode As String, ByVal UnitPrice As Decimal, ByVal DiscountAmount As Decimal, ByVal DiscountReason As String, ByVal ChargeAmount As Decimal, ByVal ChargeReasonCode As String, ByVal ChargeReason As String, ByVal VATCategory As String, ByVal VATRate As Global.System.Nullable(Of Decimal), ByVal TaxExemptionReasonCode As String, ByVal TaxExemptionReason As String, ByVal NetAmount As Decimal, ByVal VATAmount As Decimal, ByVal GrossAmount As Decimal, ByVal Original_InvoiceUUID As System.Guid, ByVal Original_RevisionNo As Integer, ByVal Original_ERP_Branch As String, ByVal Original_ERP_VoucherType As String, ByVal Original_ERP_Voucher As String, ByVal Original_ERP_VcNumber As Integer, ByVal Original_SourceLineUUID As Global.System.Nullable(Of System.Guid), ByVal Original_LineID As String, ByVal Original_LineNumber As Integer, ByVal Original_ItemName As String, ByVal Original_Quantity As Decimal, ByVal Original_UnitCode As String, ByVal Original_UnitPrice As Decimal, ByVal Original_DiscountAmount As Decimal, ByVal Original_DiscountReason As String, ByVal Original_ChargeAmount As Decimal, ByVal Original_ChargeReasonCode As String, ByVal Original_ChargeReason As String, ByVal Original_VATCategory As String, ByVal Original_VATRate As Global.System.Nullable(Of Decimal), ByVal Original_TaxExemptionReasonCode As String, ByVal Original_TaxExemptionReason As String, ByVal Original_NetAmount As Decimal, ByVal Original_VATAmount As Decimal, ByVal Original_GrossAmount As Decimal) As Integer
            Return Me.Update(Original_InvoiceUUID, Original_RevisionNo, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_VcNumber, SourceLineUUID, Original_LineID, LineNumber, ItemName, Quantity, UnitCode, UnitPrice, DiscountAmount, DiscountReason, ChargeAmount, ChargeReasonCode, ChargeReason, VATCategory, VATRate, TaxExemptionReasonCode, TaxExemptionReason, NetAmount, VATAmount, GrossAmount, Original_InvoiceUUID, Original_RevisionNo, Original_ERP_Branch, Original_ERP_VoucherType, Original_ERP_Voucher, Original_ERP_VcNumber, Original_SourceLineUUID, Original_LineID, Original_LineNumber, Original_ItemName, Original_Quantity, Original_UnitCode, Original_UnitPrice, Original_DiscountAmount, Original_DiscountReason, Original_ChargeAmount, Original_ChargeReasonCode, Original_ChargeReason, Original_VATCategory, Original_VATRate, Original_TaxExemptionReasonCode, Original_TaxExemptionReason, Original_NetAmount, Original_VATAmount, Original_GrossAmount)
        End Function
    End Class
    
End Namespace
