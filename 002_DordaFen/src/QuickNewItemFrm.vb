' Declares the form's controls as Friend WithEvents fields, so the partial class's handlers can
' attach to their events through Handles clauses. Most fields form two parallel sets of text boxes
' and a ComboBox, suffixed 3rd and 4th. Buttons, a panel, a link label, a binding source and three
' class-level state fields complete the declarations.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label8 As Label
    Friend WithEvents MoreConverChk As CheckBox
    Friend WithEvents MoreConvPnl As Panel
    ''' <summary>
    ''' Each 4th field has a same-named 3rd counterpart declared below, which keeps the two sets
    ''' parallel.
    ''' </summary>
    Friend WithEvents ItemName4th As TextBox
    Friend WithEvents Barcode4th As TextBox
    Friend WithEvents ItemName3rd As TextBox
    Friend WithEvents Barcode3rd As TextBox
    Friend WithEvents Button46 As Button
    Friend WithEvents MRPPrice4th As TextBox
    Friend WithEvents MRPBPer4th As TextBox
    Friend WithEvents WholeSale4th As TextBox
    Friend WithEvents WholePer4th As TextBox
    Friend WithEvents RetailAmt4th As TextBox
    Friend WithEvents RetailPer4th As TextBox
    Friend WithEvents Cost4th As TextBox
    Friend WithEvents UnitName4th As TextBox
    Friend WithEvents Qty4th As TextBox
    Friend WithEvents ConvUnit4th As ComboBox
    Friend WithEvents Button44 As Button
    Friend WithEvents MRPPrice3rd As TextBox
    Friend WithEvents MRPBPer3rd As TextBox
    Friend WithEvents WholeSale3rd As TextBox
    Friend WithEvents WholePer3rd As TextBox
    Friend WithEvents RetailAmt3rd As TextBox
    Friend WithEvents RetailPer3rd As TextBox
    Friend WithEvents Cost3rd As TextBox
    Friend WithEvents UnitName3rd As TextBox
    Friend WithEvents Qty3rd As TextBox
    Friend WithEvents ConvUnit3rd As ComboBox
    Friend WithEvents UnitTblBindingSource1 As BindingSource
    Friend WithEvents RefreshBarcode As LinkLabel
    Friend WithEvents SearchModeTxt As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents KBD_Btn As Button
    Friend WithEvents KBD_Btn2 As Button
    Friend WithEvents KBD_Btn3 As Button
    Friend WithEvents KBD_Btn4 As Button
    Friend WithEvents KbdBtnCost As Button

    ''' <summary>
    ''' A class-level Dim declares Private fields. They start as False and 0, and keep their values
    ''' between calls to the form's handlers.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
End Namespace
