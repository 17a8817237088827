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
    Public Class ItemMasterEnableTableAdapter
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
            tableMapping.DataSetTable = "ItemMasterEnable"
            tableMapping.ColumnMappings.Add("SN", "SN")
            tableMapping.ColumnMappings.Add("ItemName", "ItemName")
            tableMapping.ColumnMappings.Add("ItemNameOthLang", "ItemNameOthLang")
            tableMapping.ColumnMappings.Add("ItemCode", "ItemCode")
            tableMapping.ColumnMappings.Add("ItemBarcode", "ItemBarcode")
            tableMapping.ColumnMappings.Add("ItemMode", "ItemMode")
            tableMapping.ColumnMappings.Add("ItemUnit", "ItemUnit")
            tableMapping.ColumnMappings.Add("ItemCategory", "ItemCategory")
            tableMapping.ColumnMappings.Add("ItemManufacturer", "ItemManufacturer")
            tableMapping.ColumnMappings.Add("ItemRack", "ItemRack")
            tableMapping.ColumnMappings.Add("ItemCostRate", "ItemCostRate")
            tableMapping.ColumnMappings.Add("ItemSaleRate", "ItemSaleRate")
            tableMapping.ColumnMappings.Add("ItemWholesaleRate", "ItemWholesaleRate")
            tableMapping.ColumnMappings.Add("ItemMRPRate", "ItemMRPRate")
            tableMapping.ColumnMappings.Add("ItemTAXClass", "ItemTAXClass")
            tableMapping.ColumnMappings.Add("ItemDescription", "ItemDescription")
            tableMapping.ColumnMappings.Add("ItemReOrderLevel", "ItemReOrderLevel")
            tableMapping.ColumnMappings.Add("ItemBatchStatus", "ItemBatchStatus")
            tableMapping.ColumnMappings.Add("ItemCountryOfOrigin", "ItemCountryOfOrigin")
            tableMapping.ColumnMappings.Add("ItemMinMaxStatus", "ItemMinMaxStatus")
            tableMapping.ColumnMappings.Add("ItemMinRate", "ItemMinRate")
            tableMapping.ColumnMappings.Add("ItemMaxRate", "ItemMaxRate")
            tableMapping.ColumnMappings.Add("ItemSection", "ItemSection")
            tableMapping.ColumnMappings.Add("PriceList01", "PriceList01")
            tableMapping.ColumnMappings.Add("PriceList02", "PriceList02")
            tableMapping.ColumnMappings.Add("PriceList03", "PriceList03")
            tableMapping.ColumnMappings.Add("PriceList04", "PriceList04")
            tableMapping.ColumnMappings.Add("PriceList05", "PriceList05")
            tableMapping.ColumnMappings.Add("ItemRetailPlusTax", "ItemRetailPlusTax")
            tableMapping.ColumnMappings.Add("ItemAddons", "ItemAddons")
            tableMapping.ColumnMappings.Add("ItemSupplier", "ItemSupplier")
            tableMapping.ColumnMappings.Add("ItemRebatePer", "ItemRebatePer")
            tableMapping.ColumnMappings.Add("ItemLastCost", "ItemLastCost")
            tableMapping.ColumnMappings.Add("ItemAverageCost", "ItemAverageCost")
            tableMapping.ColumnMappings.Add("ItemLandingCost", "ItemLandingCost")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ItemMasterEnable] WHERE (([SN] = @Original_SN) AND ([ItemName] = @Or"& _ 
                "iginal_ItemName) AND ([ItemNameOthLang] = @Original_ItemNameOthLang) AND ([Item"& _ 
                "Code] = @Original_ItemCode) AND ([ItemBarcode] = @Original_ItemBarcode) AND ([It"& _ 
                "emMode] = @Original_ItemMode) AND ([ItemUnit] = @Original_ItemUnit) AND ([ItemCa"& _ 
                "tegory] = @Original_ItemCategory) AND ([ItemManufacturer] = @Original_ItemManufa"& _ 
                "cturer) AND ([ItemRack] = @Original_ItemRack) AND ([ItemCostRate] = @Original_It"& _ 
                "emCostRate) AND ([ItemSaleRate] = @Original_ItemSaleRate) AND ([ItemWholesaleRat"& _ 
                "e] = @Original_ItemWholesaleRate) AND ([ItemMRPRate] = @Original_ItemMRPRate) AN"& _ 
                "D ([ItemTAXClass] = @Original_ItemTAXClass) AND ([ItemDescription] = @Original_"& _ 
                "ItemDescription) AND ([ItemReOrderLevel] = @Original_ItemReOrderLevel) AND ([Ite"& _ 
                "mBatchStatus] = @Original_ItemBatchStatus) AND ([ItemCountryOfOrigin] = @Origina"& _ 
                "l_ItemCountryOfOrigin) AND ([ItemMinMaxStatus] = @Original_ItemMinMaxStatus) AND"& _ 
                " ([ItemMinRate] = @Original_ItemMinRate) AND ([ItemMaxRate] = @Original_ItemMaxR"& _ 
                "ate) AND ([ItemSection] = @Original_ItemSection) AND ([PriceList01] = @Original"& _ 
                "_PriceList01) AND ([PriceList02] = @Original_PriceList02) AND ([PriceList03] = @"& _ 
                "Original_PriceList03) AND ([PriceList04] = @Original_PriceList04) AND ([PriceLis"& _ 
                "t05] = @Original_PriceList05) AND ([ItemRetailPlusTax] = @Original_ItemRetailPlu"& _ 
                "sTax) AND ([ItemAddons] = @Original_ItemAddons) AND ([ItemSupplier] = @Original"& _ 
                "_ItemSupplier) AND ([ItemRebatePer] = @Original_ItemRebatePer) AND ([ItemAverage"& _ 
                "Cost] = @Original_ItemAverageCost) AND ([ItemLandingCost] = @Original_ItemLandin"& _ 
                "gCost) AND ([ItemLastCost] = @Original_ItemLastCost))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNameOthLang", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNameOthLang", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBarcode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemUnit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemUnit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCategory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemManufacturer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemManufacturer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemRack", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRack", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCostRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCostRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemSaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSaleRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemWholesaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemWholesaleRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMRPRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMRPRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemTAXClass", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemTAXClass", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemReOrderLevel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemReOrderLevel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBatchStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBatchStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCountryOfOrigin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCountryOfOrigin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMinMaxStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinMaxStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMinRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMaxRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMaxRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSection", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList01", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList02", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList03", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList04", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList05", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemRetailPlusTax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRetailPlusTax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemAddons", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAddons", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemSupplier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSupplier", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemRebatePer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRebatePer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemAverageCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAverageCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemLandingCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLandingCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemLastCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLastCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ItemMasterEnable] ([ItemName], [ItemNameOthLang], [ItemCode], [ItemB"& _ 
                "arcode], [ItemMode], [ItemUnit], [ItemCategory], [ItemManufacturer], [ItemRack],"& _ 
                " [ItemCostRate], [ItemSaleRate], [ItemWholesaleRate], [ItemMRPRate], [ItemTAXCla"& _ 
                "ss], [ItemDescription], [ItemReOrderLevel], [ItemBatchStatus], [ItemCountryOfOri"& _ 
                "gin], [ItemMinMaxStatus], [ItemMinRate], [ItemMaxRate], [ItemSection], [PriceLis"& _ 
                "t01], [PriceList02], [PriceList03], [PriceList04], [PriceList05], [ItemRetailPlus"& _ 
                "Tax], [ItemAddons], [ItemSupplier], [ItemRebatePer], [ItemAverageCost], [ItemLan"& _ 
                "dingCost], [ItemLastCost]) VALUES (@ItemName, @ItemNameOthLang, @ItemCode, @Item"& _ 
                "Barcode, @ItemMode, @ItemUnit, @ItemCategory, @ItemManufacturer, @ItemRack, @Ite"& _ 
                "mCostRate, @ItemSaleRate, @ItemWholesaleRate, @ItemMRPRate, @ItemTAXClass, @Item"& _ 
                "Description, @ItemReOrderLevel, @ItemBatchStatus, @ItemCountryOfOrigin, @ItemMin"& _ 
                "MaxStatus, @ItemMinRate, @ItemMaxRate, @ItemSection, @PriceList01, @PriceList02,"& _ 
                " @PriceList03, @PriceList04, @PriceList05, @ItemRetailPlusTax, @ItemAddons, @Ite"& _ 
                "mSupplier, @ItemRebatePer, @ItemAverageCost, @ItemLandingCost, @ItemLastCost);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT SN, ItemName, ItemNameOthLang, Item"& _ 
                "Code, ItemBarcode, ItemMode, ItemUnit, ItemCategory, ItemManufacturer, ItemRack,"& _ 
                " ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemD"& _ 
                "escription, ItemReOrderLevel, ItemBatchStatus, ItemCountryOfOrigin, ItemMinMaxSt"& _ 
                "atus, ItemMinRate, ItemMaxRate, ItemSection, PriceList01, PriceList02, PriceList"& _ 
                "03, PriceList04, PriceList05, ItemRetailPlusTax, ItemAddons, ItemSupplier, ItemR"& _ 
                "ebatePer, ItemAverageCost, ItemLandingCost, ItemLastCost FROM ItemMasterEnable W"& _ 
                "HERE (SN = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNameOthLang", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNameOthLang", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBarcode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemUnit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemManufacturer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemManufacturer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRack", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRack", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCostRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCostRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSaleRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemWholesaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemWholesaleRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMRPRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMRPRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTAXClass", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemTAXClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemReOrderLevel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemReOrderLevel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBatchStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBatchStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCountryOfOrigin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCountryOfOrigin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMinMaxStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinMaxStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMinRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMaxRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSection", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList01", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList02", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList03", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList04", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList05", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRetailPlusTax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRetailPlusTax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemAddons", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAddons", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSupplier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSupplier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRebatePer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRebatePer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemAverageCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAverageCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemLandingCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLandingCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemLastCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLastCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ItemMasterEnable] SET [ItemName] = @ItemName, [ItemNameOthLang] = @ItemNa"& _ 
                "meOthLang, [ItemCode] = @ItemCode, [ItemBarcode] = @ItemBarcode, [ItemMode] = @"& _ 
                "ItemMode, [ItemUnit] = @ItemUnit, [ItemCategory] = @ItemCategory, [ItemManufactu"& _ 
                "rer] = @ItemManufacturer, [ItemRack] = @ItemRack, [ItemCostRate] = @ItemCostRat"& _ 
                "e, [ItemSaleRate] = @ItemSaleRate, [ItemWholesaleRate] = @ItemWholesaleRate, [It"& _ 
                "emMRPRate] = @ItemMRPRate, [ItemTAXClass] = @ItemTAXClass, [ItemDescription] = @"& _ 
                "ItemDescription, [ItemReOrderLevel] = @ItemReOrderLevel, [ItemBatchStatus] = @It"& _ 
                "emBatchStatus, [ItemCountryOfOrigin] = @ItemCountryOfOrigin, [ItemMinMaxStatus] "& _ 
                "= @ItemMinMaxStatus, [ItemMinRate] = @ItemMinRate, [ItemMaxRate] = @ItemMaxRate,"& _ 
                " [ItemSection] = @ItemSection, [PriceList01] = @PriceList01, [PriceList02] = @Pr"& _ 
                "iceList02, [PriceList03] = @PriceList03, [PriceList04] = @PriceList04, [PriceLis"& _ 
                "t05] = @PriceList05, [ItemRetailPlusTax] = @ItemRetailPlusTax, [ItemAddons] = @I"& _ 
                "temAddons, [ItemSupplier] = @ItemSupplier, [ItemRebatePer] = @ItemRebatePer, [It"& _ 
                "emAverageCost] = @ItemAverageCost, [ItemLandingCost] = @ItemLandingCost, [ItemLa"& _ 
                "stCost] = @ItemLastCost WHERE (([SN] = @Original_SN) AND ([ItemName] = @Original"& _ 
                "_ItemName) AND ([ItemNameOthLang] = @Original_ItemNameOthLang) AND ([ItemCode] ="& _ 
                " @Original_ItemCode) AND ([ItemBarcode] = @Original_ItemBarcode) AND ([ItemMode]"& _ 
                " = @Original_ItemMode) AND ([ItemUnit] = @Original_ItemUnit) AND ([ItemCategory]"& _ 
                " = @Original_ItemCategory) AND ([ItemManufacturer] = @Original_ItemManufacturer)"& _ 
                " AND ([ItemRack] = @Original_ItemRack) AND ([ItemCostRate] = @Original_ItemCostR"& _ 
                "ate) AND ([ItemSaleRate] = @Original_ItemSaleRate) AND ([ItemWholesaleRate] = @O"& _ 
                "riginal_ItemWholesaleRate) AND ([ItemMRPRate] = @Original_ItemMRPRate) AND ([Ite"& _ 
                "mTAXClass] = @Original_ItemTAXClass) AND ([ItemDescription] = @Original_ItemDesc"& _ 
                "ription) AND ([ItemReOrderLevel] = @Original_ItemReOrderLevel) AND ([ItemBatchSt"& _ 
                "atus] = @Original_ItemBatchStatus) AND ([ItemCountryOfOrigin] = @Original_ItemCo"& _ 
                "untryOfOrigin) AND ([ItemMinMaxStatus] = @Original_ItemMinMaxStatus) AND ([ItemM"& _ 
                "inRate] = @Original_ItemMinRate) AND ([ItemMaxRate] = @Original_ItemMaxRate) AND"& _ 
                " ([ItemSection] = @Original_ItemSection) AND ([PriceList01] = @Original_PriceLis"& _ 
                "t01) AND ([PriceList02] = @Original_PriceList02) AND ([PriceList03] = @Original"& _ 
                "_PriceList03) AND ([PriceList04] = @Original_PriceList04) AND ([PriceList05] = @"& _ 
                "Original_PriceList05) AND ([ItemRetailPlusTax] = @Original_ItemRetailPlusTax) AN"& _ 
                "D ([ItemAddons] = @Original_ItemAddons) AND ([ItemSupplier] = @Original_ItemSupp"& _ 
                "lier) AND ([ItemRebatePer] = @Original_ItemRebatePer) AND ([ItemAverageCost] = @"& _ 
                "Original_ItemAverageCost) AND ([ItemLandingCost] = @Original_ItemLandingCost) AN"& _ 
                "D ([ItemLastCost] = @Original_ItemLastCost));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT SN, ItemName, ItemNameOthLa"& _ 
                "ng, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemCategory, ItemManufacturer, I"& _ 
                "temRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClas"& _ 
                "s, ItemDescription, ItemReOrderLevel, ItemBatchStatus, ItemCountryOfOrigin, Item"& _ 
                "MinMaxStatus, ItemMinRate, ItemMaxRate, ItemSection, PriceList01, PriceList02, P"& _ 
                "riceList03, PriceList04, PriceList05, ItemRetailPlusTax, ItemAddons, ItemSupplie"& _ 
                "r, ItemRebatePer, ItemAverageCost, ItemLandingCost, ItemLastCost FROM ItemMaster"& _ 
                "Enable WHERE (SN = @SN)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNameOthLang", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNameOthLang", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBarcode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemUnit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemManufacturer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemManufacturer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRack", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRack", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCostRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCostRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSaleRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemWholesaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemWholesaleRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMRPRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMRPRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTAXClass", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemTAXClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemReOrderLevel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemReOrderLevel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBatchStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBatchStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCountryOfOrigin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCountryOfOrigin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMinMaxStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinMaxStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMinRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMaxRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSection", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList01", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList02", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList03", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList04", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceList05", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRetailPlusTax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRetailPlusTax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemAddons", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAddons", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemSupplier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSupplier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemRebatePer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRebatePer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemAverageCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAverageCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemLandingCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLandingCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemLastCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLastCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNameOthLang", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNameOthLang", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBarcode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBarcode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemUnit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemUnit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCategory", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCategory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemManufacturer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemManufacturer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemRack", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRack", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCostRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCostRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemSaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSaleRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemWholesaleRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemWholesaleRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMRPRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMRPRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemTAXClass", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemTAXClass", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemDescription", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemReOrderLevel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemReOrderLevel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBatchStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBatchStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCountryOfOrigin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCountryOfOrigin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMinMaxStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinMaxStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMinRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMinRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemMaxRate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMaxRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemSection", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSection", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList01", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList02", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList03", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList04", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceList05", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceList05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemRetailPlusTax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRetailPlusTax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemAddons", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAddons", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemSupplier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemSupplier", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemRebatePer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemRebatePer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemAverageCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemAverageCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemLandingCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLandingCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemLastCost", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemLastCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SN", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT SN, ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, "& _ 
                "ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholes"& _ 
                "aleRate, ItemMRPRate, ItemTAXClass, ItemDescription, ItemReOrderLevel, ItemBatch"& _ 
                "Status, ItemCountryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ItemSec"& _ 
                "tion, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetai"& _ 
                "lPlusTax, ItemAddons, ItemSupplier, ItemRebatePer, ItemAverageCost, ItemLandingC"& _ 
                "ost, ItemLastCost FROM ItemMasterEnable"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.ItemMasterEnableDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DordaFenDBDataSet.ItemMasterEnableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.ItemMasterEnableDataTable = New DordaFenDBDataSet.ItemMasterEnableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DordaFenDBDataSet.ItemMasterEnableDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ItemMasterEnable")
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
                    ByVal Original_SN As Integer,  _
                    ByVal Original_ItemName As String,  _
                    ByVal Original_ItemNameOthLang As String,  _
                    ByVal Original_ItemCode As String,  _
                    ByVal Original_ItemBarcode As String,  _
                    ByVal Original_ItemMode As String,  _
                    ByVal Original_ItemUnit As String,  _
                    ByVal Original_ItemCategory As String,  _
                    ByVal Original_ItemManufacturer As String,  _
                    ByVal Original_ItemRack As String,  _
                    ByVal Original_ItemCostRate As String,  _
                    ByVal Original_ItemSaleRate As String,  _
                    ByVal Original_ItemWholesaleRate As String,  _
                    ByVal Original_ItemMRPRate As String,  _
                    ByVal Original_ItemTAXClass As String,  _
                    ByVal Original_ItemDescription As String,  _
                    ByVal Original_ItemReOrderLevel As String,  _
                    ByVal Original_ItemBatchStatus As String,  _
                    ByVal Original_ItemCountryOfOrigin As String,  _
                    ByVal Original_ItemMinMaxStatus As String,  _
                    ByVal Original_ItemMinRate As String,  _
                    ByVal Original_ItemMaxRate As String,  _
                    ByVal Original_ItemSection As String,  _
                    ByVal Original_PriceList01 As String,  _
                    ByVal Original_PriceList02 As String,  _
                    ByVal Original_PriceList03 As String,  _
                    ByVal Original_PriceList04 As String,  _
                    ByVal Original_PriceList05 As String,  _
                    ByVal Original_ItemRetailPlusTax As String,  _
                    ByVal Original_ItemAddons As String,  _
                    ByVal Original_ItemSupplier As String,  _
                    ByVal Original_ItemRebatePer As String,  _
                    ByVal Original_ItemAverageCost As String,  _
                    ByVal Original_ItemLandingCost As String,  _
                    ByVal Original_ItemLastCost As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_SN,Integer)
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ItemName,String)
            End If
            If (Original_ItemNameOthLang Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemNameOthLang")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ItemNameOthLang,String)
            End If
            If (Original_ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ItemCode,String)
            End If
            If (Original_ItemBarcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemBarcode")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ItemBarcode,String)
            End If
            If (Original_ItemMode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMode")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ItemMode,String)
            End If
            If (Original_ItemUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemUnit")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ItemUnit,String)
            End If
            If (Original_ItemCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCategory")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ItemCategory,String)
            End If
            If (Original_ItemManufacturer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemManufacturer")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ItemManufacturer,String)
            End If
            If (Original_ItemRack Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemRack")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ItemRack,String)
            End If
            If (Original_ItemCostRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCostRate")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ItemCostRate,String)
            End If
            If (Original_ItemSaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemSaleRate")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ItemSaleRate,String)
            End If
            If (Original_ItemWholesaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemWholesaleRate")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ItemWholesaleRate,String)
            End If
            If (Original_ItemMRPRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMRPRate")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ItemMRPRate,String)
            End If
            If (Original_ItemTAXClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemTAXClass")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ItemTAXClass,String)
            End If
            If (Original_ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemDescription")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_ItemDescription,String)
            End If
            If (Original_ItemReOrderLevel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemReOrderLevel")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ItemReOrderLevel,String)
            End If
            If (Original_ItemBatchStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemBatchStatus")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_ItemBatchStatus,String)
            End If
            If (Original_ItemCountryOfOrigin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCountryOfOrigin")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ItemCountryOfOrigin,String)
            End If
            If (Original_ItemMinMaxStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMinMaxStatus")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_ItemMinMaxStatus,String)
            End If
            If (Original_ItemMinRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMinRate")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ItemMinRate,String)
            End If
            If (Original_ItemMaxRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMaxRate")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ItemMaxRate,String)
            End If
            If (Original_ItemSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemSection")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ItemSection,String)
            End If
            If (Original_PriceList01 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList01")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_PriceList01,String)
            End If
            If (Original_PriceList02 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList02")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_PriceList02,String)
            End If
            If (Original_PriceList03 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList03")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_PriceList03,String)
            End If
            If (Original_PriceList04 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList04")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_PriceList04,String)
            End If
            If (Original_PriceList05 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList05")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_PriceList05,String)
            End If
            If (Original_ItemRetailPlusTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemRetailPlusTax")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_ItemRetailPlusTax,String)
            End If
            If (Original_ItemAddons Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemAddons")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_ItemAddons,String)
            End If
            If (Original_ItemSupplier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemSupplier")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ItemSupplier,String)
            End If
            If (Original_ItemRebatePer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemRebatePer")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_ItemRebatePer,String)
            End If
            If (Original_ItemAverageCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemAverageCost")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_ItemAverageCost,String)
            End If
            If (Original_ItemLandingCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemLandingCost")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_ItemLandingCost,String)
            End If
            If (Original_ItemLastCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemLastCost")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_ItemLastCost,String)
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
        Public Overloads Overridable Function Insert( _
                    ByVal ItemName As String,  _
                    ByVal ItemNameOthLang As String,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemBarcode As String,  _
                    ByVal ItemMode As String,  _
                    ByVal ItemUnit As String,  _
                    ByVal ItemCategory As String,  _
                    ByVal ItemManufacturer As String,  _
                    ByVal ItemRack As String,  _
                    ByVal ItemCostRate As String,  _
                    ByVal ItemSaleRate As String,  _
                    ByVal ItemWholesaleRate As String,  _
                    ByVal ItemMRPRate As String,  _
                    ByVal ItemTAXClass As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemReOrderLevel As String,  _
                    ByVal ItemBatchStatus As String,  _
                    ByVal ItemCountryOfOrigin As String,  _
                    ByVal ItemMinMaxStatus As String,  _
                    ByVal ItemMinRate As String,  _
                    ByVal ItemMaxRate As String,  _
                    ByVal ItemSection As String,  _
                    ByVal PriceList01 As String,  _
                    ByVal PriceList02 As String,  _
                    ByVal PriceList03 As String,  _
                    ByVal PriceList04 As String,  _
                    ByVal PriceList05 As String,  _
                    ByVal ItemRetailPlusTax As String,  _
                    ByVal ItemAddons As String,  _
                    ByVal ItemSupplier As String,  _
                    ByVal ItemRebatePer As String,  _
                    ByVal ItemAverageCost As String,  _
                    ByVal ItemLandingCost As String,  _
                    ByVal ItemLastCost As String) As Integer
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemName")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ItemName,String)
            End If
            If (ItemNameOthLang Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemNameOthLang")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNameOthLang,String)
            End If
            If (ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCode")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemCode,String)
            End If
            If (ItemBarcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemBarcode")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ItemBarcode,String)
            End If
            If (ItemMode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ItemMode,String)
            End If
            If (ItemUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemUnit")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ItemUnit,String)
            End If
            If (ItemCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCategory")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ItemCategory,String)
            End If
            If (ItemManufacturer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemManufacturer")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ItemManufacturer,String)
            End If
            If (ItemRack Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemRack")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ItemRack,String)
            End If
            If (ItemCostRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCostRate")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ItemCostRate,String)
            End If
            If (ItemSaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemSaleRate")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ItemSaleRate,String)
            End If
            If (ItemWholesaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemWholesaleRate")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ItemWholesaleRate,String)
            End If
            If (ItemMRPRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMRPRate")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ItemMRPRate,String)
            End If
            If (ItemTAXClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemTAXClass")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ItemTAXClass,String)
            End If
            If (ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemDescription")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ItemDescription,String)
            End If
            If (ItemReOrderLevel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemReOrderLevel")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ItemReOrderLevel,String)
            End If
            If (ItemBatchStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemBatchStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ItemBatchStatus,String)
            End If
            If (ItemCountryOfOrigin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCountryOfOrigin")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ItemCountryOfOrigin,String)
            End If
            If (ItemMinMaxStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMinMaxStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ItemMinMaxStatus,String)
            End If
            If (ItemMinRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMinRate")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ItemMinRate,String)
            End If
            If (ItemMaxRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMaxRate")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ItemMaxRate,String)
            End If
            If (ItemSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemSection")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ItemSection,String)
            End If
            If (PriceList01 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList01")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PriceList01,String)
            End If
            If (PriceList02 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList02")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PriceList02,String)
            End If
            If (PriceList03 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList03")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PriceList03,String)
            End If
            If (PriceList04 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList04")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PriceList04,String)
            End If
            If (PriceList05 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList05")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PriceList05,String)
            End If
            If (ItemRetailPlusTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemRetailPlusTax")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ItemRetailPlusTax,String)
            End If
            If (ItemAddons Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemAddons")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ItemAddons,String)
            End If
            If (ItemSupplier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemSupplier")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ItemSupplier,String)
            End If
            If (ItemRebatePer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemRebatePer")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ItemRebatePer,String)
            End If
            If (ItemAverageCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemAverageCost")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ItemAverageCost,String)
            End If
            If (ItemLandingCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemLandingCost")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ItemLandingCost,String)
            End If
            If (ItemLastCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemLastCost")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ItemLastCost,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal ItemName As String,  _
                    ByVal ItemNameOthLang As String,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemBarcode As String,  _
                    ByVal ItemMode As String,  _
                    ByVal ItemUnit As String,  _
                    ByVal ItemCategory As String,  _
                    ByVal ItemManufacturer As String,  _
                    ByVal ItemRack As String,  _
                    ByVal ItemCostRate As String,  _
                    ByVal ItemSaleRate As String,  _
                    ByVal ItemWholesaleRate As String,  _
                    ByVal ItemMRPRate As String,  _
                    ByVal ItemTAXClass As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemReOrderLevel As String,  _
                    ByVal ItemBatchStatus As String,  _
                    ByVal ItemCountryOfOrigin As String,  _
                    ByVal ItemMinMaxStatus As String,  _
                    ByVal ItemMinRate As String,  _
                    ByVal ItemMaxRate As String,  _
                    ByVal ItemSection As String,  _
                    ByVal PriceList01 As String,  _
                    ByVal PriceList02 As String,  _
                    ByVal PriceList03 As String,  _
                    ByVal PriceList04 As String,  _
                    ByVal PriceList05 As String,  _
                    ByVal ItemRetailPlusTax As String,  _
                    ByVal ItemAddons As String,  _
                    ByVal ItemSupplier As String,  _
                    ByVal ItemRebatePer As String,  _
                    ByVal ItemAverageCost As String,  _
                    ByVal ItemLandingCost As String,  _
                    ByVal ItemLastCost As String,  _
                    ByVal Original_SN As Integer,  _
                    ByVal Original_ItemName As String,  _
                    ByVal Original_ItemNameOthLang As String,  _
                    ByVal Original_ItemCode As String,  _
                    ByVal Original_ItemBarcode As String,  _
                    ByVal Original_ItemMode As String,  _
                    ByVal Original_ItemUnit As String,  _
                    ByVal Original_ItemCategory As String,  _
                    ByVal Original_ItemManufacturer As String,  _
                    ByVal Original_ItemRack As String,  _
                    ByVal Original_ItemCostRate As String,  _
                    ByVal Original_ItemSaleRate As String,  _
                    ByVal Original_ItemWholesaleRate As String,  _
                    ByVal Original_ItemMRPRate As String,  _
                    ByVal Original_ItemTAXClass As String,  _
                    ByVal Original_ItemDescription As String,  _
                    ByVal Original_ItemReOrderLevel As String,  _
                    ByVal Original_ItemBatchStatus As String,  _
                    ByVal Original_ItemCountryOfOrigin As String,  _
                    ByVal Original_ItemMinMaxStatus As String,  _
                    ByVal Original_ItemMinRate As String,  _
                    ByVal Original_ItemMaxRate As String,  _
                    ByVal Original_ItemSection As String,  _
                    ByVal Original_PriceList01 As String,  _
                    ByVal Original_PriceList02 As String,  _
                    ByVal Original_PriceList03 As String,  _
                    ByVal Original_PriceList04 As String,  _
                    ByVal Original_PriceList05 As String,  _
                    ByVal Original_ItemRetailPlusTax As String,  _
                    ByVal Original_ItemAddons As String,  _
                    ByVal Original_ItemSupplier As String,  _
                    ByVal Original_ItemRebatePer As String,  _
                    ByVal Original_ItemAverageCost As String,  _
                    ByVal Original_ItemLandingCost As String,  _
                    ByVal Original_ItemLastCost As String,  _
                    ByVal SN As Integer) As Integer
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ItemName,String)
            End If
            If (ItemNameOthLang Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemNameOthLang")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemNameOthLang,String)
            End If
            If (ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemCode,String)
            End If
            If (ItemBarcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemBarcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ItemBarcode,String)
            End If
            If (ItemMode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ItemMode,String)
            End If
            If (ItemUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemUnit")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ItemUnit,String)
            End If
            If (ItemCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCategory")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ItemCategory,String)
            End If
            If (ItemManufacturer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemManufacturer")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ItemManufacturer,String)
            End If
            If (ItemRack Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemRack")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ItemRack,String)
            End If
            If (ItemCostRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCostRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ItemCostRate,String)
            End If
            If (ItemSaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemSaleRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ItemSaleRate,String)
            End If
            If (ItemWholesaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemWholesaleRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ItemWholesaleRate,String)
            End If
            If (ItemMRPRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMRPRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ItemMRPRate,String)
            End If
            If (ItemTAXClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemTAXClass")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ItemTAXClass,String)
            End If
            If (ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ItemDescription,String)
            End If
            If (ItemReOrderLevel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemReOrderLevel")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ItemReOrderLevel,String)
            End If
            If (ItemBatchStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemBatchStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ItemBatchStatus,String)
            End If
            If (ItemCountryOfOrigin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCountryOfOrigin")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ItemCountryOfOrigin,String)
            End If
            If (ItemMinMaxStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMinMaxStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ItemMinMaxStatus,String)
            End If
            If (ItemMinRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMinRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ItemMinRate,String)
            End If
            If (ItemMaxRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemMaxRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ItemMaxRate,String)
            End If
            If (ItemSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemSection")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ItemSection,String)
            End If
            If (PriceList01 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList01")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PriceList01,String)
            End If
            If (PriceList02 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList02")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PriceList02,String)
            End If
            If (PriceList03 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList03")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PriceList03,String)
            End If
            If (PriceList04 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList04")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PriceList04,String)
            End If
            If (PriceList05 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceList05")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PriceList05,String)
            End If
            If (ItemRetailPlusTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemRetailPlusTax")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ItemRetailPlusTax,String)
            End If
            If (ItemAddons Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemAddons")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ItemAddons,String)
            End If
            If (ItemSupplier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemSupplier")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ItemSupplier,String)
            End If
            If (ItemRebatePer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemRebatePer")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ItemRebatePer,String)
            End If
            If (ItemAverageCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemAverageCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ItemAverageCost,String)
            End If
            If (ItemLandingCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemLandingCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ItemLandingCost,String)
            End If
            If (ItemLastCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemLastCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ItemLastCost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_SN,Integer)
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_ItemName,String)
            End If
            If (Original_ItemNameOthLang Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemNameOthLang")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_ItemNameOthLang,String)
            End If
            If (Original_ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_ItemCode,String)
            End If
            If (Original_ItemBarcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemBarcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_ItemBarcode,String)
            End If
            If (Original_ItemMode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMode")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_ItemMode,String)
            End If
            If (Original_ItemUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemUnit")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_ItemUnit,String)
            End If
            If (Original_ItemCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCategory")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_ItemCategory,String)
            End If
            If (Original_ItemManufacturer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemManufacturer")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ItemManufacturer,String)
            End If
            If (Original_ItemRack Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemRack")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_ItemRack,String)
            End If
            If (Original_ItemCostRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCostRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ItemCostRate,String)
            End If
            If (Original_ItemSaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemSaleRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_ItemSaleRate,String)
            End If
            If (Original_ItemWholesaleRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemWholesaleRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ItemWholesaleRate,String)
            End If
            If (Original_ItemMRPRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMRPRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_ItemMRPRate,String)
            End If
            If (Original_ItemTAXClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemTAXClass")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ItemTAXClass,String)
            End If
            If (Original_ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_ItemDescription,String)
            End If
            If (Original_ItemReOrderLevel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemReOrderLevel")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_ItemReOrderLevel,String)
            End If
            If (Original_ItemBatchStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemBatchStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_ItemBatchStatus,String)
            End If
            If (Original_ItemCountryOfOrigin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCountryOfOrigin")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_ItemCountryOfOrigin,String)
            End If
            If (Original_ItemMinMaxStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMinMaxStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ItemMinMaxStatus,String)
            End If
            If (Original_ItemMinRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMinRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_ItemMinRate,String)
            End If
            If (Original_ItemMaxRate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemMaxRate")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_ItemMaxRate,String)
            End If
            If (Original_ItemSection Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemSection")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ItemSection,String)
            End If
            If (Original_PriceList01 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList01")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_PriceList01,String)
            End If
            If (Original_PriceList02 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList02")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_PriceList02,String)
            End If
            If (Original_PriceList03 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList03")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_PriceList03,String)
            End If
            If (Original_PriceList04 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList04")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_PriceList04,String)
            End If
            If (Original_PriceList05 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceList05")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_PriceList05,String)
            End If
            If (Original_ItemRetailPlusTax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemRetailPlusTax")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_ItemRetailPlusTax,String)
            End If
            If (Original_ItemAddons Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemAddons")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_ItemAddons,String)
            End If
            If (Original_ItemSupplier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemSupplier")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ItemSupplier,String)
            End If
            If (Original_ItemRebatePer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemRebatePer")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ItemRebatePer,String)
            End If
            If (Original_ItemAverageCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemAverageCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_ItemAverageCost,String)
            End If
            If (Original_ItemLandingCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemLandingCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_ItemLandingCost,String)
            End If
            If (Original_ItemLastCost Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemLastCost")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ItemLastCost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(SN,Integer)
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
                    ByVal ItemName As String,  _
                    ByVal ItemNameOthLang As String,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemBarcode As String,  _
                    ByVal ItemMode As String,  _
                    ByVal ItemUnit As String,  _
                    ByVal ItemCategory As String,  _
                    ByVal ItemManufacturer As String,  _
                    ByVal ItemRack As String,  _
                    ByVal ItemCostRate As String,  _
                    ByVal ItemSaleRate As String,  _
                    ByVal ItemWholesaleRate As String,  _
                    ByVal ItemMRPRate As String,  _
                    ByVal ItemTAXClass As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemReOrderLevel As String,  _
                    ByVal ItemBatchStatus As String,  _
                    ByVal ItemCountryOfOrigin As String,  _
                    ByVal ItemMinMaxStatus As String,  _
                    ByVal ItemMinRate As String,  _
                    ByVal ItemMaxRate As String,  _
                    ByVal ItemSection As String,  _
                    ByVal PriceList01 As String,  _
                    ByVal PriceList02 As String,  _
                    ByVal PriceList03 As String,  _
                    ByVal PriceList04 As String,  _
                    ByVal PriceList05 As String,  _
                    ByVal ItemRetailPlusTax As String,  _
                    ByVal ItemAddons As String,  _
                    ByVal ItemSupplier As String,  _
                    ByVal ItemRebatePer As String,  _
                    ByVal ItemAverageCost As String,  _
                    ByVal ItemLandingCost As String,  _
                    ByVal ItemLastCost As String,  _
                    ByVal Original_SN As Integer,  _
                    ByVal Original_ItemName As String,  _
                    ByVal Original_ItemNameOthLang As String,  _
                    ByVal Original_ItemCode As String,  _
                    ByVal Original_ItemBarcode As String,  _
                    ByVal Original_ItemMode As String,  _
                    ByVal Original_ItemUnit As String,  _
                    ByVal Original_ItemCategory As String,  _
                    ByVal Original_ItemManufacturer As String,  _
                    ByVal Original_ItemRack As String,  _
                    ByVal Original_ItemCostRate As String,  _
                    ByVal Original_ItemSaleRate As String,  _
                    ByVal Original_ItemWholesaleRate As String,  _
                    ByVal Original_ItemMRPRate As String,  _
                    ByVal Original_ItemTAXClass As String,  _
                    ByVal Original_ItemDescription As String,  _
                    ByVal Original_ItemReOrderLevel As String,  _
                    ByVal Original_ItemBatchStatus As String,  _
                    ByVal Original_ItemCountryOfOrigin As String,  _
                    ByVal Original_ItemMinMaxStatus As String,  _
                    ByVal Original_ItemMinRate As String,  _
                    ByVal Original_ItemMaxRate As String,  _
                    ByVal Original_ItemSection As String,  _
                    ByVal Original_PriceList01 As String,  _
                    ByVal Original_PriceList02 As String,  _
                    ByVal Original_PriceList03 As String,  _
                    ByVal Original_PriceList04 As String,  _
                    ByVal Original_PriceList05 As String,  _
                    ByVal Original_ItemRetailPlusTax As String,  _
                    ByVal Original_ItemAddons As String,  _
                    ByVal Original_ItemSupplier As String,  _
                    ByVal Original_ItemRebatePer As String,  _
                    ByVal Original_ItemAverageCost As String,  _
                    ByVal Original_ItemLandingCost As String,  _
                    ByVal Original_ItemLastCost As String) As Integer
            Return Me.Update(ItemName, ItemNameOthLang, ItemCode, ItemBarcode, ItemMode, ItemUnit, ItemCategory, ItemManufacturer, ItemRack, ItemCostRate, ItemSaleRate, ItemWholesaleRate, ItemMRPRate, ItemTAXClass, ItemDescription, ItemReOrderLevel, ItemBatchStatus, ItemCountryOfOrigin, ItemMinMaxStatus, ItemMinRate, ItemMaxRate, ItemSection, PriceList01, PriceList02, PriceList03, PriceList04, PriceList05, ItemRetailPlusTax, ItemAddons, ItemSupplier, ItemRebatePer, ItemAverageCost, ItemLandingCost, ItemLastCost, Original_SN, Original_ItemName, Original_ItemNameOthLang, Original_ItemCode, Original_ItemBarcode, Original_ItemMode, Original_ItemUnit, Original_ItemCategory, Original_ItemManufacturer, Original_ItemRack, Original_ItemCostRate, Original_ItemSaleRate, Original_ItemWholesaleRate, Original_ItemMRPRate, Original_ItemTAXClass, Original_ItemDescription, Original_ItemReOrderLevel, Original_ItemBatchStatus, Original_ItemCountryOfOrigin, Original_ItemMinMaxStatus, Original_ItemMinRate, Original_ItemMaxRate, Original_ItemSection, Original_PriceList01, Original_PriceList02, Original_PriceList03, Original_PriceList04, Original_PriceList05, Original_ItemRetailPlusTax, Original_ItemAddons, Original_ItemSupplier, Original_ItemRebatePer, Original_ItemAverageCost, Original_ItemLandingCost, Original_ItemLastCost, Original_SN)
        End Function
    End Class
    
End Namespace
