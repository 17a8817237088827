' Declares the fields of a Windows Forms window for entering a project, with the window's layout
' and event code kept in other parts of this partial class. Text boxes hold the project fields,
' and button and text box pairs hold five custom entries. Binding sources with table adapters link
' the window to project-label and WIP category data, and five separate connection and command
' pairs hold database access state. A drag flag and mouse coordinates keep window-drag state for
' each form instance.
Imports System.Data.SqlClient

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the class attach with Handles clauses, and those handlers follow
    ''' the field to any new control assigned to it.
    ''' </summary>
    Friend WithEvents ProjectEstimatedAmtTextBox As TextBox
    Friend WithEvents ProjectNotesTextBox As TextBox
    Friend WithEvents ProjectDescriptionTextBox As TextBox
    ''' <summary>
    ''' Each Custom LBL field is typed as a Button, not a Label, and is declared next to its
    ''' matching Txt box.
    ''' </summary>
    Friend WithEvents Custom1LBL As Button
    Friend WithEvents Custom1Txt As TextBox
    Friend WithEvents Custom2LBL As Button
    Friend WithEvents Custom2Txt As TextBox
    Friend WithEvents Custom3LBL As Button
    Friend WithEvents Custom3Txt As TextBox
    Friend WithEvents Custom5LBL As Button
    Friend WithEvents Custom5Txt As TextBox
    Friend WithEvents Custom4LBL As Button
    Friend WithEvents Custom4Txt As TextBox
    Friend WithEvents Label3 As Label
    ''' <summary>
    ''' The binding source and the table adapter from the data set's adapter namespace work as a
    ''' pair for the ProjectLabelsTBL data.
    ''' </summary>
    Friend WithEvents ProjectLabelsTBLBindingSource As BindingSource
    Friend WithEvents ProjectLabelsTBLTableAdapter As DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter
    Friend WithEvents PrCsIDTextBox As TextBox
    Friend WithEvents PrSerialNumberTextBox As TextBox
    Friend WithEvents PrDescriptionTextBox As TextBox
    Friend WithEvents PrCustomerNameTextBox As TextBox
    Friend WithEvents PrCustomerContactTextBox As TextBox
    Friend WithEvents PrCustomerAddressTextBox As TextBox
    Friend WithEvents PrJobLocationTextBox As TextBox
    ''' <summary>
    ''' The start and end dates are plain text boxes, so these dates are held as text in the
    ''' controls.
    ''' </summary>
    Friend WithEvents PrStartDateTextBox As TextBox
    Friend WithEvents PrEndDateTextBox As TextBox
    Friend WithEvents PrReferanceTextBox As TextBox
    Friend WithEvents PrSupervisorTextBox As TextBox
    Friend WithEvents PrAssignedPersonTextBox As TextBox
    Friend WithEvents PrEstAmtTextBox As TextBox
    Friend WithEvents PrNotesTextBox As TextBox
    Friend WithEvents PrCustom1TextBox As TextBox
    Friend WithEvents PrCustom2TextBox As TextBox
    Friend WithEvents PrCustom3TextBox As TextBox
    Friend WithEvents PrCustom4TextBox As TextBox
    Friend WithEvents PrCustom5TextBox As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents JobRefNoTXT As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents ComboBox1 As ComboBox
    ''' <summary>
    ''' This binding source and adapter pair for WIP category data is declared next to ComboBox1.
    ''' </summary>
    Friend WithEvents WIPCategoryHeadBindingSource As BindingSource
    Friend WithEvents WIPCategoryHeadTableAdapter As DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter

    ''' <summary>
    ''' As New creates each connection when the form is constructed, with no connection string set,
    ''' while each command field stays Nothing until it is assigned.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As SqlCommand

    Dim con2 As New SqlConnection
    Dim cmd2 As SqlCommand

    Dim con23 As New SqlConnection
    Dim cmd23 As SqlCommand

    Dim con16 As New SqlConnection
    Dim cmd16 As SqlCommand

    Dim conpro As New SqlConnection
    Dim cmdpro As SqlCommand

    ''' <summary>
    ''' Window-drag state. drag starts False and both coordinates start at 0, and the values last
    ''' only as long as this form instance.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
End Namespace
