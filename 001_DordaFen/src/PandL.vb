' Declares the controls of a Windows Forms form as Friend WithEvents fields, so that event
' handlers in the partial class can bind to them with Handles clauses.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PandL
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents IndirectIncomeBtn As Button
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, and because
    ''' they are WithEvents, assigning a new control to a field moves every Handles-bound handler
    ''' from the old control to the new one.
    ''' </summary>
    Friend WithEvents baltoal As TextBox
    Friend WithEvents crtotal As TextBox
    Friend WithEvents drtotal As TextBox
    Friend WithEvents tempanstxtt As TextBox
    Friend WithEvents TotalDirectExp As TextBox
    Friend WithEvents directexpcalc As Button
    ''' <summary>
    ''' The grid and its two column fields are held separately, so code can reach each column
    ''' through its field instead of by index into the grid's Columns collection.
    ''' </summary>
    Friend WithEvents AccountGroupHeadDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DirectIncomeBtn As Button
    Friend WithEvents DirectIncomeTxt As TextBox
    Friend WithEvents NetPurchaseTxt As TextBox
    Friend WithEvents purchaseRtnTxt As TextBox
    Friend WithEvents PurchaseTxt As TextBox
    Friend WithEvents SalesBtn As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents SalesRtnTxt As TextBox
    Friend WithEvents SalesTxt As TextBox
    Friend WithEvents AddOpeningStock As Button
    Friend WithEvents ClossingStockAmountTextBox As TextBox
    Friend WithEvents OpeningStockAmountTextBox As TextBox
    Friend WithEvents CalculateBtn As Button
    Friend WithEvents CrBtn As Button
    Friend WithEvents Drbtn As Button
    Friend WithEvents OPeningStockTxt As TextBox
    Friend WithEvents ClossingStockTxt As TextBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents HedderLabel As Label
    Friend WithEvents PictureBox1 As PictureBox

    ' Database connection 


    ' End

    ' End

    ' End

    ' End

    ' End

End Class
