' Declares the controls and per-instance state of a Windows Forms window: three DataGridView
' grids, text columns numbered 22 through 128, two named header columns, three Boolean flags, an
' Integer counter and three strings. Global.DordaFen places the class in a root-level DordaFen
' namespace, ignoring any project root namespace, so the full type name stays
' DordaFen.E_Invoice_MainFrm. Partial lets other declarations of the same class add members that
' share these fields. The DesignerGenerated attribute marks the class as owned by the Windows
' Forms designer, which rewrites these declarations when the form is edited there.
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class E_Invoice_MainFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numbered columns run without gaps from 22 to 128: 73 (22 to 94), then 25 (95 to 119),
    ''' then 9 (120 to 128), each group ending before a grid field. Declaration order does not
    ''' attach a column to a grid; a column belongs to a grid only once it is added to that grid's
    ''' Columns collection. Friend lets any code in the same assembly reach each column. WithEvents
    ''' means that assigning a new instance moves any Handles-clause handlers onto it, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn22 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Renaming any of these fields means every reference to it, including a Handles clause, must
    ''' change with it. Otherwise the build fails or the handler silently stops firing.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn59 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A column instance can belong to only one DataGridView at a time. Adding a column that
    ''' already sits in another grid's Columns collection throws InvalidOperationException, so no
    ''' numbered column can be shared between this grid and the other two.
    ''' </summary>
    Friend WithEvents E_Invoice_Items_V1DataGridView As Windows.Forms.DataGridView
    ''' <summary>
    ''' Columns 95 to 119 are 25 declarations. Like the earlier run, their names carry no meaning,
    ''' so a column's role can only be read from how it is configured and added to a grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn95 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A second independent grid. Its rows, columns and selection are separate from
    ''' E_Invoice_Items_V1DataGridView. Selecting a row in one does not move the current row in the
    ''' other unless code or shared data binding links them.
    ''' </summary>
    Friend WithEvents E_Invoice_VATBreakdown_V1DataGridView As Windows.Forms.DataGridView
    ''' <summary>
    ''' Columns 120 to 128 are nine declarations, the last numbered run. It sits between the VAT
    ''' grid field and the header grid field, but that position carries no ownership.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn120 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The header grid is the only grid with descriptively named columns in this class, which
    ''' suggests a two-column field and value layout. Each row then holds one pair, so the row count
    ''' equals the number of pairs shown.
    ''' </summary>
    Friend WithEvents HeaderDetailsDataGridView As Windows.Forms.DataGridView
    ''' <summary>
    ''' A DataGridViewTextBoxColumn cell stores an Object value. What appears on screen comes from
    ''' the column's formatting, so a value such as the Decimal 1234.5 is displayed as text but read
    ''' back as the stored Decimal unless the user edits the cell.
    ''' </summary>
    Friend WithEvents HeaderFieldColumn As Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' When a cell in this column is edited, the typed text is parsed back to the column's
    ''' ValueType on commit. Text that cannot be parsed raises the grid's DataError event instead of
    ''' being stored.
    ''' </summary>
    Friend WithEvents HeaderValueColumn As Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' changingView, loadingHeaders and formReady all start False. A handler that fires while the
    ''' form is still being built, before any of them is set, reads False.
    ''' </summary>
    Private changingView As Boolean
    ''' <summary>
    ''' Private restricts the flag to members of E_Invoice_MainFrm, including those in any other
    ''' partial declaration of the class. Each of the three flags is a separate field, so setting
    ''' one leaves the other two unchanged.
    ''' </summary>
    Private loadingHeaders As Boolean
    ''' <summary>
    ''' Because every handler of a Windows Forms form normally runs on the UI thread, reads and
    ''' writes of this Boolean from event handlers happen one after another. Background threads
    ''' touching it would need their own coordination.
    ''' </summary>
    Private formReady As Boolean
    ''' <summary>
    ''' Starts at 0. VB checks Integer arithmetic for overflow by default, so adding 1 at
    ''' 2,147,483,647 throws OverflowException instead of wrapping to a negative value.
    ''' </summary>
    Private detailRequest As Integer
    ''' <summary>
    ''' Starts as Nothing. VB's = operator treats Nothing and "" as equal, so a test against ""
    ''' cannot tell an unset key from an empty one. Is Nothing or String.Equals can.
    ''' </summary>
    Private displayedInvoiceKey As String
    ''' <summary>
    ''' Both strings start as Nothing until assigned, and they have the same equality behaviour with
    ''' "" as displayedInvoiceKey.
    ''' </summary>
    Private reviewConnectionString As String
    ''' <summary>
    ''' Strings are immutable in .NET, so assigning a new value replaces the reference held here. It
    ''' never changes text that other variables already point to. A reader that keeps an earlier
    ''' reference still sees the old text.
    ''' </summary>
    Private loadedRangeText As String

End Class
End Namespace
