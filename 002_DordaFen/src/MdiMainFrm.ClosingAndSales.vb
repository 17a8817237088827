' Handles the closing sequence of the main MDI window and the menu clicks that open child windows.
' On close it may start a backup helper, chosen by a connection type read from a text file beside
' the executable. It then writes a logout row to ActivityMonitor2, nulls the stored image columns
' in two transaction tables, closes this PC's open vouchers and ends the process. The menu
' handlers attach the project's default form instances to this frame as MDI children and show
' them. Purchase, Sales, Cash Memo, Service Register and POS all share one MainTransaction2
' window. Each of them may first force the Z report, refuses while that window is visible, sizes
' it by interface setting and menu visibility, and sets its title text.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Data
Imports System.Data.SqlClient
Imports QRCoder
Imports System.Web.Script.Serialization
Imports System.IO
Imports System.Net.Http
Imports System.Drawing.Printing

Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the window has closed, in a fixed order: backup launch, logout row, image
    ''' clearing, voucher closing, then End, which stops the whole process. An exception from any
    ''' database step after On Error GoTo 0 leaves the handler, so the steps after it and End are
    ''' not reached.
    ''' </summary>
    Private Sub MdiMainFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' updating to ActivityMonitor2 Table.
        If AutoBackupTxt.Text <> "Disabled" Then

            'checking consettings file.
            On Error GoTo 10
            ' If the file cannot be opened or read, control jumps to label 10 with conto still
            ' Nothing. VB string comparison treats Nothing as equal to "", so the SQLServer branch
            ' is then taken as the default.
            Dim dirPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = dirPath & "\ConType.dll"
            Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
            ' Only the first line of the file is read, and its text alone selects the helper. Any
            ' value other than SQLServer, LocalDB or empty matches neither branch, so no helper
            ' starts.
            Dim line As String = sr.ReadLine()
            Dim conto As String = line
            sr.Close()
10:
            ' SQLServer or an empty value selects the server backup manager; VB's Or evaluates
            ' both comparisons, which makes no difference here.
            If conto = "SQLServer" Or conto = "" Then
                Dim dirPath4 As String = My.Application.Info.DirectoryPath
                Dim filePath4 As String = dirPath4 & "\Backup_Manager_DordaFen.exe"

                Dim startInfo As New ProcessStartInfo()
                Dim Proc2 As New Process()
                With startInfo
                    ' UseShellExecute must be True for the "runas" verb to take effect, so Windows
                    ' asks for elevation. A declined prompt raises an error that the handler set
                    ' below absorbs.
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Normal
                    .Verb = "runas"  ' Run the process as administrator
                    .FileName = filePath4
                End With

                ' If the executable is missing or fails to start, the error skips to NextLine and
                ' closing continues.
                On Error GoTo NextLine ' Handle errors

                ' Process.Start does not wait, so the backup manager runs alongside the rest of
                ' this closing sequence as a separate process. A missing file or refused elevation
                ' jumps to NextLine and skips only this call.
                Proc2 = Process.Start(startInfo)

NextLine:
            End If

            ' LocalDB selects a different backup executable. This check is separate from the one
            ' above, but a single value cannot match both.
            If conto = "LocalDB" Then
                Dim dirPath4 As String = My.Application.Info.DirectoryPath
                Dim filePath4 As String = dirPath4 & "\Backup_Manager_DordaFen_LocalDB.exe"

                Dim startInfo As New ProcessStartInfo()
                Dim Proc2 As New Process()
                With startInfo
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Normal
                    .Verb = "runas"  ' Run the process as administrator
                    .FileName = filePath4
                End With

                ' Same pattern as the server branch: a failure here skips only the start call, and
                ' closing carries on.
                On Error GoTo NextLine2 ' Handle errors

                Proc2 = Process.Start(startInfo)
