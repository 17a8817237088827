' Sets up the main MDI window when it loads, and turns an amount into words on a timer. Load
' points each table adapter at the connection string held by Form1, then fills the dataset. It
' sets a payment message from the earliest pending or discontinued payment row and reads the
' server and company names from text files beside the executable. For each tool whose DataEntryUpd
' status reads "No", it downloads that tool and starts it elevated from one of three completion
' handlers. The in-words timer keeps its state in text boxes: it moves FullAmtTxt one character
' per tick into MajorTxt and MinorTxt, and when FullAmtTxt is empty it converts both parts and
' joins them with the currency names.
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents BankPaymetnQRPictureBox As PictureBox
    Friend WithEvents ClientIDLBL As Label
    ''' <summary>
    ''' Load filters this source to pending and discontinued payments, and the grid below shows that
    ''' filtered view.
    ''' </summary>
    Friend WithEvents PaymentFileTBLBindingSource As BindingSource
    Friend WithEvents PaymentFileTBLTableAdapter As DordaFenDBDataSetTableAdapters.PaymentFileTBLTableAdapter
    Friend WithEvents PaymentFileTBLDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn55 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As DataGridViewTextBoxColumn
    Friend WithEvents PayMessageLBL As Label
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents InventoryLedgerPostingTextBox As TextBox

    Private Sub MdiMainFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This writes the per-user Windows short-date setting, so it changes date display for
        ' every program run by this user, not only this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        PCNameTxt.Text = My.Computer.Name
        ' CType throws InvalidCastException for any control that is not an MdiClient, and the
        ' empty Catch skips it, so only the MDI client area is recolored.
        For Each c As Control In Me.Controls
            Try
                Dim m As MdiClient = CType(c, MdiClient)
                m.BackColor = Color.Azure
            Catch exp As Exception
            End Try
        Next
        ' Each Fill uses its adapter's Connection, so the connection string has to be set before
        ' the matching Fill runs.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text
        Me.UsrPrmissTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text
        Me.DataEntryUpdTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text
        UsrPrmissTableAdapter.Fill(DordaFenDBDataSet.UsrPrmiss)
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL)
        DataEntryUpdTableAdapter.Fill(DordaFenDBDataSet.DataEntryUpd)
        Me.PaymentFileTBLTableAdapter.Connection.ConnectionString() = Form1.DTConText.Text
        Me.PaymentFileTBLTableAdapter.Fill(Me.DordaFenDBDataSet.PaymentFileTBL)
        Me.PaymentFileTBLBindingSource.Filter = "PaymentStatus = 'Pending' OR PaymentStatus = 'Discontinued'"
        ' Sorting on column 2 ascending puts the earliest date first, so after MoveFirst the
        ' current row is the payment that falls due soonest.
        PaymentFileTBLDataGridView.Sort(PaymentFileTBLDataGridView.Columns(2), ListSortDirection.Ascending)
        If PaymentFileTBLDataGridView.RowCount <> 0 Then
            PaymentFileTBLBindingSource.MoveFirst()
            ' The three checks run in order and each later match overwrites the label. For
            ' example, if today is on or past the column 2 and column 4 dates but before the
            ' column 6 date, the result is "Warning". If none match, the label keeps its previous
            ' text. Only the first row is checked.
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

        If Form1.ConTypeText.Text = "DordaFen Cloud" Then
            ServerLink.Text = "DordaFen Cloud"
        Else
            Dim lpath As String = My.Application.Info.DirectoryPath
            Dim lfile As String = lpath & "\ServerName.dll"
            ' ServerName.dll is read as plain text and only its first line is used. If the file is
            ' missing, OpenTextFileReader throws out of Load.
            Dim lstreeader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(lfile)
            Dim lline As String = lstreeader.ReadLine
            ServerLink.Text = lline
            lstreeader.Close()
        End If

        Dim CPath As String = My.Application.Info.DirectoryPath
        Dim Cfile As String = CPath & "\Company.dll"
        ' Company.dll is read the same way, and its first line becomes the company name shown in
        ' the title bar.
        Dim Cstreeader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Cfile)
        Dim Cline As String = Cstreeader.ReadLine
        CompanyLbl.Text = Cline
        Cstreeader.Close()

        ' The update blocks follow the same pattern: set the DataEntryUpd filter to one update
        ' name, then act only when StatusTextBox reads "No".
        DataEntryUpdBindingSource.Filter = "UpdName = 'Update Total Cost Value'"
        If StatusTextBox.Text = "No" Then
            Dim online As Boolean
            Try
                ' If there is no network, Ping throws and online stays False, so the Catch shows
                ' the not-connected message. If Ping simply returns False, nothing happens.
                If My.Computer.Network.Ping("www.google.com") Then
                    online = True
                    ' Any running copy is killed first, so Windows does not keep the executable
                    ' locked while the download overwrites it.
                    For Each proc As Process In Process.GetProcessesByName("UpdateTransactions001")
                        proc.Kill()
                    Next
                    Cursor = Cursors.WaitCursor
                    Dim mpath As String = My.Application.Info.DirectoryPath
                    Dim mfile As String = mpath & "\UpdateTransactions001.exe"
                    Dim mserverpath As New Uri("https://updates.example/downloads/erp/tools/UpdateTransactions001.exe")

                    Dim mwebclient As New System.Net.WebClient
                    ' mfile is already an absolute path, so Path.Combine returns it unchanged. The
                    ' download therefore lands at the application-folder path that the completion
                    ' handler later starts.
                    Dim plocal As String = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), mfile))
                    Dim pinfoLocalFIle As New IO.FileInfo(plocal)
                    If Not IO.Directory.Exists(pinfoLocalFIle.Directory.FullName) Then
                        IO.Directory.CreateDirectory(pinfoLocalFIle.Directory.FullName)
                    End If

                    ' Each block registers its own completion handler. The handler restores the
                    ' cursor set to WaitCursor above and launches the matching executable.
                    AddHandler mwebclient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted2
                    mwebclient.DownloadFileAsync(mserverpath, plocal)
                End If
            Catch ex As Exception
                ' An exception after a successful ping shows its own message instead of the
                ' connectivity message.
                MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            End Try
        End If
        DataEntryUpdBindingSource.Filter = "UpdName = 'Update AccountSpecification'"
        If StatusTextBox.Text = "No" Then
            Dim online As Boolean
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    online = True
                    For Each proc As Process In Process.GetProcessesByName("AccountSpecificationFix")
                        proc.Kill()
                    Next
                    Cursor = Cursors.WaitCursor
                    Dim mpath As String = My.Application.Info.DirectoryPath
                    Dim mfile As String = mpath & "\AccountSpecificationFix.exe"
                    Dim mserverpath As New Uri("https://updates.example/downloads/erp/tools/AccountSpecificationFix.exe")

                    Dim mwebclient As New System.Net.WebClient
                    Dim plocal As String = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), mfile))
                    Dim pinfoLocalFIle As New IO.FileInfo(plocal)
                    If Not IO.Directory.Exists(pinfoLocalFIle.Directory.FullName) Then
                        IO.Directory.CreateDirectory(pinfoLocalFIle.Directory.FullName)
                    End If

                    AddHandler mwebclient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted3
                    mwebclient.DownloadFileAsync(mserverpath, plocal)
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
                    For Each proc As Process In Process.GetProcessesByName("TransactionUpdV2")
                        proc.Kill()
                    Next
                    Cursor = Cursors.WaitCursor
                    Dim mpath As String = My.Application.Info.DirectoryPath
                    Dim mfile As String = mpath & "\TransactionUpdV2.exe"
                    Dim mserverpath As New Uri("https://updates.example/downloads/erp/tools/TransactionUpdV2.exe")

                    Dim mwebclient As New System.Net.WebClient
                    Dim plocal As String = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), mfile))
                    Dim pinfoLocalFIle As New IO.FileInfo(plocal)
                    If Not IO.Directory.Exists(pinfoLocalFIle.Directory.FullName) Then
                        IO.Directory.CreateDirectory(pinfoLocalFIle.Directory.FullName)
                    End If

                    AddHandler mwebclient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted4
                    mwebclient.DownloadFileAsync(mserverpath, plocal)
                End If
            Catch ex As Exception
                MsgBox(If(online, ex.Message, "Computer not connected to the internet."))
            End Try
        End If
        ' Single quotes are doubled so that a branch name containing one stays inside the filter
        ' literal. For example, O'Neil becomes 'O''Neil'.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & branchlbl.Text.Replace("'", "''") & "'"
        LoginAcivitySaveTimer.Enabled = True
        ' Calls the backup button's handler directly, so loading the form does the same work as
        ' clicking that button.
        Call AutoBackupBtn_Click(sender, e)
        BackcolorTimer.Enabled = True
        ItemSearchModeComboBox.Text = "Item Name Search"
        ' The two financial-year values are inserted with Visual Basic's default Date-to-String
        ' conversion.
        Me.Text = Form1.SoftNameLbl.Text & ",     Financial Year : " & ComFinancialYearStartDateTimePicker.Value & " To " & ComFinancialYearEndDateTimePicker.Value & ",     Company : " & CompanyLbl.Text & ",     Branch : " & branchlbl.Text
    End Sub
    Private Sub webclient_DownloadDataCompleted2(sender As Object, e As AsyncCompletedEventArgs)
        Cursor = Cursors.Default
        ' A failed or cancelled download exits here, so a partial or missing file is not started.
        ' The cursor has already been reset either way.
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub
        Dim mpath As String = My.Application.Info.DirectoryPath
        Dim mfile As String = mpath & "\UpdateTransactions001.exe"
        Dim startinfo As New ProcessStartInfo
        Dim runprog As New Process
        With startinfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' With UseShellExecute set, the "runas" verb asks Windows to start the program with
            ' elevated rights, which may show a UAC prompt.
            .Verb = "runas"
            .FileName = mfile
        End With
        runprog = Process.Start(startinfo)
    End Sub
    Private Sub webclient_DownloadDataCompleted3(sender As Object, e As AsyncCompletedEventArgs)
        Cursor = Cursors.Default
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub
        Dim mpath As String = My.Application.Info.DirectoryPath
        Dim mfile As String = mpath & "\AccountSpecificationFix.exe"
        Dim startinfo As New ProcessStartInfo
        Dim runprog As New Process
        With startinfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = mfile
        End With
        runprog = Process.Start(startinfo)
    End Sub
    Private Sub webclient_DownloadDataCompleted4(sender As Object, e As AsyncCompletedEventArgs)
        Cursor = Cursors.Default
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub
        Dim mpath As String = My.Application.Info.DirectoryPath
        Dim mfile As String = mpath & "\TransactionUpdV2.exe"
        Dim startinfo As New ProcessStartInfo
        Dim runprog As New Process
        With startinfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
            .FileName = mfile
        End With
        runprog = Process.Start(startinfo)
    End Sub

    ''' <summary>
    ''' Each tick removes the first character of FullAmtTxt. Digits go to MajorTxt until a "." sets
    ''' finddot to "YES", and digits after that go to MinorTxt. Because these fields are appended to
    ''' across ticks, MajorTxt and MinorTxt must start empty and finddot must not be "YES" when the
    ''' timer is enabled.
    ''' </summary>
    Private Sub inwordsseperatetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inwordsseperatetimer.Tick
        If Me.FullAmtTxt.Text <> "" Then
            LenTextBox.Text = CStr(Len(FullAmtTxt.Text))
            ' Subtracting 1 from the length makes Right return everything except the first
            ' character. For a one-character amount this gives an empty string, which ends the run
            ' below.
            LenTextBox.Text = Val(LenTextBox.Text) - 1
            LoadLetterTxt.Text = Microsoft.VisualBasic.Left(FullAmtTxt.Text, 1)
            RightTextBox.Text = Microsoft.VisualBasic.Right(FullAmtTxt.Text, Val(LenTextBox.Text))
            FullAmtTxt.Text = RightTextBox.Text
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
            ' For example, "12.50" takes five ticks: "1" and "2" build MajorTxt "12", "." sets
            ' finddot, and "5" and "0" build MinorTxt "50". On the fifth tick FullAmtTxt becomes
            ' empty and the conversion runs.
            If FullAmtTxt.Text = "" Then
                inwordsseperatetimer.Enabled = False

                ' Check if MajorTxt.Text is empty to avoid errors
                If MajorTxt.Text = String.Empty Then
                    InWordsMajorTxt.Text = String.Empty
                    ' An amount with nothing before the dot, such as ".50", stops here, so InWords
                    ' is not rebuilt.
                    Exit Sub
                Else
                    ' The text is converted implicitly to Long, which expects digits only.
                    ' Converter takes that number and a style and produces the words through
                    ' Convert.
                    Dim num1 As Long = MajorTxt.Text
                    ' Only "International" and "Asian" are handled, and any other mode leaves the
                    ' word fields with their earlier text.
                    If ComCurrencyModeTextBox.Text = "International" Then
                        Dim c = New Converter(num1, Converter.ConvertStyle.English)
                        InWordsMajorTxt.Text = c.Convert()
                    End If
                    If ComCurrencyModeTextBox.Text = "Asian" Then
                        Dim c = New Converter(num1, Converter.ConvertStyle.Asian)
                        InWordsMajorTxt.Text = c.Convert()
                    End If
                End If

                ' Check if MinorTxt.Text is empty to avoid errors
                If Val(MinorTxt.Text) > 0 Then
                    If MinorTxt.Text = String.Empty Then
                        InWordsMinor.Text = String.Empty
                        Exit Sub
                    Else
                        Dim num2 As Long = MinorTxt.Text
                        If ComCurrencyModeTextBox.Text = "International" Then
                            Dim c = New Converter(num2, Converter.ConvertStyle.English)
                            InWordsMinor.Text = c.Convert()
                        End If
                        If ComCurrencyModeTextBox.Text = "Asian" Then
                            Dim c = New Converter(num2, Converter.ConvertStyle.Asian)
                            InWordsMinor.Text = c.Convert()
                        End If
                    End If
                End If

                ' Combining the in-words texts
                If Val(MinorTxt.Text) > 0 Then
                    ' For "12.50", this builds the words for 12, the major currency name, "And",
                    ' the words for 50, the minor currency name and "Only". With no minor part,
                    ' the "And" clause is left out.
                    InWords.Text = InWordsMajorTxt.Text & " " & ComMajorCurTextBox.Text & " And " & InWordsMinor.Text & " " & ComMinorCurTextBox.Text & " Only"
                Else
                    InWords.Text = InWordsMajorTxt.Text & " " & ComMajorCurTextBox.Text & " Only"
                End If
            End If
        End If
    End Sub
End Class
