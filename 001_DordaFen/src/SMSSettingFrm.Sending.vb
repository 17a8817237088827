' Sends SMS messages by building a gateway request URL from the saved settings and pointing the
' embedded WebBrowser1 at it, then logs each send as a row in SMSStoreTBL through connection3. A
' single send uses the number typed on the first tab. A bulk send walks the ledger grid one row
' per BulkSMSTimer tick, with LineCountLBL and TotalCountLBL holding the progress that ends the
' run. The adapters take their connection string from Form1.DTConText, and the log row takes its
' user, branch and company from labels on MdiMainFrm. Each tab's Enter handler colors the four
' navigation buttons so that only the active tab's button is olive.
Imports System.Data.SqlClient
Partial Public Class SMSSettingFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first tab belongs to SMSBtn. The same olive-for-active, teal-for-rest pattern repeats in
    ''' the Enter handlers of the other three tabs.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        SMSBtn.BackColor = Color.Olive
        BulkSmsBtn.BackColor = Color.Teal
        OutBoxBtn.BackColor = Color.Teal
        SettingsBtn.BackColor = Color.Teal
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Enables only the fields that the chosen gateway uses, keyed on the exact website text. For
    ''' the first gateway the center box is cleared, and for the second the country-code box is
    ''' cleared. Any other website text leaves both boxes as they were.
    ''' </summary>
    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        SMSBtn.BackColor = Color.Teal
        BulkSmsBtn.BackColor = Color.Teal
        OutBoxBtn.BackColor = Color.Teal
        SettingsBtn.BackColor = Color.Olive
        If SMSSetWebsiteTextBox.Text = "https://www.bahrainsms.net" Then
            CenterTxt.Text = ""
            CenterTxt.Enabled = False
            CountryCode.Enabled = True
        End If
        If SMSSetWebsiteTextBox.Text = "http://bhashsms.com" Then
            CountryCode.Text = ""
            CenterTxt.Enabled = True
            CountryCode.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Acts as a one-shot trigger: it performs one single send and then disables itself, so it
    ''' fires again only when something re-enables it.
    ''' </summary>
    Private Sub AutoSMSsendTimer_Tick(sender As Object, e As EventArgs) Handles AutoSMSsendTimer.Tick
        SendSingleBtn_Click(sender, e)
        AutoSMSsendTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Points the adapter at the current connection string before each fill, so a connection change
    ''' in Form1 takes effect on the next load. Any ComboBox2 value other than the two handled ones
    ''' leaves the previous filter on the binding source.
    ''' </summary>
    Private Sub LoadBtn_Click(sender As Object, e As EventArgs) Handles LoadBtn.Click
        Me.Cursor = Cursors.WaitCursor
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        If ComboBox2.Text = "Customers" Then
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'"
        End If
        If ComboBox2.Text = "Suppliers" Then
            LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'"
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the bulk tab and preselects the customer list, but it does not load the list; LoadBtn
    ''' must be clicked to fill the grid. It also stops any bulk run in progress.
    ''' </summary>
    Private Sub BulkSmsBtn_Click(sender As Object, e As EventArgs) Handles BulkSmsBtn.Click
        TabControl1.SelectedIndex = 2
        ComboBox2.Text = "Customers"
        BulkSMSTimer.Enabled = False
    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter

        SMSBtn.BackColor = Color.Teal
        BulkSmsBtn.BackColor = Color.Olive
        OutBoxBtn.BackColor = Color.Teal
        SettingsBtn.BackColor = Color.Teal
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Copies the country code and number into the shared SMSConCode and SMSMobNo boxes. It then
    ''' builds the URL, sends it, and writes one log row. BulkSMSTimer_Tick reuses the same shared
    ''' boxes.
    ''' </summary>
    Private Sub SendSingleBtn_Click(sender As Object, e As EventArgs) Handles SendSingleBtn.Click
        SMSConCode.Text = SMSSettCountryCodeTextBox1.Text
        SMSMobNo.Text = MobnoTxt.Text

        ' Returns before any URL building, navigation or database write. Because Or evaluates both
        ' sides, an empty message or an empty number both stop the send.
        If SMStxt.Text = "" Or SMSMobNo.Text = "" Then
            MsgBox("Please Type SMS And Mobile Number")
            Exit Sub
        End If


        ' The URL is built by joining the saved API fragments around the user name, password,
        ' message (escaped for the query string), country code and number. The fragments must
        ' carry the query separators and parameter names themselves.
        If SMSSetWebsiteTextBox.Text = "https://www.bahrainsms.net" Then
            ApiLindSentTxt.Text = SMSSetAPI1TextBox.Text & SMSSetUserNameTextBox.Text & SMSSetAPI2TextBox.Text & SMSSetPasswordTextBox.Text & SMSSetAPI3TextBox.Text & Uri.EscapeDataString(SMStxt.Text) & SMSSetAPI4TextBox.Text & SMSConCode.Text & SMSMobNo.Text & SMSSetAPI5TextBox.Text

        End If

        ' This gateway's URL puts the sender code and sender name straight after the password,
        ' adds the number without a country code, and appends fixed text, priority and type
        ' parameters.
        If SMSSetWebsiteTextBox.Text = "http://bhashsms.com" Then
            ApiLindSentTxt.Text = SMSSetAPI1TextBox.Text & SMSSetUserNameTextBox.Text & SMSSetAPI2TextBox.Text & SMSSetPasswordTextBox.Text & SMSSenderCodeTextBox.Text & SMSSenderTextBox.Text & SMSSetAPI3TextBox.Text & MobnoTxt.Text & "&text=" & Uri.EscapeDataString(SMStxt.Text) & "&priority=ndnd&stype=normal"
        End If
        ' This gateway's URL is written out in full, and the password box supplies the apikey
        ' parameter, which matches Button2 reading "API Key" for this option.
        If SMSSetWebsiteTextBox.Text = "https://bhsms.net" Then
            ApiLindSentTxt.Text = "https://bhsms.net/httpget/?username=" & SMSSetUserNameTextBox.Text & "&apikey=" & SMSSetPasswordTextBox.Text & "&to=" & SMSSettCountryCodeTextBox.Text & SMSMobNo.Text & "&sender=" & SMSSenderTextBox.Text & "&text=" & Uri.EscapeDataString(SMStxt.Text)
        End If

        ' Navigate returns before the page loads, so the log row below records that a request was
        ' issued, not that the gateway accepted it. If the website text matched none of the three
        ' gateways, ApiLindSentTxt is not rebuilt and keeps its current text.
        WebBrowser1.Navigate(ApiLindSentTxt.Text)
        Dim cmd3 As New SqlCommand("insert into SMSStoreTBL
(SMSStrDate,
SMSStrUser,
SMSStrBranch,
SMSStrCompany,
SMSStrVoucher,
SMSStrMobno,
SMSStrToName,
SMSStrSMSTxt)


values(



@SSMSStrDate,
@SSMSStrUser,
@SSMSStrBranch,
@SSMSStrCompany,
@SSMSStrVoucher,
@SSMSStrMobno,
@SSMSStrToName,
@SSMSStrSMSTxt)", connection3)

        ' The log date comes from DateTimePicker1, not from the system clock.
        cmd3.Parameters.Add("@SSMSStrDate", SqlDbType.Date).Value = DateTimePicker1.Value

        cmd3.Parameters.Add("@SSMSStrUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
        cmd3.Parameters.Add("@SSMSStrBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        cmd3.Parameters.Add("@SSMSStrCompany", SqlDbType.VarChar).Value = MdiMainFrm.CompanyLbl.Text
        ' The voucher is the title of the first visible transaction form, in the order
        ' MainTransaction2, RecPayFrm, Journalfrm3. When none of the three is visible it is "SMS".
        If MainTransaction2.Visible = True Then
            cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = MainTransaction2.TittleHead.Text
        ElseIf RecPayFrm.Visible = True Then
            cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = RecPayFrm.TittleHead.Text
        ElseIf Journalfrm3.Visible = True Then
            cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = Journalfrm3.TittleHead.Text
        End If
        If MainTransaction2.Visible = False And RecPayFrm.Visible = False And Journalfrm3.Visible = False Then
            cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = "SMS"
        End If
        ' The stored number joins the country code and the number with no separator. For example,
        ' code "44" and number "12345" are stored as "4412345".
        cmd3.Parameters.Add("@SSMSStrMobno", SqlDbType.VarChar).Value = SMSConCode.Text & SMSMobNo.Text
        cmd3.Parameters.Add("@SSMSStrToName", SqlDbType.VarChar).Value = PartyName.Text
        cmd3.Parameters.Add("@SSMSStrSMSTxt", SqlDbType.VarChar).Value = SMStxt.Text

        ' The connection is opened just for this one insert. ExecuteNonQuery returns the affected
        ' row count; any count other than 1 shows a message, and the method still goes on to close
        ' the connection.
        connection3.Open()
        Dim Rowseffected3 As Integer = cmd3.ExecuteNonQuery
        If Rowseffected3 = 1 Then
        Else
            MsgBox("Error")
        End If
        connection3.Close()
        ' When the main transaction form is open, this form hides and starts AutoCloseTimer. That
        ' timer closes the form after ten ticks, counted in AutoCloseLbl.
        If MainTransaction2.Visible = True Then
            AutoCloseLbl.Text = 0
            AutoCloseTimer.Enabled = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' VCTemp is set to "Customers" before PartyHead is shown, so the value is already in place
    ''' when PartyHead opens as an MDI child.
    ''' </summary>
    Private Sub LoadNumberBtn_Click(sender As Object, e As EventArgs) Handles LoadNumberBtn.Click
        Me.Cursor = Cursors.WaitCursor
        MdiMainFrm.VCTemp.Text = "Customers"
        PartyHead.MdiParent = MdiMainFrm
        PartyHead.Show()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 to the form's current size each time the form is activated, so the
    ''' rectangle follows any resize made before that activation.
    ''' </summary>
    Private Sub SMSSettingFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Reloads the whole log table each time the outbox tab is opened, and stops any bulk run.
    ''' </summary>
    Private Sub OutBoxBtn_Click(sender As Object, e As EventArgs) Handles OutBoxBtn.Click
        TabControl1.SelectedIndex = 3

        Me.Cursor = Cursors.WaitCursor
        Me.SMSStoreTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SMSStoreTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SMSStoreTBL)
        BulkSMSTimer.Enabled = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub LoadBtn_Enter(sender As Object, e As EventArgs) Handles LoadBtn.Enter

    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage4_Enter(sender As Object, e As EventArgs) Handles TabPage4.Enter
        SMSBtn.BackColor = Color.Teal
        BulkSmsBtn.BackColor = Color.Teal
        OutBoxBtn.BackColor = Color.Olive
        SettingsBtn.BackColor = Color.Teal
    End Sub

    Private Sub SMSStoreTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SMSStoreTBLDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies column 3 of the current log row into the message box, so an old message can be
    ''' re-sent. On any error, such as CurrentRow being Nothing or the cell being unconvertible,
    ''' control jumps past the copy and the message box is left unchanged.
    ''' </summary>
    Private Sub SMSStoreTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles SMSStoreTBLDataGridView.CellEnter
        On Error GoTo 10
        SMStxt.Text = SMSStoreTBLDataGridView.CurrentRow.Cells(3).Value

10:
    End Sub

    ''' <summary>
    ''' Each tick handles exactly one grid row. For example, with TotalCountLBL at 3, ticks move
    ''' LineCountLBL from 0 to 1, 2 and 3, and the fourth tick disables the timer without sending.
    ''' </summary>
    Private Sub BulkSMSTimer_Tick(sender As Object, e As EventArgs) Handles BulkSMSTimer.Tick
        If Val(TotalCountLBL.Text) = Val(LineCountLBL.Text) Then
            BulkSMSTimer.Enabled = False
            Exit Sub
        End If


        ' Bulk sends take their country code from SMSSettCountryCodeTextBox2, a different box from
        ' the one the single send uses.
        SMSConCode.Text = SMSSettCountryCodeTextBox2.Text



        ' Column 0 must hold the party name and column 1 the mobile number, in the grid's column
        ' order. A party without a number reads as a blank number.
        PartyName.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
        SMSMobNo.Text = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value & ""

        ' A row with an empty message or number is neither sent nor logged, but the code below
        ' still advances the row and the counter, so that row counts toward the total.
        If SMStxt.Text = "" Or SMSMobNo.Text = "" Then
        Else

            If SMSSetWebsiteTextBox.Text = "https://www.bahrainsms.net" Then
                ApiLindSentTxt.Text = SMSSetAPI1TextBox.Text & SMSSetUserNameTextBox.Text & SMSSetAPI2TextBox.Text & SMSSetPasswordTextBox.Text & SMSSetAPI3TextBox.Text & Uri.EscapeDataString(SMStxt.Text) & SMSSetAPI4TextBox.Text & SMSConCode.Text & SMSMobNo.Text & SMSSetAPI5TextBox.Text

            End If

            If SMSSetWebsiteTextBox.Text = "http://bhashsms.com" Then
                ApiLindSentTxt.Text = SMSSetAPI1TextBox.Text & SMSSetUserNameTextBox.Text & SMSSetAPI2TextBox.Text & SMSSetPasswordTextBox.Text & SMSSenderCodeTextBox.Text & SMSSenderTextBox.Text & SMSSetAPI3TextBox.Text & SMSMobNo.Text & "&text=" & Uri.EscapeDataString(SMStxt.Text) & "&priority=ndnd&stype=normal"
            End If
            If SMSSetWebsiteTextBox.Text = "https://bhsms.net" Then
                ApiLindSentTxt.Text = "https://bhsms.net/httpget/?username=" & SMSSetUserNameTextBox.Text & "&apikey=" & SMSSetPasswordTextBox.Text & "&to=" & SMSSettCountryCodeTextBox.Text & SMSMobNo.Text & "&sender=" & SMSSenderTextBox.Text & "&text=" & Uri.EscapeDataString(SMStxt.Text)
            End If
            WebBrowser1.Navigate(ApiLindSentTxt.Text)

            ' Builds the same log insert as the single send, including the rule that picks the
            ' voucher from whichever transaction form is visible.
            Dim cmd3 As New SqlCommand("insert into SMSStoreTBL
(SMSStrDate,
SMSStrUser,
SMSStrBranch,
SMSStrCompany,
SMSStrVoucher,
SMSStrMobno,
SMSStrToName,
SMSStrSMSTxt)


values(



@SSMSStrDate,
@SSMSStrUser,
@SSMSStrBranch,
@SSMSStrCompany,
@SSMSStrVoucher,
@SSMSStrMobno,
@SSMSStrToName,
@SSMSStrSMSTxt)", connection3)

            cmd3.Parameters.Add("@SSMSStrDate", SqlDbType.Date).Value = DateTimePicker1.Value
            cmd3.Parameters.Add("@SSMSStrUser", SqlDbType.VarChar).Value = MdiMainFrm.UserLBL.Text
            cmd3.Parameters.Add("@SSMSStrBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd3.Parameters.Add("@SSMSStrCompany", SqlDbType.VarChar).Value = MdiMainFrm.CompanyLbl.Text
            If MainTransaction2.Visible = True Then
                cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = MainTransaction2.TittleHead.Text
            ElseIf RecPayFrm.Visible = True Then
                cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = RecPayFrm.TittleHead.Text
            ElseIf Journalfrm3.Visible = True Then
                cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = Journalfrm3.TittleHead.Text
            End If
            If MainTransaction2.Visible = False And RecPayFrm.Visible = False And Journalfrm3.Visible = False Then
                cmd3.Parameters.Add("@SSMSStrVoucher", SqlDbType.VarChar).Value = "SMS"
            End If
            cmd3.Parameters.Add("@SSMSStrMobno", SqlDbType.VarChar).Value = SMSConCode.Text & SMSMobNo.Text
            cmd3.Parameters.Add("@SSMSStrToName", SqlDbType.VarChar).Value = PartyName.Text
            cmd3.Parameters.Add("@SSMSStrSMSTxt", SqlDbType.VarChar).Value = SMStxt.Text

            connection3.Open()
            Dim Rowseffected3 As Integer = cmd3.ExecuteNonQuery
            If Rowseffected3 = 1 Then
            Else
                MsgBox("Error")
            End If
            connection3.Close()
        End If

        ' Moving the binding source also moves the grid's CurrentRow, which is the row the next
        ' tick reads. The counter, not the position, decides when the run ends.
        LedgerHeadTblBindingSource.MoveNext()

        LineCountLBL.Text = Val(LineCountLBL.Text) + 1
    End Sub

    ''' <summary>
    ''' Starts a bulk run from the first row. The tick interval is TextBox1 read as milliseconds;
    ''' for example, "2000" sends one row every two seconds. A Windows Forms timer needs an interval
    ''' above zero, so a blank or non-numeric entry, which Val reads as 0, is rejected by the
    ''' Interval setter.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        LedgerHeadTblBindingSource.MoveFirst()
        TotalCountLBL.Text = LedgerHeadTblDataGridView.RowCount
        LineCountLBL.Text = 0

        BulkSMSTimer.Interval = CInt(Val(TextBox1.Text))

        BulkSMSTimer.Enabled = True
        PlayBtn.Enabled = True
        Button6.Enabled = True
        Button3.Enabled = False

    End Sub

    ''' <summary>
    ''' Pauses the run. LineCountLBL and the grid position are kept, so PlayBtn resumes from the
    ''' same row.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        BulkSMSTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Resumes a paused run without resetting the counters or the grid position.
    ''' </summary>
    Private Sub PlayBtn_Click(sender As Object, e As EventArgs) Handles PlayBtn.Click
        BulkSMSTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the selected gateway's home page in the default browser. Any other ComboBox1 text does
    ''' nothing.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If ComboBox1.Text = "Bahrain SMS" Then
            System.Diagnostics.Process.Start("https://www.bahrainsms.net/")
        End If
        If ComboBox1.Text = "BHASHSMS" Then
            System.Diagnostics.Process.Start("http://bhashsms.com/")
        End If
        If ComboBox1.Text = "BH-SMS" Then
            System.Diagnostics.Process.Start("https://bhsms.net/")
        End If
    End Sub

    ''' <summary>
    ''' AutoCloseLbl serves as the tick counter. With the count reset to 0, the form closes on the
    ''' tenth tick, ten intervals after the single send hides it.
    ''' </summary>
    Private Sub AutoCloseTimer_Tick(sender As Object, e As EventArgs) Handles AutoCloseTimer.Tick
        AutoCloseLbl.Text = Val(AutoCloseLbl.Text) + 1
        If Val(AutoCloseLbl.Text) = 10 Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the website-based field rules of TabPage2_Enter, but keyed on the gateway name. It
    ''' also sets the caption of the credential button: "Password" for two options and "API Key" for
    ''' the third.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Bahrain SMS" Then
            CenterTxt.Text = ""
            CenterTxt.Enabled = False
            CountryCode.Enabled = True
            Button2.Text = "Password"
        End If
        If ComboBox1.Text = "BHASHSMS" Then
            CountryCode.Text = ""
            CenterTxt.Enabled = True
            CountryCode.Enabled = False
            Button2.Text = "Password"
        End If

        If ComboBox1.Text = "Bahrain SMS" Then
            CenterTxt.Text = ""
            CenterTxt.Enabled = False
            CountryCode.Enabled = True
            Button2.Text = "Password"
        End If
        If ComboBox1.Text = "BH-SMS" Then

            CenterTxt.Enabled = True
            CountryCode.Enabled = True
            Button2.Text = "API Key"
        End If
    End Sub

    ''' <summary>
    ''' Opens the template editor as an MDI child of the main form.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        SMSTemplate.MdiParent = MdiMainFrm
        SMSTemplate.Show()
    End Sub

    Private Sub SMSTempl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SMSTempl.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Deletes the selected template and saves the deletion. Validate and EndEdit push pending
    ''' edits into the dataset before Update writes the removed row to the database, and only then
    ''' does the form close.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        SMSTemplateTBLBindingSource.RemoveCurrent()
        Me.Validate()
        Me.SMSTemplateTBLBindingSource.EndEdit()
        Me.SMSTemplateTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        Me.Close()


    End Sub

    Private Sub SMSTempl_TextChanged(sender As Object, e As EventArgs) Handles SMSTempl.TextChanged

    End Sub

    ''' <summary>
    ''' A one-shot copy: once a template is chosen, its text replaces the message, and the timer
    ''' then disables itself.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If SMSTempl.Text <> "" Then
            SMStxt.Text = SMSTemplateTextBox.Text
        End If
        Timer1.Enabled = False

    End Sub

    ''' <summary>
    ''' Keeps the message box in step with the template text while a template is selected. With no
    ''' template selected, a typed message is left alone.
    ''' </summary>
    Private Sub SMSTemplateTextBox_TextChanged(sender As Object, e As EventArgs) Handles SMSTemplateTextBox.TextChanged
        If SMSTempl.Text <> "" Then
            SMStxt.Text = SMSTemplateTextBox.Text
        End If
    End Sub

    Private Sub LedgerHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellContentClick

    End Sub
End Class
