' Runs the licence check and the login for Login02, plus a numeric keypad for PIN login.
' activebtn_Click counts local vouchers and, when the registration server's ID matches this
' system's licence row, copies the server values into that row and updates the server. It then
' reads the saved permission, expiry, offline limit and black-list state to enable or disable
' LoginBTN and RegBtn, restores a remembered user from the reme files, and applies that user's
' branch and date permissions. The keypad builds a PIN in ratedisplay, and a change to ratedisplay
' selects the matching user. LoginBTN_Click checks the user and the allowed PC, saves the remember
' files and log, and passes the session values to MdiMainFrm.
Imports System.Data.SqlClient

Partial Public Class Login02
    Inherits System.Windows.Forms.Form


    Private Sub activebtn_Click(sender As Object, e As EventArgs) Handles activebtn.Click

        cndcon.ConnectionString = DTConText.Text
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()

        '-----MS_ID------
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' The transaction row count becomes VoucherCountTXT. It is sent to the server as
        ' RegTotalUseCount and compared with the offline limit for Free licences further down.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL" & ";"
        cndcmd.ExecuteNonQuery()
        Dim msid As String
        Dim cmdreader As SqlDataReader = cndcmd.ExecuteReader
        If cmdreader.Read Then
            msid = cmdreader(0).ToString
            VoucherCountTXT.Text = msid
        End If
        cndcon.Close()
        '---------------------------------

        ' ----------Active User Count---------
        If ServerIDTXT.Text = SysErgSysIDTextBox.Text And ServerIDTXT.Text <> "" And SysErgSysIDTextBox.Text <> "" Then
            ' The filter narrows the licence rows to this machine's system code, so CurrentRow is
            ' the row being overwritten.
            ERGBindingSource.Filter = "SysErgSysID = '" & SystemCode.Text & "'"
            ' Cells are addressed by column index. Index 7 (soft type) and 10 (permission) are
            ' read back below, and 15 goes to MdiMainFrm at login, so reordering the grid's
            ' columns changes what these lines write.
            ERGDataGridView.CurrentRow.Cells(2).Value = KeyTXT.Text
            ERGDataGridView.CurrentRow.Cells(3).Value = RegDatePicker.Value
            ERGDataGridView.CurrentRow.Cells(4).Value = EmailTxt.Text
            ERGDataGridView.CurrentRow.Cells(5).Value = SoftNameTXT.Text
            ERGDataGridView.CurrentRow.Cells(6).Value = CompNameFrmServer.Text
            ERGDataGridView.CurrentRow.Cells(7).Value = SoftType.Text
            ERGDataGridView.CurrentRow.Cells(8).Value = ExpDatePicker.Value
            ERGDataGridView.CurrentRow.Cells(9).Value = OfflineExpCount.Text
            ERGDataGridView.CurrentRow.Cells(10).Value = LogPermissTxt.Text
            ERGDataGridView.CurrentRow.Cells(11).Value = PersonnMsgTxt.Text
            ERGDataGridView.CurrentRow.Cells(13).Value = MsgDisplaySec.Text
            ERGDataGridView.CurrentRow.Cells(14).Value = MsgDistSeconds.Text
            ERGDataGridView.CurrentRow.Cells(15).Value = NorranixTxt.Text

            ' Validate commits the focused control's edit, EndEdit pushes the current row into the
            ' dataset, and UpdateAll then writes the changed tables to the company database.
            Validate()
            ERGBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DordaFenDBDataSet)

            '------------SOFTNAME-----------
            On Error GoTo err128

            con128.ConnectionString = SrvLnkTxt.Text
            If con128.State = ConnectionState.Open Then con128.Close()
            con128.Open()
            cmd128 = con128.CreateCommand
            cmd128.CommandType = CommandType.Text
            cmd128.CommandText = "Update RegData2018 SET RegSoftName = @RegSoftName Where RegSysID = @RegSysID" & ";"
            cmd128.Parameters.AddWithValue("@RegSoftName", SoftNameLbl.Text)
            cmd128.Parameters.AddWithValue("@RegSysID", SystemCode.Text)
            cmd128.ExecuteNonQuery()
            con128.Close()
