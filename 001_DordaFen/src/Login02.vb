' Declares, as Friend WithEvents fields, the controls of the Login02 form: buttons btn0 through
' btn9 with btnclear and patternbtn, the UsrPinTextBox and other text boxes, labels, panels, a
' picture box, a link label, a DataGridView and a set of text box grid columns. Three class-level
' fields, drag, mousex and mousey, follow the controls.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Management
Imports System.Drawing.Imaging
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Login02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field lets a method bind to that control's events through a Handles clause,
    ''' and assigning a different control to the field moves those bindings to the new control.
    ''' </summary>
    Friend WithEvents ExpDays As Label
    Friend WithEvents POSLogo As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents Button4 As Button
    Friend WithEvents SoftNameLbl As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btn8 As Button
    Friend WithEvents btn9 As Button
    Friend WithEvents btn7 As Button
    Friend WithEvents btnclear As Button
    Friend WithEvents btn0 As Button
    Friend WithEvents btn2 As Button
    Friend WithEvents btn3 As Button
    Friend WithEvents btn1 As Button
    Friend WithEvents btn5 As Button
    Friend WithEvents btn6 As Button
    Friend WithEvents btn4 As Button
    Friend WithEvents patternbtn As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents UsrPinTextBox As TextBox
    Friend WithEvents CloseBK As Button
    Friend WithEvents ratedisplay As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents NorranixTxt As Label
    ''' <summary>
    ''' Field declaration order does not set grid column order, so Column8 before Column7 has no
    ''' effect on display. The grid's column collection and DisplayIndex decide that.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each SysErg column is a DataGridViewTextBoxColumn, so its cells show and edit their values
    ''' as text.
    ''' </summary>
    Friend WithEvents SysErgExpCount As DataGridViewTextBoxColumn
    Friend WithEvents SysErgPermission As DataGridViewTextBoxColumn
    Friend WithEvents SysErgPersonnelMsg As DataGridViewTextBoxColumn
    Friend WithEvents SysErgSerCon As DataGridViewTextBoxColumn
    Friend WithEvents SysErgWarnSeconds As DataGridViewTextBoxColumn
    Friend WithEvents SysErgDistSeconds As DataGridViewTextBoxColumn
    Friend WithEvents SysErgNorranix As DataGridViewTextBoxColumn
    Friend WithEvents MasterLoginTxt As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents SysErgEmailLabel1 As Label
    ''' <summary>
    ''' Declaring the grid does not attach the column fields above to it; only membership in its
    ''' Columns collection does that.
    ''' </summary>
    Friend WithEvents PaymentFileOnlineGridView As DataGridView

    ''' <summary>
    ''' The form starts with drag False and mousex and mousey at 0, so any read before assignment
    ''' sees those values.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Dim at class level makes these fields Private, so unlike the Friend controls above, only
    ''' code inside Login02 can reach them.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
End Class
