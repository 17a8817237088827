' Declares the controls and data-access fields of a Windows Forms window used for finance reports:
' tree views, tabs, grid columns, two report viewers with template combo boxes and buttons, and
' text boxes for debit, credit and net profit figures. Each control is declared WithEvents, so
' Handles clauses can bind event handlers to it. The SQL connection and command fields are
' per-instance and are reachable from every method of the class.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TreeView7 As System.Windows.Forms.TreeView
    Friend WithEvents TreeView6 As System.Windows.Forms.TreeView
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These seven text boxes hold a debit and a credit box for each of assets, equity and
    ''' liabilities, plus net profit. TextBox.Text is a string, so any amount shown here has to be
    ''' formatted for display and parsed back before it is used in arithmetic.
    ''' </summary>
    Friend WithEvents AssetCrTxt As System.Windows.Forms.TextBox
    Friend WithEvents AssetDrTxt As System.Windows.Forms.TextBox
    Friend WithEvents EquityCrTxt As System.Windows.Forms.TextBox
    Friend WithEvents EquityDrTxt As System.Windows.Forms.TextBox
    Friend WithEvents LiabilityCrTxt As System.Windows.Forms.TextBox
    Friend WithEvents LiabilityDrTxt As System.Windows.Forms.TextBox
    Friend WithEvents NetProfitTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The column numbers here run from 77 to 86 with 82 skipped. The order of these declarations
    ''' does not set the display order, which comes from each grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' BSTittle2 is a DataGridViewTextBoxColumn like the numbered fields above, and its name is
    ''' used as spelled.
    ''' </summary>
    Friend WithEvents BSTittle2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The field types use the fully qualified ReportViewer name, even though
    ''' Microsoft.Reporting.WinForms is imported at the top of the file.
    ''' </summary>
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BSPreviewBtn As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents BSTemplateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreChk As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents OpeningBalLBL As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TemplateCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ExportBtn As System.Windows.Forms.Button

#Region "Variable Declaration"
    ''' <summary>
    ''' Dim at class level makes these fields Private. Having both con and con2 lets two
    ''' SqlConnection objects exist at once, and a SqlCommand such as cmd can execute only while its
    ''' Connection is open.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim con2 As SqlConnection

#End Region

End Class
End Namespace
