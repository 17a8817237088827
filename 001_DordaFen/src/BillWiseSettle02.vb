' Declares the controls and per-form state of a Windows Forms form. These include labels and text
' boxes for a bill and a voucher, three radio buttons, a narration box, many grid column objects,
' and a tool strip of labeled text boxes for a ledger name, a branch and seven voucher types, with
' one button. Three SqlConnection fields are each created empty when the form is built, and the
' SqlCommand beside each starts as Nothing, so a command must be created and bound to its
' connection before it runs. Three plain fields hold drag and mouse position values that persist
' between event calls.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BillWiseSettle02
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method declared with a Handles clause on these fields receive their
    ''' events, and assigning a new object to a field moves those handlers to that object.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn173 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' BillName, BillNo and totelsettlebill are Labels, so their values are display text only and
    ''' must be parsed before any arithmetic.
    ''' </summary>
    Friend WithEvents BillName As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents BillNo As Label
    Friend WithEvents totelsettlebill As Label
    Friend WithEvents Label13 As Label
    ''' <summary>
    ''' VcNameTxt and VcNoTxt are separate boxes, so a voucher name and number can be read or
    ''' changed independently.
    ''' </summary>
    Friend WithEvents VcNameTxt As TextBox
    Friend WithEvents VcNoTxt As TextBox
    ''' <summary>
    ''' printpermission is a TextBox rather than a Boolean field, so any check against it compares
    ''' text and depends on the exact string stored in it.
    ''' </summary>
    Friend WithEvents printpermission As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    ''' <summary>
    ''' Radio buttons that share one parent container act as a single group, where checking one
    ''' clears the others.
    ''' </summary>
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    ''' <summary>
    ''' NarrationTXT holds free text; its Text property is an empty string rather than Nothing when
    ''' the box is left blank.
    ''' </summary>
    Friend WithEvents NarrationTXT As TextBox
    Friend WithEvents DataGridViewTextBoxColumn142 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These grid columns are named, unlike the numbered ones, so code can find them by name when
    ''' reading or writing cells.
    ''' </summary>
    Friend WithEvents SettledVoucher As DataGridViewTextBoxColumn
    Friend WithEvents SettledVoucherNo As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents SettledVCName As DataGridViewTextBoxColumn
    Friend WithEvents SetleBillReference As DataGridViewTextBoxColumn
    Friend WithEvents SetleVCDate As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The tool strip pairs each ToolStripTextBox with a ToolStripLabel, giving nine input values:
    ''' ledger name, branch and seven voucher types.
    ''' </summary>
    Friend WithEvents FillByAllToolStrip As ToolStrip
    Friend WithEvents LedLedgerNameToolStripLabel2 As ToolStripLabel
    Friend WithEvents LedLedgerNameToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents LedBranchToolStripLabel2 As ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents LedVoucherTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType2ToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherType2ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType3ToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherType3ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType4ToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherType4ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType5ToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherType5ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType6ToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherType6ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType7ToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherType7ToolStripTextBox As ToolStripTextBox
    ''' <summary>
    ''' The button is the only command item on the strip, so one click can read all nine text box
    ''' values together.
    ''' </summary>
    Friend WithEvents FillByAllToolStripButton As ToolStripButton

    ''' <summary>
    ''' drag, mousex and mousey default to False, 0 and 0 until some code assigns them.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Class-level Dim is Private, so con and cmd stay visible only inside this form and keep their
    ''' values between events. Each form gets its own connection, and a command runs only on the connection set
    ''' in its Connection property. Without MARS, a SqlConnection allows only one open data reader
    ''' at a time, so two overlapping readers need separate connections.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As SqlCommand

    ''' <summary>
    ''' con2 is a separate object from con, so a reader can stay open on one connection while a
    ''' command runs on the other.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As SqlCommand

    ''' <summary>
    ''' con5 is also created without a connection string, so ConnectionString must be set before
    ''' Open is called on it.
    ''' </summary>
    Dim con5 As New SqlConnection
    Dim cmd5 As SqlCommand

End Class
