'Members of Login02 that its designer, its other pieces and its callers use but no source holds
'(Login02_Load/_Activated/_KeyDown are wired in the 002 C# copy, Login02.Designer.cs:9-11).
Partial Public Class Login02
    Inherits System.Windows.Forms.Form

    Private Sub Login02_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Form1 sets DTConText before showing this form; every adapter reads the company database.
        Button2_Click(sender, e)

        '-----System Code------
        Try
            lblSystemSerialNumbers.Text = SystemSerialNumber()
            lblCpuIds.Text = CpuId()
        Catch ex As Exception
            ' No WMI (no COM on this machine): the code is built from what is left.
            lblSystemSerialNumbers.Text = ""
            lblCpuIds.Text = ""
        End Try
        pcname.Text = My.Computer.Name
        PcnameTXT.Text = My.Computer.Name
        SysCodeWoNM.Text = lblSystemSerialNumbers.Text & lblCpuIds.Text
        SystemCode.Text = SysCodeWoNM.Text & pcname.Text
        ERGBindingSource.Filter = "SysErgSysID = '" & SystemCode.Text.Replace("'", "''") & "'"

        '-----Registration server: licence row and black list of this system------
        Try
            con131.ConnectionString = SrvLnkTxt.Text
            con131.Open()
            cmd131 = con131.CreateCommand
            cmd131.CommandText = "SELECT RegSysID, RegCDKey, RegRegDate, RegEmail, RegSoftName, RegSoftType, RegBusinessName, RegOnlineExpDate, RegOfflineExpCount, RegPermission, RegPersonnelMsg FROM RegData2018 WHERE RegSysID = @RegSysID"
            cmd131.Parameters.AddWithValue("@RegSysID", SystemCode.Text)
            Dim regreader As SqlClient.SqlDataReader = cmd131.ExecuteReader
            If regreader.Read Then
                ServerIDTXT.Text = regreader("RegSysID").ToString
                KeyTXT.Text = regreader("RegCDKey").ToString
                RegDatePicker.Value = regreader("RegRegDate")
                EmailTxt.Text = regreader("RegEmail").ToString
                SoftNameTXT.Text = regreader("RegSoftName").ToString
                SoftType.Text = regreader("RegSoftType").ToString
                CompNameFrmServer.Text = regreader("RegBusinessName").ToString
                ExpDatePicker.Value = regreader("RegOnlineExpDate")
                OfflineExpCount.Text = regreader("RegOfflineExpCount").ToString
                LogPermissTxt.Text = regreader("RegPermission").ToString
                PersonnMsgTxt.Text = regreader("RegPersonnelMsg").ToString
            End If
            regreader.Close()
            con131.Close()

            con132.ConnectionString = SrvLnkTxt.Text
            con132.Open()
            cmd132 = con132.CreateCommand
            cmd132.CommandText = "SELECT COUNT(BlkIdKey) FROM BlockSysID WHERE BlkSystemID = @BlkSystemID"
            cmd132.Parameters.AddWithValue("@BlkSystemID", SystemCode.Text)
            If cmd132.ExecuteScalar > 0 Then BlaclistAllCode.Text = SystemCode.Text
            cmd132.Parameters("@BlkSystemID").Value = SysCodeWoNM.Text
            If cmd132.ExecuteScalar > 0 Then PCCodeWOPCNM.Text = SysCodeWoNM.Text
            con132.Close()
        Catch ex As Exception
            ' Server not reachable: ServerIDTXT stays empty and activebtn_Click works offline.
            con131.Close()
            con132.Close()
        End Try

        LoadPaymentFileData()
        TodayPIC.Value = Date.Today
        TransactionsDate.Value = Date.Today
    End Sub

    Private Sub Login02_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If TextBox1.Text = "" Then
            TextBox1.Select()
        Else
            TextBox2.Select()
        End If
    End Sub

    Private Sub Login02_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter And LoginBTN.Enabled = True Then
            LoginBTN_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Fills the bound tables (licence row, users, permissions, branches, database version) from
    ''' the company database.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ERGTableAdapter.Connection.ConnectionString = DTConText.Text
        ERGTableAdapter.Fill(DordaFenDBDataSet.ERG)
        UserAcc2TableAdapter.Connection.ConnectionString = DTConText.Text
        UserAcc2TableAdapter.Fill(DordaFenDBDataSet.UserAcc2)
        UsrPrmissTableAdapter.Connection.ConnectionString = DTConText.Text
        UsrPrmissTableAdapter.Fill(DordaFenDBDataSet.UsrPrmiss)
        BranchHeadTblTableAdapter.Connection.ConnectionString = DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        DBverTBLTableAdapter.Connection.ConnectionString = DTConText.Text
        DBverTBLTableAdapter.Fill(DordaFenDBDataSet.DBverTBL)
    End Sub

    ''' <summary>
    ''' Runs at login before the main window opens: the branch's state and tax type.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Using con As New SqlClient.SqlConnection(DTConText.Text)
                Using cmd As New SqlClient.SqlCommand("SELECT ComState, ComTaxType FROM CompanyTBL WHERE ComBranch = @ComBranch", con)
                    cmd.Parameters.AddWithValue("@ComBranch", BranchCombo.Text)
                    con.Open()
                    Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If reader.Read Then
                        ComStateTxt.Text = reader("ComState").ToString
                        ComTaxTypeTxt.Text = reader("ComTaxType").ToString
                    End If
                End Using
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Registration: the same path as Registration > Register Application in the main window.
    ''' </summary>
    Private Sub RegBtn_Click(sender As Object, e As EventArgs) Handles RegBtn.Click
        Try
            If My.Computer.Network.Ping("www.google.com") Then
                Dim LP As String = My.Application.Info.DirectoryPath
                Dim CP As String = LP & "\DordaFen_App_Registration.exe"
                Process.Start(CP)
                End
            End If
        Catch ex As Exception
            MsgBox("Registration Required Internet. Your Computer not connected to the internet.")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the payment rows read from the registration server (PaymentFileOnlineGridView) into
    ''' the local PaymentFileTBL, which DeletePaymentFilePrevious has just emptied.
    ''' </summary>
    Private Sub CopyPaymentFileFromRegSrv()
        Dim pmnttbl As DataTable = PaymentFileOnlineGridView.DataSource
        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            For Each row As DataRow In pmnttbl.Rows
                Using cmd As New SqlClient.SqlCommand("INSERT INTO PaymentFileTBL (ClientId, PyTitle, NotificationDate, NotificationMessage, WarningDate, WarningMessage, ExpiryDate, ExpiryMessage, PaymentStatus, Notes, PendingAmount) VALUES (@ClientId, @PyTitle, @NotificationDate, @NotificationMessage, @WarningDate, @WarningMessage, @ExpiryDate, @ExpiryMessage, @PaymentStatus, @Notes, @PendingAmount)", con)
                    For Each col As String In {"ClientId", "PyTitle", "NotificationDate", "NotificationMessage", "WarningDate", "WarningMessage", "ExpiryDate", "ExpiryMessage", "PaymentStatus", "Notes", "PendingAmount"}
                        cmd.Parameters.AddWithValue("@" & col, row(col))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Sub BlinkMsgTimer_Tick(sender As Object, e As EventArgs) Handles BlinkMsgTimer.Tick
        SysErgPersonnelMsgLabel1.Visible = Not SysErgPersonnelMsgLabel1.Visible
    End Sub

    Private Sub ERGBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ERGBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ERGBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    ''' <summary>
    ''' The interface buttons (hidden panel AppPnl) log in like the Login button, which opens the
    ''' ERP interface.
    ''' </summary>
    Private Sub ERPBtn_Click(sender As Object, e As EventArgs) Handles ERPBtn.Click, Button5.Click, Button6.Click
        LoginBTN_Click(sender, e)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked
        LinkLabel6_LinkClicked(sender, e)
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' The typed user name selects the user's row, branch, branch lock and date permission, as
    ''' activebtn_Click does after reading the remembered user.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        UserAcc2BindingSource.Filter = "UserName = '" & TextBox1.Text.Replace("'", "''") & "'"
        If BranchAccessTextBox.Text = "Selected Branch Only" Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
        BranchCombo.Text = UsrBranchTextBox.Text
        UsrPrmissBindingSource1.Filter = "PerUserName = '" & TextBox1.Text.Replace("'", "''") & "'" & "and PVoucher ='Voucher Date Selecton - Login'"
        If PViewTextBox1.Text = "Allow" Then
            TransactionsDate.Enabled = True
        Else
            TransactionsDate.Enabled = False
        End If
    End Sub

    Private Sub TextBox2_GotFocus(sender As Object, e As EventArgs) Handles TextBox2.GotFocus
        TextBox2.SelectAll()
    End Sub

    Private Sub TextBox2_LostFocus(sender As Object, e As EventArgs) Handles TextBox2.LostFocus

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
