' Loads the first sheet of a picked Excel workbook into DataGridView1, then writes each grid row
' into LedgerHeadTbl as a customer or supplier ledger, and can also download a sample workbook.
' The file picker fills the shared DataSet through an ACE OLE DB connection and binds it to the
' grid. The import reads only the grid, so a workbook must be loaded first; with an empty grid it
' inserts nothing but still reports success. The sample download runs asynchronously, and its
' completion handler restores the cursor that the link click set.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net

Namespace Global.DordaFen
Public Class PartyExcelImport
    ''' <summary>
    ''' Replaced on every link click; the completion handler disposes the client it receives as
    ''' sender, so an older download still running is cleaned up by its own completion.
    ''' </summary>
    Dim webclient As WebClient
    ''' <summary>
    ''' conn, dta and dts are rebuilt on each successful file pick; dts stays alive after the
    ''' connection closes because it is the grid's DataSource.
    ''' </summary>
    Dim conn As OleDbConnection
    Dim dta As OleDbDataAdapter
    Dim dts As DataSet
    Dim excel As String

    ''' <summary>
    ''' One dialog instance is created with the form and reused by every click of Button2.
    ''' </summary>
    Dim OpenFileDialog As New OpenFileDialog

    Private Sub PartyExcelImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Reads every row of a sheet that must be named exactly Sheet1. Any other sheet name makes
    ''' Fill throw, and the Catch shows the provider's message. With no HDR setting, the provider's
    ''' default treats the first sheet row as column headers, so data starts on row two.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            ' "All Files" is the first filter entry, so it is the one selected when the dialog
            ' opens.
            OpenFileDialog.Filter = "All Files (*.*)|*.*|Excel Files (*.xlsx)|*.xlsx|xls Files (*.xls)|*.xls"
            ' Cancelling the dialog changes nothing, and the grid keeps whatever it showed before.
            If OpenFileDialog.ShowDialog(Me) = DialogResult.OK Then
                Dim fileinfo As New IO.FileInfo(OpenFileDialog.FileName)
                Dim kgf As String
                kgf = OpenFileDialog.FileName
                excel = fileinfo.FullName
                ' The same ACE 12.0 connection string is used for both .xls and .xlsx files, so
                ' the ACE provider must be installed on the machine.
                conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & excel & ";Extended Properties=Excel 12.0;")
                dta = New OleDbDataAdapter("select * from [Sheet1$]", conn)
                dts = New DataSet
                ' Fill opens a closed connection itself and closes it again afterwards. The table
                ' name includes the brackets, and DataMember below must repeat it exactly or the
                ' grid shows nothing.
                dta.Fill(dts, "[Sheet1$]")
                DataGridView1.DataSource = dts
                DataGridView1.DataMember = "[Sheet1$]"
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the exact text of ComboBox1. "Customers" and "Suppliers" run nearly identical
    ''' loops that differ only in fixed ledger defaults, and any other text does nothing and shows
    ''' no message.
    ''' </summary>
    Private Sub ImportBtnNew_Click(sender As Object, e As EventArgs) Handles ImportBtnNew.Click
        If ComboBox1.Text = "Customers" Then

            ' One connection, built from another form's textbox text, serves every row and is
            ' closed by Using even when a row throws. No transaction wraps the loop, so rows
            ' inserted before a failure stay in the table.
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()

                ' Grid columns are read by position: 0 name, 1 tax registration, 2 mobile, 3
                ' address. The sheet must keep that column order whatever its headers say.
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    ' Trim LedName
                    Dim ledName As String = ""
                    ' Both a Nothing cell and a DBNull cell end up as an empty name, because
                    ' DBNull's ToString is empty. Blank rows and the grid's new-row placeholder
                    ' are therefore skipped below.
                    If DataGridView1.Rows(i).Cells(0).Value IsNot Nothing Then
                        ledName = DataGridView1.Rows(i).Cells(0).Value.ToString().Trim()
                    End If

                    ' Skip empty rows
                    If ledName = "" Then Continue For

                    ' The existence check trims the stored names too, so a stored " ABC " blocks
                    ' an import of "ABC". A name repeated within the same sheet is inserted once,
                    ' because the first copy already exists when the second row runs. A skipped
                    ' row is not counted or reported.
                    Dim cmd As New SqlCommand("
IF NOT EXISTS (
    SELECT 1 
    FROM LedgerHeadTbl 
    WHERE LTRIM(RTRIM(LedName)) = @LedName
)
BEGIN
    INSERT INTO LedgerHeadTbl
    (
        LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription,
        LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit,
        LedCreditDaysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific,
        LedDashboardDisplay, LedPicture, LedAct, LedState, LedStateID,
        LedStatementBalance, LedDefaultPricelist, LedDefaultMOP,
        LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedArea,
        DefTAXCatShortNo, TotalDebit, TotalCredit, LedDisplayName,
        LedStatementLockStatus, LedStatementLockDate, LedFixedLine,
        LedDefTaxCalculation, PreviousPeriodDR, PreviousPeriodCR,
        PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_TITTLE,
        LED_MAINGROUP, LED_GROUP, LED_SUBGROUP, EmployeePIN
    )
    VALUES
    (
        @LedName, @LedgID, @LedTaxReg, @LedMobNo, @LedAddress, @LedDescription,
        @LedCreditLimitAmt, @LedCreditLimitAmtPermission, @LedCreditDaysLimit,
        @LedCreditDaysPermission, @LedLedgerType, @LedgerUnder, @LedAccountSpecific,
        @LedDashboardDisplay, @LedPicture, @LedAct, @LedState, @LedStateID,
        @LedStatementBalance, @LedDefaultPricelist, @LedDefaultMOP,
        @LedDefaultSalesMan, @LedDefaultDiscPer, @LedEmail, @LedArea,
        @DefTAXCatShortNo, @TotalDebit, @TotalCredit, @LedDisplayName,
        @LedStatementLockStatus, @LedStatementLockDate, @LedFixedLine,
        @LedDefTaxCalculation, @PreviousPeriodDR, @PreviousPeriodCR,
        @PreviousPeriodTotal, @DisplayMOP, @LedShelfRent, @LED_TITTLE,
        @LED_MAINGROUP, @LED_GROUP, @LED_SUBGROUP, @EmployeePIN
    )
END
", con)

                    ' Missing cells are stored as empty strings, not NULL.
                    Dim taxReg As String = ""
                    Dim mobile As String = ""
                    Dim address As String = ""

                    If DataGridView1.Rows(i).Cells(1).Value IsNot Nothing Then taxReg = DataGridView1.Rows(i).Cells(1).Value.ToString().Trim()
                    If DataGridView1.Rows(i).Cells(2).Value IsNot Nothing Then mobile = DataGridView1.Rows(i).Cells(2).Value.ToString().Trim()
                    If DataGridView1.Rows(i).Cells(3).Value IsNot Nothing Then address = DataGridView1.Rows(i).Cells(3).Value.ToString().Trim()

                    'Basic Tab
                    cmd.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ledName
                    ' LedgID receives the same trimmed name as LedName.
                    cmd.Parameters.Add("@LedgID", SqlDbType.VarChar).Value = ledName
                    cmd.Parameters.Add("@LedTaxReg", SqlDbType.VarChar).Value = taxReg
                    cmd.Parameters.Add("@LedMobNo", SqlDbType.VarChar).Value = mobile
                    cmd.Parameters.Add("@LedAddress", SqlDbType.VarChar).Value = address
                    cmd.Parameters.Add("@LedDescription", SqlDbType.VarChar).Value = ""
                    ' Customer defaults are a zero credit limit and a 90-day credit period, both
                    ' marked ALLOW. These values are fixed for every imported row and are not read
                    ' from the sheet.
                    cmd.Parameters.Add("@LedCreditLimitAmt", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@LedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "ALLOW"
                    cmd.Parameters.Add("@LedCreditDaysLimit", SqlDbType.Int).Value = 90
                    cmd.Parameters.Add("@LedCreditDaysPermission", SqlDbType.VarChar).Value = "ALLOW"
                    ' Customer and supplier rows differ only in ledger type, parent head,
                    ' dashboard group, Dr/Cr side, price list, tax category and the four group
                    ' fields below. Every other value is identical in both branches.
                    cmd.Parameters.Add("@LedLedgerType", SqlDbType.VarChar).Value = "Customer"
                    cmd.Parameters.Add("@LedgerUnder", SqlDbType.VarChar).Value = "Assets"
                    cmd.Parameters.Add("@LedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                    cmd.Parameters.Add("@LedDashboardDisplay", SqlDbType.VarChar).Value = "RECEIVABLES"
                    cmd.Parameters.Add("@LedPicture", SqlDbType.VarBinary).Value = DBNull.Value
                    cmd.Parameters.Add("@LedAct", SqlDbType.VarChar).Value = "Dr"
                    cmd.Parameters.Add("@LedState", SqlDbType.VarChar).Value = "0"
                    cmd.Parameters.Add("@LedStateID", SqlDbType.VarChar).Value = "0"
                    cmd.Parameters.Add("@LedStatementBalance", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@LedDefaultPricelist", SqlDbType.VarChar).Value = "Retail Price"
                    cmd.Parameters.Add("@LedDefaultMOP", SqlDbType.VarChar).Value = "Cash"
                    cmd.Parameters.Add("@LedDefaultSalesMan", SqlDbType.VarChar).Value = "Employee"
                    cmd.Parameters.Add("@LedDefaultDiscPer", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@LedEmail", SqlDbType.VarChar).Value = ""
                    cmd.Parameters.Add("@LedArea", SqlDbType.VarChar).Value = ""

                    'Tax Tab
                    cmd.Parameters.Add("@DefTAXCatShortNo", SqlDbType.VarChar).Value = "Standard Rated Sales"
                    cmd.Parameters.Add("@TotalDebit", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@TotalCredit", SqlDbType.Money).Value = 0

                    'Additional Tab
                    cmd.Parameters.Add("@LedDisplayName", SqlDbType.NVarChar).Value = ledName
                    cmd.Parameters.Add("@LedStatementLockStatus", SqlDbType.NVarChar).Value = "Open"
                    ' There is no statement lock date, because the lock status is set to "Open".
                    cmd.Parameters.Add("@LedStatementLockDate", SqlDbType.Date).Value = DBNull.Value
                    cmd.Parameters.Add("@LedFixedLine", SqlDbType.VarChar).Value = "0"
                    cmd.Parameters.Add("@LedDefTaxCalculation", SqlDbType.VarChar).Value = "Rate Excluded Tax"
                    cmd.Parameters.Add("@PreviousPeriodDR", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@PreviousPeriodCR", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@PreviousPeriodTotal", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@DisplayMOP", SqlDbType.VarChar).Value = "Enable"
                    cmd.Parameters.Add("@LedShelfRent", SqlDbType.Money).Value = 0

                    'Asset-specific fields
                    cmd.Parameters.Add("@LED_TITTLE", SqlDbType.VarChar).Value = "ASSETS"
                    cmd.Parameters.Add("@LED_MAINGROUP", SqlDbType.VarChar).Value = "Current Assets"
                    cmd.Parameters.Add("@LED_GROUP", SqlDbType.VarChar).Value = "Account Receivables"
                    cmd.Parameters.Add("@LED_SUBGROUP", SqlDbType.VarChar).Value = "Trade Receivables"
                    ' EmployeePIN gets the same fixed value for every row in both branches.
                    cmd.Parameters.Add("@EmployeePIN", SqlDbType.VarChar).Value = "5151512"

                    ' For an existing name this returns 0 rows affected, and the result is not
                    ' checked.
                    cmd.ExecuteNonQuery()
                Next
            End Using

            ' Shown after the loop whether or not any row was actually inserted.
            MessageBox.Show("Ledger Imported Successfully (Duplicates Skipped, LedName Trimmed)")

        End If

        ' A separate If rather than ElseIf, but both tests can't match the same text, so at most
        ' one branch runs per click.
        If ComboBox1.Text = "Suppliers" Then
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()

                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    ' Trim LedName
                    Dim ledName As String = ""
                    If DataGridView1.Rows(i).Cells(0).Value IsNot Nothing Then
                        ledName = DataGridView1.Rows(i).Cells(0).Value.ToString().Trim()
                    End If

                    ' Skip empty rows
                    If ledName = "" Then Continue For

                    ' This is the same statement text as the customer branch, so any column change
                    ' must be made in both places, along with its parameter list.
                    Dim cmd As New SqlCommand("
IF NOT EXISTS (
    SELECT 1 
    FROM LedgerHeadTbl 
    WHERE LTRIM(RTRIM(LedName)) = @LedName
)
BEGIN
    INSERT INTO LedgerHeadTbl
    (
        LedName, LedgID, LedTaxReg, LedMobNo, LedAddress, LedDescription,
        LedCreditLimitAmt, LedCreditLimitAmtPermission, LedCreditDaysLimit,
        LedCreditDaysPermission, LedLedgerType, LedgerUnder, LedAccountSpecific,
        LedDashboardDisplay, LedPicture, LedAct, LedState, LedStateID,
        LedStatementBalance, LedDefaultPricelist, LedDefaultMOP,
        LedDefaultSalesMan, LedDefaultDiscPer, LedEmail, LedArea,
        DefTAXCatShortNo, TotalDebit, TotalCredit, LedDisplayName,
        LedStatementLockStatus, LedStatementLockDate, LedFixedLine,
        LedDefTaxCalculation, PreviousPeriodDR, PreviousPeriodCR,
        PreviousPeriodTotal, DisplayMOP, LedShelfRent, LED_TITTLE,
        LED_MAINGROUP, LED_GROUP, LED_SUBGROUP, EmployeePIN
    )
    VALUES
    (
        @LedName, @LedgID, @LedTaxReg, @LedMobNo, @LedAddress, @LedDescription,
        @LedCreditLimitAmt, @LedCreditLimitAmtPermission, @LedCreditDaysLimit,
        @LedCreditDaysPermission, @LedLedgerType, @LedgerUnder, @LedAccountSpecific,
        @LedDashboardDisplay, @LedPicture, @LedAct, @LedState, @LedStateID,
        @LedStatementBalance, @LedDefaultPricelist, @LedDefaultMOP,
        @LedDefaultSalesMan, @LedDefaultDiscPer, @LedEmail, @LedArea,
        @DefTAXCatShortNo, @TotalDebit, @TotalCredit, @LedDisplayName,
        @LedStatementLockStatus, @LedStatementLockDate, @LedFixedLine,
        @LedDefTaxCalculation, @PreviousPeriodDR, @PreviousPeriodCR,
        @PreviousPeriodTotal, @DisplayMOP, @LedShelfRent, @LED_TITTLE,
        @LED_MAINGROUP, @LED_GROUP, @LED_SUBGROUP, @EmployeePIN
    )
END
", con)

                    Dim taxReg As String = ""
                    Dim mobile As String = ""
                    Dim address As String = ""

                    If DataGridView1.Rows(i).Cells(1).Value IsNot Nothing Then taxReg = DataGridView1.Rows(i).Cells(1).Value.ToString().Trim()
                    If DataGridView1.Rows(i).Cells(2).Value IsNot Nothing Then mobile = DataGridView1.Rows(i).Cells(2).Value.ToString().Trim()
                    If DataGridView1.Rows(i).Cells(3).Value IsNot Nothing Then address = DataGridView1.Rows(i).Cells(3).Value.ToString().Trim()

                    'Basic Tab
                    cmd.Parameters.Add("@LedName", SqlDbType.VarChar).Value = ledName
                    cmd.Parameters.Add("@LedgID", SqlDbType.VarChar).Value = ledName
                    cmd.Parameters.Add("@LedTaxReg", SqlDbType.VarChar).Value = taxReg
                    cmd.Parameters.Add("@LedMobNo", SqlDbType.VarChar).Value = mobile
                    cmd.Parameters.Add("@LedAddress", SqlDbType.VarChar).Value = address
                    cmd.Parameters.Add("@LedDescription", SqlDbType.VarChar).Value = ""
                    cmd.Parameters.Add("@LedCreditLimitAmt", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@LedCreditLimitAmtPermission", SqlDbType.VarChar).Value = "ALLOW"
                    cmd.Parameters.Add("@LedCreditDaysLimit", SqlDbType.Int).Value = 90
                    cmd.Parameters.Add("@LedCreditDaysPermission", SqlDbType.VarChar).Value = "ALLOW"
                    ' The supplier side mirrors the customer one: Liabilities head, PAYABLES
                    ' dashboard group and a Cr balance side.
                    cmd.Parameters.Add("@LedLedgerType", SqlDbType.VarChar).Value = "Supplier"
                    cmd.Parameters.Add("@LedgerUnder", SqlDbType.VarChar).Value = "Liabilities"
                    cmd.Parameters.Add("@LedAccountSpecific", SqlDbType.VarChar).Value = "Normal"
                    cmd.Parameters.Add("@LedDashboardDisplay", SqlDbType.VarChar).Value = "PAYABLES"
                    cmd.Parameters.Add("@LedPicture", SqlDbType.VarBinary).Value = DBNull.Value
                    cmd.Parameters.Add("@LedAct", SqlDbType.VarChar).Value = "Cr"
                    cmd.Parameters.Add("@LedState", SqlDbType.VarChar).Value = "0"
                    cmd.Parameters.Add("@LedStateID", SqlDbType.VarChar).Value = "0"
                    cmd.Parameters.Add("@LedStatementBalance", SqlDbType.Money).Value = 0
                    ' Suppliers default to the cost price list, where customers default to the
                    ' retail list.
                    cmd.Parameters.Add("@LedDefaultPricelist", SqlDbType.VarChar).Value = "Cost Price"
                    cmd.Parameters.Add("@LedDefaultMOP", SqlDbType.VarChar).Value = "Cash"
                    cmd.Parameters.Add("@LedDefaultSalesMan", SqlDbType.VarChar).Value = "Employee"
                    cmd.Parameters.Add("@LedDefaultDiscPer", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@LedEmail", SqlDbType.VarChar).Value = ""
                    cmd.Parameters.Add("@LedArea", SqlDbType.VarChar).Value = ""

                    'Tax Tab
                    cmd.Parameters.Add("@DefTAXCatShortNo", SqlDbType.VarChar).Value = "Standard Rated Domestic Purchases"
                    cmd.Parameters.Add("@TotalDebit", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@TotalCredit", SqlDbType.Money).Value = 0

                    'Additional Tab
                    cmd.Parameters.Add("@LedDisplayName", SqlDbType.NVarChar).Value = ledName
                    cmd.Parameters.Add("@LedStatementLockStatus", SqlDbType.NVarChar).Value = "Open"
                    cmd.Parameters.Add("@LedStatementLockDate", SqlDbType.Date).Value = DBNull.Value
                    cmd.Parameters.Add("@LedFixedLine", SqlDbType.VarChar).Value = "0"
                    cmd.Parameters.Add("@LedDefTaxCalculation", SqlDbType.VarChar).Value = "Rate Excluded Tax"
                    cmd.Parameters.Add("@PreviousPeriodDR", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@PreviousPeriodCR", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@PreviousPeriodTotal", SqlDbType.Money).Value = 0
                    cmd.Parameters.Add("@DisplayMOP", SqlDbType.VarChar).Value = "Enable"
                    cmd.Parameters.Add("@LedShelfRent", SqlDbType.Money).Value = 0

                    ' These four values place suppliers under LIABILITIES → Current Liabilities →
                    ' Account Payables → Trade Payables.
                    cmd.Parameters.Add("@LED_TITTLE", SqlDbType.VarChar).Value = "LIABILITIES"
                    cmd.Parameters.Add("@LED_MAINGROUP", SqlDbType.VarChar).Value = "Current Liabilities"
                    cmd.Parameters.Add("@LED_GROUP", SqlDbType.VarChar).Value = "Account Payables"
                    cmd.Parameters.Add("@LED_SUBGROUP", SqlDbType.VarChar).Value = "Trade Payables"
                    cmd.Parameters.Add("@EmployeePIN", SqlDbType.VarChar).Value = "5151512"

                    cmd.ExecuteNonQuery()
                Next
            End Using

            MessageBox.Show("Ledger Imported Successfully (Duplicates Skipped, LedName Trimmed)")

        End If

    End Sub
    ''' <summary>
    ''' Starts a background download of the sample workbook. The cursor stays as a wait cursor until
    ''' the completion handler, or the Catch below, restores it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' ServicePointManager settings apply to the whole process, so this also affects any
            ' later web request the application makes.
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

            ' A failed ping to a public host is taken as having no internet connection, and the
            ' method stops before the cursor changes.
            If My.Computer.Network.Ping("www.google.com") = False Then
                MsgBox("Computer not connected to the internet.")
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            ' The folder sits beside the executable and is created on first use. The completion
            ' handler rebuilds the same path to open it.
            Dim downloadDirectory As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "Downloads")
            If Not IO.Directory.Exists(downloadDirectory) Then
                IO.Directory.CreateDirectory(downloadDirectory)
            End If

            ' A fixed file name, so each download replaces the earlier copy in the same folder.
            Dim localFilePath As String = IO.Path.Combine(downloadDirectory, "PartyExcelImportSample.xlsx")
            Dim fileUri As New Uri("https://downloads.example/erp/store/supports/PartyExcelImportSample.xlsx")

            webclient = New WebClient
            ' Browser-like headers are added to the request before the transfer starts.
            webclient.Headers.Add("User-Agent", "Mozilla/5.0")
            webclient.Headers.Add("Accept", "*/*")
            webclient.Headers.Add("Accept-Language", "en-US")
            ' The handler is attached before the transfer starts, so a fast completion is not
            ' missed.
            AddHandler webclient.DownloadFileCompleted, AddressOf webclient_DownloadFileCompleted
            ' Returns immediately. Errors during the transfer arrive in the completion handler's
            ' e.Error, not in the Catch below.
            webclient.DownloadFileAsync(fileUri, localFilePath)

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Started from the UI thread, WebClient raises this event back on that thread, which is why
    ''' the form's cursor can be set directly here.
    ''' </summary>
    Private Sub webclient_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim finishedClient = DirectCast(sender, WebClient)
        ' The handler is detached and the client disposed before results are examined, so a client
        ' is released even when its download failed.
        RemoveHandler finishedClient.DownloadFileCompleted, AddressOf webclient_DownloadFileCompleted
        finishedClient.Dispose()
        Me.Cursor = Cursors.Default

        Dim downloadDirectory As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "Downloads")

        ' An error is checked first, then cancellation, and only otherwise is the download treated
        ' as a success.
        If Not e.Error Is Nothing Then
            MsgBox("Download failed: " & e.Error.Message)
        ElseIf e.Cancelled = True Then
            MsgBox("Download cancelled.")
        Else

            MsgBox("Download completed successfully.")

            ' Opens the Downloads folder in Explorer rather than the workbook itself.
            System.Diagnostics.Process.Start("explorer.exe", downloadDirectory)

        End If
    End Sub
End Class
End Namespace
