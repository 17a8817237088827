' Holds the controls, grid columns and timers of an invoice window, plus a save handler. Saving
' runs in a fixed order: validate the focused control, commit the binding source's pending row
' edit, then write every dataset change to the database through the table adapter manager.
Partial Public Class InvoiceQPFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses on any method attach to the controls'
    ''' events.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn171 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As DataGridViewTextBoxColumn
    Friend WithEvents TandC As DataGridViewTextBoxColumn
    Friend WithEvents PrintPageSize As DataGridViewTextBoxColumn
    Friend WithEvents PageSizeTemplate As DataGridViewTextBoxColumn
    Friend WithEvents PageSizeTemplateComboBox As ComboBox
    Friend WithEvents PrintHeightTextBox As TextBox
    Friend WithEvents PrintWidthTextBox As TextBox
    Friend WithEvents Button41 As Button
    Friend WithEvents DefaultPrinter2ComboBox As ComboBox
    Friend WithEvents DefaultPrinterComboBox As ComboBox
    Friend WithEvents SavePrinter As Button
    Friend WithEvents SecondPrintChk As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RefreshPrintBtn As Button
    Friend WithEvents Closse As Button
    Friend WithEvents SettingBtn As Button
    Friend WithEvents previewtimer As Timer
    Friend WithEvents AutoPrintClickTimer As Timer
    Friend WithEvents PrintbtnenableTmr As Timer
    Friend WithEvents A5VerticalBtn As RadioButton

    ''' <summary>
    ''' The Handles clause, not the method's name, binds this to the form's Load event.
    ''' </summary>
    Private Sub InvoiceFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        ' Validation pushes the focused control's typed value into its bound field before that
        ' field's row is committed.
        Me.Validate()
        ' This moves the current row's pending edit into the dataset. Without it, the row being
        ' edited would still be uncommitted and UpdateAll would not write it.
        Me.TransactionsTBLBindingSource.EndEdit()
        ' This sends the dataset's pending inserts, updates and deletes to the database through
        ' the manager's table adapters.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
End Class
