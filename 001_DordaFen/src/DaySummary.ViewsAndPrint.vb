' Drives the day-summary form's screens. View buttons pick which of seven summary grids is visible
' and highlight the chosen button. Link labels and the back button move between tab pages, and a
' checkbox shows or hides a fixed set of columns on four transaction grids. UserBtn_Click rebuilds
' the per-user summary from those four grids, grouping on each source row's cell 7 and totalling
' its cell 16. A report template is a file named after pvtemplatescmb.Text under
' Templates\Reports\POSSummary. The preview handler saves the last chosen name to a one-line text
' file, and PrintBtn_Click reads it back.
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel

Partial Public Class DaySummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the user summary in passes: clear the bound rows, append one row per row of
    ''' SalesGrid and DataGridView1 to 3, drop rows whose key repeats, then overwrite cells 1 to 4
    ''' of each remaining row with per-grid totals for that key. The passes move through rows with
    ''' the binding source's current position, so each one starts from MoveFirst or from where the
    ''' previous step left it.
    ''' </summary>
    Private Sub UserBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserBtn.Click

        ' RowCount is an Integer and the literal "0" is converted for the comparison, so clearing
        ' runs only when the grid holds at least one row.
        If MOPUserSummaryDataGridView.RowCount <> "0" Then
            ' CC is RowCount plus one and cnt starts at 1, so the body runs RowCount times: for 3
            ' rows cnt takes 1, 2 and 3 and the loop stops at 4.
            Dim CC As Integer = MOPUserSummaryDataGridView.RowCount + 1

            MOPUserSummaryBindingSource.MoveFirst()
            Dim cnt As Integer = 1

            While cnt < Val(CC)

                ' Removal is by current position rather than by index, which is why the loop count
                ' is fixed from RowCount before any item goes.
                MOPUserSummaryBindingSource.RemoveCurrent()
                MOPUserSummaryBindingSource.MoveNext()
                cnt = cnt + 1
            End While

        End If
        Dim j As Integer = 0
        ' In all four source grids cell 7 is the grouping key and cell 16 the amount. The amount
        ' copied here is only a placeholder, because the totals pass rewrites cell 1.
        For j = 0 To SalesGrid.RowCount - 1


            ' The writes below go to CurrentRow, so they depend on the row just added being the
            ' current one once SelectNewRow returns.
            SelectNewRow(MOPUserSummaryDataGridView, MOPUserSummaryBindingSource.AddNew())

            MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value = SalesGrid.Rows(j).Cells(7).Value
            ' Mono reads an empty amount from a bound cell as Nothing, which the summary row refuses.
            MOPUserSummaryDataGridView.CurrentRow.Cells(1).Value = If(SalesGrid.Rows(j).Cells(16).Value, DBNull.Value)


        Next
        Dim l As Integer = 0
        ' Same copy as the SalesGrid loop. Rows from DataGridView1, 2 and 3 are appended after it
        ' in that order, so when a key occurs in several grids, de-duplication keeps the row from
        ' the earliest grid.
        For l = 0 To DataGridView1.RowCount - 1


            SelectNewRow(MOPUserSummaryDataGridView, MOPUserSummaryBindingSource.AddNew())

            MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView1.Rows(l).Cells(7).Value
            MOPUserSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView1.Rows(l).Cells(16).Value, DBNull.Value)


        Next
        Dim e33 As Integer = 0
        ' Third source grid, copied with the same key and amount cells.
        For e33 = 0 To DataGridView2.RowCount - 1


            SelectNewRow(MOPUserSummaryDataGridView, MOPUserSummaryBindingSource.AddNew())

            MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView2.Rows(e33).Cells(7).Value
            MOPUserSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView2.Rows(e33).Cells(16).Value, DBNull.Value)


        Next
        Dim rr As Integer = 0
        ' Last source grid; after this loop the summary may hold one row per source row, repeats
        ' included.
        For rr = 0 To DataGridView3.RowCount - 1


            SelectNewRow(MOPUserSummaryDataGridView, MOPUserSummaryBindingSource.AddNew())

            MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value = DataGridView3.Rows(rr).Cells(7).Value
            MOPUserSummaryDataGridView.CurrentRow.Cells(1).Value = If(DataGridView3.Rows(rr).Cells(16).Value, DBNull.Value)


        Next

        ' Removes repeated users so each key in cell 0 appears once, keeping its first occurrence.
        ' Scanning from the end means RemoveAt(i) never shifts rows still to be visited. For keys
        ' A, B, A, C the third row is removed, leaving A, B, C.
        ' Mono's grid keeps a stray row for each AddNew; it is made to show the source's rows again.
        MOPUserSummaryBindingSource.EndEdit()
        MOPUserSummaryBindingSource.ResetBindings(False)
        For i = MOPUserSummaryDataGridView.Rows.Count - 1 To 0 Step -1
            Dim j1 As Integer = i - 1
            While (j1 >= 0)
                ' Keys are compared with =, as in the totals pass below, so the same equality
                ' decides both grouping and summing.
                ' Equals lets an empty key (a bill with no such account) match another empty key; '=' fails on it.
                If Equals(MOPUserSummaryDataGridView.Rows(i).Cells(0).Value, MOPUserSummaryDataGridView.Rows(j1).Cells(0).Value) Then
                    ' RemoveAt takes a binding-source position, so this pass relies on grid row i
                    ' showing source item i.
                    MOPUserSummaryBindingSource.RemoveAt(i)
                    ' One earlier match is enough to drop row i; Exit While ends the inner scan
                    ' and the outer loop moves on to i - 1.
                    Exit While
                End If
                j1 = j1 - 1
            End While
        Next

        ' S is taken from the de-duplicated count, so the loop visits each remaining row once,
        ' advancing with MoveNext; for 3 distinct users amount runs 1, 2, 3.
        Dim S As Integer = MOPUserSummaryDataGridView.RowCount + 1
        MOPUserSummaryBindingSource.MoveFirst()
        Dim amount As Integer = 1

        While amount < Val(S)
            ' The running total is a String starting as "0". With numeric cell values, Visual
            ' Basic's + turns the text into a number, adds, and the sum is stored back as text, so
            ' amounts 10 and 5 give "0", then "10", then "15".
            Dim Tcreditcustcmb As String = 0
            For i = 0 To SalesGrid.RowCount - 1
                ' Source rows are matched to the summary key with the same two-argument Equals as
                ' the de-duplication, so each surviving key gathers the amounts of every source
                ' row that shares it.
                If Equals(SalesGrid.Rows(i).Cells(7).Value, MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value) Then

                    Tcreditcustcmb += SalesGrid.Rows(i).Cells(16).Value
                End If
            Next
            ' Cell 1 gets the SalesGrid total in place of the placeholder copied earlier. A key
            ' with no rows in this grid keeps "0".
            MOPUserSummaryDataGridView.CurrentRow.Cells(1).Value = Tcreditcustcmb

            Dim Tcreditcustcmb1 As String = 0
            For i = 0 To DataGridView1.RowCount - 1
                If Equals(DataGridView1.Rows(i).Cells(7).Value, MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value) Then

                    Tcreditcustcmb1 += DataGridView1.Rows(i).Cells(16).Value
                End If
            Next
            ' Cell 2 holds the DataGridView1 total for the same key.
            MOPUserSummaryDataGridView.CurrentRow.Cells(2).Value = Tcreditcustcmb1

            Dim Tcreditcustcmb2 As String = 0
            For i = 0 To DataGridView2.RowCount - 1
                If Equals(DataGridView2.Rows(i).Cells(7).Value, MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value) Then

                    Tcreditcustcmb2 += DataGridView2.Rows(i).Cells(16).Value
                End If
            Next
            ' Cell 3 holds the DataGridView2 total.
            MOPUserSummaryDataGridView.CurrentRow.Cells(3).Value = Tcreditcustcmb2

            Dim Tcreditcustcmb3 As String = 0
            For i = 0 To DataGridView3.RowCount - 1
                If Equals(DataGridView3.Rows(i).Cells(7).Value, MOPUserSummaryDataGridView.CurrentRow.Cells(0).Value) Then

                    Tcreditcustcmb3 += DataGridView3.Rows(i).Cells(16).Value
                End If
            Next
            ' Cell 4 holds the DataGridView3 total, completing the row before the position moves.
            MOPUserSummaryDataGridView.CurrentRow.Cells(4).Value = Tcreditcustcmb3
            ' MoveNext changes CurrentRow for the next iteration; every write above went to the
            ' row that was current when this iteration began.
            MOPUserSummaryBindingSource.MoveNext()

            amount = amount + 1
        End While

    End Sub
    ''' <summary>
    ''' Each view handler follows one pattern: show exactly one of the seven summary grids, paint
    ''' its own button Crimson and the rest DarkSlateGray, and hide Panel5. A new grid or button has
    ''' to be added to every one of these handlers and to SummaryBtn_Click.
    ''' </summary>
    Private Sub CashDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashDisplay.Click

        MOPSummaryDataGridView.Visible = True
            MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryCategoryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False

        CashDisplay.BackColor = Color.Crimson
        BankShowBtn.BackColor = Color.DarkSlateGray
            CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Shows the bank grid; same pattern as CashDisplay_Click.
    ''' </summary>
    Private Sub BankShowBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankShowBtn.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = True
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryCategoryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False

        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.Crimson
        CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Shows the credit grid; same pattern as CashDisplay_Click.
    ''' </summary>
    Private Sub CreditBtnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditBtnshow.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = True
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryCategoryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False

        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
        CreditBtnshow.BackColor = Color.Crimson
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' The salesman button maps to MOPEmployeeSummaryDataGridView.
    ''' </summary>
    Private Sub SalesManBtnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesManBtnShow.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = True
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryCategoryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False

        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
            CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.Crimson
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Only makes the user grid visible; its rows come from UserBtn_Click, not from here.
    ''' </summary>
    Private Sub UserBtnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserBtnshow.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = True
        DaySummaryCategoryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False

        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
            CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.Crimson
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Returns to tab 0 and restores its controls, undoing both the link labels (Panel18) and the
    ''' print preview (Panel20 shown, PrintBtn hidden).
    ''' </summary>
    Private Sub BackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackBtn.Click
        TabControl1.SelectedIndex = 0
        Button1.Visible = True
        CloseBtn.Visible = True
        BackBtn.Visible = False
        Panel18.Visible = False
        Panel20.Visible = False
        PrintBtn.Visible = True
    End Sub

    ''' <summary>
    ''' Link labels 1 to 4 open tab pages 1 to 4 with Panel18 and the back button shown. They leave
    ''' PrintBtn and Panel20 as they were.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        TabControl1.SelectedIndex = 1
        Button1.Visible = False
        CloseBtn.Visible = False
        BackBtn.Visible = True
        Panel18.Visible = True


    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        TabControl1.SelectedIndex = 2
        Button1.Visible = False
        CloseBtn.Visible = False
        BackBtn.Visible = True
        Panel18.Visible = True

    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        TabControl1.SelectedIndex = 3
        Button1.Visible = False
        CloseBtn.Visible = False
        BackBtn.Visible = True
        Panel18.Visible = True

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        TabControl1.SelectedIndex = 4
        Button1.Visible = False
        CloseBtn.Visible = False
        BackBtn.Visible = True
        Panel18.Visible = True

    End Sub

    ''' <summary>
    ''' Toggles the same eleven columns (1, 2, 5 to 7 and 18 to 23) on all four source grids, so
    ''' each grid needs at least 24 columns. Column 7 is the key that UserBtn_Click groups on.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            SalesGrid.Columns(1).Visible = True
            SalesGrid.Columns(2).Visible = True
            SalesGrid.Columns(5).Visible = True
            SalesGrid.Columns(6).Visible = True
            SalesGrid.Columns(7).Visible = True
            SalesGrid.Columns(18).Visible = True
            SalesGrid.Columns(19).Visible = True
            SalesGrid.Columns(20).Visible = True
            SalesGrid.Columns(21).Visible = True
            SalesGrid.Columns(22).Visible = True
            SalesGrid.Columns(23).Visible = True

            DataGridView1.Columns(1).Visible = True
            DataGridView1.Columns(2).Visible = True
            DataGridView1.Columns(5).Visible = True
            DataGridView1.Columns(6).Visible = True
            DataGridView1.Columns(7).Visible = True
            DataGridView1.Columns(18).Visible = True
            DataGridView1.Columns(19).Visible = True
            DataGridView1.Columns(20).Visible = True
            DataGridView1.Columns(21).Visible = True
            DataGridView1.Columns(22).Visible = True
            DataGridView1.Columns(23).Visible = True


            DataGridView2.Columns(1).Visible = True
            DataGridView2.Columns(2).Visible = True
            DataGridView2.Columns(5).Visible = True
            DataGridView2.Columns(6).Visible = True
            DataGridView2.Columns(7).Visible = True
            DataGridView2.Columns(18).Visible = True
            DataGridView2.Columns(19).Visible = True
            DataGridView2.Columns(20).Visible = True
            DataGridView2.Columns(21).Visible = True
            DataGridView2.Columns(22).Visible = True
            DataGridView2.Columns(23).Visible = True
            DataGridView3.Columns(1).Visible = True
            DataGridView3.Columns(2).Visible = True
            DataGridView3.Columns(5).Visible = True
            DataGridView3.Columns(6).Visible = True
            DataGridView3.Columns(7).Visible = True
            DataGridView3.Columns(18).Visible = True
            DataGridView3.Columns(19).Visible = True
            DataGridView3.Columns(20).Visible = True
            DataGridView3.Columns(21).Visible = True
            DataGridView3.Columns(22).Visible = True
            DataGridView3.Columns(23).Visible = True
        Else
            SalesGrid.Columns(1).Visible = False
            SalesGrid.Columns(2).Visible = False
            SalesGrid.Columns(5).Visible = False
            SalesGrid.Columns(6).Visible = False
            SalesGrid.Columns(7).Visible = False
            SalesGrid.Columns(18).Visible = False
            SalesGrid.Columns(19).Visible = False
            SalesGrid.Columns(20).Visible = False
            SalesGrid.Columns(21).Visible = False
            SalesGrid.Columns(22).Visible = False
            SalesGrid.Columns(23).Visible = False

            DataGridView1.Columns(1).Visible = False
            DataGridView1.Columns(2).Visible = False
            DataGridView1.Columns(5).Visible = False
            DataGridView1.Columns(6).Visible = False
            DataGridView1.Columns(7).Visible = False
            DataGridView1.Columns(18).Visible = False
            DataGridView1.Columns(19).Visible = False
            DataGridView1.Columns(20).Visible = False
            DataGridView1.Columns(21).Visible = False
            DataGridView1.Columns(22).Visible = False
            DataGridView1.Columns(23).Visible = False

            DataGridView2.Columns(1).Visible = False
            DataGridView2.Columns(2).Visible = False
            DataGridView2.Columns(5).Visible = False
            DataGridView2.Columns(6).Visible = False
            DataGridView2.Columns(7).Visible = False
            DataGridView2.Columns(18).Visible = False
            DataGridView2.Columns(19).Visible = False
            DataGridView2.Columns(20).Visible = False
            DataGridView2.Columns(21).Visible = False
            DataGridView2.Columns(22).Visible = False
            DataGridView2.Columns(23).Visible = False
            DataGridView3.Columns(1).Visible = False
            DataGridView3.Columns(2).Visible = False
            DataGridView3.Columns(5).Visible = False
            DataGridView3.Columns(6).Visible = False
            DataGridView3.Columns(7).Visible = False
            DataGridView3.Columns(18).Visible = False
            DataGridView3.Columns(19).Visible = False
            DataGridView3.Columns(20).Visible = False
            DataGridView3.Columns(21).Visible = False
            DataGridView3.Columns(22).Visible = False
            DataGridView3.Columns(23).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the last previewed template name, then loads that template into the report viewer
    ''' on tab 5.
    ''' </summary>
    Private Sub PrintBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBtn.Click
        ' Any failure while reading the saved name, such as the file not existing yet, jumps to
        ' loadtemplate, so the report then uses whatever pvtemplatescmb already shows.
        On Error GoTo loadtemplate
        Dim path = My.Application.Info.DirectoryPath
        ' Despite its extension this is read as a plain text file; pvtemplatepreviewbtn_Click
        ' writes the chosen template name into it.
        Dim pathforTtle = path & "\POSSummary.dll"


        Dim readerTItle As System.IO.StreamReader
        readerTItle = My.Computer.FileSystem.OpenTextFileReader(pathforTtle)
        Dim stringreaderTitletext As String = ""
        Dim stringreaderLine As String = ""
        stringreaderLine = readerTItle.ReadLine()
        ' Only the last line read survives the loop. An empty file leaves the text empty, and the
        ' combo keeps its current value.
        While Not stringreaderLine Is Nothing
            stringreaderTitletext = stringreaderLine
            stringreaderLine = readerTItle.ReadLine()

        End While

        If Not stringreaderTitletext = "" Then


            pvtemplatescmb.Text = (stringreaderTitletext)
        End If
        readerTItle.Close()


