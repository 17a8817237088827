' Declares the controls and state of the NewProject Windows Forms form as one part of a partial
' class. Every control is declared WithEvents, so other parts of the class can attach handlers to
' it through Handles clauses. It also holds a typed table adapter and binding source for
' ProjectLabelsTBL, plus three private fields that keep their values from one event to the next.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProjectEstimatedAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectDescriptionTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Custom1LBL to Custom5LBL are Buttons despite their names, and each pairs by number with a
    ''' CustomNTxt text box. They are declared in the order 1, 2, 3, 5, 4, which has no effect on
    ''' behaviour.
    ''' </summary>
    Friend WithEvents Custom1LBL As System.Windows.Forms.Button
    Friend WithEvents Custom1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Custom2LBL As System.Windows.Forms.Button
    Friend WithEvents Custom2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Custom3LBL As System.Windows.Forms.Button
    Friend WithEvents Custom3Txt As System.Windows.Forms.TextBox
    Friend WithEvents Custom5LBL As System.Windows.Forms.Button
    Friend WithEvents Custom5Txt As System.Windows.Forms.TextBox
    Friend WithEvents Custom4LBL As System.Windows.Forms.Button
    Friend WithEvents Custom4Txt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The adapter's type comes from the generated DordaFenDBDataSetTableAdapters namespace, so
    ''' renaming or removing ProjectLabelsTBL in that dataset breaks this declaration.
    ''' </summary>
    Friend WithEvents ProjectLabelsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectLabelsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter
    ''' <summary>
    ''' This Pr-prefixed set of text boxes is separate from the Project-prefixed boxes above, and
    ''' includes its own five custom fields.
    ''' </summary>
    Friend WithEvents PrCsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrSerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustomerContactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustomerAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrJobLocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrStartDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrEndDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrReferanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrSupervisorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrAssignedPersonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrEstAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustom1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustom2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustom3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustom4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrCustom5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents JobRefNoTXT As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These start as False, 0 and 0 when the form is created, and keep their values between events
    ''' until something resets them.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
