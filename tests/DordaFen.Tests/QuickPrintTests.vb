' C2/C17: the quick (roll) print of a voucher, InvQuickPrintFrm, opened by the voucher
' screen after a save when its Quick Print mode is chosen; the receipt text is built from the bill.
Public Class QuickPrintTests

    Private Shared ReadOnly Property Forms As Global.DordaFen.My.MyProject.MyForms
        Get
            Return Global.DordaFen.My.MyProject.Forms
        End Get
    End Property

    ' The one-line file beside the program in which the voucher screen keeps its print type
    ' (written by the print type radio buttons, read when the screen opens), named as it names it.
    Private Shared Function PrintTypesFile() As String
        Return IO.Path.GetDirectoryName(GetType(Global.DordaFen.MainTransaction2).Assembly.Location) & "\PrintTypes.dll"
    End Function

    ' C2/C17: the user picks Quick Print on the voucher screen and, on reopening it, ticks design
    ' mode and saves a sale; the quick print window opens and, with a template chosen, its receipt
    ' shows the customer, the line and the bill's total (no printer here, so nothing is printed).
    <Fact>
    Public Sub SavedSaleShowsInQuickPrint()
        Dim item = NewItem(40, 100)
        Dim party = NewParty("Customer")
        StockIn(item, 10)
        Dim file = PrintTypesFile()
        Dim before As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        Dim frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
        Dim quick As Global.DordaFen.InvQuickPrintFrm = Nothing
        Try
            frm.RadioQuickPrint.Checked = True
            Pump(0.2)
            frm.Close()
            Pump(0.5)
            frm = OpenVoucher(Function(m) m.SalesToolStripMenuItem, "Sales")
            Assert.Equal("QuickPrint", frm.PrintTypeTxt.Text)
            frm.DesignModeChk.Checked = True
            AddLine(frm, item, 2)
            frm.PartyMain.Text = party
            SaveVoucher(frm)
            Dim head = SavedHeads("Sales", party)
            Assert.Equal(1, head.Rows.Count)
            Assert.Equal(200D, CDec(head.Rows(0)("MSNetTotal")))
            Pump(3, Function() Application.OpenForms.OfType(Of Global.DordaFen.InvQuickPrintFrm)().Any(Function(f) f.Visible))
            quick = Application.OpenForms.OfType(Of Global.DordaFen.InvQuickPrintFrm)().FirstOrDefault()
            Assert.NotNull(quick)
            quick.TemplateCombo.SelectedItem = "Standard_VAT_1"
            Pump(3, Function() quick.RichTextBox1.Text.Contains("Total Incl VAT"))
            Dim receipt = quick.RichTextBox1.Text
            Assert.Contains("Customer : " & party, receipt)
            ' The line: serial number, the item name cut to 15 characters, then the rest of it.
            Assert.Contains(item.Substring(0, 15), receipt)
            Assert.Contains(item.Substring(15), receipt)
            Dim total = receipt.Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries).First(Function(l) l.StartsWith("Total Incl VAT"))
            Assert.Equal(200D, CDec(total.Substring("Total Incl VAT".Length).Trim()))
            ' A line whose item name the user cleared prints with a blank name, with and without
            ' VAT details (not in the Tittle10Percentage templates, whose wrapped header disposes
            ' the font Mono's text box still draws with).
            frm.TransactionsTBLDataGridView.Rows(0).Cells(15).Value = ""
            For Each vat In {True, False}
                quick.VATDetailsChk.Checked = vat
                For Each template In quick.TemplateCombo.Items.Cast(Of String)().Where(Function(t) Not t.EndsWith("Tittle10Percentage"))
                    quick.TemplateCombo.SelectedItem = template
                    quick.PreviewBtn.PerformClick()
                    Assert.Contains("200", quick.RichTextBox1.Text)
                Next
            Next
            quick.CloseBtn.PerformClick()
            Pump(1, Function() Not quick.Visible)
            Assert.False(quick.Visible)
        Finally
            If quick IsNot Nothing AndAlso Not quick.IsDisposed AndAlso quick.Visible Then quick.Close()
            If frm.Visible Then frm.Close()
            Pump(0.5)
            ' Later tests open the voucher screen with the print type they found.
            If before Is Nothing Then
                If IO.File.Exists(file) Then IO.File.Delete(file)
            Else
                IO.File.WriteAllText(file, before)
            End If
        End Try
    End Sub

End Class
