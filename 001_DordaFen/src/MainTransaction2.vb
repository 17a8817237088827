' Extends the transaction form with more grid column fields, a routine that hands the current
' transaction row to the AddOns form, and two helpers that turn a configured cell value into a
' column's visibility and width. OpenAddOns reads fixed cell positions from
' TransactionsTBLDataGridView's current row, marks that row, and shows AddOns without blocking.
' The two helpers share the same rule and differ only in the grid they change:
' TransactionsTBLDataGridView or ItemHeadTblDataGridView.
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Server
Imports System.Data.Sql
Imports System.Data.DataTable
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that event handlers elsewhere in the partial class can attach to
    ''' these columns with Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn290 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn293 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn294 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn295 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn296 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn297 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn298 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn299 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn300 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn301 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn302 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn303 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The named columns below are fields of the same kind as the numbered ones above; their
    ''' position in the grid comes from where they are added to a Columns collection, not from this
    ''' declaration order.
    ''' </summary>
    Friend WithEvents MSProjectRef As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSArea As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTAXCatShortNo As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPartyState As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPartyStateCode As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSGSTTransactonType As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSGSTBusinessType As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvCurrencyNM As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvCurrencyRate As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvPriceTotal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvDiscTotal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvNetPriceTotal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvTaxTotal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvNetTotal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSConvInwords As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef3 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef4 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef5 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef6 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef7 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef8 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef9 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSRef10 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSNonTaxableValue As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPartyMob As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSPartyAddress As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSOrderType As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSOrderRef As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSProfitPer As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSShift As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFreeQty As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSFreeAmt As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSOrderID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTaxCalculationMode As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsDate As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsDocNo As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsCurrency As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsBillAmt As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsCIFValue As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsDuty As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsTaxable As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsVAT As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsOtherCharges As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsDefinite As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSCustomsMOP As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTotalLastCost As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTotalAverageCost As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSTotalLandingCost As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsOpenVoucher As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpenVoucherPCName As Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Needs TransactionsTBLDataGridView to have a current row; if CurrentRow is Nothing, the first
    ''' Cells access throws a NullReferenceException before AddOns is changed.
    ''' </summary>
    Private Function OpenAddOns() As String
        AddOns.ItemNameTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
        AddOns.itemcodelbl.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
        ' TempName gets the same cell as ItemNameTxt, so AddOns begins with both holding the same
        ' text.
        AddOns.TempName.Text = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
        AddOns.PresentRate.Text = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
        ' Writes 1 into cell 28 of the source row before AddOns opens, so the grid row is changed
        ' even if AddOns is later closed without any other action.
        TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = 1
        ' The timer is started before Show, so its Tick handler can run as soon as the form is up.
        AddOns.Timer1.Enabled = True
        AddOns.TopMost = True
        ' Show is non-modal, so this method returns at once while AddOns stays open above other
        ' windows because of TopMost.
        AddOns.Show()

    End Function
    ''' <summary>
    ''' Treats the cell value as a column setting: empty or "0" hides the column, and any other text
    ''' shows it. Width changes only for a positive integer; for example " 120 " trims to "120" and
    ''' sets width 120, "-5" or "abc" shows the column but keeps its width, and "0" hides it without
    ''' touching the width.
    ''' </summary>
    Private Sub SetColumnVisibilityAndWidth(colIndex As Integer, cellValue As Object)
        Dim col = TransactionsTBLDataGridView.Columns(colIndex)
        ' Nothing becomes an empty string and so hides the column, and DBNull.Value does the same
        ' because its ToString returns an empty string.
        Dim val As String = If(cellValue IsNot Nothing, cellValue.ToString().Trim(), "")
        col.Visible = (val <> "0" AndAlso val <> "")
        Dim width As Integer
        ' The check for width > 0 matters: TryParse accepts "-5", and a DataGridViewColumn rejects
        ' a width below its minimum.
        If Integer.TryParse(val, width) AndAlso width > 0 Then
            col.Width = width
        End If
    End Sub
    ''' <summary>
    ''' Applies the same visibility and width rule as SetColumnVisibilityAndWidth, but to
    ''' ItemHeadTblDataGridView. A change to either rule has to be made in both methods to keep the
    ''' two grids consistent.
    ''' </summary>
    Private Sub SetColumnVisibilityAndWidthItems(colIndex As Integer, cellValue As Object)
        Dim col = ItemHeadTblDataGridView.Columns(colIndex)
        Dim val As String = If(cellValue IsNot Nothing, cellValue.ToString().Trim(), "")
        col.Visible = (val <> "0" AndAlso val <> "")
        Dim width As Integer
        If Integer.TryParse(val, width) AndAlso width > 0 Then
            col.Width = width
        End If
    End Sub

End Class
