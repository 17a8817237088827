' Declares part of a designer-generated Windows Forms form: the grid text columns and the button
' it holds as WithEvents fields, plus private fields for an OLE DB image adapter and dataset, a
' drag flag, mouse coordinates and a cached address line.
Imports Microsoft.Win32

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NewBranch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these columns attach automatically; each
    ''' column holds text cells.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents ComBatchWiseCosting As DataGridViewTextBoxColumn
    Friend WithEvents ComTransactionQRcode As DataGridViewTextBoxColumn
    Friend WithEvents DutyAndTaxesPosting As DataGridViewTextBoxColumn
    Friend WithEvents CompContactNo As DataGridViewTextBoxColumn
    Friend WithEvents CompEmail As DataGridViewTextBoxColumn
    Friend WithEvents CompLocation As DataGridViewTextBoxColumn
    Friend WithEvents InventoryLedgerPosting As DataGridViewTextBoxColumn
    Friend WithEvents CRIdentifier As DataGridViewTextBoxColumn
    Friend WithEvents Street As DataGridViewTextBoxColumn
    Friend WithEvents Block As DataGridViewTextBoxColumn
    Friend WithEvents Building As DataGridViewTextBoxColumn
    Friend WithEvents RoomUnit As DataGridViewTextBoxColumn
    Friend WithEvents City As DataGridViewTextBoxColumn
    Friend WithEvents CountryCode As DataGridViewTextBoxColumn
    Friend WithEvents NextBtn As Button

    Dim imgName As String
    ''' <summary>
    ''' The adapter and dataset are declared without New, so they stay Nothing until other code
    ''' assigns them.
    ''' </summary>
    Dim daImage As OleDb.OleDbDataAdapter
    Dim dsImage As DataSet
    ''' <summary>
    ''' With no initializers, drag starts False and mousex and mousey start at zero.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer
    Private lastGeneratedAddressCityLine As String

End Class
End Namespace
