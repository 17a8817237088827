' Designer-generated part of a form declaring two combo boxes, a button, and the fields drag,
' mousex and mousey, which Visual Basic initialises to False and zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VoucherOptionsFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SummarizeItemsOnBarcodeScanComboBox As ComboBox
    Friend WithEvents Button6 As Button
    Friend WithEvents CompulsoryEmployeeSelectComboBox As ComboBox

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
