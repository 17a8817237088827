' Drives the main window's sidebar and its start-up work. RefreshSidebar switches the sidebar
' between full and compact layouts and passes that mode to every entry through UpdateSidebarEntry.
' The two paint handlers draw the selected-category highlight and the expand arrows over the
' buttons, reading the same selectedCategory, sidebarCompact and sidebarEntries state. The Load
' handler points each table adapter at Form1's connection string, fills the dataset, sets the
' payment and header labels, and may download helper executables that its completion handlers then
' start elevated. A timer handler splits an amount string into whole and fractional parts, one
' character per tick, and then writes it in words.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Microsoft.Win32
Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter
    ''' <summary>
    ''' Rebuilds the sidebar for the current sidebarCompact mode. It lays out the header buttons,
    ''' restyles every registered entry and the switch and logout buttons, and then sets the panel
    ''' width.
    ''' </summary>
    Private Sub RefreshSidebar()
        ' The tooltip component is created with the sidebar, so it being Nothing means the sidebar
        ' is not built yet and there is nothing to restyle.
        If sidebarTips Is Nothing Then Exit Sub

        ' All three panels are suspended so the many size, dock and text changes cause one layout
        ' pass instead of one per property.
        SideMenuePannel.SuspendLayout()
        SideHeaderPanel.SuspendLayout()
        SideNavigationPanel.SuspendLayout()

        ' The resumes sit in Finally so the panels still lay out if any entry update throws.
        Try
            UpdateDashboardAccess()

            If sidebarCompact Then
                ' In compact mode the header grows by half its height. The two bottom-docked
                ' buttons each take that half, and the toggle fills what is left. For example, a
                ' header height of 48 gives 24-pixel buttons and a 72-pixel header.
                Dim collapsedControlHeight = sidebarHeaderHeight \ 2

                SideHeaderPanel.Padding = Padding.Empty
                SideHeaderPanel.Height = sidebarHeaderHeight + collapsedControlHeight
                SideToggleButton.Dock = DockStyle.Fill
                SideHomeButton.Dock = DockStyle.Bottom
                SideHomeButton.Height = collapsedControlHeight
                ClassicViewButton.Dock = DockStyle.Bottom
                ClassicViewButton.Height = collapsedControlHeight
                ' Compact mode clears the caption and overlays the image so only the icon shows in
                ' the narrow strip.
                ClassicViewButton.Text = String.Empty
                ClassicViewButton.TextImageRelation = TextImageRelation.Overlay
            Else
                SideHeaderPanel.Padding = sidebarHeaderPadding
                SideHeaderPanel.Height = sidebarHeaderHeight
                SideToggleButton.Dock = DockStyle.Left
                SideToggleButton.Width = sidebarToggleWidth
                SideHomeButton.Dock = DockStyle.Right
                SideHomeButton.Width = sidebarHomeWidth
                ClassicViewButton.Dock = DockStyle.Right
                ClassicViewButton.Width = sidebarClassicWidth
                ClassicViewButton.Text = sidebarClassicCaption
                ClassicViewButton.TextImageRelation = TextImageRelation.ImageBeforeText
            End If

            ' The home button is repainted explicitly because PaintSelectedCategory draws its
            ' highlight by hand and depends on sidebarCompact.
            SideHomeButton.Invalidate()
            ' The accessible name describes what the toggle will do next, and the tooltip reuses
            ' it so both stay in step.
            SideToggleButton.AccessibleName = If(sidebarCompact, "Expand sidebar", "Collapse sidebar")
            sidebarTips.SetToolTip(SideToggleButton, SideToggleButton.AccessibleName)

            For Each entry In sidebarEntries.Values
                UpdateSidebarEntry(entry)
            Next

            For Each button In {SideSwitchButton, SideLogoutButton}
                ' These buttons keep their caption in AccessibleName, so expanding the sidebar
                ' restores the text from there.
                button.Text = If(sidebarCompact, "", button.AccessibleName)
                button.Padding = If(sidebarCompact, Padding.Empty, New Padding(8, 0, 2, 0))
                button.TextImageRelation = If(sidebarCompact, TextImageRelation.Overlay, TextImageRelation.ImageBeforeText)
                button.ImageAlign = If(sidebarCompact, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft)
            Next

            ' Compact width is the full width scaled by 66/274. A sidebarWidth of 274 gives 66,
            ' and 220 gives 220*66/274 ≈ 52.99, rounded by CInt to 53.
            SideMenuePannel.Width = If(sidebarCompact, CInt(sidebarWidth * 66 / 274), sidebarWidth)
        Finally
            SideNavigationPanel.ResumeLayout(True)
            SideMenuePannel.ResumeLayout(True)
            SideHeaderPanel.ResumeLayout(True)
        End Try
    End Sub
    ''' <summary>
    ''' Resizes the first visible MainTransaction2 child to cover the whole MDI client area. Single
    ''' throws unless the form holds exactly one MdiClient.
    ''' </summary>
    Private Sub FitOpenTransaction()
        Dim child = Me.MdiChildren.OfType(Of MainTransaction2).FirstOrDefault(Function(candidate) candidate.Visible)
        If child IsNot Nothing Then
            child.Bounds = New Rectangle(Point.Empty, Me.Controls.OfType(Of MdiClient).Single().ClientSize)
        End If
    End Sub
    ''' <summary>
    ''' Applies visibility, enabled state, text, colours and accessibility text to one sidebar
    ''' button from its menu item and the compact and selection state.
    ''' </summary>
    Private Sub UpdateSidebarEntry(entry As SidebarEntry)
        Dim button = entry.Button
        ' An entry is a category when its button is also its Category button. Other entries are
        ' commands inside a group.
        Dim isCategory = button Is entry.Category
        Dim selected = isCategory AndAlso button Is selectedCategory
        Dim isVisible = entry.Item.Available
        ' Category buttons are also disabled while the whole menu strip is disabled, so the
        ' sidebar cannot reach commands the menu blocks.
        Dim isEnabled = entry.Item.Enabled AndAlso (Not isCategory OrElse MenuStrip1.Enabled)

        button.Visible = isVisible
        button.Enabled = isEnabled

        If isCategory Then
            ' Compact categories without a light icon show the first letter of the caption with
            ' mnemonic ampersands removed, so "&Accounts" becomes "A". Those with an icon show no
            ' text.
            button.Text = If(sidebarCompact,
                If(entry.LightIcon Is Nothing, Strings.Left(entry.Caption.Replace("&", ""), 1), ""),
                entry.Caption)
            button.Image = If(selected, entry.SelectedIcon, entry.LightIcon)
            button.Padding = If(sidebarCompact, Padding.Empty, entry.Insets)
            button.TextImageRelation = If(sidebarCompact, TextImageRelation.Overlay, TextImageRelation.ImageBeforeText)
            button.TextAlign = If(sidebarCompact, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft)
            button.ImageAlign = If(sidebarCompact, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft)
            button.ForeColor = Color.White
            button.BackColor = Color.Transparent
            ' The selected category gets transparent hover and press colours so the painted
            ' highlight is not covered by the flat-style colours.
            button.FlatAppearance.MouseOverBackColor = If(selected, Color.Transparent, Color.FromArgb(111, 31, 74))
            button.FlatAppearance.MouseDownBackColor = If(selected, Color.Transparent, Color.FromArgb(126, 39, 84))
        Else
            button.Text = entry.Caption
            ' Commands mark the current selectedCommand with a solid background instead of a
            ' painted highlight.
            button.BackColor = If(button Is selectedCommand,
                Color.FromArgb(122, 39, 83),
                Color.Transparent)
        End If

        If entry.GroupPanel IsNot Nothing Then
            ' A group's child panel shows only when the entry is expanded, visible and enabled and
            ' the sidebar is not compact, so collapsing the sidebar hides every open group.
            entry.GroupPanel.Visible = entry.Expanded AndAlso isVisible AndAlso isEnabled AndAlso Not sidebarCompact
        End If
        ' Only entries whose menu item has sub-items report an expanded or collapsed state to
        ' accessibility tools. In compact mode they always report collapsed, matching the hidden
        ' group panel.
        If entry.Item.DropDownItems.Count > 0 Then
            button.AccessibleDescription = If(entry.Expanded AndAlso Not sidebarCompact, "Expanded", "Collapsed")
        Else
            button.AccessibleDescription = Nothing
        End If
        button.Invalidate()
    End Sub
    ''' <summary>
    ''' Draws a rounded gradient highlight, then the image and the text, over the button when it is
    ''' the selected category and enabled. Other buttons are left to normal painting.
    ''' </summary>
    Private Sub PaintSelectedCategory(sender As Object, e As PaintEventArgs) Handles SideHomeButton.Paint
        Dim button = DirectCast(sender, Button)
        If Not (button Is selectedCategory AndAlso button.Enabled) Then
            Exit Sub
        End If

        ' The highlight leaves one pixel at the right and two at the top and bottom. For a 200x40
        ' button with a 15-pixel font this gives arcWidth 199, arcHeight 36 and radius 15.
        Dim arcWidth = button.Width - 1
        Dim arcHeight = button.Height - 4
        Dim radius = Math.Min(button.Font.Height, Math.Min(arcWidth, arcHeight))
        ' Below 2 pixels the arcs would collapse, so very small buttons get no highlight.
        If radius < 2 Then Exit Sub

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Dim sidebarBg = Color.FromArgb(188, 31, 83)
        Dim sidebarAccent = Color.FromArgb(198, 62, 109)
        Using path As New GraphicsPath()
            Using brush As New LinearGradientBrush(button.ClientRectangle,
                                                   sidebarBg,
                                                   sidebarAccent,
                                                   LinearGradientMode.Vertical)
                ' A three-stop blend dips slightly darker at 45% between the top and bottom
                ' colours.
                brush.InterpolationColors = New ColorBlend With {
                    .Colors = New Color() {sidebarBg,
                                           Color.FromArgb(182, 30, 82),
                                           sidebarAccent},
                    .Positions = New Single() {0, 0.45F, 1}}
                ' Each AddArc uses a square of side radius, so the corner curve is half of radius.
                ' The four arcs run clockwise from top-left, and CloseFigure joins them into one
                ' shape.
                path.AddArc(0, 2, radius, radius, 180, 90)
                path.AddArc(arcWidth - radius, 2, radius, radius, 270, 90)
                path.AddArc(arcWidth - radius, arcHeight + 2 - radius, radius, radius, 0, 90)
                path.AddArc(0, arcHeight + 2 - radius, radius, radius, 90, 90)
                path.CloseFigure()
                e.Graphics.FillPath(brush, path)
            End Using
        End Using

        ' The image and text are drawn by hand because the filled path covers what the button
        ' painted itself. The text starts after the left padding and the image width.
        Dim textOffset = button.Padding.Left
        If button.Image IsNot Nothing Then
            Dim imageLeft = If(button.ImageAlign = ContentAlignment.MiddleCenter,
                (button.Width - button.Image.Width) \ 2,
                textOffset)
            ' DrawImageUnscaled keeps the icon at its natural size and centres it vertically.
            e.Graphics.DrawImageUnscaled(button.Image, imageLeft, (button.Height - button.Image.Height) \ 2)
            textOffset += button.Image.Width
        End If
        ' A compact category without an icon shows only its initial letter, so that letter is
        ' centred in the whole button.
        If sidebarCompact AndAlso button.Image Is Nothing Then
            TextRenderer.DrawText(e.Graphics,
                                  button.Text,
                                  button.Font,
                                  button.ClientRectangle,
                                  button.ForeColor,
                                  TextFormatFlags.HorizontalCenter Or
                                  TextFormatFlags.VerticalCenter)
        ElseIf button.Text.Length > 0 Then
            ' Otherwise the text fills the rest of the width, shortened with an ellipsis on one
            ' line. Math.Max keeps the width from going negative on narrow buttons.
            TextRenderer.DrawText(e.Graphics,
                                  button.Text,
                                  button.Font,
                                  New Rectangle(textOffset, 0, Math.Max(0, button.Width - textOffset - button.Padding.Right), button.Height),
                                  button.ForeColor,
                                  TextFormatFlags.EndEllipsis Or
                                  TextFormatFlags.SingleLine Or
                                  TextFormatFlags.VerticalCenter Or
                                  TextFormatFlags.NoPadding)
        End If
        ' Because the button's own painting is covered, the keyboard focus rectangle is redrawn
        ' inset by 6 pixels.
        If button.Focused AndAlso ShowFocusCues Then
            ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(button.ClientRectangle, -6, -6))
        End If
    End Sub
    ''' <summary>
    ''' Draws a chevron near the right edge of buttons whose menu item has sub-items. It has no
    ''' Handles clause, so it must be attached to each button, and each button must be a key in
    ''' sidebarEntries or the lookup throws.
    ''' </summary>
    Private Sub PaintSidebarArrow(sender As Object, e As PaintEventArgs)
        Dim button = DirectCast(sender, Button)
        Dim entry = sidebarEntries(button)
        ' Skipped in compact mode and for items without sub-items. Also skipped for a category
        ' that is neither selected nor expanded, which leaves the plain category row without an
        ' arrow.
        If Not (entry.Item.HasDropDownItems AndAlso Not sidebarCompact) OrElse
            (button Is entry.Category AndAlso button IsNot selectedCategory AndAlso Not entry.Expanded) Then
            Exit Sub
        End If

        ' The arrow scales with the font but never goes below 3 pixels. A 16-pixel font gives size
        ' 4, placed 16 pixels in from the right edge at half height.
        Dim arrowSize = Math.Max(3, button.Font.Height \ 4)
        Dim arrowX = button.Width - 4 * arrowSize
        Dim arrowY = button.Height \ 2
        ' Expanded entries get a downward V, with the middle point lower. Collapsed entries get a
        ' right-pointing chevron, with the middle point further right.
        Dim pointers = If(entry.Expanded,
            {New Point(arrowX - arrowSize, arrowY - 2), New Point(arrowX, arrowY + 2), New Point(arrowX + arrowSize, arrowY - 2)},
            {New Point(arrowX - 2, arrowY - arrowSize), New Point(arrowX + 2, arrowY), New Point(arrowX - 2, arrowY + arrowSize)})
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Using pen As New Pen(button.ForeColor, 1.3F)
            e.Graphics.DrawLines(pen, pointers)
        End Using
    End Sub
    ''' <summary>
    ''' Forwards to the menu's switch-user item so the sidebar uses the same handler, and only when
    ''' that item is available and enabled.
    ''' </summary>
    Private Sub SwitchSidebarUser(sender As Object, e As EventArgs) Handles SideSwitchButton.Click
        If SwitchUserToolStripMenuItem.Available AndAlso SwitchUserToolStripMenuItem.Enabled Then
            SwitchUserToolStripMenuItem.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation with No as the default button, so pressing Enter does not close the
    ''' main form.
    ''' </summary>
    Private Sub LogoutFromSidebar(sender As Object, e As EventArgs) Handles SideLogoutButton.Click
        If MessageBox.Show(Me,
                           "Log out and close DordaFen?",
                           "Log out",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Start-up sequence for the main form. Each adapter's connection string must be set from Form1
    ''' before its Fill, and later steps read the labels and bound controls filled here.
    ''' </summary>
    Private Sub MdiMainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Overwrites the current user's short date format with day/month/year for the whole
        ' Windows session, not only this program.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        PCNameTxt.Text = My.Computer.Name
        FTP_TblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        FTP_TblTableAdapter.Fill(DordaFenDBDataSet.FTP_Tbl)
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UsrPrmissTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        DataEntryUpdTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UsrPrmissTableAdapter.Fill(DordaFenDBDataSet.UsrPrmiss)
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL)
        DataEntryUpdTableAdapter.Fill(DordaFenDBDataSet.DataEntryUpd)
        PaymentFileTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        PaymentFileTBLTableAdapter.Fill(DordaFenDBDataSet.PaymentFileTBL)
        ' Only pending or discontinued payments are kept. They are sorted by the third column so
        ' that after MoveFirst the current row holds the earliest date in that column.
        PaymentFileTBLBindingSource.Filter = "PaymentStatus = 'Pending' OR PaymentStatus = 'Discontinued'"
        PaymentFileTBLDataGridView.Sort(PaymentFileTBLDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If PaymentFileTBLDataGridView.RowCount <> 0 Then
            PaymentFileTBLBindingSource.MoveFirst()
            ' Columns 2, 4 and 6 are compared in turn, and each later match overwrites the label.
            ' If today has passed only the column 2 date, the label reads "Notification". If it
            ' has also passed the column 6 date, it reads "Block".
            If Today.Date >= CDate(PaymentFileTBLDataGridView.CurrentRow.Cells(2).Value).Date Then
                PayMessageLBL.Text = "Notification"
            End If
            If Today.Date >= CDate(PaymentFileTBLDataGridView.CurrentRow.Cells(4).Value).Date Then
                PayMessageLBL.Text = "Warning"
            End If
            If Today.Date >= CDate(PaymentFileTBLDataGridView.CurrentRow.Cells(6).Value).Date Then
                PayMessageLBL.Text = "Block"
            End If
        End If


        branchlbl.Text = Login02.BranchCombo.Text
        ' In cloud mode the server label is fixed. Otherwise the first line of ServerName.dll in
        ' the program folder is shown.
        If Form1.ConTypeText.Text = "DordaFen Cloud" Then
            ServerLink.Text = "DordaFen Cloud"
        Else


            Dim Pth2 As String = My.Application.Info.DirectoryPath
            Dim Path2 As String = Pth2 & "\ServerName.dll"
            Dim fileReader2 As String
            Dim Fs2 As System.IO.StreamReader
            ' The file is read as plain text. OpenTextFileReader throws if it is missing, and
            ' ReadLine yields Nothing for an empty file.
            Fs2 = My.Computer.FileSystem.OpenTextFileReader(Path2)
            fileReader2 = Fs2.ReadLine
            ServerLink.Text = fileReader2
            Fs2.Close()
        End If

        Dim Pth As String = My.Application.Info.DirectoryPath
        ' The company name is the first line of Company.dll in the program folder and is used
        ' later in the window title.
        Dim Path As String = Pth & "\Company.dll"
        Dim fileReader As String
        Dim Fs As System.IO.StreamReader
        Fs = My.Computer.FileSystem.OpenTextFileReader(Path)
        fileReader = Fs.ReadLine()
        CompanyLbl.Text = fileReader
        Fs.Close()
        ' The filter is set before StatusTextBox is read. The three blocks below repeat one
        ' pattern with a different update name, executable and completion handler.
        DataEntryUpdBindingSource.Filter = "UpdName = 'Update Total Cost Value'"
        If StatusTextBox.Text = "No" Then
            Dim online As Boolean
            Try
                ' A successful ping to a public host marks the machine as online. Any exception
                ' raised before that is reported as no connection, and any raised after it shows
                ' its own message.
                If My.Computer.Network.Ping("www.google.com") Then
                    online = True
                    Dim localPath = My.Application.Info.DirectoryPath
                    Dim fileName As String = localPath + "\UpdateTransactions001.exe"
                    Dim MyProcess() As Process = Process.GetProcessesByName("UpdateTransactions001")
                    ' Running copies of the helper are killed first so the download can overwrite
                    ' its executable.
                    For Each myp As Process In MyProcess
                        myp.Kill()
                    Next
                    Cursor = Cursors.WaitCursor
                    Dim WebClient As New System.Net.WebClient()
                    Dim downloadUri As New System.Uri("https://downloads.example/erp/tools/UpdateTransactions001.exe")
                    Dim strFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                    ' fileName is already an absolute path, and Path.Combine returns a rooted
                    ' second argument unchanged. The file is therefore saved in the program
                    ' folder, where webclient_DownloadDataCompleted2 expects it.
                    Dim localFile As String = System.IO.Path.Combine(strFolder, fileName)
                    Dim localFileInfo As New FileInfo(localFile)
                    If Not Directory.Exists(localFileInfo.Directory.FullName) Then
                        Directory.CreateDirectory(localFileInfo.Directory.FullName)
                    End If
                    AddHandler WebClient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted2
                    ' The download runs asynchronously, so its errors reach the completion
                    ' handler's e.Error, not this Catch, and Load continues at once.
                    WebClient.DownloadFileAsync(downloadUri, localFile)
                End If
            Catch ex As Exception
                MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            End Try

        End If

        DataEntryUpdBindingSource.Filter = "UpdName = 'Update AccountSpecification'"
        If StatusTextBox.Text = "No" Then
            Dim online As Boolean
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    online = True
                    Dim localPath = My.Application.Info.DirectoryPath
                    Dim fileName As String = localPath + "\AccountSpecificationFix.exe"
                    Dim MyProcess() As Process = Process.GetProcessesByName("AccountSpecificationFix")
                    For Each myp As Process In MyProcess
                        myp.Kill()
                    Next
                    Cursor = Cursors.WaitCursor
                    Dim WebClient As New System.Net.WebClient()
                    Dim downloadUri As New System.Uri("https://downloads.example/erp/tools/AccountSpecificationFix.exe")
                    Dim strFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                    Dim localFile As String = System.IO.Path.Combine(strFolder, fileName)
                    Dim localFileInfo As New FileInfo(localFile)
                    If Not Directory.Exists(localFileInfo.Directory.FullName) Then
                        Directory.CreateDirectory(localFileInfo.Directory.FullName)
                    End If
                    AddHandler WebClient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted3
                    WebClient.DownloadFileAsync(downloadUri, localFile)
                End If
            Catch ex As Exception
                MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            End Try

        End If

        DataEntryUpdBindingSource.Filter = "UpdName = 'TransactionUpdV2'"
        If StatusTextBox.Text = "No" Then
            Dim online As Boolean
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    online = True
                    Dim localPath = My.Application.Info.DirectoryPath
                    Dim fileName As String = localPath + "\TransactionUpdV2.exe"
                    Dim MyProcess() As Process = Process.GetProcessesByName("TransactionUpdV2")
                    For Each myp As Process In MyProcess
                        myp.Kill()
                    Next
                    Cursor = Cursors.WaitCursor
                    Dim WebClient As New System.Net.WebClient()
                    Dim downloadUri As New System.Uri("https://downloads.example/erp/tools/TransactionUpdV2.exe")
                    Dim strFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                    Dim localFile As String = System.IO.Path.Combine(strFolder, fileName)
                    Dim localFileInfo As New FileInfo(localFile)
                    If Not Directory.Exists(localFileInfo.Directory.FullName) Then
                        Directory.CreateDirectory(localFileInfo.Directory.FullName)
                    End If
                    AddHandler WebClient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted4
                    WebClient.DownloadFileAsync(downloadUri, localFile)
                End If
            Catch ex As Exception
                MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            End Try

        End If


        ' Single quotes in the branch name are doubled for the filter expression, so O'Neil
        ' becomes 'O''Neil'.
        CompanyTBLBindingSource.Filter = "ComBranch = '" + branchlbl.Text.Replace("'", "''") + "'"
        LoginAcivitySaveTimer.Enabled = True
        ' The backup button's click handler is called directly to run a backup at every start-up.
        AutoBackupBtn_Click(sender, e)
        ItemSearchModeComboBox.Text = "Item Name Search"
        Me.Text = Form1.SoftNameLbl.Text + ",     " + "Financial Year : " + ComFinancialYearStartDateTimePicker.Value + " To " + ComFinancialYearEndDateTimePicker.Value + ",     " + "Company : " + CompanyLbl.Text + ",     " + "Branch : " + branchlbl.Text
        ' An empty basic-settings field opens the BasicSettings form first. Otherwise a "Free"
        ' permission opens Training. Any other case opens no child form.
        If CompBasicSettingsTextBox.Text = "" Then
            BasicSettings.MdiParent = Me
            BasicSettings.Show()
        ElseIf Login02.PermissionLBL.Text = "Free" Then
            Training.MdiParent = Me
            Training.Show()
        End If
    End Sub
    ''' <summary>
    ''' Restores the cursor set before the download. If the download failed or was cancelled it does
    ''' nothing more. Otherwise it starts the helper through the shell with the runas verb, which
    ''' asks for elevation.
    ''' </summary>
    Private Sub webclient_DownloadDataCompleted2(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        Cursor = Cursors.Default
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub
        Dim localPath = My.Application.Info.DirectoryPath
        Dim exe_path = localPath + "\UpdateTransactions001.exe"
        Dim proc As New ProcessStartInfo()
        With proc
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = exe_path
        End With
        Dim myproc = Process.Start(proc)
    End Sub
    ''' <summary>
    ''' Same completion steps as webclient_DownloadDataCompleted2, for the account specification
    ''' helper.
    ''' </summary>
    Private Sub webclient_DownloadDataCompleted3(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        Cursor = Cursors.Default
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub
        Dim localPath = My.Application.Info.DirectoryPath
        Dim exe_path = localPath + "\AccountSpecificationFix.exe"
        Dim proc As New ProcessStartInfo()
        With proc
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = exe_path
        End With
        Dim myproc = Process.Start(proc)
    End Sub
    ''' <summary>
    ''' Same completion steps as webclient_DownloadDataCompleted2, for the TransactionUpdV2 helper.
    ''' </summary>
    Private Sub webclient_DownloadDataCompleted4(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        Cursor = Cursors.Default
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub
        Dim localPath = My.Application.Info.DirectoryPath
        Dim exe_path = localPath + "\TransactionUpdV2.exe"
        Dim proc As New ProcessStartInfo()
        With proc
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = exe_path
        End With
        Dim myproc = Process.Start(proc)
    End Sub
    ''' <summary>
    ''' Takes one character off the front of FullAmtTxt per tick. Characters before the first "."
    ''' are appended to MajorTxt, and those after it to MinorTxt. MajorTxt, MinorTxt and finddot are
    ''' only appended to or set, so they must be empty and not "YES" when the timer is started.
    ''' </summary>
    Private Sub inwordsseperatetimer_Tick(sender As Object, e As EventArgs) Handles inwordsseperatetimer.Tick
        If FullAmtTxt.Text <> "" Then
            ' LenTextBox holds the remaining length minus one, so Strings.Right keeps everything
            ' except the first character. For "12.50" the tick takes "1" and leaves "2.50".
            LenTextBox.Text = Len(FullAmtTxt.Text)
            LenTextBox.Text = Val(LenTextBox.Text) - 1
            Dim In_Th As String
            In_Th = FullAmtTxt.Text
            LoadLetterTxt.Text = Strings.Left(In_Th, 1)
            Dim Inth2 As String
            Inth2 = FullAmtTxt.Text
            RightTextBox.Text = Strings.Right(Inth2, Val(LenTextBox.Text))
            FullAmtTxt.Text = RightTextBox.Text
            ' The dot itself is never stored. It only sets finddot, so "12.50" ends as Major "12"
            ' and Minor "50" after five ticks.
            If LoadLetterTxt.Text <> "." Then
                If finddot.Text = "YES" Then
                    MinorTxt.Text = MinorTxt.Text + LoadLetterTxt.Text
                Else
                    MajorTxt.Text = MajorTxt.Text + LoadLetterTxt.Text
                End If
            End If
            If LoadLetterTxt.Text = "." Then
                finddot.Text = "YES"
            End If

            ' Once the input is used up the timer stops and the parts are converted to words.
            If FullAmtTxt.Text = "" Then
                inwordsseperatetimer.Enabled = False
                '/////////////// Major Converting
                If MajorTxt.Text = String.Empty Then
                    InWordsMajorTxt.Text = String.Empty
                    Exit Sub
                End If
                ' The string is converted implicitly to Long, which throws if MajorTxt holds
                ' anything other than a whole number.
                Dim l As Long = MajorTxt.Text
                ' Only the "International" and "Asian" modes set the words. Any other mode leaves
                ' the previous text in InWordsMajorTxt.
                If ComCurrencyModeTextBox.Text = "International" Then ' Internatioal Number System
                    Dim obj As New Converter(l, Converter.ConvertStyle.English)
                    InWordsMajorTxt.Text = obj.Convert()
                End If
                If ComCurrencyModeTextBox.Text = "Asian" Then
                    Dim obj2 As New Converter(l, Converter.ConvertStyle.Asian)
                    InWordsMajorTxt.Text = obj2.Convert()
                End If

                '///////////// Minor Converting
                If Val(MinorTxt.Text) > 0 Then
                    If MinorTxt.Text = String.Empty Then
                        InWordsMinor.Text = String.Empty
                        Exit Sub
                    End If
                    Dim m As Long = MinorTxt.Text
                    If ComCurrencyModeTextBox.Text = "International" Then ' Internatioal Number System
                        Dim obj3 As New Converter(m, Converter.ConvertStyle.English)
                        InWordsMinor.Text = obj3.Convert()
                    End If
                    If ComCurrencyModeTextBox.Text = "Asian" Then
                        Dim obj4 As New Converter(m, Converter.ConvertStyle.Asian)
                        InWordsMinor.Text = obj4.Convert()
                    End If
                End If
                ' A fractional part of zero, such as "00", gives Val 0, so the sentence leaves out
                ' the minor currency. "12.50" gives "<words for 12> <major> And <words for 50>
                ' <minor> Only".
                If Val(MinorTxt.Text) > 0 Then
                    InWords.Text = InWordsMajorTxt.Text + " " + ComMajorCurTextBox.Text + " And " + InWordsMinor.Text + " " + ComMinorCurTextBox.Text + " Only"
                Else

                    InWords.Text = InWordsMajorTxt.Text + " " + ComMajorCurTextBox.Text + " Only"
                End If
            End If
        End If
    End Sub

End Class
End Namespace
