' Sets up the kitchen order taking form and holds its save, refresh and layout handlers. At load
' it points each table adapter at the connection string in Form1.DTConText before filling the
' shared DordaFenDBDataSet. It then shows only enabled categories, reads two permission values for
' the signed-in user, and lists installed printers in four combo boxes. Last, it restores each
' section's template text, printer and enabled flag from one-line files in the application folder.
' Tab headers are shrunk out of sight, so pages change only when code sets SelectedTab, and
' CenterPanel runs last so panels are centred against the final client size.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As DataGridViewTextBoxColumn
    Friend WithEvents CategorySettingsTab As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents SectionsTBLBindingSource4 As BindingSource
    Friend WithEvents Button1 As Button
    Friend WithEvents CategorySettingsBtn As Button
    Friend WithEvents CategorySaveBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn485 As DataGridViewTextBoxColumn
    Friend WithEvents CategorySort As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As DataGridViewTextBoxColumn
    Friend WithEvents CategorySection As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As DataGridViewTextBoxColumn
    Friend WithEvents IsEnable As DataGridViewCheckBoxColumn
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    ''' <summary>
    ''' Both permission boxes hold the raw PView text that LoadPermissions fetches; an empty value
    ''' means no matching permission row was found.
    ''' </summary>
    Friend WithEvents CancelOrderPerText As TextBox
    Friend WithEvents TableShifPerTxt As TextBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents ClearBtn As Button
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents Panel14 As Panel
    Friend WithEvents SerchBtn As Button

    ''' <summary>
    ''' Looks up the PView value for the user named in MdiMainFrm.UserLBL and the given voucher
    ''' name, and returns it as text. If several rows match, ExecuteScalar keeps only the first
    ''' column of the first row. A missing row or a NULL column both give an empty string, so
    ''' callers cannot tell the two apart.
    ''' </summary>
    Private Function CheckPermission(ByVal voucherName As String) As String
        Dim conStr As String = Form1.DTConText.Text
        Dim query As String = "
            SELECT PView
            FROM UsrPrmiss
            WHERE PerUserName = @Username
              AND PVoucher = @PVoucher
        "
        ' Each call opens and disposes its own connection, so the two calls in LoadPermissions
        ' make two separate round trips.
        Using con As New SqlConnection(conStr)
            Using cmd As New SqlCommand(query, con)
                ' The user name and voucher are bound as parameters rather than joined into the
                ' SQL text.
                cmd.Parameters.AddWithValue("@Username", MdiMainFrm.UserLBL.Text)
                cmd.Parameters.AddWithValue("@PVoucher", voucherName)
                con.Open()
                Dim result = cmd.ExecuteScalar()
                If result Is Nothing OrElse result Is DBNull.Value Then
                    Return ""
                Else
                    Return result.ToString()
                End If
            End Using
        End Using
    End Function

    Private Sub LoadPermissions()
        ' Must run after Form1.DTConText holds a working connection string, because
        ' CheckPermission builds its connection from that text.
        TableShifPerTxt.Text = CheckPermission("KOT Table Shifting")
        CancelOrderPerText.Text = CheckPermission("KOT Cancel Order")
    End Sub

    ''' <summary>
    ''' Uses integer division, so an odd leftover width is rounded down, and a panel wider than its
    ''' host gets a negative offset. For example, a client width of 1000 and a Panel1 width of 600
    ''' give a Left of (1000 - 600) \ 2 = 200.
    ''' </summary>
    Private Sub CenterPanel()
        ' ITEM GRP CENTER
        Panel1.Left = (Me.ClientSize.Width - Panel1.Width) \ 2
        Panel1.Top = (Me.ClientSize.Height - Panel1.Height) \ 2

        ' KOT Settings Panel 
        KOTSettingsPnl.Left = (Me.ClientSize.Width - KOTSettingsPnl.Width) \ 2
        KOTSettingsPnl.Top = (Me.ClientSize.Height - KOTSettingsPnl.Height) \ 2

        'Import Btn
        BtninsidePnl.Left = (ImportPNL.ClientSize.Width - BtninsidePnl.Width) \ 2
        BtninsidePnl.Top = (ImportPNL.ClientSize.Height - BtninsidePnl.Height) \ 2

        ' Panel Place btn
        OrderCancelledBtn.Left = (UpdstatusPnl.ClientSize.Width - OrderCancelledBtn.Width) \ 2
        OrderCancelledBtn.Top = (UpdstatusPnl.ClientSize.Height - OrderCancelledBtn.Height) \ 2
    End Sub

    ''' <summary>
    ''' Gives each category row a background from a fixed cycle of 30 colours, picked by row index
    ''' modulo 30. Row 30 therefore wraps back to DarkBlue. The new-row placeholder keeps its
    ''' default style.
    ''' </summary>
    Private Sub ColorRows()
        Dim rowColors() As Color = {
        Color.DarkBlue, Color.LightYellow, Color.DarkGreen, Color.LightPink, Color.Navy,
        Color.LightGreen, Color.Brown, Color.LightBlue, Color.DarkRed, Color.Khaki,
        Color.Teal, Color.LightSalmon, Color.DarkMagenta, Color.Turquoise, Color.DarkOrange,
        Color.Plum, Color.Black, Color.Gold, Color.Purple, Color.PaleGreen,
        Color.Maroon, Color.Aquamarine, Color.Olive, Color.MistyRose, Color.SlateBlue,
        Color.LemonChiffon, Color.DarkCyan, Color.Bisque, Color.Indigo, Color.LightCoral
    }

        Dim totalRows = CategoryHeadDataGridView.Rows.Count - 1

        For i As Integer = 0 To totalRows
            If Not CategoryHeadDataGridView.Rows(i).IsNewRow Then
                Dim bgColor As Color = rowColors(i Mod rowColors.Length)

                With CategoryHeadDataGridView.Rows(i).DefaultCellStyle
                    .BackColor = bgColor

                    ' Weighted brightness of the background picks a readable text colour. DarkBlue
                    ' (0,0,139) gives 139 × 0.114 ≈ 15.8, which is below 128, so the text is
                    ' white. LightYellow (255,255,224) gives about 76.2 + 149.7 + 25.5 ≈ 251.5, so
                    ' the text is black.
                    Dim luminance As Double = bgColor.R * 0.299 + bgColor.G * 0.587 + bgColor.B * 0.114
                    If luminance < 128 Then
                        .ForeColor = Color.White
                    Else
                        .ForeColor = Color.Black
                    End If

                    ' The selection colours are set to the normal colours, so selecting a row does
                    ' not hide its category colour.
                    .SelectionBackColor = bgColor
                    .SelectionForeColor = .ForeColor
                End With
            End If
        Next
    End Sub

    Private Sub KOT_OrderSectionHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles KOT_OrderSectionHeadBindingNavigatorSaveItem.Click
        ' Validate commits any edit still open in a control, and EndEdit pushes the binding
        ' source's current row into the dataset. Without these two steps UpdateAll would not see
        ' the last typed change. UpdateAll then writes every changed table in the dataset through
        ' TableAdapterManager.
        Me.Validate()
        Me.KOT_OrderSectionHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub KOT_OrderTaking_Load(sender As Object, e As EventArgs)
        ' Each adapter's connection string is replaced before its Fill call, so every query runs
        ' against the database named in Form1.DTConText rather than a built-in default.
        SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)

        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

        CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        ' Only rows whose IsEnable text is exactly 'Enable' stay visible in the grid. Rows are
        ' then sorted ascending by the grid's second column (index 1).
        CategoryHeadBindingSource.Filter = "IsEnable ='Enable'"
        CategoryHeadDataGridView.Sort(CategoryHeadDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledger rows whose type is "Employee" are loaded into LedgerHeadTbl.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Employee")

        LoadPermissions()

        Dim comboBoxes() As ComboBox = {Section1Printer, Section2Printer, Section3Printer, Section4Printer}

        ' Each printer box is cleared before it is filled, so loading again does not add duplicate
        ' names. BeginUpdate and EndUpdate hold back repainting until the list is complete.
        For Each cmb As ComboBox In comboBoxes
            cmb.BeginUpdate()
            cmb.Items.Clear()

            For Each printer As String In PrinterSettings.InstalledPrinters
                cmb.Items.Add(printer)
            Next
            cmb.EndUpdate()
        Next

        Dim locationPath As String
        Dim textPath As String
        Dim fileConent As StreamReader
        Dim fileText As String

        'Section1Template
        On Error GoTo L0
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section1Template.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section1.Text = fileText
        fileConent.Close()
L0:
        ' On Error GoTo -1 clears the current error state. This lets the next On Error GoTo catch
        ' a fresh failure instead of the procedure staying in handler mode.
        On Error GoTo -1

        'Section1Printer
        On Error GoTo L1
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section1Printer.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section1Printer.Text = fileText
        fileConent.Close()
L1:
        On Error GoTo -1

        'Section2Template
        On Error GoTo L2
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section2Template.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section2.Text = fileText
        fileConent.Close()
L2:
        On Error GoTo -1

        'Section2Printer
        On Error GoTo L3
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section2Printer.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section2Printer.Text = fileText
        fileConent.Close()
L3:
        On Error GoTo -1

        'Section3Template
        On Error GoTo L4
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section3Template.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section3.Text = fileText
        fileConent.Close()
L4:
        On Error GoTo -1

        'Section3Printer
        On Error GoTo L5
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section3Printer.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section3Printer.Text = fileText
        fileConent.Close()
L5:
        On Error GoTo -1

        'Section4Template
        On Error GoTo L6
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section4Template.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section4.Text = fileText
        fileConent.Close()
L6:
        On Error GoTo -1

        'Section4Printer
        On Error GoTo L7
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\Section4Printer.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        Section4Printer.Text = fileText
        fileConent.Close()
L7:
        On Error GoTo -1

        'SectionChk1
        On Error GoTo L8
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\SectionChk1.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        ' Only the exact text "Enable" ticks the box. Any other first line, including an empty
        ' file where ReadLine returns Nothing, clears the check.
        If fileText = "Enable" Then
            SectionChk1.Checked = True
        Else
            SectionChk1.Checked = False
        End If
        fileConent.Close()
L8:
        On Error GoTo -1

        'SectionChk2
        On Error GoTo L9
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\SectionChk2.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        If fileText = "Enable" Then
            SectionChk2.Checked = True
        Else
            SectionChk2.Checked = False
        End If
        fileConent.Close()
L9:
        On Error GoTo -1

        'SectionChk3
        On Error GoTo L10
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\SectionChk3.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        If fileText = "Enable" Then
            SectionChk3.Checked = True
        Else
            SectionChk3.Checked = False
        End If
        fileConent.Close()
L10:
        On Error GoTo -1

        'SectionChk4
        On Error GoTo L11
        locationPath = My.Application.Info.DirectoryPath
        textPath = locationPath & "\SectionChk4.dll"
        fileConent = My.Computer.FileSystem.OpenTextFileReader(textPath)
        fileText = fileConent.ReadLine
        If fileText = "Enable" Then
            SectionChk4.Checked = True
        Else
            SectionChk4.Checked = False
        End If
        fileConent.Close()
L11:

        ' ✅ Disable tab headers for Clean UI
        TabControl1.Appearance = TabAppearance.FlatButtons
        TabControl1.ItemSize = New Size(0, 1)
        TabControl1.SizeMode = TabSizeMode.Fixed

        TabControl2.Appearance = TabAppearance.FlatButtons
        TabControl2.ItemSize = New Size(0, 1)
        TabControl2.SizeMode = TabSizeMode.Fixed

        TabControl3.Appearance = TabAppearance.FlatButtons
        TabControl3.ItemSize = New Size(0, 1)
        TabControl3.SizeMode = TabSizeMode.Fixed

        ' Centring runs after the tab layout changes so that it uses the form's final client size.
        TabControl1.SelectedTab = HomeTab
        CenterPanel()

    End Sub

    ''' <summary>
    ''' Fills KOT_OrderSectionHead using the order type, branch and location typed in the tool
    ''' strip, and replaces the rows currently loaded in that table. Any failure, such as a bad
    ''' connection or input the query rejects, is shown as a message instead of ending the program.
    ''' </summary>
    Private Sub FillByOrderTypeBranchLocationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderTypeBranchLocationToolStripButton.Click
        Try
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeToolStripTextBox.Text, BranchToolStripTextBox.Text, LocationToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Like the three-field filter above, but this one filters by order type and branch only. It
    ''' reads its values from the second set of tool strip boxes, the ones ending in 1.
    ''' </summary>
    Private Sub FillByOrderTypeBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderTypeBranchToolStripButton.Click
        Try
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeToolStripTextBox1.Text, BranchToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