NextLine2:

            End If
        End If
        ' Turns off the jump-on-error handling, so failures in the database steps below raise
        ' exceptions instead of jumping to a label.
        On Error GoTo 0


        ' This insert uses this form's DTConText, while the cleanup steps below use Form1's
        ' DTConText. Both must hold a usable connection string for the whole sequence to finish.
        Dim conS2 As New SqlConnection(DTConText.Text & ";Persist Security Info=True")
        ' Both pickers are set to the current moment so that their displayed Text can build the
        ' AMDateTime string below.
        MainDate.Value = DateTime.Now
        MainTime.Value = DateTime.Now
        Dim cmdd2 As New SqlCommand("insert into ActivityMonitor2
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
@AAMNotes)", conS2)


        cmdd2.Parameters.Add("@AAMDate", SqlDbType.Date).Value = MainDate.Value
        ' AMDateTime stores the two pickers' displayed text joined by " - ", so its format follows
        ' the controls' format settings. AMDate stores the typed date value instead.
        cmdd2.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = MainDate.Text & " - " & MainTime.Text
        cmdd2.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = PCNameTxt.Text
        cmdd2.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = UserLBL.Text

        ' A logout has no voucher behind it, so the fixed "Logout" text fills the action and
        ' voucher columns and AMVCNo gets "0".
        cmdd2.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Logout"
        cmdd2.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = branchlbl.Text
        cmdd2.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = "Logout"
        cmdd2.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = "Logout"
        cmdd2.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = "0"
        cmdd2.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = "Logout"

        ' The close-before-open guard means Open never meets an already-open connection, even
        ' though this one was just created.
        If conS2.State = ConnectionState.Open Then conS2.Close()
        conS2.Open()
        Dim i2 As Integer
        ' ExecuteNonQuery returns the number of rows affected. A single-row insert should report
        ' exactly 1; any other count only shows the Error message, and closing continues.
        i2 = cmdd2.ExecuteNonQuery
        If i2 = 1 Then
        Else
            MsgBox("Error")
        End If
        conS2.Close()

        'clearing signatures from the TransactionsTBL
        Using conRR As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            ' This UPDATE has no WHERE clause, so MImage becomes NULL on every row of
            ' TransactionsTBL whenever any client runs this closing sequence.
            conRR.Open()
            Using cmdRR As New SqlCommand("UPDATE TransactionsTBL SET MImage = NULL", conRR)
                cmdRR.ExecuteNonQuery()
            End Using
        End Using
        Using conRR As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            conRR.Open()
            ' In the same way, all six MSRefImage columns are cleared on every row of
            ' TransactionSingleTBL. Each Using block closes its connection even if the command
            ' throws.
            Using cmdRR As New SqlCommand("
        UPDATE TransactionSingleTBL
        SET MSRefImage1 = NULL,
            MSRefImage2 = NULL,
            MSRefImage3 = NULL,
            MSRefImage4 = NULL,
            MSRefImage5 = NULL,
            MSRefImage6 = NULL", conRR)
                cmdRR.ExecuteNonQuery()
            End Using
        End Using

        Using con7 As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            ' Only rows marked Open and tagged with this PC's name change to Close, so vouchers
            ' held open by other PCs stay open. For example, with three Open rows of which two
            ' carry this PC name, two become Close and one stays Open.
            Dim updateQuery7 As String = "UPDATE [TransactionSingleTBL] SET [IsOpenVoucher] = @Status WHERE [OpenVoucherPCName] = @PCName AND [IsOpenVoucher] = @OpenStatus"
            Using cmd7 As New SqlCommand(updateQuery7, con7)
                cmd7.Parameters.AddWithValue("@Status", "Close")
                cmd7.Parameters.AddWithValue("@PCName", PCNameTxt.Text)
                cmd7.Parameters.AddWithValue("@OpenStatus", "Open")
                con7.Open()
                cmd7.ExecuteNonQuery()
            End Using
        End Using

        End
    End Sub



    ''' <summary>
    ''' Each menu handler works on the project's default form instance, so repeated clicks reuse the
    ''' same window while it stays open. Setting MdiParent before Show keeps the window inside this
    ''' frame's client area.
    ''' </summary>
    Private Sub CategoryHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CategoryHeadToolStripMenuItem.Click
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

        ' The window opened depends on whether the transaction window is on screen. Without one
        ' the product list opens; with one, the new item form opens instead.
        If MainTransaction2.Visible = False Then
            'call a form from existing system forms
            ProductListFrm.MdiParent = Me
            ProductListFrm.Show()
        Else
            NewItemFrm.MdiParent = Me
            ' Copies the transaction window's item search mode into the new item form before Show.
            ' The value is therefore already set when the form is first loaded.
            NewItemFrm.SearchModeTxt.Text = MainTransaction2.ItemSearchModeComboBox.Text
            NewItemFrm.Show()


        End If

    End Sub

    Private Sub BranchHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BranchHeadToolStripMenuItem.Click
        BranchesFrm.MdiParent = Me
        BranchesFrm.Show()
    End Sub

    Private Sub AccountGroupsHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountGroupsHeadToolStripMenuItem.Click
        ' Call the form from existing systems form
        AccountGroupFrm.MdiParent = Me
        AccountGroupFrm.Show()


    End Sub

    ''' <summary>
    ''' Opens the shared transaction window in purchase mode, once the Z report gate and the
    ''' one-window check below have both passed.
    ''' </summary>
    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem.Click

        '=================Z REPORT---Need to do Z-Report Before the DO day start OPEN CLOSE RESULTS==================
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ' When compulsory tender is "Allow", no shift is recorded and the Z report is not
            ' already visible, the Z report opens modally. The transaction window is not opened on
            ' this click, so the user must choose the menu item again afterwards.
            ZReportPOS.ShowDialog()
        Else

            ' Only one transaction window exists. A visible one in any mode blocks opening it
            ' again until it is closed, and the existing window is left as it is.
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                ' An interface setting of "DordaFen ERP" or blank uses the MDI layouts below. Any
                ' other value shows the window maximized without assigning MdiParent here.
                If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                    ' With the menu strip visible, the window is a centred child 75 pixels
                    ' narrower and 125 pixels shorter than the frame. A 1366 by 768 frame, for
                    ' example, gives a 1291 by 643 window.
                    If MenuStrip1.Visible = True Then
                        Me.Cursor = Cursors.WaitCursor

                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Width = Me.Width - 75
                        MainTransaction2.Height = Me.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        MainTransaction2.Show()
                        ' The title is set after Show. It is the only value that differs between
                        ' the five transaction handlers in this file.
                        MainTransaction2.TittleHead.Text = "Purchase"
                        Me.Cursor = Cursors.Default
                    Else

                        ' start -----------------------maximized MainTransaction2
                        Me.Cursor = Cursors.WaitCursor

                        ' Hide the sidebar before transaction window is shown
                        CollapseSidebarForTransaction()

                        ' Single throws unless exactly one MdiClient control is present. An MDI
                        ' container holds one, and its client size is the area the child window
                        ' fills.
                        Dim mdiClient As MdiClient = Me.Controls.OfType(Of MdiClient)().Single
                        MainTransaction2.MdiParent = Me
                        ' The three panels are hidden only in this full-area layout. The centred
                        ' layout above leaves their visibility as it was.
                        MainTransaction2.Panel21.Visible = False
                        MainTransaction2.Panel22.Visible = False
                        MainTransaction2.Panel23.Visible = False
                        ' Set the size of the child form to match the MDI client area
                        MainTransaction2.Width = mdiClient.ClientSize.Width
                        MainTransaction2.Height = mdiClient.ClientSize.Height

                        ' Set the location of the child form to the top-left corner of the MDI client area
                        MainTransaction2.StartPosition = FormStartPosition.Manual
                        ' The Manual start position is what lets this Location of (0, 0) stand;
                        ' with CenterScreen the start position would override it.
                        MainTransaction2.Location = New Point(0, 0)
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Purchase"
                        Me.Cursor = Cursors.Default
                        '=----------------------------------------end

                    End If
                Else
                    Me.Cursor = Cursors.WaitCursor
                    '----------------------------------------------------------------------------------

                    MainTransaction2.WindowState = FormWindowState.Maximized
                    ' For any other interface value, the window is maximized and shown without
                    ' setting MdiParent, resizing, hiding panels or collapsing the sidebar in this
                    ' handler.
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Purchase"

                    Me.Cursor = Cursors.Default


                End If

            End If

        End If
    End Sub


    Private Sub ApplicationSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApplicationSettingsToolStripMenuItem.Click
        ApplicationSettingsFrm.MdiParent = Me
        ApplicationSettingsFrm.Show()
    End Sub


    Private Sub PaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Sales runs the same gate, the same visibility check and the same two layouts as Purchase;
    ''' only the title text differs.
    ''' </summary>
    Private Sub SalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesToolStripMenuItem.Click
        '=================Z REPORT---Need to do Z-Report Before the DO day start OPEN CLOSE RESULTS==================
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ' ShowDialog blocks this handler until the Z report closes, and nothing else runs
            ' afterwards. The sales window therefore does not open automatically once a shift
            ' exists.
            ZReportPOS.ShowDialog()
        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                    ' Menu strip visibility picks the layout. Visible gives the smaller centred
                    ' child; hidden collapses the sidebar and fills the MDI client area.
                    If MenuStrip1.Visible = True Then
                        Me.Cursor = Cursors.WaitCursor

                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Width = Me.Width - 75
                        MainTransaction2.Height = Me.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Sales"
                        Me.Cursor = Cursors.Default
                    Else

                        ' start -----------------------maximized MainTransaction2
                        Me.Cursor = Cursors.WaitCursor

                        ' Hide the sidebar before transaction window is shown
                        CollapseSidebarForTransaction()

                        Dim mdiClient As MdiClient = Me.Controls.OfType(Of MdiClient)().Single
                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Panel21.Visible = False
                        MainTransaction2.Panel22.Visible = False
                        MainTransaction2.Panel23.Visible = False
                        ' Set the size of the child form to match the MDI client area
                        MainTransaction2.Width = mdiClient.ClientSize.Width
                        ' Width and height copy the client area's size, so with the (0, 0)
                        ' location set next the window covers the whole area from its top-left
                        ' corner.
                        MainTransaction2.Height = mdiClient.ClientSize.Height

                        ' Set the location of the child form to the top-left corner of the MDI client area
                        MainTransaction2.StartPosition = FormStartPosition.Manual
                        MainTransaction2.Location = New Point(0, 0)
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Sales"
                        Me.Cursor = Cursors.Default
                        '=----------------------------------------end

                    End If
                Else
                    Me.Cursor = Cursors.WaitCursor
                    '----------------------------------------------------------------------------------

                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Sales"

                    Me.Cursor = Cursors.Default


                End If

            End If

        End If
    End Sub

    Private Sub UnitConversionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitConversionToolStripMenuItem.Click
        UnitConversionList.MdiParent = Me
        UnitConversionList.Show()
    End Sub

    ''' <summary>
    ''' Cash Memo uses the identical sequence with its own title. A change to the gate or the layout
    ''' logic has to be made in all five transaction handlers to keep them alike.
    ''' </summary>
    Private Sub CashMemoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashMemoToolStripMenuItem.Click
        '=================Z REPORT---Need to do Z-Report Before the DO day start OPEN CLOSE RESULTS==================
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                    If MenuStrip1.Visible = True Then
                        Me.Cursor = Cursors.WaitCursor

                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Width = Me.Width - 75
                        MainTransaction2.Height = Me.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Cash Memo"
                        Me.Cursor = Cursors.Default
                    Else

                        ' start -----------------------maximized MainTransaction2
                        Me.Cursor = Cursors.WaitCursor

                        ' Hide the sidebar before transaction window is shown
                        CollapseSidebarForTransaction()

                        Dim mdiClient As MdiClient = Me.Controls.OfType(Of MdiClient)().Single
                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Panel21.Visible = False
                        MainTransaction2.Panel22.Visible = False
                        MainTransaction2.Panel23.Visible = False
                        ' Set the size of the child form to match the MDI client area
                        MainTransaction2.Width = mdiClient.ClientSize.Width
                        MainTransaction2.Height = mdiClient.ClientSize.Height

                        ' Set the location of the child form to the top-left corner of the MDI client area
                        MainTransaction2.StartPosition = FormStartPosition.Manual
                        MainTransaction2.Location = New Point(0, 0)
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Cash Memo"
                        Me.Cursor = Cursors.Default
                        '=----------------------------------------end

                    End If
                Else

                    Me.Cursor = Cursors.WaitCursor
                    '----------------------------------------------------------------------------------

                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Cash Memo"

                    Me.Cursor = Cursors.Default




                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Service Register repeats the pattern. The visibility check comes before any layout, so
    ''' choosing it while another mode's window is shown only gives the close-voucher message.
    ''' </summary>
    Private Sub ServiceRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceRegisterToolStripMenuItem.Click
        '=================Z REPORT---Need to do Z-Report Before the DO day start OPEN CLOSE RESULTS==================
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
            Else

                If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                    If MenuStrip1.Visible = True Then
                        Me.Cursor = Cursors.WaitCursor

                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Width = Me.Width - 75
                        MainTransaction2.Height = Me.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Service Register"
                        Me.Cursor = Cursors.Default
                    Else

                        ' start -----------------------maximized MainTransaction2
                        Me.Cursor = Cursors.WaitCursor

                        ' Hide the sidebar before transaction window is shown
                        CollapseSidebarForTransaction()

                        Dim mdiClient As MdiClient = Me.Controls.OfType(Of MdiClient)().Single
                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Panel21.Visible = False
                        MainTransaction2.Panel22.Visible = False
                        MainTransaction2.Panel23.Visible = False
                        ' Set the size of the child form to match the MDI client area
                        MainTransaction2.Width = mdiClient.ClientSize.Width
                        MainTransaction2.Height = mdiClient.ClientSize.Height

                        ' Set the location of the child form to the top-left corner of the MDI client area
                        MainTransaction2.StartPosition = FormStartPosition.Manual
                        MainTransaction2.Location = New Point(0, 0)
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "Service Register"
                        Me.Cursor = Cursors.Default
                        '=----------------------------------------end

                    End If
                Else
                    Me.Cursor = Cursors.WaitCursor
                    '----------------------------------------------------------------------------------

                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "Service Register"

                    Me.Cursor = Cursors.Default

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' POS follows the same sequence once more, with "POS" as the title.
    ''' </summary>
    Private Sub POSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles POSToolStripMenuItem.Click
        '=================Z REPORT---Need to do Z-Report Before the DO day start OPEN CLOSE RESULTS==================
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
        Else

            If MainTransaction2.Visible = True Then
                ' The message is the only response; the voucher already open keeps its mode, size
                ' and position.
                MsgBox("Please Close The Opened Voucher.")
            Else

                If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
                    If MenuStrip1.Visible = True Then
                        Me.Cursor = Cursors.WaitCursor

                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Width = Me.Width - 75
                        MainTransaction2.Height = Me.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "POS"
                        Me.Cursor = Cursors.Default
                    Else

                        ' start -----------------------maximized MainTransaction2
                        Me.Cursor = Cursors.WaitCursor

                        ' Hide the sidebar before transaction window is shown
                        CollapseSidebarForTransaction()

                        Dim mdiClient As MdiClient = Me.Controls.OfType(Of MdiClient)().Single
                        MainTransaction2.MdiParent = Me
                        MainTransaction2.Panel21.Visible = False
                        MainTransaction2.Panel22.Visible = False
                        MainTransaction2.Panel23.Visible = False
                        ' Set the size of the child form to match the MDI client area
                        MainTransaction2.Width = mdiClient.ClientSize.Width
                        MainTransaction2.Height = mdiClient.ClientSize.Height

                        ' Set the location of the child form to the top-left corner of the MDI client area
                        MainTransaction2.StartPosition = FormStartPosition.Manual
                        MainTransaction2.Location = New Point(0, 0)
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = "POS"
                        Me.Cursor = Cursors.Default
                        '=----------------------------------------end

                    End If

                Else


                    Me.Cursor = Cursors.WaitCursor
                    '----------------------------------------------------------------------------------

                    MainTransaction2.WindowState = FormWindowState.Maximized
                    MainTransaction2.Show()
                    MainTransaction2.TittleHead.Text = "POS"

                    Me.Cursor = Cursors.Default


                End If
            End If
        End If

    End Sub

End Class
End Namespace