loadtemplate:

        ReportViewer1.Visible = True
        ReportViewer1.Dock = DockStyle.Fill
        ' For a template named Daily this resolves to the executable's folder plus
        ' \Templates\Reports\POSSummary\Daily.rdlc.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\POSSummary\" + (pvtemplatescmb.Text) + ".rdlc"
        ReportViewer1.RefreshReport()
        ' Tab 5 hosts the viewer. Panel20 and BackBtn stay shown and PrintBtn hidden until
        ' BackBtn_Click reverses them.
        TabControl1.SelectedIndex = 5
        Button1.Visible = False
        CloseBtn.Visible = False
        BackBtn.Visible = True
        Panel18.Visible = False
        Panel20.Visible = True
        PrintBtn.Visible = False
    End Sub

    ''' <summary>
    ''' Saves the selected template name for PrintBtn_Click and previews that template. An empty
    ''' selection is refused before any file is touched.
    ''' </summary>
    Private Sub pvtemplatepreviewbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If
        Dim path = My.Application.Info.DirectoryPath
        Dim pathforTtle = path & "\POSSummary.dll"
        'delete old file which has the saving template name
        Dim myFileforTitle As String = (pathforTtle)
        ' The file is deleted before being opened in append mode, so it ends up holding just this
        ' one name, which is the line PrintBtn_Click keeps.
        If System.IO.File.Exists(myFileforTitle) = True Then
            System.IO.File.Delete(myFileforTitle)
        End If
        'write template name on txt file
        Dim writer As System.IO.StreamWriter
        writer = My.Computer.FileSystem.OpenTextFileWriter(pathforTtle, True)
        writer.WriteLine(pvtemplatescmb.Text)
        writer.Close()

        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\POSSummary\" + (pvtemplatescmb.Text) + ".rdlc"
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Round-trips a template through its .rdl form. It copies .rdlc to .rdl, deletes the .rdlc,
    ''' and opens the .rdl with whatever program the shell associates with that extension. After a
    ''' message box is dismissed, it copies the .rdl back and deletes it.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        'take rdlc change to rdl and redesign easy access
        Dim path = My.Application.Info.DirectoryPath
        Dim ptemplatepath = path & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdlc"
        Dim ptemplatepath1 = path & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdl"

        ' AllDialogs shows the shell's copy dialogs, including an overwrite prompt if the .rdl
        ' already exists; with DoNothing a cancelled dialog raises no exception. This first half
        ' has no error handler, so other failures are not caught here.
        FileIO.FileSystem.CopyFile(ptemplatepath, ptemplatepath1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        'delete old rdlc
        Dim myFileforaccesshelp As String = ptemplatepath
        System.IO.File.Delete(myFileforaccesshelp)


        'Open report
        Dim myPath As String = ptemplatepath1
        ' Process.Start returns without waiting for the opened program to exit.
        System.Diagnostics.Process.Start(myPath)

        ' This modal message box is all that holds the copy-back, so the .rdl is turned back into
        ' .rdlc as soon as it is dismissed, whether or not editing has finished.
        MsgBox("After finish editing,     1) Select one of another template and click to show.      2) Select new designed template and click to show. ")
        'Change from rdl to rdlc 


        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        ' From here any error skips to the end. If the copy fails, the .rdl stays behind, and
        ' RefreshTemplateToolStripMenuItem_Click performs the same copy-back later.
        On Error GoTo access
        Dim path1 = My.Application.Info.DirectoryPath
        Dim ptemplatepath4 = path1 & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdl"
        Dim ptemplatepath5 = path1 & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdlc"


        FileIO.FileSystem.CopyFile(ptemplatepath4, ptemplatepath5, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        'delete old rdl
        Dim myFileforaccesshelp1 As String = ptemplatepath4
        System.IO.File.Delete(myFileforaccesshelp1)
access:
    End Sub

    Private Sub pttempsettlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' MousePosition is in screen coordinates, which is what this Show overload takes, so the
        ' menu opens at the pointer.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)

    End Sub

    ''' <summary>
    ''' Both fields are set before ShowDialog so they are in place when the dialog opens; this form
    ''' closes once the dialog returns.
    ''' </summary>
    Private Sub CopyTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyTemplateToolStripMenuItem.Click

        TemplateCopyFrm.TittleHead.Text = "POSSummary"
        TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text
        TemplateCopyFrm.ShowDialog()
        Me.Close()

    End Sub

    Private Sub DownloadTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadTemplateToolStripMenuItem.Click

        ' The address is handed to the shell, which opens it with the default handler for web
        ' links.
        Process.Start("https://templates.example/templates-day-summary-pos/")

    End Sub

    Private Sub ImportTemplatesFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTemplatesFromFileToolStripMenuItem.Click
        ' The import form opens as an MDI child of MdiMainFrm. linkhead is set after Show, and
        ' this form closes right away.
        TemplateImportFrm.MdiParent = MdiMainFrm
        TemplateImportFrm.Show()
        TemplateImportFrm.linkhead.Text = "POSSummary"

        Me.Close()

    End Sub

    Private Sub DeleteTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        ' Any error skips to deleteaccess with no message and leaves the form open.
        On Error GoTo deleteaccess
        ' delete template file to removing template 
        Dim ppath As String = My.Application.Info.DirectoryPath
        Dim pptemplatedelacc As String = ppath & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdlc"
        Dim myFiledelacc As String = pptemplatedelacc
        ' File.Delete raises no error for a missing file, so the success message also appears when
        ' the name had no template file.
        System.IO.File.Delete(myFiledelacc)
        MsgBox("Successfully Deleted.")
        Me.Close()
deleteaccess:
    End Sub

    ''' <summary>
    ''' Performs only the second half of the redesign round trip: copy the .rdl back to .rdlc and
    ''' delete the .rdl. If there is no .rdl the copy fails and the handler ends with no message.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        On Error GoTo access
        Dim path = My.Application.Info.DirectoryPath
        Dim ptemplatepath = path & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdl"
        Dim ptemplatepath1 = path & "\Templates\Reports\POSSummary\" & pvtemplatescmb.Text & ".rdlc"
        FileIO.FileSystem.CopyFile(ptemplatepath, ptemplatepath1, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        'delete old rdl
        Dim myFileforaccesshelp As String = ptemplatepath
        System.IO.File.Delete(myFileforaccesshelp)
access:
    End Sub

    ''' <summary>
    ''' Hides all seven summary grids and shows Panel5 instead; it is the only view handler here
    ''' that makes Panel5 visible.
    ''' </summary>
    Private Sub SummaryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryBtn.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryCategoryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = False

        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
        CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.DarkSlateGray
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = True
        SummaryBtn.BackColor = Color.Crimson
    End Sub

    Private Sub FillByMSDateRangeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByMSDateRangeToolStripButton.Click
        Try

            ' The two toolbar texts go to the adapter unconverted as the range bounds, and any
            ' failure is shown as a message instead of propagating.
            Me.TransactionSingleTBLTableAdapter.FillByMSDateRange(Me.DordaFenDBDataSet.TransactionSingleTBL, MSDateToolStripTextBox1.Text, MSDate2ToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub UserallChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserallChk.CheckedChanged
        ' Checking the all-users box hides UserCombo, so a single user can be picked only while
        ' the box is unchecked.
        If UserallChk.Checked = True Then
            UserCombo.Visible = False
        Else
            UserCombo.Visible = True
        End If

    End Sub

    Private Sub FillByDateRangeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try

            ' Same as FillByMSDateRangeToolStripButton_Click, but it refills TransactionsTBL from
            ' the other pair of date boxes.
            Me.TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the item grid; same pattern as CashDisplay_Click.
    ''' </summary>
    Private Sub ItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemBtn.Click
        MOPSummaryDataGridView.Visible = False
        MOPBankSummaryDataGridView.Visible = False
        MOPCreditSummaryDataGridView.Visible = False
        MOPEmployeeSummaryDataGridView.Visible = False
        MOPUserSummaryDataGridView.Visible = False
        DaySummaryItemDataGridView.Visible = True
        DaySummaryCategoryDataGridView.Visible = False

        CashDisplay.BackColor = Color.DarkSlateGray
        BankShowBtn.BackColor = Color.DarkSlateGray
        CreditBtnshow.BackColor = Color.DarkSlateGray
        SalesManBtnShow.BackColor = Color.DarkSlateGray
        UserBtnshow.BackColor = Color.DarkSlateGray
        ItemBtn.BackColor = Color.Crimson
        CategoryBtn.BackColor = Color.DarkSlateGray
        Panel5.Visible = False
        SummaryBtn.BackColor = Color.DarkSlateGray
    End Sub
End Class
