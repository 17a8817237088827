' Handles the main MDI window's shutdown and its master-data and voucher menu commands. On close,
' it reads the first line of ConType.dll beside the executable and, when that line is "LocalDB"
' and AutoBackupTxt is not "Disabled", starts the backup manager elevated. It then writes a Logout
' row to ActivityMonitor2 using the connection string held in DTConText, and ends the process.
' Master-data menu items show list forms as MDI children. The voucher items all reuse one
' MainTransaction2 instance (Journal and Contra reuse Journalfrm3), tell it which voucher to be
' through its TittleHead label, and refuse to open while that form is already visible.
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Private Sub MdiMainFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' Any AutoBackupTxt value other than "Disabled" allows the backup check, but the Logout
        ' row below is written in every case, even when backup is disabled.
        If AutoBackupTxt.Text <> "Disabled" Then
            ' If reading the file fails (for example, it is missing), control jumps to L0 with
            ' stringReader still Nothing. Nothing compares equal to "" in Visual Basic, so the
            ' first branch is taken and no backup runs.
            On Error GoTo L0
            Dim APPloc As String = My.Application.Info.DirectoryPath
            ' Only the first line of this file is read. It serves as a plain-text setting naming
            ' the database mode, not as a loaded library.
            Dim SecDWQqlPath As String = APPloc & "\" & "ConType.dll"
            Dim fileReader As System.IO.StreamReader
            fileReader = My.Computer.FileSystem.OpenTextFileReader(SecDWQqlPath)
            Dim stringReaderO As String
            stringReaderO = fileReader.ReadLine()
            Dim stringReader As String = stringReaderO
            fileReader.Close()
L0:
            ' "SQLServer", an empty first line and an unreadable file all do nothing. Only the
            ' exact text "LocalDB" launches the backup manager, and any other value is also
            ' ignored.
            If stringReader = "SQLServer" Or stringReader = "" Then
            ElseIf stringReader = "LocalDB" Then
                Dim BackupManagerlPath As String = My.Application.Info.DirectoryPath
                Dim sqlBkmgr As String = BackupManagerlPath & "\" & "Backup_Manager_DordaFen_LocalDB.exe"
                ' The process is started through the shell so that the "runas" verb can request
                ' elevation. Bkpprssinfo receives the started process, but nothing waits on it, so
                ' shutdown continues while the backup manager runs.
                Dim Bkpstartinfo As New ProcessStartInfo
                Dim Bkpprssinfo As New Process
                With Bkpstartinfo
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Normal
                    .Verb = "runas"
                    .FileName = sqlBkmgr
                End With
                ' A failure to start, such as a missing executable or a declined elevation prompt,
                ' is swallowed by jumping to L1, so the logout record is still written.
                On Error GoTo L1
                Bkpprssinfo = Diagnostics.Process.Start(Bkpstartinfo)
