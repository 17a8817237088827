' Declares part of a Windows Forms window class that keeps its buttons, picture box, text box and
' grid columns as fields, plus three fields of per-form state, and marks the class as managed by
' the Windows Form Designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class GSTanalysisFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each of these fields is Nothing until assigned; WithEvents lets methods with a Handles
    ''' clause on a field receive that control's events, and assigning a new control to the field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents cgstpurchasebtn As Button
    Friend WithEvents cgstsrtnbtn As Button
    Friend WithEvents cgstsalesbtn As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents sgstprtnbtn As Button
    Friend WithEvents sgstpurbtn As Button
    Friend WithEvents sgstsrtnbtn2 As Button
    Friend WithEvents tittlenote As Button
    Friend WithEvents logopnl As PictureBox
    Friend WithEvents ShortKeyTxt As TextBox
    Friend WithEvents ExcelImportBtn As Button
    ''' <summary>
    ''' These column objects display nothing until they are added to a DataGridView's Columns
    ''' collection; being WithEvents, they can also raise column events to handlers.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents TSQty As DataGridViewTextBoxColumn
    Friend WithEvents TSUnit As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents TSTaxRate As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents TSBranch As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these Private; they start as False and 0 and are shared by every
    ''' method of this class, across all of its partial files.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
