' Designer-side partial declaration of a Windows form that holds a voucher search grid's text
' columns, two buttons, two labels and a PowerPacks rectangle, plus three private fields for a
' Boolean flag and two integer coordinates.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SearchVoucherFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these grid columns WithEvents lets Handles clauses attach handlers to them, and
    ''' Friend lets other code in the assembly reach them.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn114 As DataGridViewTextBoxColumn
    Friend WithEvents MSParyt As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef1 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef2 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef3 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef4 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef5 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef6 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef7 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef8 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef9 As DataGridViewTextBoxColumn
    Friend WithEvents MSRef10 As DataGridViewTextBoxColumn
    Friend WithEvents MSNetTotal As DataGridViewTextBoxColumn
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    ''' <summary>
    ''' A PowerPacks shape is drawn only while it sits inside a ShapeContainer, which is declared
    ''' next.
    ''' </summary>
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label1 As Label
    Friend WithEvents OpenBtn As Button

    ''' <summary>
    ''' Dim at class level makes these fields private; they start as False and 0 until set.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
