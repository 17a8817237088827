' Handles older menu entries and buttons of the MDI main frame. Most handlers attach a shared
' default form instance to this frame as an MDI child and show it. Some first refuse if a voucher
' form is already visible, then set its title or lock a combo so the form opens in a given mode.
' Two entries download a helper executable asynchronously, and a completion handler starts it
' elevated. The Activated handler reloads a path from a text file beside the executable, a
' one-shot timer applies the chosen back color to the menu form, and the cash button logs a logout
' row to the database before showing the re-login form.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.IO
Imports System.IO.File
Imports System.Threading
Imports System.Threading.Thread
Imports System.Net.NetworkInformation.NetworkInterface
Imports System.Net
Imports System.ComponentModel

Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the shared transaction voucher in production mode. Its layout depends on Uinterface:
    ''' when that text equals the ERP caption or is empty, the child is sized 75 pixels narrower and
    ''' 125 shorter than this frame and centred (a 1366 x 768 frame gives 1291 x 643). For any other
    ''' interface it is maximised.
    ''' </summary>
    Private Sub ProductionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductionToolStripMenuItem.Click
        ' MainTransaction2 is one default instance shared by several menu entries, so a visible
        ' one means a voucher is already in progress. Reopening it would overwrite that voucher's
        ' mode and title.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Width - 75
            MainTransaction2.Height = Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            ' The title is set after Show, and it is the only thing that tells production apart
            ' from location transfer on this same form.
            MainTransaction2.TittleHead.Text = "Production"
            Cursor = Cursors.Default
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        ' Any other interface value takes this path: the size settings above are skipped and the
        ' child fills the frame.
        MainTransaction2.WindowState = FormWindowState.Maximized
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Production"
        Cursor = Cursors.Default
    End Sub

    Private Sub CashClosingReportToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub CollectionReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CollectionReportToolStripMenuItem.Click
        ' There is no visibility guard here, so a second click calls Show on the same default
        ' instance and no second window appears.
        CashClosingReport.MdiParent = Me
        CashClosingReport.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SysarexStoreAppsCreativesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SysarexStoreAppsCreativesToolStripMenuItem.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the journal voucher in opening mode for payables. The ledger combo is forced to
    ''' "Opening" and disabled so the user cannot change it.
    ''' </summary>
    Private Sub OpeningAmountPayableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningAmountPayableToolStripMenuItem.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"

        ' The check always matches because the title was just assigned, so the ledger combo is
        ' locked on every open that passes the guard.
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.LedgerCombo.Text = "Opening"
            Journalfrm3.LedgerCombo.Enabled = False
        End If
        Cursor = Cursors.Default
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same as the payable entry, except that the pay-from combo is the one fixed to "Opening"
    ''' instead of the ledger combo.
    ''' </summary>
    Private Sub OpeningAmountReceivableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningAmountReceivableToolStripMenuItem.Click
        If Journalfrm3.Visible = True Then

            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"

        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If
        Cursor = Cursors.Default
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same effect as the receivable entry: pay-from is fixed to "Opening" and disabled.
    ''' </summary>
    Private Sub OpeningAmountCashBankToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningAmountCashBankToolStripMenuItem.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"

        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If
        Cursor = Cursors.Default
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens the journal in opening mode but leaves both combos editable, because the conditional
    ''' block below is empty.
    ''' </summary>
    Private Sub OpeningBalanceToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpeningBalanceToolStripMenuItem1.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"

        If Journalfrm3.TittleHead.Text = "Opening" Then
        End If
        Cursor = Cursors.Default
        Exit Sub
    End Sub

    Private Sub UsrPrmissDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SQLCommandToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SQLCommandToolStripMenuItem.Click

    End Sub

    ''''''''''''''''''''' FrmMain Link '''''''''''''''''''''
    Private Sub MdiMainFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Any error, such as the file being absent, jumps to L0 and leaves PathTxt as it was.
        On Error GoTo L0

        ' Runs each time the frame is activated, so a change to the link file is picked up on the
        ' next activation without a restart.
        Dim SrcPath As String = My.Application.Info.DirectoryPath
        Dim FileName As String = SrcPath & "\DocumentsLink.dll"
        Dim File As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(FileName)
        ' Only the first line is read. For an empty file ReadLine returns Nothing, and PathTxt
        ' ends up empty.
        Dim StringData As String = File.ReadLine
        PathTxt.Text = StringData
        File.Close()
L0:
    End Sub

    ''''''''''''''''''''' FrmMain '''''''''''''''''''''

    Private Sub RemoteSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoteSupportToolStripMenuItem.Click

        ' Stays False until the ping succeeds, so the Catch can tell a network failure apart from
        ' a later failure.
        Dim online As Boolean
        Try

            ' Ping throws when the host cannot be reached by name or the network is down, which
            ' lands in the Catch with online still False. A ping that just returns False skips
            ' everything and shows no message.
            If My.Computer.Network.Ping("www.google.com") Then
                online = True
                ' Running copies are killed first so the executable file is not locked when the
                ' download overwrites it.
                Dim processes() As Process = Process.GetProcessesByName("RemoteSupport")
                For Each myProcess As Process In processes
                    myProcess.Kill()
                Next

                Cursor = Cursors.WaitCursor

                Dim SrcPath As String = My.Application.Info.DirectoryPath
                Dim TarPath As String = SrcPath & "\RemoteSupport.exe"

                Dim downloadUri As New Uri("https://updates.example/downloads/remotesupport/RemoteSupport.exe")
                Dim client As New Net.WebClient()

                ' TarPath is already a full path, so Path.Combine returns it unchanged. The file
                ' is therefore written beside the application, which is the same path the
                ' completion handler launches.
                Dim strPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), TarPath)

                Dim fi As FileInfo = New FileInfo(strPath)
                ' The folder normally exists already; this check keeps the download from failing
                ' when it does not.
                If Not Directory.Exists(fi.Directory.FullName) Then
                    Directory.CreateDirectory(fi.Directory.FullName)
                End If
                ' The handler runs when the asynchronous download ends, and that is where the wait
                ' cursor set above is reset in both the success and failure cases.
                AddHandler client.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf webclient_DownloadDataCompleted)
                client.DownloadFileAsync(downloadUri, strPath)

            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            ' Exceptions thrown after a successful ping show their own message instead of the
            ' offline text.
            MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Completion handler for the remote-support download. It rebuilds the same target path that
    ''' RemoteSupportToolStripMenuItem_Click wrote to, because the event does not carry the path.
    ''' </summary>
    Private Sub webclient_DownloadDataCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)

        Cursor = Cursors.Default

        ' A cancelled or failed download may leave a partial file, so nothing is launched.
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            MsgBox("Download failed.")
            Exit Sub
        End If

        Dim SrcPath As String = My.Application.Info.DirectoryPath
        Dim TarPath As String = SrcPath & "\RemoteSupport.exe"

        Dim psi As New ProcessStartInfo
        Dim proc As New Process
        With psi
            .FileName = TarPath
            ' UseShellExecute must be True for the runas verb to take effect; runas asks Windows
            ' for elevated rights before starting the tool.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With

        proc = Process.Start(psi)

    End Sub

    Private Sub BusinessNotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BusinessNotesToolStripMenuItem.Click
        NotesFrm.MdiParent = Me
        NotesFrm.Show()
    End Sub

    Private Sub OpeningBalanceAssetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningBalanceAssetsToolStripMenuItem.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"

        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub VouchersToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub VoucherHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VoucherHeadToolStripMenuItem.Click
        AdditionalVouchers.MdiParent = Me
        AdditionalVouchers.Show()
    End Sub

    Private Sub ItemsQureyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemsQureyToolStripMenuItem.Click
        ItemSearchFrm.MdiParent = Me
        ItemSearchFrm.Show()
    End Sub

    Private Sub StockLocationHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockLocationHeadToolStripMenuItem.Click

        StockLocationHeadFrm.MdiParent = Me
        StockLocationHeadFrm.Show()

    End Sub

    ''' <summary>
    ''' Uses the same shared form and layout rules as the production entry, with the title "Location
    ''' Transfer". Both entries share the open-voucher guard, so only one of the two modes can be
    ''' open at a time.
    ''' </summary>
    Private Sub LocationTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocationTransferToolStripMenuItem.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            Cursor = Cursors.WaitCursor

            MainTransaction2.MdiParent = Me
            MainTransaction2.Width = Width - 75
            MainTransaction2.Height = Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Location Transfer"
            Cursor = Cursors.Default
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        MainTransaction2.WindowState = FormWindowState.Maximized
        MainTransaction2.Show()
        MainTransaction2.TittleHead.Text = "Location Transfer"
        Cursor = Cursors.Default

    End Sub

    Private Sub PayToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TransactionsSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionsSearchToolStripMenuItem.Click
        AdvVoucherSearchFrm.MdiParent = Me
        AdvVoucherSearchFrm.Show()
    End Sub

    Private Sub JournalsSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalsSearchToolStripMenuItem.Click
        AdvJournalTracking.MdiParent = Me
        AdvJournalTracking.Show()
    End Sub

    Private Sub JournalAdvacedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalAdvacedToolStripMenuItem.Click

        ' This guard covers only JournalAdvFrm and is separate from the Journalfrm3 and
        ' MainTransaction2 checks above.
        If JournalAdvFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        JournalAdvFrm.MdiParent = Me
        JournalAdvFrm.Show()
        ' This title text is the same "JournalAdv" string that the report menu uses as a voucher
        ' type.
        JournalAdvFrm.TittleHead.Text = "JournalAdv"


        Cursor = Cursors.Default

    End Sub

    Private Sub UpdateStatementReferToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Each report entry reuses the single JournalReportFrm instance and sets its voucher-type
    ''' combo and title after Show. Picking another report while the form is open changes that combo
    ''' and title on the same window.
    ''' </summary>
    Private Sub ReceiptReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Receipt"

        JournalReportFrm.TittleHead.Text = "Receipt Report"
    End Sub

    Private Sub PaymentReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Payment"

        JournalReportFrm.TittleHead.Text = "Payment Report"
    End Sub

    Private Sub ContraReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContraReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Contra"

        JournalReportFrm.TittleHead.Text = "Contra Report"
    End Sub

    Private Sub JournalReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalReportToolStripMenuItem.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "Journal"

        JournalReportFrm.TittleHead.Text = "Journal Report"
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        ' "Opening" matches the title that the opening-balance entries above give to Journalfrm3.
        JournalReportFrm.VoucherCmb.Text = "Opening"

        JournalReportFrm.TittleHead.Text = "Opening Report"
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        JournalReportFrm.MdiParent = Me
        JournalReportFrm.Show()
        JournalReportFrm.VoucherCmb.Text = "JournalAdv"

        JournalReportFrm.TittleHead.Text = "JournalAdv Report"
    End Sub

    Private Sub AssignRawMaterialsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AssignRawMaterialsToolStripMenuItem.Click
        AssignRawMaterialsFrm.MdiParent = Me
        AssignRawMaterialsFrm.Show()
    End Sub

    Private Sub BudgetAndControllingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BudgetAndControllingToolStripMenuItem.Click
        BudgetAssign.MdiParent = Me
        BudgetAssign.Show()
    End Sub

    Private Sub StockTransferConfermationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferConfermationToolStripMenuItem.Click
        StockTransferConfirmFrm.MdiParent = Me

        StockTransferConfirmFrm.Show()

    End Sub

    Private Sub AreaOfPartyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AreaOfPartyToolStripMenuItem.Click
        AreaList.MdiParent = Me
        AreaList.Show()
    End Sub

    ''''''''''''''''''''' FrmMain COLOR '''''''''''''''''''''
    Private Sub BackcolorTimer_Tick(sender As Object, e As EventArgs) Handles BackcolorTimer.Tick
        ' Only the ERP interface gets the menu form and colors. For any other value the timer
        ' still switches itself off at the end, so each enabling leads to a single pass.
        If InterFaceTxt.Text = "ERP" Then
            ' In POS mode the menu logo is replaced with the image held in POSLogo before the menu
            ' is shown.
            If Uinterface.Text = "DordaFen POS" Then

                MenueFrm.LogoPnl.BackgroundImage = POSLogo.Image
            End If
            MenueFrm.MdiParent = Me
            MenueFrm.Show()
            For Each child As Control In Me.Controls
                Try
                    ' DirectCast throws for every control that is not the MdiClient, and the empty
                    ' Catch skips those. As a result only the MDI background area takes the color.
                    Dim FormToSet As Control = DirectCast(child, MdiClient)
                    FormToSet.BackColor = Color.FromName(BackColorTxt.Text)
                Catch ex As Exception

                End Try

            Next
            ' Each panel and button of the menu form is colored one by one. A new panel added to
            ' MenueFrm keeps its own color unless it is listed here.
            MenueFrm.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.TransactionPNL.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.Button14.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.Button23.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.Button15.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.PurchaseSubMenue.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.SalesSubMenue.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.OpeningSubMenue.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.HeadPnl.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.LogoPnl.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.CohPnl.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.Panel1.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.ReportPnl.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.AnalysisPnl.BackColor = Color.FromName(BackColorTxt.Text)
            MenueFrm.SettingPnl.BackColor = Color.FromName(BackColorTxt.Text)

        End If

        ' Disabling the timer makes the tick one-shot; the color is applied again only when
        ' something enables the timer again.
        BackcolorTimer.Enabled = False
    End Sub

    ''''' Cash Dashboard ''''
    Private Sub CashBtn_Click(sender As Object, e As EventArgs) Handles CashBtn.Click

        ' Refuses while any of the four voucher forms is visible, so the logout cannot go through
        ' with a voucher open.
        If MainTransaction2.Visible = True Or JournalAdvFrm.Visible = True Or Journalfrm3.Visible = True Or RecPayFrm.Visible = True Then
            MsgBox("Please close transaction vouchers")
            Exit Sub
        End If

        ' A new connection is built from the string held in DTConText, with Persist Security Info
        ' appended.
        Dim localConnection As New SqlConnection(DTConText.Text & ";Persist Security Info=True")
        ' Both pickers are set to the current moment so that the date and the text written below
        ' come from the same time.
        MainDate.Value = Date.Now
        MainTime.Value = Date.Now

        ' Writes one activity row recording a logout for this PC, user and branch. The voucher
        ' columns get fixed values because no voucher is involved.
        Dim locaComm As New SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", localConnection)

        locaComm.Parameters.Add("@AAMDate", SqlDbType.Date).Value = MainDate.Value
        ' Stored as text: the two picker texts joined by " - ", so its format follows the pickers'
        ' display formats.
        locaComm.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MainDate.Text & " - " & MainTime.Text
        locaComm.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = PCNameTxt.Text
        locaComm.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = UserLBL.Text
        locaComm.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Logout"
        locaComm.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = branchlbl.Text
        locaComm.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = "Logout"
        locaComm.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = "Logout"
        locaComm.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = "0"
        locaComm.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = "Logout"


        If localConnection.State = ConnectionState.Open Then localConnection.Close()

        Try
            localConnection.Open()


            ' One affected row counts as success. Any other count shows "Error" but still goes on
            ' to the re-login.
            Dim kk As Integer = locaComm.ExecuteNonQuery

            If kk = 1 Then
            Else

                MsgBox("Error")
            End If
        Catch ex As Exception
            ' On an exception the user stays logged in, because Exit Sub skips the re-login.
            ' Finally still closes the connection and disposes the command.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            localConnection.Close()
            locaComm.Dispose()
        End Try
        ' ShiftTXT is cleared before the re-login form appears, so no shift value is left over
        ' from the previous session.
        ShiftTXT.Text = ""

        ReLoginFrm.Show()


    End Sub

    Private Sub UpdateStatementReferToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UpdateStatementReferToolStripMenuItem1.Click
        UpdateReferFrm.MdiParent = Me
        UpdateReferFrm.Show()


    End Sub

    ''' <summary>
    ''' Same download-and-run sequence as remote support, for the UpdateTransactions001 tool, with
    ''' webclient_DownloadDataCompleted2 as its completion handler.
    ''' </summary>
    Private Sub UpdatateCostValueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdatateCostValueToolStripMenuItem.Click

        Dim online As Boolean
        Try

            If My.Computer.Network.Ping("www.google.com") Then
                online = True
                ' Running instances of the tool are killed first so the download can overwrite its
                ' executable.
                Dim processes() As Process = Process.GetProcessesByName("UpdateTransactions001")
                For Each myProcess As Process In processes
                    myProcess.Kill()
                Next

                Cursor = Cursors.WaitCursor

                Dim SrcPath As String = My.Application.Info.DirectoryPath
                Dim TarPath As String = SrcPath & "\UpdateTransactions001.exe"

                Dim downloadUri As New Uri("https://updates.example/downloads/erp/tools/UpdateTransactions001.exe")
                Dim client As New Net.WebClient()

                ' As above, the rooted TarPath makes Path.Combine return it unchanged, so the tool
                ' is saved in the application folder.
                Dim strPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), TarPath)

                Dim fi As FileInfo = New FileInfo(strPath)
                If Not Directory.Exists(fi.Directory.FullName) Then
                    Directory.CreateDirectory(fi.Directory.FullName)
                End If
                AddHandler client.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf webclient_DownloadDataCompleted2)
                client.DownloadFileAsync(downloadUri, strPath)

            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            Exit Sub
        End Try
    End Sub


End Class
