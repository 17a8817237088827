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
    Public Class LedgerVoucherTBLTableAdapter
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
            tableMapping.DataSetTable = "LedgerVoucherTBL"
            tableMapping.ColumnMappings.Add("LedSinID", "LedSinID")
            tableMapping.ColumnMappings.Add("LedSinVoucherName", "LedSinVoucherName")
            tableMapping.ColumnMappings.Add("LedSinVoucherType", "LedSinVoucherType")
            tableMapping.ColumnMappings.Add("LedSinBranch", "LedSinBranch")
            tableMapping.ColumnMappings.Add("LedSinVoucherNo", "LedSinVoucherNo")
            tableMapping.ColumnMappings.Add("LedSinVoucherDate", "LedSinVoucherDate")
            tableMapping.ColumnMappings.Add("LedSinPosingDate", "LedSinPosingDate")
            tableMapping.ColumnMappings.Add("LedSinSno", "LedSinSno")
            tableMapping.ColumnMappings.Add("LedSinDebitLedger", "LedSinDebitLedger")
            tableMapping.ColumnMappings.Add("LedSinCreditLedger", "LedSinCreditLedger")
            tableMapping.ColumnMappings.Add("LedSinGroup", "LedSinGroup")
            tableMapping.ColumnMappings.Add("LedSinUnder", "LedSinUnder")
            tableMapping.ColumnMappings.Add("LedSinNarration", "LedSinNarration")
            tableMapping.ColumnMappings.Add("LedSinAmount", "LedSinAmount")
            tableMapping.ColumnMappings.Add("LedSinInwords", "LedSinInwords")
            tableMapping.ColumnMappings.Add("LedSinUser", "LedSinUser")
            tableMapping.ColumnMappings.Add("LedSingGroupLed2", "LedSingGroupLed2")
            tableMapping.ColumnMappings.Add("LedSingUnderLed2", "LedSingUnderLed2")
            tableMapping.ColumnMappings.Add("LedSingChqNo", "LedSingChqNo")
            tableMapping.ColumnMappings.Add("LedSingParty", "LedSingParty")
            tableMapping.ColumnMappings.Add("LedSingTaxNo", "LedSingTaxNo")
            tableMapping.ColumnMappings.Add("LedSingGrandTotal", "LedSingGrandTotal")
            tableMapping.ColumnMappings.Add("LedSingTaxPer", "LedSingTaxPer")
            tableMapping.ColumnMappings.Add("LedSingTaxAmount", "LedSingTaxAmount")
            tableMapping.ColumnMappings.Add("LedSingProjectRef", "LedSingProjectRef")
            tableMapping.ColumnMappings.Add("LedTAXCatShortNo", "LedTAXCatShortNo")
            tableMapping.ColumnMappings.Add("LedPaymentStatus", "LedPaymentStatus")
            tableMapping.ColumnMappings.Add("LedSinDateTime", "LedSinDateTime")
            tableMapping.ColumnMappings.Add("LedSinEmployee", "LedSinEmployee")
            tableMapping.ColumnMappings.Add("LedSinExtraAccCalc", "LedSinExtraAccCalc")
            tableMapping.ColumnMappings.Add("LedSinAct", "LedSinAct")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LedgerVoucherTBL] WHERE (([LedSinID] = @Original_LedSinID) AND ((@" & _ 
                "IsNull_LedSinVoucherName = 1 AND [LedSinVoucherName] IS NULL) OR ([LedSinVoucher"& _ 
                "Name] = @Original_LedSinVoucherName)) AND ((@IsNull_LedSinVoucherType = 1 AND [L"& _ 
                "edSinVoucherType] IS NULL) OR ([LedSinVoucherType] = @Original_LedSinVoucherType"& _ 
                ")) AND ((@IsNull_LedSinBranch = 1 AND [LedSinBranch] IS NULL) OR ([LedSinBranch]"& _ 
                " = @Original_LedSinBranch)) AND ((@IsNull_LedSinVoucherNo = 1 AND [LedSinVoucher"& _ 
                "No] IS NULL) OR ([LedSinVoucherNo] = @Original_LedSinVoucherNo)) AND ((@IsNull_L"& _ 
                "edSinVoucherDate = 1 AND [LedSinVoucherDate] IS NULL) OR ([LedSinVoucherDate] = "& _ 
                "@Original_LedSinVoucherDate)) AND ((@IsNull_LedSinPosingDate = 1 AND [LedSinPos"& _ 
                "ingDate] IS NULL) OR ([LedSinPosingDate] = @Original_LedSinPosingDate)) AND ((@"& _ 
                "IsNull_LedSinSno = 1 AND [LedSinSno] IS NULL) OR ([LedSinSno] = @Original_LedSin"& _ 
                "Sno)) AND ((@IsNull_LedSinDebitLedger = 1 AND [LedSinDebitLedger] IS NULL) OR (["& _ 
                "LedSinDebitLedger] = @Original_LedSinDebitLedger)) AND ((@IsNull_LedSinCreditLed"& _ 
                "ger = 1 AND [LedSinCreditLedger] IS NULL) OR ([LedSinCreditLedger] = @Original_L"& _ 
                "edSinCreditLedger)) AND ((@IsNull_LedSinGroup = 1 AND [LedSinGroup] IS NULL) OR "& _ 
                "([LedSinGroup] = @Original_LedSinGroup)) AND ((@IsNull_LedSinUnder = 1 AND [LedS"& _ 
                "inUnder] IS NULL) OR ([LedSinUnder] = @Original_LedSinUnder)) AND ((@IsNull_LedS"& _ 
                "inAmount = 1 AND [LedSinAmount] IS NULL) OR ([LedSinAmount] = @Original_LedSinAm"& _ 
                "ount)) AND ((@IsNull_LedSinUser = 1 AND [LedSinUser] IS NULL) OR ([LedSinUser] ="& _ 
                " @Original_LedSinUser)) AND ((@IsNull_LedSingGroupLed2 = 1 AND [LedSingGroupLed2"& _ 
                "] IS NULL) OR ([LedSingGroupLed2] = @Original_LedSingGroupLed2)) AND ((@IsNull_L"& _ 
                "edSingUnderLed2 = 1 AND [LedSingUnderLed2] IS NULL) OR ([LedSingUnderLed2] = @Or"& _ 
                "iginal_LedSingUnderLed2)) AND ((@IsNull_LedSingChqNo = 1 AND [LedSingChqNo] IS N"& _ 
                "ULL) OR ([LedSingChqNo] = @Original_LedSingChqNo)) AND ((@IsNull_LedSingParty = "& _ 
                "1 AND [LedSingParty] IS NULL) OR ([LedSingParty] = @Original_LedSingParty)) AND ("& _ 
                "(@IsNull_LedSingTaxNo = 1 AND [LedSingTaxNo] IS NULL) OR ([LedSingTaxNo] = @Orig"& _ 
                "inal_LedSingTaxNo)) AND ((@IsNull_LedSingGrandTotal = 1 AND [LedSingGrandTotal] "& _ 
                "IS NULL) OR ([LedSingGrandTotal] = @Original_LedSingGrandTotal)) AND ((@IsNull_L"& _ 
                "edSingTaxPer = 1 AND [LedSingTaxPer] IS NULL) OR ([LedSingTaxPer] = @Original_Le"& _ 
                "dSingTaxPer)) AND ((@IsNull_LedSingTaxAmount = 1 AND [LedSingTaxAmount] IS NULL)"& _ 
                " OR ([LedSingTaxAmount] = @Original_LedSingTaxAmount)) AND ((@IsNull_LedSingProj"& _ 
                "ectRef = 1 AND [LedSingProjectRef] IS NULL) OR ([LedSingProjectRef] = @Original_"& _ 
                "LedSingProjectRef)) AND ((@IsNull_LedTAXCatShortNo = 1 AND [LedTAXCatShortNo] IS"& _ 
                " NULL) OR ([LedTAXCatShortNo] = @Original_LedTAXCatShortNo)) AND ((@IsNull_LedPa"& _ 
                "ymentStatus = 1 AND [LedPaymentStatus] IS NULL) OR ([LedPaymentStatus] = @Origin"& _ 
                "al_LedPaymentStatus)) AND ((@IsNull_LedSinDateTime = 1 AND [LedSinDateTime] IS N"& _ 
                "ULL) OR ([LedSinDateTime] = @Original_LedSinDateTime)) AND ((@IsNull_LedSinEmplo"& _ 
                "yee = 1 AND [LedSinEmployee] IS NULL) OR ([LedSinEmployee] = @Original_LedSinEmp"& _ 
                "loyee)) AND ((@IsNull_LedSinExtraAccCalc = 1 AND [LedSinExtraAccCalc] IS NULL) O"& _ 
                "R ([LedSinExtraAccCalc] = @Original_LedSinExtraAccCalc)) AND ((@IsNull_LedSinAct"& _ 
                " = 1 AND [LedSinAct] IS NULL) OR ([LedSinAct] = @Original_LedSinAct)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinPosingDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinPosingDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinSno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinSno", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinSno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinSno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinDebitLedger", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinDebitLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinCreditLedger", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinCreditLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinGroup", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinGroup", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinUnder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUnder", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinUnder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUnder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinAmount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAmount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingGroupLed2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGroupLed2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingGroupLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGroupLed2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingUnderLed2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingUnderLed2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingUnderLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingUnderLed2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingChqNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingChqNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingChqNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingChqNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingParty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingParty", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingParty", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingParty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingTaxNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingGrandTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGrandTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGrandTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingTaxPer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxPer", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingTaxPer", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxPer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingTaxAmount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxAmount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingTaxAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingProjectRef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedTAXCatShortNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedTAXCatShortNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedTAXCatShortNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedTAXCatShortNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedPaymentStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinDateTime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinEmployee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinEmployee", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinEmployee", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinExtraAccCalc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinExtraAccCalc", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinExtraAccCalc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinExtraAccCalc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinAct", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAct", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinAct", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LedgerVoucherTBL] ([LedSinVoucherName], [LedSinVoucherType], [LedSinB"& _ 
                "ranch], [LedSinVoucherNo], [LedSinVoucherDate], [LedSinPosingDate], [LedSinSno],"& _ 
                " [LedSinDebitLedger], [LedSinCreditLedger], [LedSinGroup], [LedSinUnder], [LedSin"& _ 
                "Narration], [LedSinAmount], [LedSinInwords], [LedSinUser], [LedSingGroupLed2], ["& _ 
                "LedSingUnderLed2], [LedSingChqNo], [LedSingParty], [LedSingTaxNo], [LedSingGrand"& _ 
                "Total], [LedSingTaxPer], [LedSingTaxAmount], [LedSingProjectRef], [LedTAXCatShor"& _ 
                "tNo], [LedPaymentStatus], [LedSinDateTime], [LedSinEmployee], [LedSinExtraAccCal"& _ 
                "c], [LedSinAct]) VALUES (@LedSinVoucherName, @LedSinVoucherType, @LedSinBranch, "& _ 
                "@LedSinVoucherNo, @LedSinVoucherDate, @LedSinPosingDate, @LedSinSno, @LedSinDebi"& _ 
                "tLedger, @LedSinCreditLedger, @LedSinGroup, @LedSinUnder, @LedSinNarration, @Led"& _ 
                "SinAmount, @LedSinInwords, @LedSinUser, @LedSingGroupLed2, @LedSingUnderLed2, @L"& _ 
                "edSingChqNo, @LedSingParty, @LedSingTaxNo, @LedSingGrandTotal, @LedSingTaxPer, @"& _ 
                "LedSingTaxAmount, @LedSingProjectRef, @LedTAXCatShortNo, @LedPaymentStatus, @Led"& _ 
                "SinDateTime, @LedSinEmployee, @LedSinExtraAccCalc, @LedSinAct);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT LedSinID, LedSinVoucherName, LedSinVoucherTyp"& _ 
                "e, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno"& _ 
                ", LedSinDebitLedger, LedSinCreditLedger, LedSinGroup, LedSinUnder, LedSinNarrati"& _ 
                "on, LedSinAmount, LedSinInwords, LedSinUser, LedSingGroupLed2, LedSingUnderLed2,"& _ 
                " LedSingChqNo, LedSingParty, LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, Led"& _ 
                "SingTaxAmount, LedSingProjectRef, LedTAXCatShortNo, LedPaymentStatus, LedSinDate"& _ 
                "Time, LedSinEmployee, LedSinExtraAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE "& _ 
                "(LedSinID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinPosingDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinSno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinSno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinDebitLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinCreditLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinUnder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUnder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinNarration", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinNarration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinInwords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinInwords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingGroupLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGroupLed2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingUnderLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingUnderLed2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingChqNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingChqNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingParty", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingParty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingTaxPer", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxPer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingTaxAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedTAXCatShortNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedTAXCatShortNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinDateTime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinEmployee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinExtraAccCalc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinExtraAccCalc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinAct", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LedgerVoucherTBL] SET [LedSinVoucherName] = @LedSinVoucherName, [LedSinVo"& _ 
                "ucherType] = @LedSinVoucherType, [LedSinBranch] = @LedSinBranch, [LedSinVoucherN"& _ 
                "o] = @LedSinVoucherNo, [LedSinVoucherDate] = @LedSinVoucherDate, [LedSinPosingD"& _ 
                "ate] = @LedSinPosingDate, [LedSinSno] = @LedSinSno, [LedSinDebitLedger] = @LedSi"& _ 
                "nDebitLedger, [LedSinCreditLedger] = @LedSinCreditLedger, [LedSinGroup] = @LedSi"& _ 
                "nGroup, [LedSinUnder] = @LedSinUnder, [LedSinNarration] = @LedSinNarration, [Led"& _ 
                "SinAmount] = @LedSinAmount, [LedSinInwords] = @LedSinInwords, [LedSinUser] = @Le"& _ 
                "dSinUser, [LedSingGroupLed2] = @LedSingGroupLed2, [LedSingUnderLed2] = @LedSingU"& _ 
                "nderLed2, [LedSingChqNo] = @LedSingChqNo, [LedSingParty] = @LedSingParty, [LedSi"& _ 
                "ngTaxNo] = @LedSingTaxNo, [LedSingGrandTotal] = @LedSingGrandTotal, [LedSingTaxP"& _ 
                "er] = @LedSingTaxPer, [LedSingTaxAmount] = @LedSingTaxAmount, [LedSingProjectRef"& _ 
                "] = @LedSingProjectRef, [LedTAXCatShortNo] = @LedTAXCatShortNo, [LedPaymentStatu"& _ 
                "s] = @LedPaymentStatus, [LedSinDateTime] = @LedSinDateTime, [LedSinEmployee] = @"& _ 
                "LedSinEmployee, [LedSinExtraAccCalc] = @LedSinExtraAccCalc, [LedSinAct] = @LedSi"& _ 
                "nAct WHERE (([LedSinID] = @Original_LedSinID) AND ((@IsNull_LedSinVoucherName = "& _ 
                "1 AND [LedSinVoucherName] IS NULL) OR ([LedSinVoucherName] = @Original_LedSinVou"& _ 
                "cherName)) AND ((@IsNull_LedSinVoucherType = 1 AND [LedSinVoucherType] IS NULL) "& _ 
                "OR ([LedSinVoucherType] = @Original_LedSinVoucherType)) AND ((@IsNull_LedSinBran"& _ 
                "ch = 1 AND [LedSinBranch] IS NULL) OR ([LedSinBranch] = @Original_LedSinBranch))"& _ 
                " AND ((@IsNull_LedSinVoucherNo = 1 AND [LedSinVoucherNo] IS NULL) OR ([LedSinVou"& _ 
                "cherNo] = @Original_LedSinVoucherNo)) AND ((@IsNull_LedSinVoucherDate = 1 AND [L"& _ 
                "edSinVoucherDate] IS NULL) OR ([LedSinVoucherDate] = @Original_LedSinVoucherDate"& _ 
                ")) AND ((@IsNull_LedSinPosingDate = 1 AND [LedSinPosingDate] IS NULL) OR ([LedS"& _ 
                "inPosingDate] = @Original_LedSinPosingDate)) AND ((@IsNull_LedSinSno = 1 AND [L"& _ 
                "edSinSno] IS NULL) OR ([LedSinSno] = @Original_LedSinSno)) AND ((@IsNull_LedSinD"& _ 
                "ebitLedger = 1 AND [LedSinDebitLedger] IS NULL) OR ([LedSinDebitLedger] = @Origi"& _ 
                "nal_LedSinDebitLedger)) AND ((@IsNull_LedSinCreditLedger = 1 AND [LedSinCreditLe"& _ 
                "dger] IS NULL) OR ([LedSinCreditLedger] = @Original_LedSinCreditLedger)) AND ((@"& _ 
                "IsNull_LedSinGroup = 1 AND [LedSinGroup] IS NULL) OR ([LedSinGroup] = @Original_"& _ 
                "LedSinGroup)) AND ((@IsNull_LedSinUnder = 1 AND [LedSinUnder] IS NULL) OR ([LedS"& _ 
                "inUnder] = @Original_LedSinUnder)) AND ((@IsNull_LedSinAmount = 1 AND [LedSinAmo"& _ 
                "unt] IS NULL) OR ([LedSinAmount] = @Original_LedSinAmount)) AND ((@IsNull_LedSin"& _ 
                "User = 1 AND [LedSinUser] IS NULL) OR ([LedSinUser] = @Original_LedSinUser)) AND"& _ 
                " ((@IsNull_LedSingGroupLed2 = 1 AND [LedSingGroupLed2] IS NULL) OR ([LedSingGrou"& _ 
                "pLed2] = @Original_LedSingGroupLed2)) AND ((@IsNull_LedSingUnderLed2 = 1 AND [Le"& _ 
                "dSingUnderLed2] IS NULL) OR ([LedSingUnderLed2] = @Original_LedSingUnderLed2)) A"& _ 
                "ND ((@IsNull_LedSingChqNo = 1 AND [LedSingChqNo] IS NULL) OR ([LedSingChqNo] = @"& _ 
                "Original_LedSingChqNo)) AND ((@IsNull_LedSingParty = 1 AND [LedSingParty] IS NUL"& _ 
                "L) OR ([LedSingParty] = @Original_LedSingParty)) AND ((@IsNull_LedSingTaxNo = 1 "& _ 
                "AND [LedSingTaxNo] IS NULL) OR ([LedSingTaxNo] = @Original_LedSingTaxNo)) AND ((@"& _ 
                "IsNull_LedSingGrandTotal = 1 AND [LedSingGrandTotal] IS NULL) OR ([LedSingGrandTo"& _ 
                "tal] = @Original_LedSingGrandTotal)) AND ((@IsNull_LedSingTaxPer = 1 AND [LedSin"& _ 
                "gTaxPer] IS NULL) OR ([LedSingTaxPer] = @Original_LedSingTaxPer)) AND ((@IsNull_"& _ 
                "LedSingTaxAmount = 1 AND [LedSingTaxAmount] IS NULL) OR ([LedSingTaxAmount] = @Or"& _ 
                "iginal_LedSingTaxAmount)) AND ((@IsNull_LedSingProjectRef = 1 AND [LedSingProjec"& _ 
                "tRef] IS NULL) OR ([LedSingProjectRef] = @Original_LedSingProjectRef)) AND ((@Is"& _ 
                "Null_LedTAXCatShortNo = 1 AND [LedTAXCatShortNo] IS NULL) OR ([LedTAXCatShortNo"& _ 
                "] = @Original_LedTAXCatShortNo)) AND ((@IsNull_LedPaymentStatus = 1 AND [LedPaym"& _ 
                "entStatus] IS NULL) OR ([LedPaymentStatus] = @Original_LedPaymentStatus)) AND (("& _ 
                "@IsNull_LedSinDateTime = 1 AND [LedSinDateTime] IS NULL) OR ([LedSinDateTime] = "& _ 
                "@Original_LedSinDateTime)) AND ((@IsNull_LedSinEmployee = 1 AND [LedSinEmployee]"& _ 
                " IS NULL) OR ([LedSinEmployee] = @Original_LedSinEmployee)) AND ((@IsNull_LedSin"& _ 
                "ExtraAccCalc = 1 AND [LedSinExtraAccCalc] IS NULL) OR ([LedSinExtraAccCalc] = @O"& _ 
                "riginal_LedSinExtraAccCalc)) AND ((@IsNull_LedSinAct = 1 AND [LedSinAct] IS NULL"& _ 
                ") OR ([LedSinAct] = @Original_LedSinAct)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT LedSinID, LedSinVoucherNa"& _ 
                "me, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinPo"& _ 
                "singDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinGroup, LedSinUn"& _ 
                "der, LedSinNarration, LedSinAmount, LedSinInwords, LedSinUser, LedSingGroupLed2,"& _ 
                " LedSingUnderLed2, LedSingChqNo, LedSingParty, LedSingTaxNo, LedSingGrandTotal, "& _ 
                "LedSingTaxPer, LedSingTaxAmount, LedSingProjectRef, LedTAXCatShortNo, LedPayment"& _ 
                "Status, LedSinDateTime, LedSinEmployee, LedSinExtraAccCalc, LedSinAct FROM Ledge"& _ 
                "rVoucherTBL WHERE (LedSinID = @LedSinID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinPosingDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinSno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinSno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinDebitLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinCreditLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinUnder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUnder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinNarration", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinNarration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinInwords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinInwords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingGroupLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGroupLed2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingUnderLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingUnderLed2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingChqNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingChqNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingParty", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingParty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingTaxPer", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxPer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingTaxAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedTAXCatShortNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedTAXCatShortNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinDateTime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinEmployee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinExtraAccCalc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinExtraAccCalc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinAct", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinVoucherDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinVoucherDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinPosingDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinPosingDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinSno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinSno", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinSno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinSno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinDebitLedger", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinDebitLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinCreditLedger", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinCreditLedger", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinGroup", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinGroup", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinGroup", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinUnder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUnder", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinUnder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUnder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinAmount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAmount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingGroupLed2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGroupLed2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingGroupLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGroupLed2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingUnderLed2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingUnderLed2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingUnderLed2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingUnderLed2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingChqNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingChqNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingChqNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingChqNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingParty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingParty", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingParty", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingParty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingTaxNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingGrandTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGrandTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingGrandTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingTaxPer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxPer", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingTaxPer", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxPer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingTaxAmount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxAmount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingTaxAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingTaxAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSingProjectRef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedTAXCatShortNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedTAXCatShortNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedTAXCatShortNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedTAXCatShortNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedPaymentStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinDateTime", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinEmployee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinEmployee", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinEmployee", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinExtraAccCalc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinExtraAccCalc", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinExtraAccCalc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinExtraAccCalc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LedSinAct", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAct", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LedSinAct", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinAct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(14) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (LedSinBranch = @LedSinBra"& _ 
                "nch) AND (LedSinPosingDate >= @LedSinPosingDate) AND (LedSinPosingDate <= @LedSi"& _ 
                "nPosingDate2)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinPosingDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinPosingDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherDate >= @LedSinV"& _ 
                "oucherDate) AND (LedSinVoucherDate <= @LedSinVoucherDate2)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinBranch = @LedSinBranch)"& _ 
                " AND (LedSinVoucherType = @LedSinVoucherType) AND (LedSinCreditLedger = @LedSinC"& _ 
                "reditLedger) AND (LedPaymentStatus = @LedPaymentStatus)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinCreditLedger", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinBranch = @LedSinBranch)"& _ 
                " AND (LedSinVoucherType = @LedSinVoucherType) AND (LedSinDebitLedger = @LedSinDe"& _ 
                "bitLedger) AND (LedPaymentStatus = @LedPaymentStatus)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinDebitLedger", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSingProjectRef = @LedSingP"& _ 
                "rojectRef) AND (LedSinVoucherType = @LedSinVoucherType) AND (LedSinBranch = @Led"& _ 
                "SinBranch)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherName = @LedSinVo"& _ 
                "ucherName)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherName = @LedSinVo"& _ 
                "ucherName) AND (LedSinBranch = @LedSinBranch) AND (LedSinVoucherDate >= @LedSinV"& _ 
                "oucherDate) AND (LedSinVoucherDate <= @LedSinVoucherDate2)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherName = @LedSinVo"& _ 
                "ucherName) AND (LedSinBranch = @LedSinBranch) AND (LedSinVoucherNo = @LedSinVouc"& _ 
                "herNo)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherName", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherNo = @LedSinVouc"& _ 
                "herNo)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherType = @LedSinVou"& _ 
                "cherType) AND (LedSinCreditLedger = @LedSinCreditLedger) AND (LedPaymentStatus ="& _ 
                " @LedPaymentStatus)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinCreditLedger", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinCreditLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSinVoucherType = @LedSinVou"& _ 
                "cherType) AND (LedSinDebitLedger = @LedSinDebitLedger) AND (LedPaymentStatus = @"& _ 
                "LedPaymentStatus)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinDebitLedger", Global.System.Data.SqlDbType.VarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinDebitLedger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedPaymentStatus", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedPaymentStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSingProjectRef = @LedSingP"& _ 
                "rojectRef) AND (LedSinBranch = @LedSinBranch)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (LedSinPosingDate >= @Led"& _ 
                "SinPosingDate) AND (LedSinPosingDate <= @LedSinPosingDate2)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinPosingDate", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinPosingDate2", Global.System.Data.SqlDbType.[Date], 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinPosingDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT LedSinID, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVouche"& _ 
                "rNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCr"& _ 
                "editLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwor"& _ 
                "ds, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, "& _ 
                "LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectR"& _ 
                "ef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinEx"& _ 
                "traAccCalc, LedSinAct FROM LedgerVoucherTBL WHERE (LedSingProjectRef = @LedSingP"& _ 
                "rojectRef) AND (LedSinVoucherType = @LedSinVoucherType) AND (LedSinBranch = @Led"& _ 
                "SinBranch)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSingProjectRef", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSingProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinVoucherType", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LedSinBranch", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LedSinBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As DordaFenDBDataSet.LedgerVoucherTBLDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable = New DordaFenDBDataSet.LedgerVoucherTBLDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByBranchPostingDateRange(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinBranch As String, ByVal LedSinPosingDate As String, ByVal LedSinPosingDate2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinBranch,String)
            End If
            If (LedSinPosingDate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinPosingDate,String)
            End If
            If (LedSinPosingDate2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinPosingDate2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByDateRange(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherDate As String, ByVal LedSinVoucherDate2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (LedSinVoucherDate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherDate,String)
            End If
            If (LedSinVoucherDate2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinVoucherDate2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinBranch As String, ByVal LedSinVoucherType As String, ByVal LedSinCreditLedger As String, ByVal LedPaymentStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinBranch,String)
            End If
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinCreditLedger Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinCreditLedger,String)
            End If
            If (LedPaymentStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LedPaymentStatus,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinBranch As String, ByVal LedSinVoucherType As String, ByVal LedSinDebitLedger As String, ByVal LedPaymentStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinBranch,String)
            End If
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinDebitLedger Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinDebitLedger,String)
            End If
            If (LedPaymentStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LedPaymentStatus,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSingProjectRefLedSinVoucherTypeLedSinBranch(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSingProjectRef As String, ByVal LedSinVoucherType As String, ByVal LedSinBranch As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (LedSingProjectRef Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSingProjectRef,String)
            End If
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinBranch,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinVoucherName(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (LedSinVoucherName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinVoucherNameLedSinBranchDate(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherName As String, ByVal LedSinBranch As String, ByVal LedSinVoucherDate As String, ByVal LedSinVoucherDate2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (LedSinVoucherName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherName,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinBranch,String)
            End If
            If (LedSinVoucherDate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinVoucherDate,String)
            End If
            If (LedSinVoucherDate2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LedSinVoucherDate2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherName As String, ByVal LedSinBranch As String, ByVal LedSinVoucherNo As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (LedSinVoucherName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherName,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinBranch,String)
            End If
            If (LedSinVoucherNo.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinVoucherNo.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinVoucherNo(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherNo As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (LedSinVoucherNo.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherNo.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherType As String, ByVal LedSinCreditLedger As String, ByVal LedPaymentStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinCreditLedger Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinCreditLedger,String)
            End If
            If (LedPaymentStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedPaymentStatus,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinVoucherType As String, ByVal LedSinDebitLedger As String, ByVal LedPaymentStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinDebitLedger Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinDebitLedger,String)
            End If
            If (LedPaymentStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedPaymentStatus,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByPB(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSingProjectRef As String, ByVal LedSinBranch As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (LedSingProjectRef Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSingProjectRef,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinBranch,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByPostingDateRange(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSinPosingDate As String, ByVal LedSinPosingDate2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (LedSinPosingDate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSinPosingDate,String)
            End If
            If (LedSinPosingDate2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinPosingDate2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByPVB(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable, ByVal LedSingProjectRef As String, ByVal LedSinVoucherType As String, ByVal LedSinBranch As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (LedSingProjectRef Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LedSingProjectRef,String)
            End If
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LedSinBranch,String)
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
        Public Overridable Overloads Function Update(ByVal dataTable As DordaFenDBDataSet.LedgerVoucherTBLDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LedgerVoucherTBL")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_LedSinID As Integer, ByVal Original_LedSinVoucherName As String, ByVal Original_LedSinVoucherType As String, ByVal Original_LedSinBranch As String, ByVal Original_LedSinVoucherNo As Global.System.Nullable(Of Integer), ByVal Original_LedSinVoucherDate As Global.System.Nullable(Of Date), ByVal Original_LedSinPosingDate As Global.System.Nullable(Of Date), ByVal Original_LedSinSno As Global.System.Nullable(Of Integer), ByVal Original_LedSinDebitLedger As String, ByVal Original_LedSinCreditLedger As String, ByVal Original_LedSinGroup As String, ByVal Original_LedSinUnder As String, ByVal Original_LedSinAmount As Global.System.Nullable(Of Decimal), ByVal Original_LedSinUser As String, ByVal Original_LedSingGroupLed2 As String, ByVal Original_LedSingUnderLed2 As String, ByVal Original_LedSingChqNo As String, ByVal Original_LedSingParty As String, ByVal Original_LedSingTaxNo As String, ByVal Original_LedSingGrandTotal As Global.System.Nullable(Of Decimal), ByVal Original_LedSingTaxPer As Global.System.Nullable(Of Decimal), ByVal Original_LedSingTaxAmount As Global.System.Nullable(Of Decimal), ByVal Original_LedSingProjectRef As String, ByVal Original_LedTAXCatShortNo As String, ByVal Original_LedPaymentStatus As String, ByVal Original_LedSinDateTime As String, ByVal Original_LedSinEmployee As String, ByVal Original_LedSinExtraAccCalc As String, ByVal Original_LedSinAct As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LedSinID,Integer)
            If (Original_LedSinVoucherName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_LedSinVoucherName,String)
            End If
            If (Original_LedSinVoucherType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_LedSinVoucherType,String)
            End If
            If (Original_LedSinBranch Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_LedSinBranch,String)
            End If
            If (Original_LedSinVoucherNo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_LedSinVoucherNo.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinVoucherDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_LedSinVoucherDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinPosingDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_LedSinPosingDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinSno.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_LedSinSno.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinDebitLedger Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_LedSinDebitLedger,String)
            End If
            If (Original_LedSinCreditLedger Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_LedSinCreditLedger,String)
            End If
            If (Original_LedSinGroup Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_LedSinGroup,String)
            End If
            If (Original_LedSinUnder Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_LedSinUnder,String)
            End If
            If (Original_LedSinAmount.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_LedSinAmount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinUser Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_LedSinUser,String)
            End If
            If (Original_LedSingGroupLed2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_LedSingGroupLed2,String)
            End If
            If (Original_LedSingUnderLed2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_LedSingUnderLed2,String)
            End If
            If (Original_LedSingChqNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_LedSingChqNo,String)
            End If
            If (Original_LedSingParty Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_LedSingParty,String)
            End If
            If (Original_LedSingTaxNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_LedSingTaxNo,String)
            End If
            If (Original_LedSingGrandTotal.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_LedSingGrandTotal.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSingTaxPer.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_LedSingTaxPer.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSingTaxAmount.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_LedSingTaxAmount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSingProjectRef Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_LedSingProjectRef,String)
            End If
            If (Original_LedTAXCatShortNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_LedTAXCatShortNo,String)
            End If
            If (Original_LedPaymentStatus Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_LedPaymentStatus,String)
            End If
            If (Original_LedSinDateTime Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_LedSinDateTime,String)
            End If
            If (Original_LedSinEmployee Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_LedSinEmployee,String)
            End If
            If (Original_LedSinExtraAccCalc Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_LedSinExtraAccCalc,String)
            End If
            If (Original_LedSinAct Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_LedSinAct,String)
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
        Public Overridable Overloads Function Insert(ByVal LedSinVoucherName As String, ByVal LedSinVoucherType As String, ByVal LedSinBranch As String, ByVal LedSinVoucherNo As Global.System.Nullable(Of Integer), ByVal LedSinVoucherDate As Global.System.Nullable(Of Date), ByVal LedSinPosingDate As Global.System.Nullable(Of Date), ByVal LedSinSno As Global.System.Nullable(Of Integer), ByVal LedSinDebitLedger As String, ByVal LedSinCreditLedger As String, ByVal LedSinGroup As String, ByVal LedSinUnder As String, ByVal LedSinNarration As String, ByVal LedSinAmount As Global.System.Nullable(Of Decimal), ByVal LedSinInwords As String, ByVal LedSinUser As String, ByVal LedSingGroupLed2 As String, ByVal LedSingUnderLed2 As String, ByVal LedSingChqNo As String, ByVal LedSingParty As String, ByVal LedSingTaxNo As String, ByVal LedSingGrandTotal As Global.System.Nullable(Of Decimal), ByVal LedSingTaxPer As Global.System.Nullable(Of Decimal), ByVal LedSingTaxAmount As Global.System.Nullable(Of Decimal), ByVal LedSingProjectRef As String, ByVal LedTAXCatShortNo As String, ByVal LedPaymentStatus As String, ByVal LedSinDateTime As String, ByVal LedSinEmployee As String, ByVal LedSinExtraAccCalc As String, ByVal LedSinAct As String) As Integer
            If (LedSinVoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(LedSinVoucherName,String)
            End If
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LedSinBranch,String)
            End If
            If (LedSinVoucherNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LedSinVoucherNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LedSinVoucherDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LedSinVoucherDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (LedSinPosingDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LedSinPosingDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (LedSinSno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LedSinSno.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LedSinDebitLedger Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LedSinDebitLedger,String)
            End If
            If (LedSinCreditLedger Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LedSinCreditLedger,String)
            End If
            If (LedSinGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(LedSinGroup,String)
            End If
            If (LedSinUnder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LedSinUnder,String)
            End If
            If (LedSinNarration Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(LedSinNarration,String)
            End If
            If (LedSinAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(LedSinAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (LedSinInwords Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(LedSinInwords,String)
            End If
            If (LedSinUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LedSinUser,String)
            End If
            If (LedSingGroupLed2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LedSingGroupLed2,String)
            End If
            If (LedSingUnderLed2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LedSingUnderLed2,String)
            End If
            If (LedSingChqNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LedSingChqNo,String)
            End If
            If (LedSingParty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(LedSingParty,String)
            End If
            If (LedSingTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(LedSingTaxNo,String)
            End If
            If (LedSingGrandTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LedSingGrandTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LedSingTaxPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LedSingTaxPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LedSingTaxAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LedSingTaxAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LedSingProjectRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LedSingProjectRef,String)
            End If
            If (LedTAXCatShortNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LedTAXCatShortNo,String)
            End If
            If (LedPaymentStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(LedPaymentStatus,String)
            End If
            If (LedSinDateTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(LedSinDateTime,String)
            End If
            If (LedSinEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(LedSinEmployee,String)
            End If
            If (LedSinExtraAccCalc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LedSinExtraAccCalc,String)
            End If
            If (LedSinAct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LedSinAct,String)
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
        Public Overridable Overloads Function Update(ByVal LedSinVoucherName As String, ByVal LedSinVoucherType As String, ByVal LedSinBranch As String, ByVal LedSinVoucherNo As Global.System.Nullable(Of Integer), ByVal LedSinVoucherDate As Global.System.Nullable(Of Date), ByVal LedSinPosingDate As Global.System.Nullable(Of Date), ByVal LedSinSno As Global.System.Nullable(Of Integer), ByVal LedSinDebitLedger As String, ByVal LedSinCreditLedger As String, ByVal LedSinGroup As String, ByVal LedSinUnder As String, ByVal LedSinNarration As String, ByVal LedSinAmount As Global.System.Nullable(Of Decimal), ByVal LedSinInwords As String, ByVal LedSinUser As String, ByVal LedSingGroupLed2 As String, ByVal LedSingUnderLed2 As String, ByVal LedSingChqNo As String, ByVal LedSingParty As String, ByVal LedSingTaxNo As String, ByVal LedSingGrandTotal As Global.System.Nullable(Of Decimal), ByVal LedSingTaxPer As Global.System.Nullable(Of Decimal), ByVal LedSingTaxAmount As Global.System.Nullable(Of Decimal), ByVal LedSingProjectRef As String, ByVal LedTAXCatShortNo As String, ByVal LedPaymentStatus As String, ByVal LedSinDateTime As String, ByVal LedSinEmployee As String, ByVal LedSinExtraAccCalc As String, ByVal LedSinAct As String, ByVal Original_LedSinID As Integer, ByVal Original_LedSinVoucherName As String, ByVal Original_LedSinVoucherType As String, ByVal Original_LedSinBranch As String, ByVal Original_LedSinVoucherNo As Global.System.Nullable(Of Integer), ByVal Original_LedSinVoucherDate As Global.System.Nullable(Of Date), ByVal Original_LedSinPosingDate As Global.System.Nullable(Of Date), ByVal Original_LedSinSno As Global.System.Nullable(Of Integer), ByVal Original_LedSinDebitLedger As String, ByVal Original_LedSinCreditLedger As String, ByVal Original_LedSinGroup As String, ByVal Original_LedSinUnder As String, ByVal Original_LedSinAmount As Global.System.Nullable(Of Decimal), ByVal Original_LedSinUser As String, ByVal Original_LedSingGroupLed2 As String, ByVal Original_LedSingUnderLed2 As String, ByVal Original_LedSingChqNo As String, ByVal Original_LedSingParty As String, ByVal Original_LedSingTaxNo As String, ByVal Original_LedSingGrandTotal As Global.System.Nullable(Of Decimal), ByVal Original_LedSingTaxPer As Global.System.Nullable(Of Decimal), ByVal Original_LedSingTaxAmount As Global.System.Nullable(Of Decimal), ByVal Original_LedSingProjectRef As String, ByVal Original_LedTAXCatShortNo As String, ByVal Original_LedPaymentStatus As String, ByVal Original_LedSinDateTime As String, ByVal Original_LedSinEmployee As String, ByVal Original_LedSinExtraAccCalc As String, ByVal Original_LedSinAct As String, ByVal LedSinID As Integer) As Integer
            If (LedSinVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LedSinVoucherName,String)
            End If
            If (LedSinVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LedSinVoucherType,String)
            End If
            If (LedSinBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LedSinBranch,String)
            End If
            If (LedSinVoucherNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LedSinVoucherNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LedSinVoucherDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LedSinVoucherDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (LedSinPosingDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LedSinPosingDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (LedSinSno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LedSinSno.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LedSinDebitLedger Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LedSinDebitLedger,String)
            End If
            If (LedSinCreditLedger Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LedSinCreditLedger,String)
            End If
            If (LedSinGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LedSinGroup,String)
            End If
            If (LedSinUnder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(LedSinUnder,String)
            End If
            If (LedSinNarration Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LedSinNarration,String)
            End If
            If (LedSinAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(LedSinAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (LedSinInwords Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LedSinInwords,String)
            End If
            If (LedSinUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LedSinUser,String)
            End If
            If (LedSingGroupLed2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(LedSingGroupLed2,String)
            End If
            If (LedSingUnderLed2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(LedSingUnderLed2,String)
            End If
            If (LedSingChqNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LedSingChqNo,String)
            End If
            If (LedSingParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(LedSingParty,String)
            End If
            If (LedSingTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(LedSingTaxNo,String)
            End If
            If (LedSingGrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LedSingGrandTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LedSingTaxPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(LedSingTaxPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LedSingTaxAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(LedSingTaxAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LedSingProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(LedSingProjectRef,String)
            End If
            If (LedTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(LedTAXCatShortNo,String)
            End If
            If (LedPaymentStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(LedPaymentStatus,String)
            End If
            If (LedSinDateTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(LedSinDateTime,String)
            End If
            If (LedSinEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(LedSinEmployee,String)
            End If
            If (LedSinExtraAccCalc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(LedSinExtraAccCalc,String)
            End If
            If (LedSinAct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(LedSinAct,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_LedSinID,Integer)
            If (Original_LedSinVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_LedSinVoucherName,String)
            End If
            If (Original_LedSinVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_LedSinVoucherType,String)
            End If
            If (Original_LedSinBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_LedSinBranch,String)
            End If
            If (Original_LedSinVoucherNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_LedSinVoucherNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinVoucherDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_LedSinVoucherDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinPosingDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_LedSinPosingDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinSno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_LedSinSno.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinDebitLedger Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_LedSinDebitLedger,String)
            End If
            If (Original_LedSinCreditLedger Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_LedSinCreditLedger,String)
            End If
            If (Original_LedSinGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_LedSinGroup,String)
            End If
            If (Original_LedSinUnder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_LedSinUnder,String)
            End If
            If (Original_LedSinAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_LedSinAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSinUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_LedSinUser,String)
            End If
            If (Original_LedSingGroupLed2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_LedSingGroupLed2,String)
            End If
            If (Original_LedSingUnderLed2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_LedSingUnderLed2,String)
            End If
            If (Original_LedSingChqNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_LedSingChqNo,String)
            End If
            If (Original_LedSingParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_LedSingParty,String)
            End If
            If (Original_LedSingTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_LedSingTaxNo,String)
            End If
            If (Original_LedSingGrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_LedSingGrandTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSingTaxPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_LedSingTaxPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSingTaxAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_LedSingTaxAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_LedSingProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_LedSingProjectRef,String)
            End If
            If (Original_LedTAXCatShortNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_LedTAXCatShortNo,String)
            End If
            If (Original_LedPaymentStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_LedPaymentStatus,String)
            End If
            If (Original_LedSinDateTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_LedSinDateTime,String)
            End If
            If (Original_LedSinEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_LedSinEmployee,String)
            End If
            If (Original_LedSinExtraAccCalc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_LedSinExtraAccCalc,String)
            End If
            If (Original_LedSinAct Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_LedSinAct,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(LedSinID,Integer)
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
        Public Overridable Overloads Function Update(ByVal LedSinVoucherName As String, ByVal LedSinVoucherType As String, ByVal LedSinBranch As String, ByVal LedSinVoucherNo As Global.System.Nullable(Of Integer), ByVal LedSinVoucherDate As Global.System.Nullable(Of Date), ByVal LedSinPosingDate As Global.System.Nullable(Of Date), ByVal LedSinSno As Global.System.Nullable(Of Integer), ByVal LedSinDebitLedger As String, ByVal LedSinCreditLedger As String, ByVal LedSinGroup As String, ByVal LedSinUnder As String, ByVal LedSinNarration As String, ByVal LedSinAmount As Global.System.Nullable(Of Decimal), ByVal LedSinInwords As String, ByVal LedSinUser As String, ByVal LedSingGroupLed2 As String, ByVal LedSingUnderLed2 As String, ByVal LedSingChqNo As String, ByVal LedSingParty As String, ByVal LedSingTaxNo As String, ByVal LedSingGrandTotal As Global.System.Nullable(Of Decimal), ByVal LedSingTaxPer As Global.System.Nullable(Of Decimal), ByVal LedSingTaxAmount As Global.System.Nullable(Of Decimal), ByVal LedSingProjectRef As String, ByVal LedTAXCatShortNo As String, ByVal LedPaymentStatus As String, ByVal LedSinDateTime As String, ByVal LedSinEmployee As String, ByVal LedSinExtraAccCalc As String, ByVal LedSinAct As String, ByVal Original_LedSinID As Integer, ByVal Original_LedSinVoucherName As String, ByVal Original_LedSinVoucherType As String, ByVal Original_LedSinBranch As String, ByVal Original_LedSinVoucherNo As Global.System.Nullable(Of Integer), ByVal Original_LedSinVoucherDate As Global.System.Nullable(Of Date), ByVal Original_LedSinPosingDate As Global.System.Nullable(Of Date), ByVal Original_LedSinSno As Global.System.Nullable(Of Integer), ByVal Original_LedSinDebitLedger As String, ByVal Original_LedSinCreditLedger As String, ByVal Original_LedSinGroup As String, ByVal Original_LedSinUnder As String, ByVal Original_LedSinAmount As Global.System.Nullable(Of Decimal), ByVal Original_LedSinUser As String, ByVal Original_LedSingGroupLed2 As String, ByVal Original_LedSingUnderLed2 As String, ByVal Original_LedSingChqNo As String, ByVal Original_LedSingParty As String, ByVal Original_LedSingTaxNo As String, ByVal Original_LedSingGrandTotal As Global.System.Nullable(Of Decimal), ByVal Original_LedSingTaxPer As Global.System.Nullable(Of Decimal), ByVal Original_LedSingTaxAmount As Global.System.Nullable(Of Decimal), ByVal Original_LedSingProjectRef As String, ByVal Original_LedTAXCatShortNo As String, ByVal Original_LedPaymentStatus As String, ByVal Original_LedSinDateTime As String, ByVal Original_LedSinEmployee As String, ByVal Original_LedSinExtraAccCalc As String, ByVal Original_LedSinAct As String) As Integer
            Return Me.Update(LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwords, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectRef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinExtraAccCalc, LedSinAct, Original_LedSinID, Original_LedSinVoucherName, Original_LedSinVoucherType, Original_LedSinBranch, Original_LedSinVoucherNo, Original_LedSinVoucherDate, Original_LedSinPosingDate, Original_LedSinSno, Original_LedSinDebitLedger, Original_LedSinCreditLedger, Original_LedSinGroup, Original_LedSinUnder, Original_LedSinAmount, Original_LedSinUser, Original_LedSingGroupLed2, Original_LedSingUnderLed2, Original_LedSingChqNo, Original_LedSingParty, Original_LedSingTaxNo, Original_LedSingGrandTotal, Original_LedSingTaxPer, Original_LedSingTaxAmount, Original_LedSingProjectRef, Original_LedTAXCatShortNo, Original_LedPaymentStatus, Original_LedSinDateTime, Original_LedSinEmployee, Original_LedSinExtraAccCalc, Original_LedSinAct, Original_LedSinID)
        End Function
    End Class
    
End Namespace