err128:
            '------------SOFTNAME-----------
            'System
            On Error GoTo err129
            con129.ConnectionString = SrvLnkTxt.Text
            If con129.State = ConnectionState.Open Then con129.Close()
            con129.Open()
            cmd129 = con129.CreateCommand
            cmd129.CommandType = CommandType.Text
            cmd129.CommandText = "Update RegData2018 SET RegTotalUseCount = @RegTotalUseCount Where RegSysID = @RegSysID" & ";"
            cmd129.Parameters.AddWithValue("@RegTotalUseCount", VoucherCountTXT.Text)
            cmd129.Parameters.AddWithValue("@RegSysID", SystemCode.Text)
            cmd129.ExecuteNonQuery()
            con129.Close()
err129:
            'System

            'Reg Last Login
            On Error GoTo err130
            con130.ConnectionString = SrvLnkTxt.Text
            If con130.State = ConnectionState.Open Then con130.Close()
            con130.Open()

            cmd130 = con130.CreateCommand
            cmd130.CommandType = CommandType.Text
            ' GETDATE takes the registration server's clock, not this computer's.
            cmd130.CommandText = "Update RegData2018 SET RegLastLoginDate = GETDATE() where RegSysID = @RegSysID"
            cmd130.Parameters.AddWithValue("@RegSysID", SystemCode.Text)
            cmd130.ExecuteNonQuery()
            con130.Close()
