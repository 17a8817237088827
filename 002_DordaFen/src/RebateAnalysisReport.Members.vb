' Declares the report form's designer fields and constructor, and lets a settings grid choose
' which report columns are shown. The constructor must run InitializeComponent before any handler
' fires, because the handlers read the grids and buttons it creates. ColumnsBtn_Click walks the
' report grid's columns by position and maps column i to cell i of the settings grid's current
' row. A matching "Show" cell shows the column and anything else hides it.
Namespace Global.DordaFen
' Members of RebateAnalysisReport that only the C# copy declares (fields of the designer, the
' constructor with its event wirings), written in Visual Basic.
Partial Public Class RebateAnalysisReport

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Field initializers run before the constructor body, so this connection and the command below
    ''' exist before InitializeComponent is called.
    ''' </summary>
    Private conRT As New System.Data.SqlClient.SqlConnection()
    Private cmdRT As New System.Data.SqlClient.SqlCommand()
    ''' <summary>
    ''' Being WithEvents, the handlers whose Handles clauses name these fields are attached when
    ''' each field is assigned, and detached if it is set to another control.
    ''' </summary>
    Friend WithEvents ByRackSummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByTaxClassSummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents StockBtn As Button
    Friend WithEvents ToExcel As Button
    Friend WithEvents iFreeAmt As DataGridViewTextBoxColumn
    Friend WithEvents iFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents iNonTaxableAmt As DataGridViewTextBoxColumn
    Friend WithEvents iProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents iStockInHand As DataGridViewTextBoxColumn

    ''' <summary>
    ''' InitializeComponent assigns the WithEvents fields, and those assignments are what wire up
    ''' Handles methods such as ColumnsBtn_Click.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the columns of the report grid that the current row of the settings grid
    ''' (CLTraItmRptDataGridView, same column order) marks "Show". Columns past its cells (Rebate %,
    ''' Rebate, Total After Disc, which only this report has) keep their designer visibility.
    ''' </summary>
    Private Sub ColumnsBtn_Click(sender As Object, e As EventArgs) Handles ColumnsBtn.Click
        ' Report column i is matched to settings cell i by position only, so both grids must keep
        ' the same column order for the right columns to change.
        For i As Integer = 0 To TransactionsTBLDataGridView.Columns.Count - 1
            ' The setting is reset on each pass. When the settings grid has no current row, the
            ' count check below is skipped and every report column is hidden, including the
            ' columns past the settings cells.
            Dim setting As Object = Nothing
            If CLTraItmRptDataGridView.CurrentRow IsNot Nothing Then
                ' Leaving the loop here rather than skipping means no later column is touched
                ' either. With 53 settings cells and 56 report columns, columns 53 to 55 are left
                ' as they were.
                If i >= CLTraItmRptDataGridView.CurrentRow.Cells.Count Then Exit For
                setting = CLTraItmRptDataGridView.CurrentRow.Cells(i).Value
            End If
            ' Surrounding spaces and letter case are ignored, so " show " and "SHOW" both show the
            ' column, while "Hide", other text or a Nothing value hide it.
            TransactionsTBLDataGridView.Columns(i).Visible = setting IsNot Nothing AndAlso setting.ToString().Trim().Equals("Show", StringComparison.OrdinalIgnoreCase)
        Next
    End Sub

End Class
End Namespace
