' Click handlers for the main menu form that open the program's other windows as children of
' MdiMainFrm and turn the form's drop-down panels on and off. Voucher handlers pick a window by
' voucher type and name it through its TittleHead label after showing it. They refuse with a
' message when a single-instance voucher window is already visible. Ledger and party handlers
' first write a category name into MdiMainFrm.VCTemp and then show one shared head or new-entry
' form, so one form serves many categories. The drop-downs CohPnl, Panel1, dashpnl and Panel2 are
' kept mutually exclusive: opening one hides the others and nhraframe, and launch buttons on
' dashpnl, Panel1 and Panel2 hide their panel once their window is open.
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports ZXing


Imports System.Drawing.Printing


Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the voucher named in VouvhrTemp, choosing the window by the type in VCTypeTemp. With
    ''' an empty name nothing opens and only the cursor changes briefly. A type not matched by any
    ''' branch falls to the last branch and opens in MainTransaction2.
    ''' </summary>
    Private Sub VCTempOpenBtn_Click(sender As Object, e As EventArgs) Handles VCTempOpenBtn.Click
        Me.Cursor = Cursors.WaitCursor
        If VouvhrTemp.Text <> "" Then
            If VCTypeTemp.Text = "Receipt" Or VCTypeTemp.Text = "Payment" Then
                ' Receipt and Payment share RecPayFrm and there is no visibility check, so an
                ' already open window is brought up and retitled with the new voucher name.
                RecPayFrm.MdiParent = MdiMainFrm
                RecPayFrm.Show()
                ' The title is written after Show, and within this handler it is the only value
                ' that tells the window which voucher it holds.
                RecPayFrm.TittleHead.Text = VouvhrTemp.Text
            ElseIf VCTypeTemp.Text = "Contra" Or VCTypeTemp.Text = "Journal" Or VCTypeTemp.Text = "Opening" Then
                ' Journalfrm3 serves Contra, Journal and Opening vouchers. An open one is never
                ' retitled, so the user must close it first; Button11 and Button13 follow the same
                ' rule.
                If Journalfrm3.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    Journalfrm3.MdiParent = MdiMainFrm
                    Journalfrm3.Show()
                    Journalfrm3.TittleHead.Text = VouvhrTemp.Text
                End If
            ElseIf VCTypeTemp.Text = "JournalAdv" Then
                JournalAdvFrm.MdiParent = MdiMainFrm
                JournalAdvFrm.Show()
                JournalAdvFrm.TittleHead.Text = VouvhrTemp.Text
            ElseIf VCTypeTemp.Text = "Receipt (Customers)" Or VCTypeTemp.Text = "Payment (Suppliers)" Then
                ' The party receipt/payment window is made TopMost rather than given an MDI
                ' parent, so it floats above the main window instead of sitting inside it.
                RecPayPartyFrm.TopMost = True
                RecPayPartyFrm.Show()
                RecPayPartyFrm.TittleHead.Text = VouvhrTemp.Text
            Else
                ' With the default interface name, or none, the sales window is a sized MDI child.
                ' Any other interface name opens it maximized instead. SalesBtn3_Click applies the
                ' same rule, so keep the two in step.
                ' An open voucher window is not retitled to another voucher name. Reopening the
                ' name it shows (Timer1 after a return's bill-wise settlement) only brings it up.
                If MainTransaction2.Visible = True AndAlso MainTransaction2.TittleHead.Text <> VouvhrTemp.Text Then
                    MsgBox("Please Close The Opened Voucher.")
                ElseIf MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                    MainTransaction2.MdiParent = MdiMainFrm
                    ' The window is sized 75 pixels narrower and 125 pixels shorter than the main
                    ' window; a 1366 by 768 main window gives a 1291 by 643 child.
                    MainTransaction2.Width = MdiMainFrm.Width - 75
                    MainTransaction2.Height = MdiMainFrm.Height - 125
                    MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = VouvhrTemp.Text
                Else
                    Me.Cursor = Cursors.WaitCursor
                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = VouvhrTemp.Text
                    Me.Cursor = Cursors.Default
                End If
            End If
        End If
        ' The cursor is reset here as well as inside the branches, so every path, including the
        ' message boxes and an empty name, ends with the normal cursor.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The one-line launchers use the form's default instance, so a second click shows the same
    ''' window again rather than a new copy.
    ''' </summary>
    Private Sub VatBtn_Click(sender As Object, e As EventArgs) Handles VatBtn.Click
        TaxFrm.MdiParent = MdiMainFrm
        TaxFrm.Show()
    End Sub

    Private Sub PaymentVerifyBtn_Click(sender As Object, e As EventArgs) Handles PaymentVerifyBtn.Click
        ChequeRegisterFrm.MdiParent = MdiMainFrm
        ChequeRegisterFrm.Show()
    End Sub

    Private Sub ActivityMonitorBtn_Click(sender As Object, e As EventArgs) Handles ActivityMonitorBtn.Click
        ActivityMonitorFrm.MdiParent = MdiMainFrm
        ActivityMonitorFrm.Show()
    End Sub

    Private Sub Bmanagebtn_Click(sender As Object, e As EventArgs) Handles Bmanagebtn.Click
        BarcodeFrm3.MdiParent = MdiMainFrm
        BarcodeFrm3.Show()
    End Sub

    Private Sub BugetBtn_Click(sender As Object, e As EventArgs) Handles BugetBtn.Click
        BudgetAssign.MdiParent = MdiMainFrm
        BudgetAssign.Show()
    End Sub
    Private Sub Button16_Click_1(sender As Object, e As EventArgs) Handles Button16.Click
        AdvVoucherSearchFrm.MdiParent = MdiMainFrm
        AdvVoucherSearchFrm.Show()
    End Sub

    Private Sub menubtn2_Click(sender As Object, e As EventArgs) Handles menubtn2.Click
        ' Toggle: clicking again while CohPnl shows hides it. Otherwise every other drop-down and
        ' nhraframe is hidden before CohPnl is shown, so at most one drop-down is open at a time.
        ' Adding a new drop-down means adding it to all four toggle handlers.
        If CohPnl.Visible = True Then
            CohPnl.Visible = False
        Else
            CohPnl.Visible = False
            dashpnl.Visible = False
            Panel1.Visible = False
            CohPnl.Visible = True
            Panel2.Visible = False
            nhraframe.Visible = False
        End If
    End Sub
    Private Sub ToolBtn2_Click(sender As Object, e As EventArgs) Handles ToolBtn2.Click
        ' Same toggle rule as menubtn2_Click, applied to Panel1.
        If Panel1.Visible = True Then
            Panel1.Visible = False
        Else
            CohPnl.Visible = False
            dashpnl.Visible = False
            Panel1.Visible = False
            Panel1.Visible = True
            Panel2.Visible = False
            nhraframe.Visible = False
        End If
    End Sub
    Private Sub dashboardbtn_Click(sender As Object, e As EventArgs) Handles dashboardbtn.Click
        ' Same toggle rule as menubtn2_Click, applied to dashpnl.
        If dashpnl.Visible = True Then
            dashpnl.Visible = False
        Else
            CohPnl.Visible = False
            dashpnl.Visible = False
            Panel1.Visible = False
            dashpnl.Visible = True
            Panel2.Visible = False
            nhraframe.Visible = False
        End If
    End Sub

    Private Sub StatementLockBtn_Click(sender As Object, e As EventArgs) Handles StatementLockBtn.Click
        StatementLockFrm.MdiParent = MdiMainFrm
        StatementLockFrm.Show()
    End Sub

    Private Sub createnewbtn_Click(sender As Object, e As EventArgs) Handles createnewbtn.Click

        ' Same toggle rule as menubtn2_Click, applied to Panel2.
        If Panel2.Visible = True Then
            Panel2.Visible = False
        Else
            CohPnl.Visible = False
            dashpnl.Visible = False
            Panel1.Visible = False
            CohPnl.Visible = False
            Panel2.Visible = True
            nhraframe.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the menu to its logo-only state: TransactionPNL, HeadPnl, ReportPnl, AnalysisPnl and
    ''' SettingPnl all end up hidden, whichever of them was open.
    ''' </summary>
    Private Sub LedgerPanel_Click(sender As Object, e As EventArgs) Handles LedgerPanel.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        LedgerPanel.Visible = False
    End Sub

    ''' <summary>
    ''' The ledger-head buttons differ only in the category text they write to MdiMainFrm.VCTemp
    ''' before showing the one LedgerHead instance. The text is set before Show, so it is already in
    ''' place when the form loads or comes to the front.
    ''' </summary>
    Private Sub ExpenseHedBtn_Click(sender As Object, e As EventArgs) Handles ExpenseHedBtn.Click
        MdiMainFrm.VCTemp.Text = "Expenses"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub EmployeeHedBtn_Click(sender As Object, e As EventArgs) Handles EmployeeHedBtn.Click
        MdiMainFrm.VCTemp.Text = "Employees"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub IncomeHedBtn_Click(sender As Object, e As EventArgs) Handles IncomeHedBtn.Click
        MdiMainFrm.VCTemp.Text = "Incomes"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub CashHedBtn_Click(sender As Object, e As EventArgs) Handles CashHedBtn.Click
        MdiMainFrm.VCTemp.Text = "Cash Accounts"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub BankHedBtn_Click(sender As Object, e As EventArgs) Handles BankHedBtn.Click
        MdiMainFrm.VCTemp.Text = "Bank Accounts"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub LedgersBtn2_Click(sender As Object, e As EventArgs) Handles LedgersBtn2.Click
        MdiMainFrm.VCTemp.Text = "Ledgers"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    ''' <summary>
    ''' Customers and Suppliers go to PartyHead instead of LedgerHead, with the same VCTemp
    ''' convention.
    ''' </summary>
    Private Sub CustomerBtn2_Click(sender As Object, e As EventArgs) Handles CustomerBtn2.Click
        MdiMainFrm.VCTemp.Text = "Customers"
        PartyHead.MdiParent = MdiMainFrm
        PartyHead.Show()
    End Sub

    Private Sub SupplierBtn2_Click(sender As Object, e As EventArgs) Handles SupplierBtn2.Click
        MdiMainFrm.VCTemp.Text = "Suppliers"
        PartyHead.MdiParent = MdiMainFrm
        PartyHead.Show()
    End Sub

    Private Sub CapitalBt2_Click(sender As Object, e As EventArgs) Handles CapitalBt2.Click
        MdiMainFrm.VCTemp.Text = "Capital"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub FixedAssetBt2_Click(sender As Object, e As EventArgs) Handles FixedAssetBt2.Click
        MdiMainFrm.VCTemp.Text = "Fixed Asset"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub LoanReceivableBtn2_Click(sender As Object, e As EventArgs) Handles LoanReceivableBtn2.Click
        MdiMainFrm.VCTemp.Text = "Loan Receivables"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub LoanPayableBtn2_Click(sender As Object, e As EventArgs) Handles LoanPayableBtn2.Click
        MdiMainFrm.VCTemp.Text = "Loan Payables"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.Show()
    End Sub

    Private Sub projectsbtn_Click(sender As Object, e As EventArgs)
        ProjectDashboard.MdiParent = MdiMainFrm
        ProjectDashboard.Show()
        dashpnl.Visible = False
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' Dashboard launchers close dashpnl after opening their window, so the drop-down does not
        ' stay over the new window.
        AccountsDashBoardFrm.MdiParent = MdiMainFrm
        AccountsDashBoardFrm.Show()
        dashpnl.Visible = False
    End Sub

    Private Sub trandash_Click(sender As Object, e As EventArgs) Handles trandash.Click
        TransactionsDashboard.MdiParent = MdiMainFrm
        TransactionsDashboard.Show()
        dashpnl.Visible = False
    End Sub

    Private Sub OutstandingBillsBtn_Click(sender As Object, e As EventArgs) Handles OutstandingBillsBtn.Click
        OutstandingBillsFrm.MdiParent = MdiMainFrm
        OutstandingBillsFrm.Show()
        dashpnl.Visible = False
    End Sub

    Private Sub dashpnl_Paint(sender As Object, e As PaintEventArgs) Handles dashpnl.Paint

    End Sub

    ''' <summary>
    ''' Clicking the panel's background rather than a button on it dismisses the panel;
    ''' Panel1_Click, Panel2_Click and CohPnl_Click behave the same way.
    ''' </summary>
    Private Sub dashpnl_Click(sender As Object, e As EventArgs) Handles dashpnl.Click
        dashpnl.Visible = False
    End Sub

    ''' <summary>
    ''' Panel2 holds the create-new launchers, and each one opens its form and then closes the
    ''' panel.
    ''' </summary>
    Private Sub newitmbtn_Click(sender As Object, e As EventArgs) Handles newitmbtn.Click
        NewItemFrm.MdiParent = MdiMainFrm
        NewItemFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newcategorybtn_Click(sender As Object, e As EventArgs) Handles newcategorybtn.Click
        NewCategoryFrm2.MdiParent = MdiMainFrm
        NewCategoryFrm2.Show()
        Panel2.Visible = False
    End Sub

    Private Sub neunitbtn_Click(sender As Object, e As EventArgs) Handles neunitbtn.Click
        NewUnit.MdiParent = MdiMainFrm
        NewUnit.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newmanufactbtn_Click(sender As Object, e As EventArgs) Handles newmanufactbtn.Click
        NewManufactrurer.MdiParent = MdiMainFrm
        NewManufactrurer.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newtaxclassbtn_Click(sender As Object, e As EventArgs) Handles newtaxclassbtn.Click
        NewTaxClassFrm.MdiParent = MdiMainFrm
        NewTaxClassFrm.Show()
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' New parties use NewPartyHead and new ledgers of every other category use NewLedgerFrm, each
    ''' with the category written to MdiMainFrm.VCTemp just before, as the head buttons above do.
    ''' </summary>
    Private Sub newcustomerbtn_Click(sender As Object, e As EventArgs) Handles newcustomerbtn.Click
        MdiMainFrm.VCTemp.Text = "Customers"
        NewPartyHead.MdiParent = MdiMainFrm
        NewPartyHead.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newsupplierbtn_Click(sender As Object, e As EventArgs) Handles newsupplierbtn.Click
        MdiMainFrm.VCTemp.Text = "Suppliers"
        NewPartyHead.MdiParent = MdiMainFrm
        NewPartyHead.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newemployeebtn_Click(sender As Object, e As EventArgs) Handles newemployeebtn.Click
        MdiMainFrm.VCTemp.Text = "Employees"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newcashbtn_Click(sender As Object, e As EventArgs) Handles newcashbtn.Click
        MdiMainFrm.VCTemp.Text = "Cash Accounts"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newbankbtn_Click(sender As Object, e As EventArgs) Handles newbankbtn.Click
        MdiMainFrm.VCTemp.Text = "Bank Accounts"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newexpbtn_Click(sender As Object, e As EventArgs) Handles newexpbtn.Click
        MdiMainFrm.VCTemp.Text = "Expenses"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newincomebtn_Click(sender As Object, e As EventArgs) Handles newincomebtn.Click
        MdiMainFrm.VCTemp.Text = "Incomes"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newfixassetbtn_Click(sender As Object, e As EventArgs) Handles newfixassetbtn.Click
        MdiMainFrm.VCTemp.Text = "Fixed Asset"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newloanrecevbtn_Click(sender As Object, e As EventArgs) Handles newloanrecevbtn.Click
        MdiMainFrm.VCTemp.Text = "Loan Receivables"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newloanpayablebtn_Click(sender As Object, e As EventArgs) Handles newloanpayablebtn.Click
        MdiMainFrm.VCTemp.Text = "Loan Payables"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub newledgersbtn_Click(sender As Object, e As EventArgs) Handles newledgersbtn.Click
        MdiMainFrm.VCTemp.Text = "Ledgers"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub CapitalBtn_Click(sender As Object, e As EventArgs) Handles CapitalBtn.Click
        MdiMainFrm.VCTemp.Text = "Capital"
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        Panel2.Visible = False
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Panel2_Click(sender As Object, e As EventArgs) Handles Panel2.Click
        Panel2.Visible = False
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' The menu appears at the pointer, using the screen position from Control.MousePosition.
        PaymentMenu.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Same as AddBtn_Click, but for the receipt menu.
        ReceiptMenu.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            Journalfrm3.MdiParent = MdiMainFrm
            Journalfrm3.Show()
            ' Contra opens in Journalfrm3 titled Contra and with TransaMade set to ContraCash,
            ' both written after Show. Button13 opens the same window as Journal and leaves
            ' TransaMade untouched.
            Journalfrm3.TittleHead.Text = "Contra"
            CohPnl.Visible = False
            Journalfrm3.TransaMade.Text = "ContraCash"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Me.Cursor = Cursors.WaitCursor
            Journalfrm3.MdiParent = MdiMainFrm
            Journalfrm3.Show()
            Journalfrm3.TittleHead.Text = "Journal"
            CohPnl.Visible = False
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub CohPnl_Paint(sender As Object, e As PaintEventArgs) Handles CohPnl.Paint

    End Sub

    Private Sub CohPnl_Click(sender As Object, e As EventArgs) Handles CohPnl.Click
        CohPnl.Visible = False
    End Sub
    ''' <summary>
    ''' ProjectBtn2, ServiceBtn2 and AmcBtn2 all open the same ProjectDashboard window.
    ''' </summary>
    Private Sub ProjectBtn2_Click(sender As Object, e As EventArgs) Handles ProjectBtn2.Click
        ProjectDashboard.MdiParent = MdiMainFrm
        ProjectDashboard.Show()
        Panel1.Visible = False
    End Sub

    Private Sub ServiceBtn2_Click(sender As Object, e As EventArgs) Handles ServiceBtn2.Click
        ProjectDashboard.MdiParent = MdiMainFrm
        ProjectDashboard.Show()
        Panel1.Visible = False
    End Sub

    Private Sub AmcBtn2_Click(sender As Object, e As EventArgs) Handles AmcBtn2.Click
        ProjectDashboard.MdiParent = MdiMainFrm
        ProjectDashboard.Show()
        Panel1.Visible = False
    End Sub

    Private Sub SalesBtn2_Click(sender As Object, e As EventArgs) Handles SalesBtn2.Click
        ' Panel1 launchers open their dashboard or tool window and then close Panel1.
        SalesProcessDashboard.MdiParent = MdiMainFrm
        SalesProcessDashboard.Show()
        Panel1.Visible = False
    End Sub

    Private Sub PurchaseBtn2_Click(sender As Object, e As EventArgs) Handles PurchaseBtn2.Click
        PurchaseProcessDashboard.MdiParent = MdiMainFrm
        PurchaseProcessDashboard.Show()
        Panel1.Visible = False
    End Sub

    Private Sub NotesBtn2_Click(sender As Object, e As EventArgs) Handles NotesBtn2.Click
        NotesFrm.MdiParent = MdiMainFrm
        NotesFrm.Show()
        Panel1.Visible = False
    End Sub
    Private Sub ReminderBtn2_Click(sender As Object, e As EventArgs) Handles ReminderBtn2.Click
        Reminders.MdiParent = MdiMainFrm
        Reminders.Show()
        Panel1.Visible = False
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Panel1_Click(sender As Object, e As EventArgs) Handles Panel1.Click
        Panel1.Visible = False
    End Sub

    Private Sub SalesBtn3_Click(sender As Object, e As EventArgs) Handles SalesBtn3.Click
        ' Unlike the fallback branch of VCTempOpenBtn_Click, any visible MainTransaction2 blocks
        ' this handler, even one already titled Sales.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                ' Uses the same 75 and 125 pixel insets as VCTempOpenBtn_Click.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales"
                ' Both branches also hide SalesSubMenue and CohPnl, so the menu closes behind the
                ' new voucher.
                SalesSubMenue.Visible = False
                CohPnl.Visible = False
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                ' This branch only maximizes the window; MdiParent, size and start position are
                ' left as they are.
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales"
                SalesSubMenue.Visible = False
                CohPnl.Visible = False
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub

End Class
