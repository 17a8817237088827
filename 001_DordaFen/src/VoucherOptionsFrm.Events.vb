' Edits the voucher settings stored in VoucherSettingTBL and loads the lookup tables that supply
' its combo boxes. On load it points each table adapter at the connection string held in
' Form1.DTConText and fills the shared DordaFenDBDataSet. While MainTransaction2 is visible, it
' narrows the settings rows to that window's voucher and the current branch. Tab buttons switch
' pages and re-colour themselves, "default" buttons write preset text into controls according to
' VoucherTypeTextBox, and every save button commits the edits and writes the dataset back through
' TableAdapterManager. Panel2 acts as a drag handle through the drag, mousex and mousey fields
' shared by its three mouse handlers.
Imports System.Drawing.Printing

Partial Public Class VoucherOptionsFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While drag is set, the window is placed so that the grab offset saved on MouseDown stays
    ''' under the cursor. For example, with Left 100 and the cursor at X 150, mousex is 50, and
    ''' moving the cursor to X 300 puts Left at 250. Screen coordinates are used rather than
    ''' e.X/e.Y, so the result does not shift as the form itself moves.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' This records where inside the window the cursor grabbed it, as offsets from the form's
    ''' top-left corner in screen coordinates. MouseMove subtracts these offsets on every move until
    ''' MouseUp clears drag.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Clearing drag stops MouseMove from repositioning the window. The repaint then redraws
    ''' anything left stale by the move.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub VoucherSettingsFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This writes dd/MM/yyyy as the current user's short date pattern in the registry before
        ' any data is loaded or shown.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Every adapter must have its connection string set before its Fill below, because Fill
        ' opens that connection. All five adapters read the same text box on Form1, so they all
        ' point at one database.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SMSTemplateTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Each Fill loads a whole table into the shared DordaFenDBDataSet. The filters applied
        ' afterwards only hide rows in the binding sources; they do not limit what is loaded.
        Me.TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        Me.SMSTemplateTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SMSTemplateTBL)
        ' The settings are narrowed only while MainTransaction2 is open. Its title text and the
        ' branch label then form the expression, e.g. "VoucherName = 'Sales'and VoucherBranch
        ' ='Main'". When that window is not visible, no filter is set and every voucher's settings
        ' can be browsed.
        If MainTransaction2.Visible = True Then
            Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & MainTransaction2.TittleHead.Text & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        End If

        ' Only ledger rows whose type is exactly 'Employee' remain visible through this binding
        ' source.
        Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
        Me.TopMost = True

    End Sub

    Private Sub VoucherSettingTBLBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherSettingTBLBindingNavigator.RefreshItems

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click

        ' Validate commits the value still being typed in the focused control, and EndEdit pushes
        ' the current row's edits into the DataSet. Without both, the last change made before
        ' clicking is not written. UpdateAll then saves every changed table in DordaFenDBDataSet,
        ' not only this page's fields. "Saved" is reached only if UpdateAll returns without
        ' throwing.
        Me.Validate()
        ' This runs after Validate and before EndEdit, so anything it changes in the bound
        ' controls becomes part of the row that EndEdit commits.
        WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")

    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Me.Close()
    End Sub

    Private Sub NewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBtn.Click
        ' The four tab buttons map to fixed page indices: New to 0, Edit to 1, Delete to 2 and SMS
        ' settings to 3. Their highlight colours are set by the pages' Enter handlers, not here.
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub EditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub DeleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBtn.Click
        TabControl1.SelectedIndex = 2

    End Sub
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        ' Each page's Enter handler paints its own button Olive and the other three Teal. Because
        ' this runs on Enter, the highlight follows the page however it was reached, whether by
        ' button or by clicking the tab itself.
        NewBtn.BackColor = Color.Olive
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal
        SmsSettingsBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Olive
        DeleteBtn.BackColor = Color.Teal
        SmsSettingsBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Olive
        SmsSettingsBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub VoucherSettingsFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The shape is resized to the form's full outer size at the origin each time the window is
        ' activated, so it follows any change in form size since the last activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub DefaultBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultBtn.Click
        ' These values only change the controls' text. They reach the database only when a save
        ' button later commits and updates the dataset.
        BillDiscountComboBox.Text = "Allow"
        ItemDiscountPerComboBox.Text = "Allow"
        ItemDiscountAmtComboBox.Text = "Allow"
        ZeroValueVoucherProcessComboBox.Text = "Block"
        ChaingeVCDateAndTimeComboBox.Text = "Allow"
        CostingComboBox.Text = "Auto Update As New Cost"
        DefaultItemSearchModeComboBox.Text = "Item Name Search"
        EditRateComboBox.Text = "Allow"
        NegativeStockProcessComboBox.Text = "Reject"

        '*** commonn


        If VoucherTypeTextBox.Text = "Sales" Or VoucherTypeTextBox.Text = "Job Card" Or VoucherTypeTextBox.Text = "Sales Return" Or VoucherTypeTextBox.Text = "Delivery Note" Or VoucherTypeTextBox.Text = "Sales Order" Or VoucherTypeTextBox.Text = "Quotation" Then
            ' Retail Price goes only to the six sales-side types listed in the condition. Any
            ' other text, including an empty or unknown type such as "Purchase", falls to Cost
            ' Price.
            DefPriceListComboBox.Text = "Retail Price"
        Else
            DefPriceListComboBox.Text = "Cost Price"
        End If
        ' The employee, payment mode and tax mode defaults are applied the same way for every
        ' voucher type.
        DefEmployeeComboBox.Text = "Employee"
        DefMOPComboBox.Text = "Cash"
        TaxCalcModeComboBox.Text = "Rate Excluded Tax"

    End Sub

    Private Sub PrintModeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintModeComboBox.SelectedIndexChanged
        ' The roll-print link appears only for these two exact mode names; the comparison is
        ' case-sensitive, so any other text hides it.
        If PrintModeComboBox.Text = "Quick Roll Invoice 01" Or PrintModeComboBox.Text = "Quick Roll Invoice BH" Then
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Label1 on RollPrint is set to "0" before the dialog opens. ShowDialog then blocks this
        ' window until RollPrint is closed.
        RollPrint.Label1.Text = "0"
        RollPrint.ShowDialog()
    End Sub
    Private Sub TabPage6_Click(sender As Object, e As EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub TabPage6_Enter(sender As Object, e As EventArgs) Handles TabPage6.Enter
        ' The SMS settings button gets the highlight on this page, keeping it in line with
        ' SmsSettingsBtn_Click, which selects index 3.
        NewBtn.BackColor = Color.Teal
        EditBtn.BackColor = Color.Teal
        DeleteBtn.BackColor = Color.Teal
        SmsSettingsBtn.BackColor = Color.Olive
    End Sub

    Private Sub VcSettingDefault_Click(sender As Object, e As EventArgs) Handles VcSettingDefault.Click
        ' This preset overlaps with DefaultBtn_Click but sets ZeroValueVoucherProcess to "Allow"
        ' rather than "Block". It also leaves the price list, payment mode and search mode alone,
        ' while adding the min/max price, itemwise print and compulsory employee options.
        BillDiscountComboBox.Text = "Allow"
        ItemDiscountPerComboBox.Text = "Allow"
        ItemDiscountAmtComboBox.Text = "Allow"
        ZeroValueVoucherProcessComboBox.Text = "Allow"
        ChaingeVCDateAndTimeComboBox.Text = "Allow"
        CostingComboBox.Text = "Auto Update As New Cost"
        EditRateComboBox.Text = "Allow"
        NegativeStockProcessComboBox.Text = "Reject"
        MinMaxPriceVouchersComboBox.Text = "Allow"
        ItemwisePrintSelectionComboBox.Text = "Disable"
        CompulsoryEmployeeSelectComboBox.Text = "No"
    End Sub

    Private Sub VcSettingSave_Click(sender As Object, e As EventArgs) Handles VcSettingSave.Click
        ' This uses the same commit-and-save order as SaveBtn_Click. An exception from UpdateAll
        ' leaves this handler before the message box is shown.
        Me.Validate()
        WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub PrintSaveBtn_Click(sender As Object, e As EventArgs) Handles PrintSaveBtn.Click
        ' The print tab's save also writes the whole dataset. Print headings edited here are saved
        ' together with any pending changes from the other tabs.
        Me.Validate()
        WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub VcDefDefBtn_Click(sender As Object, e As EventArgs) Handles VcDefDefBtn.Click
        '*** commonn


        If VoucherTypeTextBox.Text = "Sales" Or VoucherTypeTextBox.Text = "Job Card" Or VoucherTypeTextBox.Text = "Sales Return" Or VoucherTypeTextBox.Text = "Delivery Note" Or VoucherTypeTextBox.Text = "Sales Order" Or VoucherTypeTextBox.Text = "Quotation" Then
            DefPriceListComboBox.Text = "Retail Price"
            ' The tax category follows the same sales-side split as the price list. For example,
            ' "Sales Return" gets Retail Price and "Standard Rated Sales", while "Purchase Return"
            ' gets Cost Price and "Standard Rated Domestic Purchases".
            DefTAXCatShortNoComboBox.Text = "Standard Rated Sales"


        Else
            DefPriceListComboBox.Text = "Cost Price"
            DefTAXCatShortNoComboBox.Text = "Standard Rated Domestic Purchases"
        End If
        ' These four defaults are applied for every voucher type, including types that none of the
        ' checks below recognise.
        DefEmployeeComboBox.Text = "Employee"
        TaxCalcModeComboBox.Text = "Rate Excluded Tax"
        DefaultStkLocationComboBox.Text = "<Default>"
        DefaultItemSearchModeComboBox.Text = "Item Name Search"
        ' Payment mode is "Cash" only for Sales, Purchase, Sales Return and Purchase Return, and
        ' "None" for the other listed types. A type matching no check keeps whatever
        ' DefMOPComboBox already showed. The checks are independent Ifs, but each tests a
        ' different exact string, so at most one applies.
        If VoucherTypeTextBox.Text = "Sales" Then
            DefMOPComboBox.Text = "Cash"

        End If
        If VoucherTypeTextBox.Text = "Purchase" Then
            DefMOPComboBox.Text = "Cash"

        End If
        If VoucherTypeTextBox.Text = "Sales Return" Then
            DefMOPComboBox.Text = "Cash"

        End If
        If VoucherTypeTextBox.Text = "Purchase Return" Then
            DefMOPComboBox.Text = "Cash"

        End If
        If VoucherTypeTextBox.Text = "Quotation" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Delivery Note" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Receipt Note" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Job Card" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Sales Order" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Purchase Order" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Opening Stock" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Stock Adjustment IN" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Stock Adjustment OUT" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Stock Transfer" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Production" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Physical Stock" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Project" Then
            DefMOPComboBox.Text = "None"

        End If
        If VoucherTypeTextBox.Text = "Location Transfer" Then
            DefMOPComboBox.Text = "None"

        End If
        ' The search focus and price list selection defaults are set last and do not depend on the
        ' voucher type.
        DefaultSearchFocusComboBox.Text = "Item Search"
        PriceListSelectionComboBox.Text = "Enable"
    End Sub

    Private Sub VcDefSaveBtn_Click(sender As Object, e As EventArgs) Handles VcDefSaveBtn.Click
        ' This is the save for the voucher defaults tab and follows the same sequence as the other
        ' save buttons.
        Me.Validate()
        WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub SmsSettingsBtn_Click(sender As Object, e As EventArgs) Handles SmsSettingsBtn.Click
        ' This selects the same page index as Button64_Click. The SMS page's Enter handler then
        ' moves the highlight to this button.
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        ' This is another save with the identical sequence, so any of the save buttons writes
        ' every pending change in the dataset, whichever tab it sits on.
        Me.Validate()
        WriteBoundBoxes(Me, VoucherSettingTBLBindingSource)
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub PrintDefaultBtn_Click(sender As Object, e As EventArgs) Handles PrintDefaultBtn.Click


        ' Each recognised type sets the print mode to preview, an upper-case heading, a party
        ' caption and a number caption. The captions end in ": " so that printed values follow
        ' them directly. A type not listed leaves all four controls unchanged.
        If VoucherTypeTextBox.Text = "Sales" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "INVOICE"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Invoice No : "
        End If
        If VoucherTypeTextBox.Text = "Purchase" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE"
            ' The party caption follows the direction of the document. Incoming documents such as
            ' Purchase, Sales Return and Receipt Note read "From : ", while outgoing ones read "To
            ' : ".
            VCToHeadTextBox.Text = "From : "
            VCNoHeadTextBox.Text = "Purchase No : "
        End If
        If VoucherTypeTextBox.Text = "Sales Return" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "SALES RETURN"
            VCToHeadTextBox.Text = "From : "
            VCNoHeadTextBox.Text = "Sales Return No : "
        End If
        If VoucherTypeTextBox.Text = "Purchase Return" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE RETURN"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Purchase Return No : "
        End If
        If VoucherTypeTextBox.Text = "Quotation" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "QUOTATION"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Quotaion No : "
        End If
        If VoucherTypeTextBox.Text = "Delivery Note" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "DELIVERY NOTE"
            VCToHeadTextBox.Text = "To : "
            VCNoHeadTextBox.Text = "Delivery Note No : "
        End If
        If VoucherTypeTextBox.Text = "Receipt Note" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "RECEIPT NOTE"
            VCToHeadTextBox.Text = "From : "
            VCNoHeadTextBox.Text = "Receipt Note No : "
        End If
        If VoucherTypeTextBox.Text = "Job Card" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "JOB CARD"
            ' Types with no counterparty, from Job Card onward, get an empty party caption rather
            ' than "To : " or "From : ".
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Job Card No : "
        End If
        If VoucherTypeTextBox.Text = "Sales Order" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "SALES ORDER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Sales Order No : "
        End If
        If VoucherTypeTextBox.Text = "Purchase Order" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PURCHASE ORDER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Purchase Order No : "
        End If
        If VoucherTypeTextBox.Text = "Opening Stock" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "OPENING STOCK"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Opening Stock No : "
        End If
        If VoucherTypeTextBox.Text = "Stock Adjustment IN" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "STOCK ADJUSTMENT IN"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Stock IN No : "
        End If
        If VoucherTypeTextBox.Text = "Stock Adjustment OUT" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "STOCK ADJUSTMENT OUT"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Stock OUT No : "
        End If
        If VoucherTypeTextBox.Text = "Stock Transfer" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "STOCK TRANSFER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Stock Transfer No : "
        End If
        If VoucherTypeTextBox.Text = "Production" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PRODUCTION"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Production No : "
        End If
        If VoucherTypeTextBox.Text = "Physical Stock" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "Physical Stock"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Physical Stock No : "
        End If
        If VoucherTypeTextBox.Text = "Project" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "PROJECT"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Project No : "
        End If
        If VoucherTypeTextBox.Text = "Location Transfer" Then
            PrintModeComboBox.Text = "Show Print Preview"
            VoucherHeadTextBox.Text = "LOCATION TRANSFER"
            VCToHeadTextBox.Text = ""
            VCNoHeadTextBox.Text = "Location Transfer No : "
        End If

    End Sub

    Private Sub SMSTemplateTextBox_TextChanged(sender As Object, e As EventArgs) Handles SMSTemplateTextBox.TextChanged
        ' The template text is copied into SMSTextTextBox1 only once a template ID is present.
        ' While the ID box is empty, changes here, whether typed or set by code, are not copied.
        If SMSTemplateIDComboBox.Text <> "" Then
            SMSTextTextBox1.Text = SMSTemplateTextBox.Text
        End If

    End Sub

    Private Sub SMSTemplateIDComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The template editor opens as a non-modal child of MdiMainFrm, so this window stays
        ' usable while it is open.
        SMSTemplate.MdiParent = MdiMainFrm
        SMSTemplate.Show()
    End Sub

    Private Sub WUpdWholesalePricePerTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub WSnoTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

End Class
