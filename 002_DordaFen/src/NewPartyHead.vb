' Declares the fields behind a Windows Forms form: a tab control with three pages, text boxes for
' address and code values, combo boxes, paired next and previous buttons, numbered buttons and one
' credit-limit check box. It also holds a database timeout constant, a file-name constant and
' private state flags. Every control is declared Friend WithEvents, so handlers tied to a field
' with Handles clauses stay attached when a new control is assigned to that field.
Imports System.Data.SqlClient

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewPartyHead
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents CountryCodeTXT As TextBox
    Friend WithEvents Button16 As Button
    Friend WithEvents CityTXT As TextBox
    Friend WithEvents Button23 As Button
    Friend WithEvents FlatTXT As TextBox
    Friend WithEvents Button24 As Button
    Friend WithEvents BldgTXT As TextBox
    Friend WithEvents Button21 As Button
    Friend WithEvents BlockTXT As TextBox
    Friend WithEvents Button22 As Button
    Friend WithEvents StreetTXT As TextBox
    Friend WithEvents Button20 As Button
    Friend WithEvents CRTxt As TextBox
    Friend WithEvents Button19 As Button
    Friend WithEvents NextBtn1 As Button
    Friend WithEvents PreviousBtn1 As Button
    Friend WithEvents NextBtn2 As Button
    Friend WithEvents PreviousBtn2 As Button
    ''' <summary>
    ''' The only CheckBox among the form's fields.
    ''' </summary>
    Friend WithEvents CreditLimitApplicableChk As CheckBox
    Friend WithEvents Button6 As Button
    Friend WithEvents StateCodeTxt As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Button35 As Button
    Friend WithEvents AreaCmb As ComboBox
    Friend WithEvents AddBtn As Button
    Friend WithEvents LedStateComboBox As ComboBox
    Friend WithEvents Button11 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button17 As Button
    Friend WithEvents PartyCategoryCmb As ComboBox
    Friend WithEvents CountryTxt As TextBox
    Friend WithEvents Button9 As Button

    Private Const DatabaseTimeout As Integer = 60
    ''' <summary>
    ''' Holds only a file name with no folder part.
    ''' </summary>
    Private Const CustomerCategoryFile As String = "NewPartyHead_CustomerCategory.dll"
    ''' <summary>
    ''' Shared, so one value is kept for every instance of the form and outlives a closed form for
    ''' the rest of the process.
    ''' </summary>
    Private Shared lastCustomerCategory As String
    ''' <summary>
    ''' These three Booleans start False, so a new form is not saving, not suppressing address
    ''' updates and not dragging.
    ''' </summary>
    Private isSaving As Boolean
    Private suppressAddressUpdates As Boolean
    Private drag As Boolean
    ''' <summary>
    ''' Both start at 0.
    ''' </summary>
    Private mousex, mousey As Integer
End Class
End Namespace
