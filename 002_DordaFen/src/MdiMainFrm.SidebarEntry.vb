' Part of the main MDI form: a record type that ties each sidebar item to its controls and icon
' variants, plus menu handlers. The switch-user handler refuses while a voucher form is visible,
' writes a logout row to ActivityMonitor2 and then hands over to the re-login form. Other handlers
' end the program, bring up report and tool forms, or mark every open voucher in
' TransactionSingleTBL as closed.
Imports System.IO.Compression
Imports System.Net.Http

Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    Private Delegate Function ThreadWindowCallback(window As IntPtr, state As IntPtr) As Boolean

    ''' <summary>
    ''' One sidebar item: its button, its matching menu item, the group panel and category button it
    ''' belongs to, its nesting Depth and padding, and several image variants of its icon.
    ''' </summary>
    Private Class SidebarEntry
        Public Button As Button
        Public Item As ToolStripMenuItem
        Public GroupPanel As Panel
        Public Category As Button
        Public Depth As Integer
        Public Caption As String
        Public Insets As Padding
        Public OriginalIcon As Image
        Public MenuIcon As Image
        Public LightIcon As Image
        Public SelectedIcon As Image
        Public Expanded As Boolean

        ''' <summary>
        ''' Only LightIcon and SelectedIcon are disposed; OriginalIcon and MenuIcon are left
        ''' untouched, so those two must not be shared with anything still drawing them.
        ''' </summary>
        Public Sub DisposeIconCopies()
            If LightIcon IsNot Nothing Then
                LightIcon.Dispose()
            End If

            If SelectedIcon IsNot Nothing Then
                SelectedIcon.Dispose()
            End If
        End Sub
    End Class

    Private Sub SwitchUserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SwitchUserToolStripMenuItem.Click
        ' Or evaluates all four Visible checks, and any one visible voucher form blocks the user
        ' switch.
        If MainTransaction2.Visible = True Or JournalAdvFrm.Visible = True Or Journalfrm3.Visible = True Or RecPayFrm.Visible = True Then
            MsgBox("Please close transaction vouchers")
        Else

            Dim cn As New SqlClient.SqlConnection(DTConText.Text & ";Persist Security Info=True")
            ' Both pickers are stamped with the current moment, so @AAMDate gets today and
            ' @AAMDateTime joins their display texts, for example "<date text> - <time text>".
            MainDate.Value = Date.Now
            MainTime.Value = Date.Now
            Dim cmd As New SqlClient.SqlCommand("insert into ActivityMonitor2
(AMDate,
AMDateTime,
AMPCName,
AMUser,
AMAction,
AMBranch,
AMVCType,
AMVCName,
AMVCNo,
AMNotes)



values(



@AAMDate,
@AAMDateTime,
@AAMPCName,
@AAMUser,
@AAMAction,
@AAMBranch,
@AAMVCType,
@AAMVCName,
@AAMVCNo,
@AAMNotes)", cn)


            cmd.Parameters.Add("@AAMDate", SqlDbType.Date).Value = MainDate.Value
            cmd.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MainDate.Text & " - " & MainTime.Text
            cmd.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = PCNameTxt.Text
            cmd.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = UserLBL.Text
            cmd.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Logout"
            cmd.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = branchlbl.Text
            cmd.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = "Logout"
            cmd.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = "Logout"
            cmd.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = "0"
            cmd.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = "Logout"

            If cn.State = ConnectionState.Open Then cn.Close()
            Try
                cn.Open()
                ' A single inserted row counts as success; any other count only shows "Error", and
                ' the logout still goes ahead.
                If cmd.ExecuteNonQuery() = 1 Then
                Else
                    MsgBox("Error")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                cn.Close()
                cmd.Dispose()
            End Try
            ' The shift text is cleared and the modern home closed before the re-login form is
            ' shown on top.
            ShiftTXT.Text = ""
            CloseModernHome()
            ReLoginFrm.Show()
            ReLoginFrm.TopMost = True
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        End
    End Sub


    Private Sub StockReportInternalQtyAnalysisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockReportInternalQtyAnalysisToolStripMenuItem.Click
        ' A minimized report is restored as maximized instead of being shown again; in any other
        ' state Show displays or activates it.
        If StockRptFrm.WindowState = FormWindowState.Minimized Then
            StockRptFrm.WindowState = FormWindowState.Maximized
        Else
            StockRptFrm.Show()
        End If


    End Sub

    Private Sub InventoryValueReportForAuditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventoryValueReportForAuditToolStripMenuItem.Click
        If InventoryValueReport.WindowState = FormWindowState.Minimized Then
            InventoryValueReport.WindowState = FormWindowState.Maximized
        Else
            InventoryValueReport.Show()
        End If


    End Sub

    Private Sub AgingAnalysisStatementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AgingAnalysisStatementToolStripMenuItem.Click
        AgingAnalysisFrm.TopMost = True
        AgingAnalysisFrm.Show()
    End Sub

    Private Sub InventoryReconciliationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventoryReconciliationToolStripMenuItem.Click
        Inventory_Reconciliation.Show()
    End Sub

    Private Sub CloseAllOpenedVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllOpenedVoucherToolStripMenuItem.Click
        ' The connection string comes from Form1's DTConText rather than this form's, and Using
        ' disposes the connection and command even if the update throws.
        Using conn As New SqlClient.SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            ' Every row whose IsOpenVoucher is 'Open' becomes 'Close', whoever opened it, and the
            ' affected row count is ignored.
            Dim query As String = "UPDATE [TransactionSingleTBL] SET [IsOpenVoucher] = @Status WHERE [IsOpenVoucher] = @OpenStatus"

            Using cmd As New SqlClient.SqlCommand(query, conn)
                cmd.Parameters.AddWithValue("@Status", "Close")
                cmd.Parameters.AddWithValue("@OpenStatus", "Open")

                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub BarcodeManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeManagerToolStripMenuItem.Click
        BulkBarcodPrintFrm.Show()
        BulkBarcodPrintFrm.TopMost = True
    End Sub
End Class
End Namespace