err130:
            'Reg Last Login

        Else
            ' Offline is what allows the voucher-count limit check further down.
            ServerStatus.Text = "Offline"
        End If
        ' The licence rows are refilled and refiltered so the labels below show what was just
        ' saved, or the local row when offline.
        ERGTableAdapter.Connection.ConnectionString = DTConText.Text
        ERGTableAdapter.Fill(DordaFenDBDataSet.ERG)
        ERGBindingSource.Filter = "SysErgSysID = '" & SystemCode.Text & "'"

        If ERGDataGridView.CurrentRow IsNot Nothing Then
            ' A missing or DBNull cell gives an empty label instead of failing in ToString.
            If IsDBNull(ERGDataGridView.CurrentRow.Cells(10).Value) OrElse ERGDataGridView.CurrentRow.Cells(10).Value Is Nothing Then
                PermissionLBL.Text = ""
            Else
                PermissionLBL.Text = ERGDataGridView.CurrentRow.Cells(10).Value.ToString
            End If

            If IsDBNull(ERGDataGridView.CurrentRow.Cells(7).Value) OrElse ERGDataGridView.CurrentRow.Cells(7).Value Is Nothing Then
                SoftTypeLBL.Text = ""
            Else
                SoftTypeLBL.Text = ERGDataGridView.CurrentRow.Cells(7).Value.ToString
            End If
        End If

        If SoftTypeLBL.Text = "POS" Then
            PictureBox1.Image = POSLogo.Image
        End If


        '---------------------------------

        '----------ERGPermission-----------------    

        If SysErgPermissionLabel1.Text = "Expired" Then
            LoginBTN.Enabled = False
            RegBtn.Enabled = True
            BlinkMsgTimer.Enabled = True
        End If

        If SysErgPermissionLabel1.Text = "Blocked" Then
            LoginBTN.Enabled = False
            RegBtn.Enabled = False
            BlinkMsgTimer.Enabled = True
        End If

        If SysErgPermissionLabel1.Text = "Licensed" Then
            LoginBTN.Enabled = True
            RegBtn.Enabled = True
        End If

        If SysErgPermissionLabel1.Text = "Free" Then
            LoginBTN.Enabled = True
            RegBtn.Enabled = True
            BlinkMsgTimer.Enabled = True
        End If

        '----------ERGPermission-----------------
        If SysErgPermissionLabel1.Text = "Licensed" And SysErgExpDtDateTimePicker.Value < TodayPIC.Value Then
            SysErgPersonnelMsgLabel1.Text = "License Period Expired "
            LoginBTN.Enabled = False
            RegBtn.Enabled = True
            BlinkMsgTimer.Enabled = True
        End If

        If SysErgPermissionLabel1.Text = "Free" And SysErgExpDtDateTimePicker.Value < TodayPIC.Value Then
            SysErgPersonnelMsgLabel1.Text = "License Period Expired "
            LoginBTN.Enabled = False
            RegBtn.Enabled = True
            BlinkMsgTimer.Enabled = True
        End If

        Dim vouchercount As Integer
        ' The string is converted implicitly to Integer. With a Free licence offline, 501 vouchers
        ' against a limit of 500 exceeds it and blocks login.
        vouchercount = VoucherCountTXT.Text
        If ServerStatus.Text = "Offline" And Val(vouchercount) > Val(SysErgExpCountLabel1.Text) And SysErgPermissionLabel1.Text = "Free" Then
            SysErgPersonnelMsgLabel1.Text = "Your Free Limit Exceeded - Please Click Register Button For Registration "
            LoginBTN.Enabled = False
            RegBtn.Enabled = True
            BlinkMsgTimer.Enabled = True
        End If


        ' Login02_Load fills these when BlockSysID lists the full system code or the code without
        ' the PC name. Either match blocks both login and registration.
        If BlaclistAllCode.Text <> "" Or PCCodeWOPCNM.Text <> "" Then
            SysErgPersonnelMsgLabel1.Text = "Black Listed - Please Contact Technical Support - www.dordafen.com"
            LoginBTN.Enabled = False
            RegBtn.Enabled = False
            BlinkMsgTimer.Enabled = True
        End If


        '-----------CheckBox1 Check--------------
        On Error GoTo err3
        Dim dirpath As String
        ' reme.dll is a plain text file written by LoginBTN_Click. Only a first line of exactly
        ' YES ticks CheckBox1.
        dirpath = My.Application.Info.DirectoryPath + "\reme.dll"
        Dim reader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(dirpath)

        Dim nextline As String
        nextline = reader.ReadLine

        Select Case nextline
            Case "YES"
                CheckBox1.Checked = True

            Case Else
                CheckBox1.Checked = False

        End Select
        reader.Close()

        '-----------CheckBox1 Check--------------


        If CheckBox1.Checked = True Then

            ' reme2.dll and reme3.dll are read only when remembering is on, and their first lines
            ' refill TextBox1 and TextBox2.
            Dim dirpath2 As String
            dirpath2 = My.Application.Info.DirectoryPath + "\reme2.dll"
            Dim reader2 As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(dirpath2)

            Dim nextline2 As String
            nextline2 = reader2.ReadLine
            TextBox1.Text = nextline2
            reader2.Close()


            Dim dirpath3 As String
            dirpath3 = My.Application.Info.DirectoryPath + "\reme3.dll"
            Dim reader3 As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(dirpath3)

            Dim nextline3 As String
            nextline3 = reader3.ReadLine
            TextBox2.Text = nextline3

            reader3.Close()


        End If
