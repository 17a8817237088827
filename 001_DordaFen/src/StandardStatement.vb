' Declares part of a Windows Forms window: four grid text columns and a link label, declared
' WithEvents so handlers can attach, plus private drag and mouse-position fields.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StandardStatement
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents LedVoucherType As DataGridViewTextBoxColumn
    Friend WithEvents LedID As DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel1 As LinkLabel
    ''' <summary>
    ''' These Dim fields are private to the form and start as False and zero until set.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