L1:
            End If
        End If
        ' The handler is switched off here, so any database error below is raised normally instead
        ' of being skipped.
        On Error GoTo 0

        ' The connection string is taken from the DTConText text, with Persist Security Info
        ' appended.
        Dim conn As New SqlClient.SqlConnection(DTConText.Text & ";Persist Security Info=True")
        ' Both pickers are reset to the current moment so that their Text values, joined on the
        ' AAMDateTime line, record the actual logout time, for example "<date text> - <time
        ' text>".
        MainDate.Value = Date.Now
        MainTime.Value = Date.Now
        Dim cmd As New SqlClient.SqlCommand("insert into ActivityMonitor2" & vbCrLf &
                                        "(AMDate," & vbCrLf &
                                        "AMDateTime," & vbCrLf &
                                        "AMPCName," & vbCrLf &
                                        "AMUser," & vbCrLf &
                                        "AMAction," & vbCrLf &
                                        "AMBranch," & vbCrLf &
                                        "AMVCType," & vbCrLf &
                                        "AMVCName," & vbCrLf &
                                        "AMVCNo," & vbCrLf &
                                        "AMNotes)" & vbCrLf & vbCrLf & vbCrLf & vbCrLf &
                                        "values(" & vbCrLf & vbCrLf & vbCrLf & vbCrLf &
                                        "@AAMDate," & vbCrLf &
                                        "@AAMDateTime," & vbCrLf &
                                        "@AAMPCName," & vbCrLf &
                                        "@AAMUser," & vbCrLf &
                                        "@AAMAction," & vbCrLf &
                                        "@AAMBranch," & vbCrLf &
                                        "@AAMVCType," & vbCrLf &
                                        "@AAMVCName," & vbCrLf &
                                        "@AAMVCNo," & vbCrLf &
                                        "@AAMNotes)", conn)

        ' AMDate gets the typed date value, while AMDateTime stores the display text of both
        ' pickers as a single VarChar.
        cmd.Parameters.Add("@AAMDate", SqlDbType.Date).Value = MainDate.Value
        cmd.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MainDate.Text & " - " & MainTime.Text
        cmd.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = PCNameTxt.Text
        cmd.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = UserLBL.Text
        ' A logout has no voucher, so the action, voucher type, voucher name and notes all carry
        ' "Logout" and the voucher number is "0".
        cmd.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Logout"
        cmd.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = branchlbl.Text
        cmd.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = "Logout"
        cmd.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = "Logout"
        cmd.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = "0"
        cmd.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = "Logout"

        If conn.State = ConnectionState.Open Then conn.Close()
        conn.Open()
        ' ExecuteNonQuery returns the number of rows affected, and a single-row insert is expected
        ' to report exactly 1. Any other count only shows a message and does not stop the
        ' shutdown.
        If cmd.ExecuteNonQuery = 1 Then
        Else
            MsgBox("Error")
        End If
        ' After the connection is closed, the End statement below terminates the whole application
        ' at once, so no later form events run.
        conn.Close()

        End

    End Sub

    Private Sub CategoryHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CategoryHeadToolStripMenuItem.Click
        ' The list forms are used through their shared form instances. Showing one again does not
        ' create a second copy, and no visibility guard is used here.
        CategoryList.MdiParent = Me
        CategoryList.Show()

    End Sub

    Private Sub UnitHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitHeadToolStripMenuItem.Click
        UnitOfMeasurementFrm.MdiParent = Me
        UnitOfMeasurementFrm.Show()
    End Sub

    Private Sub RackHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RackHeadToolStripMenuItem.Click
        RackList.MdiParent = Me
        RackList.Show()
    End Sub

    Private Sub ManufacturerHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManufacturerHeadToolStripMenuItem.Click
        ManufacturerList.MdiParent = Me
        ManufacturerList.Show()
    End Sub

    Private Sub TAXClassificationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAXClassificationsToolStripMenuItem.Click
        TaxClassListFrm.MdiParent = Me
        TaxClassListFrm.Show()
    End Sub

    Private Sub BatchHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BatchHeadToolStripMenuItem.Click
        BatchList.MdiParent = Me
        BatchList.Show()
    End Sub

    Private Sub ItemHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemHeadToolStripMenuItem.Click
        ' With no voucher open, this shows the product list. With a voucher open, it opens the
        ' new-item form instead and copies the voucher's item search mode into it, so the new item
        ' follows the mode chosen in the voucher.
        If MainTransaction2.Visible = False Then
            ProductListFrm.MdiParent = Me
            ProductListFrm.Show()
        Else
            NewItemFrm.MdiParent = Me
            NewItemFrm.SearchModeTxt.Text = MainTransaction2.ItemSearchModeComboBox.Text
            NewItemFrm.Show()
        End If

    End Sub

    Private Sub BranchHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BranchHeadToolStripMenuItem.Click
        BranchesFrm.MdiParent = Me
        BranchesFrm.Show()
    End Sub


    Private Sub AccountGroupsHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountGroupsHeadToolStripMenuItem.Click
        AccountGroupFrm.MdiParent = Me
        AccountGroupFrm.Show()

    End Sub

    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem.Click
        ' Every voucher menu uses the same MainTransaction2 instance. Without this guard, a second
        ' menu click would only re-title the voucher that is already open.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        ' For "DordaFen ERP" or an empty Uinterface, the voucher becomes an MDI child sized a
        ' little smaller than the main window. Any other value opens it maximized.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            ' The window is shrunk relative to the main window. For example, a 1280×800 main
            ' window gives a 1205×675 voucher, which is then centred.
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The label is set after Show. It is the only value these handlers change between
            ' voucher kinds, so the voucher's behaviour depends on this exact text.
            MainTransaction2.TittleHead.Text = "Purchase"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            ' In this branch MdiParent is not assigned, and the form is only maximized before it
            ' is shown.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase"
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub ApplicationSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApplicationSettingsToolStripMenuItem.Click
        ApplicationSettingsFrm.MdiParent = Me
        ApplicationSettingsFrm.Show()
    End Sub

    Private Sub PaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem.Click

    End Sub

    Private Sub SalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesToolStripMenuItem.Click
        ' Follows the same guard and sizing flow as Purchase, with the voucher titled "Sales".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Shown as an MDI child with no visibility guard, like the other list forms.
    ''' </summary>
    Private Sub UnitConversionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitConversionToolStripMenuItem.Click
        UnitConversionList.MdiParent = Me
        UnitConversionList.Show()

    End Sub

    Private Sub CashMemoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashMemoToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Cash Memo".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Cash Memo"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Cash Memo"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ServiceRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceRegisterToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Service Register".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Service Register"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Service Register"
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub POSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles POSToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "POS".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "POS"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "POS"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub SalesReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReturnToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Sales Return".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales Return"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales Return"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub LocalPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalPurchaseToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Local Purchase".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Local Purchase"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Local Purchase"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Purchase Return".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase Return"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Purchase Return"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem.Click

    End Sub

    Private Sub JournalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalToolStripMenuItem.Click
        ' Journal vouchers use Journalfrm3, and only that form's visibility is checked. A journal
        ' can therefore be open alongside a MainTransaction2 voucher. It always opens as an MDI
        ' child, whatever the Uinterface value.
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Journal"
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ContraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContraToolStripMenuItem.Click
        ' Contra shares Journalfrm3 with Journal, so only one of the two can be open at a time.
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Contra"
        ' Contra differs from Journal only by this extra TransaMade value. The Journal handler
        ' leaves TransaMade unchanged.
        Journalfrm3.TransaMade.Text = "ContraCash"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpeningBalanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningBalanceToolStripMenuItem.Click

    End Sub

    Private Sub QuotationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotationToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Quotation".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Quotation"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Quotation"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub DeliveryNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliveryNoteToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Delivery Note".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Delivery Note"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Delivery Note"
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ReceiptNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteToolStripMenuItem.Click
        ' Follows the same flow as Purchase, with the voucher titled "Receipt Note".
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            Me.Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Me.Width - 75
            MainTransaction2.Height = Me.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Receipt Note"
            Me.Cursor = Cursors.Default

        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Receipt Note"
            Me.Cursor = Cursors.Default
        End If
    End Sub

End Class
