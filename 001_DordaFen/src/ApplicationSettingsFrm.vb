' Declares part of a settings form: WithEvents controls for scale-barcode, bank and QR settings,
' plus form-level fields for OleDb image data and mouse-drag state that any part of this partial
' class can share.
Imports System.Data.OleDb


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ApplicationSettingsFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so any method of the partial class can handle their events through a
    ''' Handles clause, and Friend so other code in the same assembly can reach them.
    ''' </summary>
    Friend WithEvents WScaleQtyIdendificationTextBox As TextBox
    Friend WithEvents WScaleWeightIdendificationTextBox As TextBox
    Friend WithEvents WScaleWeightFractionTextBox As TextBox
    Friend WithEvents WScaleRateDigitsTextBox As TextBox
    Friend WithEvents WScaleWeightDigitsTextBox As TextBox
    Friend WithEvents WScaleBarcodeDigitsTextBox As TextBox
    Friend WithEvents Button43 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents QRLink As LinkLabel
    Friend WithEvents Button48 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents BankSWIFTTextBox As TextBox
    Friend WithEvents BankTranferIDorIBANTextBox As TextBox
    Friend WithEvents BankAccountNumberTextBox As TextBox
    Friend WithEvents BankAccountNameTextBox As TextBox
    Friend WithEvents BankNameTextBox As TextBox
    Friend WithEvents BankPaymetnQRPictureBox As PictureBox
    Friend WithEvents Button54 As Button
    Friend WithEvents InventoryLedgerPostingComboBox As ComboBox

    ''' <summary>
    ''' These are form-level fields, so the name, adapter and DataSet keep their values between
    ''' separate method calls.
    ''' </summary>
    Dim imgName As String
    Dim daImage As OleDbDataAdapter
    Dim dsImage As DataSet

    ''' <summary>
    ''' The flag and coordinates are fields, so a value set in one mouse event is still there in the
    ''' next.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
