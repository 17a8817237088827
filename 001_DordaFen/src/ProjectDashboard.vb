Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Threading
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Object
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProjectDashboard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FillByProjectRefNoProjBranchToolStripButton As ToolStripButton
    Friend WithEvents FillByProjectRefNoProjBranchProjectStatusToolStrip As ToolStrip
    Friend WithEvents ProjectRefNoToolStripLabel2 As ToolStripLabel
    Friend WithEvents ProjectRefNoToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents ProjBranchToolStripLabel17 As ToolStripLabel
    Friend WithEvents ProjBranchToolStripTextBox17 As ToolStripTextBox
    Friend WithEvents ProjectStatusToolStripLabel9 As ToolStripLabel
    Friend WithEvents ProjectStatusToolStripTextBox9 As ToolStripTextBox
    Friend WithEvents FillByProjectRefNoProjBranchProjectStatusToolStripButton As ToolStripButton
    Friend WithEvents viewpurchasebtn As Button
    Friend WithEvents addpurchasebtn As Button
    Friend WithEvents purchasevalue As Button

    ''' <summary>
    ''' Dim at class level makes these Private fields, not locals. Each connection and command keeps
    ''' whatever was last assigned to it, across calls and across every method of the form.
    ''' </summary>
    Dim cndcon As New SqlConnection
    Dim cndcmd As New SqlCommand
    ''' <summary>
    ''' This is a separate connection and command pair from cndcon/cndcmd and con/cmd. Assigning or
    ''' closing one pair leaves the other two untouched.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

End Class
