Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters

    Partial Public Class BatchHeadTableAdapter

        'The batch-code query that 002's BulkBarcodPrintFrm fills BatchHead with.
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBatchCode(ByVal dataTable As DordaFenDBDataSet.BatchHeadDataTable, ByVal BatchCode As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = New Global.System.Data.SqlClient.SqlCommand()
            command.Connection = Me.Connection
            command.CommandText = "SELECT BatchID, BatchCode, BatchPackingDate, BatchExpiry, BatchItemName, BatchIte"& _ 
                "mNameOlang, BatchItemCode, BatchItemBarcode, BatchCost, BatchRetail, BatchWholsal"& _ 
                "e, BatchMRP, BatchAvailableQty, BatchStkIN, BatchStkOUT, BatchRetailPlusTax, Batc"& _ 
                "hSection, BatchLandingCost, BatchLastCost FROM BatchHead WHERE (BatchCode = @BatchCode)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BatchCode", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "BatchCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            If (BatchCode Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(BatchCode,String)
            End If
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
