' Job C17: printing a voucher. The voucher setting's print mode decides which print form
' the voucher screen opens after saving; the form's report viewer shows the saved bill.
Public Class PrintTests

    ' C17: a Sales voucher saved with print mode "Show Print Preview" opens the preview
    ' (InvoiceFrm); on a new install its report shows the saved bill and line with the Standard template.
    <Fact>
    Public Sub SalesVoucherWithPreviewModeShowsTheSavedBill()
        EnsureCompany()
        ' The template settings file as shipped beside the program (other tests save their choice in it).
        Dim dir = IO.Path.GetDirectoryName(GetType(Global.DordaFen.InvoiceFrm).Assembly.Location)
        IO.File.Copy(IO.Path.Combine(dir, "..", "..", "..", "..", "..", "001_DordaFen", "src", "Settings", "SalesTemplate.dll"), IO.Path.Combine(dir, "SalesTemplate.dll"), True)
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        ' The print mode as the voucher options screen saves it for the title.
        VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Show Print Preview' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        Dim forms = Global.DordaFen.My.MyProject.Forms
        ' The program started from a shortcut whose start folder is not the program's own.
        Dim startDir = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
            Try
                Assert.Equal("Show Print Preview", frm.PrintModeTextBox1.Text)
                AddLine(frm, item, 2)
                frm.PartyMain.Text = party
                SaveVoucher(frm)
                Dim number = CInt(SavedHeads("Sales", party).Rows(0)("MSInvNo"))
                Dim preview = forms.InvoiceFrm
                Pump(5, Function() preview.Visible AndAlso Not preview.previewtimer.Enabled)
                Assert.True(preview.Visible, "the print preview did not open")
                Assert.Equal(CStr(number), preview.VcNoTxt.Text)
                Assert.Equal("Standard", preview.ComboBox2.Text)
                Dim bill = Assert.Single(ReportsData.Exported(preview.ReportViewer3.LocalReport, "TransactionSingle"))
                Assert.Equal(party, bill("MSParyt"))
                Assert.Equal(CDbl(number), CDbl(bill("MSInvNo")))
                Assert.Equal(200D, CDec(bill("MSNetTotal")))
                Dim line = Assert.Single(ReportsData.Exported(preview.ReportViewer3.LocalReport, "TransactionItem"))
                Assert.Equal(item, line("MItemName"))
                Assert.Equal(2D, CDec(line("MQty")))
                preview.Button4.PerformClick()
                Pump(0.5)
            Finally
                If forms.InvoiceFrm.Visible Then forms.InvoiceFrm.Close()
                frm.Close()
                Pump(0.5)
            End Try
        Finally
            Environment.CurrentDirectory = startDir
            VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Save Without Print' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        End Try
    End Sub

    ' C17: a Sales voucher saved with print mode "Quick Window Print" opens the quick print form
    ' (InvoiceQPFrm). With design mode ticked on the voucher screen it does not print at once; with
    ' the Standard template chosen and shown, its report holds the saved bill.
    <Fact>
    Public Sub SalesVoucherWithQuickWindowPrintShowsTheSavedBill()
        EnsureCompany()
        Dim item = NewItem(30, 80)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Quick Window Print' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Try
            Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
            Try
                Assert.Equal("Quick Window Print", frm.PrintModeTextBox1.Text)
                AddLine(frm, item, 3)
                frm.PartyMain.Text = party
                frm.DesignModeChk.Checked = True
                SaveVoucher(frm)
                Dim number = CInt(SavedHeads("Sales", party).Rows(0)("MSInvNo"))
                Dim quick = forms.InvoiceQPFrm
                Pump(5, Function() quick.Visible AndAlso Not quick.Timer1.Enabled AndAlso Not quick.AutoPrintClickTimer.Enabled)
                Assert.True(quick.Visible, "the quick print form did not open")
                Assert.Equal(CStr(number), quick.VcNoTxt.Text)
                quick.ComboBox2.Text = "Standard"
                quick.Button3.PerformClick()
                Pump(0.5)
                Dim bill = Assert.Single(ReportsData.Exported(quick.ReportViewer3.LocalReport, "TransactionSingle"))
                Assert.Equal(party, bill("MSParyt"))
                Assert.Equal(240D, CDec(bill("MSNetTotal")))
                Dim line = Assert.Single(ReportsData.Exported(quick.ReportViewer3.LocalReport, "TransactionItem"))
                Assert.Equal(item, line("MItemName"))
                quick.Closse.PerformClick()
                Pump(0.5)
                ' Opened as the KOT screen's Print opens it, for a voucher name without settings in
                ' this branch, the form still loads once and stops its load timer.
                quick = forms.InvoiceQPFrm
                quick.VcNameTxt.Text = "No Settings"
                quick.VcNoTxt.Text = CStr(number)
                quick.Timer1.Enabled = True
                quick.Show()
                Assert.True(Pump(5, Function() Not quick.Timer1.Enabled), "the load repeats: " & String.Join("|", Errors))
            Finally
                If forms.InvoiceQPFrm.Visible Then forms.InvoiceQPFrm.Close()
                frm.Close()
                Pump(0.5)
            End Try
        Finally
            VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Save Without Print' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        End Try
    End Sub
    ' C17: in the preview opened after a Sales save, F6 (the form previews keys) runs Print: the
    ' print dialog opens, and when it is closed the preview closes.
    <Fact>
    Public Sub F6InThePreviewOpensThePrintDialog()
        Dim dialogs As New List(Of String)
        WithPreview(Sub(preview)
                        Assert.True(preview.ViewReport.Enabled)
                        Dim known = Application.OpenForms.Cast(Of Form)().ToList()
                        Dim closer As New Timer() With {.Interval = 100}
                        AddHandler closer.Tick, Sub()
                                                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso Not known.Contains(x) AndAlso x.GetType().Name <> "MessageBoxForm").ToList()
                                                        dialogs.Add(f.GetType().Name)
                                                        f.Close()
                                                    Next
                                                End Sub
                        closer.Start()
                        Try
                            PressKey(preview.ComboBox2, Keys.F6)
                            Pump(3, Function() Not preview.Visible)
                        Finally
                            closer.Dispose()
                        End Try
                        Assert.False(preview.Visible, "the preview did not close after printing")
                    End Sub)
        ' Mono shows the print dialog (a CommonDialog) in its DialogForm.
        Assert.Equal({"DialogForm"}, dialogs)
    End Sub

    ' C17: in the preview, Page Size opens and closes the page size panel, Print Tools shows and
    ' hides the report's tool bar, and Esc closes the preview.
    <Fact>
    Public Sub PreviewPageSizeAndPrintToolsBoxesAndEsc()
        WithPreview(Sub(preview)
                        preview.PageSize.Checked = True
                        Assert.Equal(150, preview.Panel3.Height)
                        preview.PageSize.Checked = False
                        Assert.Equal(5, preview.Panel3.Height)
                        preview.PrintTools.Checked = True
                        Assert.True(preview.ReportViewer3.ShowToolBar)
                        preview.PrintTools.Checked = False
                        Assert.False(preview.ReportViewer3.ShowToolBar)
                        PressKey(preview.ComboBox2, Keys.Escape)
                        Pump(2, Function() Not preview.Visible)
                        Assert.False(preview.Visible, "Esc did not close the preview")
                    End Sub)
    End Sub

    ' Saves a Sales bill with print mode "Show Print Preview" and runs the action on the preview.
    Private Shared Sub WithPreview(action As Action(Of Global.DordaFen.InvoiceFrm), Optional party As String = Nothing)
        EnsureCompany()
        Dim item = NewItem(40, 100)
        If party Is Nothing Then party = NewParty("Customer")
        StockIn(item, 10)
        VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Show Print Preview' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Try
            Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
            Try
                AddLine(frm, item, 1)
                frm.PartyMain.Text = party
                SaveVoucher(frm)
                Dim preview = forms.InvoiceFrm
                Pump(5, Function() preview.Visible AndAlso Not preview.previewtimer.Enabled)
                Assert.True(preview.Visible, "the print preview did not open")
                action(preview)
            Finally
                If forms.InvoiceFrm.Visible Then forms.InvoiceFrm.Close()
                frm.Close()
                Pump(0.5)
            End Try
        Finally
            VExec("UPDATE VoucherSettingTBL SET PrintMode = 'Save Without Print' WHERE VoucherName = 'Sales' AND VoucherBranch = @p0", Branch)
        End Try
    End Sub

    ' A key pressed while a control of the form has the focus: the control hands the key message to
    ' its form first (key preview), as the message loop does.
    Private Shared Sub PressKey(target As Control, key As Keys)
        Dim msg = Message.Create(target.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)
        GetType(Control).GetMethod("ProcessKeyMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {msg})
    End Sub

    ' C17: the preview's WhatsApp share of a bill whose customer's name holds a slash saves the
    ' bill's PDF in the voucher's folder under Documents.
    <Fact>
    Public Sub PreviewShareSavesThePdfOfACustomerWithASlashInTheName()
        EnsureCompany()
        Dim party = NewParty("Customer")
        VExec("UPDATE LedgerHeadTbl SET LedName = @p0 WHERE LedName = @p1", party & " A/B", party)
        WithPreview(Sub(preview)
                        Dim folder = IO.Path.Combine(Application.StartupPath, "Documents", preview.VcNameTxt.Text)
                        preview.send.PerformClick()
                        Pump(0.5)
                        Dim pdfs = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, party & "*.pdf"), {})
                        Array.ForEach(pdfs, Sub(f) IO.File.Delete(f))
                        Assert.Single(pdfs)
                    End Sub, party & " A/B")
    End Sub

    ' C17: the quick print form, opened while the program runs from another start folder (a
    ' shortcut's), lists the invoice templates beside the program and finishes its load once.
    <Fact>
    Public Sub QuickPrintFormListsTheTemplatesFromAnotherStartFolder()
        EnsureCompany()
        MainWindow.Open()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim startDir = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Dim quick = forms.InvoiceQPFrm
            quick.VcNameTxt.Text = "Sales"
            quick.VcNoTxt.Text = "1"
            quick.Timer1.Enabled = True
            quick.Show()
            Assert.True(Pump(5, Function() Not quick.Timer1.Enabled), "the load repeats: " & String.Join("|", Errors))
            Assert.Contains("Standard", quick.ComboBox2.Items.Cast(Of String)())
        Finally
            Environment.CurrentDirectory = startDir
            If forms.InvoiceQPFrm.Visible Then forms.InvoiceQPFrm.Close()
        End Try
    End Sub
End Class
