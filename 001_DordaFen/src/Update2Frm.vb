' Loads many tables of one shared typed DataSet and saves edits back to the database. Load points
' each table adapter at the connection string held in Form1's DTConText box, fills its table, and
' only then enables Button1. Button1, or a tick of EndTimer, runs ProductionBtn_Click under a wait
' cursor and then disables both the button and the timer. A ListChanged handler shared by twelve
' binding sources clears the bound text boxes whenever a source's list becomes empty. The save
' item commits pending edits and writes every changed table.
Partial Public Class Update2Frm
    Inherits System.Windows.Forms.Form

    Friend WithEvents InquiryStatusTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter
    Friend WithEvents InquiryStatusTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn286 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn287 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn288 As DataGridViewTextBoxColumn
    Friend WithEvents InqTittleTextBox As TextBox
    Friend WithEvents inquiryStatus As Button
    Friend WithEvents GroupBox24 As GroupBox
    Friend WithEvents GroupBox25 As GroupBox
    Friend WithEvents BatchAutoGenBindingSource As BindingSource
    Friend WithEvents BatchAutoGenTableAdapter As DordaFenDBDataSetTableAdapters.BatchAutoGenTableAdapter
    Friend WithEvents BatchAutoGenDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn289 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn290 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As DataGridViewTextBoxColumn
    Friend WithEvents BatchAutoGenBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents PrintMode As DataGridViewTextBoxColumn
    Friend WithEvents RestrictRePrint As DataGridViewTextBoxColumn
    Friend WithEvents VoucherHead As DataGridViewTextBoxColumn
    Friend WithEvents VCToHead As DataGridViewTextBoxColumn
    Friend WithEvents VCNoHead As DataGridViewTextBoxColumn
    Friend WithEvents LedNameTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn114 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As DataGridViewTextBoxColumn
    Friend WithEvents LedgID As DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As DataGridViewTextBoxColumn
    Friend WithEvents LedgerUnder As DataGridViewTextBoxColumn
    Friend WithEvents LedAccountSpecific As DataGridViewTextBoxColumn
    Friend WithEvents LedDashboardDisplay As DataGridViewTextBoxColumn
    Friend WithEvents LedAct As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its Tick handler calls Button1_Click and then stops the timer, so each tick that gets
    ''' through starts the run once, and nothing more happens until something enables the timer
    ''' again.
    ''' </summary>
    Friend WithEvents EndTimer As Timer


    ''' <summary>
    ''' Order matters here. Validate pushes the focused control's text into its binding, and EndEdit
    ''' commits the current DBverTBL row into the table. If either is skipped, a half-typed value is
    ''' still pending when UpdateAll runs, and it is not saved.
    ''' </summary>
    Private Sub DBverTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DBverTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DBverTBLBindingSource.EndEdit()
        ' Writes every changed table in DordaFenDBDataSet, not only DBverTBL, including edits made
        ' through other grids on this screen.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Each adapter gets its connection string just before its own Fill, because Fill connects with
    ''' whatever string the adapter holds at that moment. Reordering a pair would query through the
    ''' adapter's previous connection settings. No Fill is guarded, so an exception in one stops
    ''' Load there. The later tables stay unfilled and Button1 stays in its designer state.
    ''' </summary>
    Private Sub Update2Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the text box through Form1's default instance, so the value is whatever that
        ' form's box holds when this form loads.
        Me.BatchAutoGenTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BatchAutoGenTableAdapter.Fill(Me.DordaFenDBDataSet.BatchAutoGen)

        Me.InquiryStatusTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.InquiryStatusTblTableAdapter.Fill(Me.DordaFenDBDataSet.InquiryStatusTbl)

        Me.StkRptWidthRpTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StkRptWidthRpTableAdapter.Fill(Me.DordaFenDBDataSet.StkRptWidthRp)

        Me.CLTraItmRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraItmRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraItmRpt)

        Me.CLTraSingleRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraSingleRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraSingleRpt)

        Me.DBverTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.DBverTBLTableAdapter.Fill(Me.DordaFenDBDataSet.DBverTBL)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
        Me.UsrPrmissTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        Me.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AreaPartyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.AreaPartyTBL)
        Me.DataEntryUpdTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.DataEntryUpdTableAdapter.Fill(Me.DordaFenDBDataSet.DataEntryUpd)
        Me.SMSSettingsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SMSSettingsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SMSSettingsTBL)
        Me.TaxCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.CurrencyHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CurrencyHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CurrencyHead)
        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)
        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)
        Me.ItemHeadSettingsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadSettingsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadSettings)
        Me.SerialsLedTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SerialsLedTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsLedTBL)
        Me.VoucherNamesTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherNamesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherNamesTBL)
        Me.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)
        Me.ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectLabelsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectLabelsTBL)
        Me.VCRefHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VCRefHeadTableAdapter.Fill(Me.DordaFenDBDataSet.VCRefHead)

        ' Reached only after every Fill above has completed, so Button1 becomes usable only once
        ' all the tables hold data. Button1_Click disables it again after one run.
        Button1.Enabled = True

    End Sub

    ''' <summary>
    ''' Each step reads an empty bound box as "no such row yet". When a filter empties the list,
    ''' Mono's CurrencyManager keeps its old position and the boxes keep the last row's text, where
    ''' .NET shows them blank; this blanks them.
    ''' </summary>
    Private Sub BlankBoxesOfEmptyList(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles _
            VoucherSettingTBLBindingSource.ListChanged, StockLocationHeadBindingSource.ListChanged, _
            UserAcc2BindingSource.ListChanged, AreaPartyTBLBindingSource.ListChanged, _
            DataEntryUpdBindingSource.ListChanged, TaxCategoryHeadBindingSource.ListChanged, _
            CurrencyHeadBindingSource.ListChanged, AccountGroupHeadBindingSource.ListChanged, _
            TaxHeadTblBindingSource.ListChanged, LedgerHeadTblBindingSource.ListChanged, _
            VoucherNamesTBLBindingSource.ListChanged, InquiryStatusTblBindingSource.ListChanged
        ' The Handles clause wires only BindingSource events here, so sender is always one of the
        ' twelve sources listed above.
        Dim bs As BindingSource = sender
        ' ListChanged fires for adds, deletes, resets and filter changes alike, so the count is
        ' tested on every event. When the count is above zero the handler does nothing and the
        ' bindings show the current row as usual.
        If bs.Count = 0 Then
            ' BindingContext(bs) is this form's currency manager for that source, and its Bindings
            ' are the simple control bindings attached to it. Each bound control's Text is set to
            ' empty, whichever property the binding uses. For example, if a filter on
            ' LedgerHeadTblBindingSource matches no rows, Count is 0 and every box bound to it is
            ' cleared.
            For Each b As Binding In BindingContext(bs).Bindings : b.Control.Text = "" : Next
        End If
    End Sub

    ''' <summary>
    ''' The timer forwards its own sender to Button1_Click and onward to ProductionBtn_Click, so
    ''' that chain sees the timer as sender, not the button.
    ''' </summary>
    Private Sub EndTimer_Tick(sender As Object, e As EventArgs) Handles EndTimer.Tick
        Button1_Click(sender, e)
        ' Button1_Click has already disabled the timer; it is disabled again here after the call
        ' returns.
        EndTimer.Enabled = False
    End Sub


    ''' <summary>
    ''' The wait cursor is set before ProductionBtn_Click starts. Afterwards the timer and Button1
    ''' are both disabled, so neither the click path nor the timer path can start the run a second
    ''' time. Load is the only code here that enables Button1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Cursor = Cursors.WaitCursor
        ProductionBtn_Click(sender, e)
        EndTimer.Enabled = False
        Button1.Enabled = False

    End Sub

End Class