err3:
        ' Filtering the users by name brings that user's row forward, which supplies the branch
        ' access and branch values read next.
        UserAcc2BindingSource.Filter = "UserName = '" & TextBox1.Text & "'"

        ' Selected Branch Only locks the user to their own branch. LoginBTN_Click copies this lock
        ' to MdiMainFrm.branchlbl.
        If BranchAccessTextBox.Text = "Selected Branch Only" Then
            BranchCombo.Enabled = False
        Else
            BranchCombo.Enabled = True
        End If
        BranchCombo.Text = UsrBranchTextBox.Text

        If SysErgPersonnelMsgLabel1.Text <> "" Then

            BlinkMsgTimer.Enabled = True
        End If

        ' RectangleShape2 is stretched to cover the whole form from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

        ' The first filter looks up the permission named by LoginBTN's caption. The second looks
        ' up the voucher-date permission, whose PViewTextBox1 value of Allow enables the
        ' transaction date picker.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & TextBox1.Text & "'" & "and PVoucher ='" & LoginBTN.Text & "'"
        UsrPrmissBindingSource1.Filter = "PerUserName = '" & TextBox1.Text & "'" & "and PVoucher ='Voucher Date Selecton - Login'"

        If PViewTextBox1.Text = "Allow" Then
            TransactionsDate.Enabled = True
        Else
            TransactionsDate.Enabled = False
        End If

        Dim varsec As Double
        ' Val gives 0 for empty or non-numeric text, so no admin message is shown. ShowDialog
        ' blocks until the message form closes.
        varsec = Val(SysErgWarnSecondsTextBox.Text)

        If varsec > 0 Then
            AdminMsgFrm.msglbl.Text = SysErgPersonnelMsgLabel1.Text
            AdminMsgFrm.WaitSec.Text = SysErgWarnSecondsTextBox.Text
            AdminMsgFrm.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' The timer is switched off before the check runs, so the check runs once each time the timer
    ''' is enabled, not on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        activebtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Switches between red and black on each tick and stops once SysErgExpDtLabel2 has text,
    ''' leaving whichever colour was last set.
    ''' </summary>
    Private Sub RegisterBlinkTimer_Tick(sender As Object, e As EventArgs) Handles RegisterBlinkTimer.Tick
        If RegBtn.BackColor = Color.Red Then
            RegBtn.BackColor = Color.Black
        Else
            RegBtn.BackColor = Color.Red
        End If
        If SysErgExpDtLabel2.Text <> "" Then
            RegisterBlinkTimer.Enabled = False
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each digit key appends its own caption to ratedisplay, and ratedisplay_TextChanged then
    ''' refilters the users by the PIN built so far.
    ''' </summary>
    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        ratedisplay.Text = ratedisplay.Text & btn7.Text
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        ratedisplay.Text = ratedisplay.Text & btn8.Text
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        ratedisplay.Text = ratedisplay.Text & btn9.Text
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        ratedisplay.Text = ratedisplay.Text & btn4.Text
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        ratedisplay.Text = ratedisplay.Text & btn5.Text
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        ratedisplay.Text = ratedisplay.Text & btn6.Text
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ratedisplay.Text = ratedisplay.Text & btn1.Text
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        ratedisplay.Text = ratedisplay.Text & btn2.Text
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        ratedisplay.Text = ratedisplay.Text & btn3.Text
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        ratedisplay.Text = ratedisplay.Text & btn0.Text
    End Sub

    Private Sub btnclear_Click(sender As Object, e As EventArgs) Handles btnclear.Click
        ratedisplay.Text = ""
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("https://dordafen.com/")
    End Sub


    Private Sub patternbtn_Click(sender As Object, e As EventArgs) Handles patternbtn.Click
        ' Docking to Fill makes Panel1 cover the form until CloseBK hides it again.
        Panel1.Visible = True
        Panel1.Dock = DockStyle.Fill
    End Sub

    Private Sub LoginBTN_Click(sender As Object, e As EventArgs) Handles LoginBTN.Click

        ' Payment rows come from the registration server. The local copy is replaced only when at
        ' least one row exists, and the delete must run before the copy or the new rows would be
        ' removed.
        If PaymentFileOnlineGridView.RowCount <> 0 Then
            DeletePaymentFilePrevious()
            CopyPaymentFileFromRegSrv()
        End If


        Dim path As String = My.Application.Info.DirectoryPath & "\reme.dll"
        Dim path2 As String = My.Application.Info.DirectoryPath & "\reme2.dll"
        Dim path3 As String = My.Application.Info.DirectoryPath & "\reme3.dll"
        Dim path4 As String = My.Application.Info.DirectoryPath & "\Log.txt"

        ' Each reme file is deleted before it is opened in append mode, so every file ends up
        ' holding a single line. Log.txt is never deleted and gains one line per login.
        If MasterLoginTxt.Text <> "DontSavePass" Then
            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            Else

            End If
            Dim writer As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\reme.dll", True)
            If CheckBox1.Checked = True Then
                writer.WriteLine("YES")
            Else
                writer.WriteLine("NO")
            End If
            writer.Close()


            If System.IO.File.Exists(path2) = True Then
                System.IO.File.Delete(path2)
            Else

            End If
            Dim writer2 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\reme2.dll", True)
            writer2.WriteLine(TextBox1.Text)
            writer2.Close()


            If System.IO.File.Exists(path3) = True Then
                System.IO.File.Delete(path3)
            Else

            End If
            Dim writer3 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\reme3.dll", True)
            ' The password is stored only when remembering is on; otherwise reme3.dll gets an
            ' empty line.
            writer3.WriteLine(If(CheckBox1.Checked = True, TextBox2.Text, ""))
            writer3.Close()


            Dim writer4 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path4, True)
            Dim LogStr As String

            ' For example: "<date> - Key : K - User : U - Branch : B".
            LogStr = TodayPIC.Value & " - " & "Key : " & SysErgRegKeyLabel1.Text & " - " & "User : " & TextBox1.Text & " - " & "Branch : " & BranchCombo.Text

            writer4.WriteLine(LogStr)
            writer4.Close()
        End If


        ' Left and Right with length 1 take the first and last characters. An empty name or
        ' password gives an empty string and passes the space check.
        Dim fPass As String
        fPass = TextBox1.Text
        Dim LeftString As String
        LeftString = Microsoft.VisualBasic.Left(fPass, 1)
        Dim rightString As String
        rightString = Microsoft.VisualBasic.Right(fPass, 1)

        Dim fPass2 As String
        fPass2 = TextBox2.Text
        Dim LeftString2 As String
        LeftString2 = Microsoft.VisualBasic.Left(fPass2, 1)
        Dim rightString2 As String
        rightString2 = Microsoft.VisualBasic.Right(fPass2, 1)

        If LeftString = " " Or rightString = " " Or LeftString2 = " " Or rightString2 = " " Then
            MsgBox("Error : There is unwanted space.")

        ElseIf SystemCode.Text <> SysErgSysIDTextBox.Text Then
            MsgBox("Please Wait While To Load Registeration Form")
            RegBtn_Click(sender, e)

        ElseIf TextBox1.Text = UserNameTextBox1.Text And TextBox2.Text = PasswordTextBox1.Text Then


            ' A user may log in on any computer, or only on the PC whose name matches
            ' My.Computer.Name in PcnameTXT.
            If AllowedPCTextBox.Text = "Allow to login any computer" Then

                ' Button1_Click loads the branch's state and tax type first. MdiMainFrm is shown
                ' before its labels are set, so code in its Load event runs before these values
                ' arrive.
                Button1_Click(sender, e)
                MdiMainFrm.Show()
                MdiMainFrm.DTConText.Text = DTConText.Text
                MdiMainFrm.UserLBL.Text = TextBox1.Text
                ' The screens of the newer version look permissions up by UsergroupLBL: the user's group, else the user.
                MdiMainFrm.UsergroupLBL.Text = If(UserAcc2BindingSource.Current("UserGroup") & "" = "", TextBox1.Text, UserAcc2BindingSource.Current("UserGroup"))
                MdiMainFrm.PassLBL.Text = TextBox2.Text
                MdiMainFrm.branchlbl.Text = BranchCombo.Text
                MdiMainFrm.UserRollLbl.Text = UserRollTextBox1.Text
                MdiMainFrm.BackColorTxt.Text = BranchBackColorTextBox.Text
                MdiMainFrm.TransactionsDate.Value = TransactionsDate.Value
                MdiMainFrm.PackageLBL.Text = SoftTypeLBL.Text
                MdiMainFrm.msglbl.Text = SysErgPersonnelMsgLabel1.Text
                MdiMainFrm.distseclbl.Text = SysErgDistSecondsTextBox.Text
                MdiMainFrm.PermissionLBL.Text = PermissionLBL.Text
                MdiMainFrm.NorranixTxt.Text = ERGDataGridView.CurrentRow.Cells(15).Value
                MdiMainFrm.ClientIDLBL.Text = SysErgEmailLabel1.Text
                If BranchCombo.Enabled = True Then
                    MdiMainFrm.branchlbl.Enabled = True
                Else
                    MdiMainFrm.branchlbl.Enabled = False
                End If

                MdiMainFrm.InterFaceTxt.Text = "ERP"

                Me.Close()

            ElseIf PcnameTXT.Text = AllowedPCTextBox.Text Then

                ' This branch matches the one above, except that it does not set ClientIDLBL.
                Button1_Click(sender, e)
                MdiMainFrm.Show()
                MdiMainFrm.DTConText.Text = DTConText.Text
                MdiMainFrm.UserLBL.Text = TextBox1.Text
                ' The screens of the newer version look permissions up by UsergroupLBL: the user's group, else the user.
                MdiMainFrm.UsergroupLBL.Text = If(UserAcc2BindingSource.Current("UserGroup") & "" = "", TextBox1.Text, UserAcc2BindingSource.Current("UserGroup"))
                MdiMainFrm.PassLBL.Text = TextBox2.Text
                MdiMainFrm.branchlbl.Text = BranchCombo.Text
                MdiMainFrm.UserRollLbl.Text = UserRollTextBox1.Text
                MdiMainFrm.BackColorTxt.Text = BranchBackColorTextBox.Text
                MdiMainFrm.TransactionsDate.Value = TransactionsDate.Value
                MdiMainFrm.PackageLBL.Text = SoftTypeLBL.Text
                MdiMainFrm.msglbl.Text = SysErgPersonnelMsgLabel1.Text
                MdiMainFrm.distseclbl.Text = SysErgDistSecondsTextBox.Text
                MdiMainFrm.PermissionLBL.Text = PermissionLBL.Text
                MdiMainFrm.NorranixTxt.Text = ERGDataGridView.CurrentRow.Cells(15).Value

                If BranchCombo.Enabled = True Then
                    MdiMainFrm.branchlbl.Enabled = True
                Else
                    MdiMainFrm.branchlbl.Enabled = False
                End If
                MdiMainFrm.InterFaceTxt.Text = "ERP"

                Me.Close()

            Else
                MsgBox("User permission denied to loging this computer")

            End If
        Else
            MsgBox("Username Or Password Incorrect")
        End If
    End Sub

    Private Sub CloseBK_Click(sender As Object, e As EventArgs) Handles CloseBK.Click
        Panel1.Visible = False
    End Sub

    Private Sub ratedisplay_TextChanged(sender As Object, e As EventArgs) Handles ratedisplay.TextChanged
        ' A PIN that matches no user leaves TextBox1 and TextBox2 as they were. A match copies
        ' that user's name and password into them, which refilters the users by name through
        ' TextBox1_TextChanged.
        UserAcc2BindingSource.Filter = "UsrPin = '" & ratedisplay.Text & "'"
        If UserNameTextBox1.Text <> "" Then
            TextBox1.Text = UserNameTextBox1.Text
            TextBox2.Text = PasswordTextBox1.Text
        End If
    End Sub

End Class
