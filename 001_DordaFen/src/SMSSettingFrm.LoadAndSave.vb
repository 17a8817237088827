' Maintains a borderless SMS settings window whose Panel2 acts as a drag handle, loads the SMS
' template and settings tables into the form's dataset, and saves the chosen provider's
' credentials back to the database. On load, the provider is recognised from the stored website
' value, and the bound settings are copied into the editable fields UserTxt, PasswordTxt,
' CountryCode and CenterTxt. On save, the bound fields are cleared and then rebuilt from those
' editable fields for the selected provider before TableAdapterManager writes them out. The drag
' handlers share the drag flag and the mousex and mousey offsets.
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Drawing.Drawing2D

Partial Public Class SMSSettingFrm
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' The drag flag is set only between MouseDown and MouseUp. For example, pressing with the
        ' cursor at X=500 while Left=300 stores mousex=200, so moving the cursor to 520 sets Left
        ' to 320.
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Storing the cursor's offset from the window corner keeps the window from jumping so that
        ' its corner sits under the cursor.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub SMSSettingsTBLBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles SMSSettingsTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending edits from the bound controls into the current row.
        ' Without them, UpdateAll would miss the edit still in progress.
        Me.Validate()
        Me.SMSSettingsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SMSSettingFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each table adapter gets the connection string from Form1 before Fill, so that form must
        ' already hold a usable string.
        SMSTemplateTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        SMSTemplateTBLTableAdapter.Fill(DordaFenDBDataSet.SMSTemplateTBL)

        SMSSettingsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        SMSSettingsTBLTableAdapter.Fill(DordaFenDBDataSet.SMSSettingsTBL)

        ' The provider is identified only by an exact match on the stored website text. If nothing
        ' matches, ComboBox1 and the editable fields keep their designer values.
        If SMSSetWebsiteTextBox.Text = "https://www.bahrainsms.net" Then
            ComboBox1.Text = "Bahrain SMS"
            UserTxt.Text = SMSSetUserNameTextBox.Text
            PasswordTxt.Text = SMSSetPasswordTextBox.Text
            CountryCode.Text = SMSSettCountryCodeTextBox.Text
        End If

        If SMSSetWebsiteTextBox.Text = "http://bhashsms.com" Then
            ComboBox1.Text = "BHASHSMS"
            UserTxt.Text = SMSSetUserNameTextBox.Text
            PasswordTxt.Text = SMSSetPasswordTextBox.Text
            CountryCode.Text = SMSSettCountryCodeTextBox.Text
            CenterTxt.Text = SMSSenderTextBox.Text
        End If


        If SMSSetWebsiteTextBox.Text = "https://bhsms.net" Then
            ComboBox1.Text = "BH-SMS"
            UserTxt.Text = SMSSetUserNameTextBox.Text
            PasswordTxt.Text = SMSSetPasswordTextBox.Text
            CountryCode.Text = SMSSettCountryCodeTextBox.Text
            CenterTxt.Text = SMSSenderTextBox.Text
        End If

        ' con is opened here and left open for the rest of the form. It is closed first if already
        ' open, because Open on an open connection throws.
        con.ConnectionString = Form1.DTConText.Text + ";" + "Persist Security Info=True"

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()


        ' The olive colour marks the SMS tab as active; the teal buttons are inactive.
        SMSBtn.BackColor = Color.Olive
        BulkSmsBtn.BackColor = Color.Teal
        OutBoxBtn.BackColor = Color.Teal
        SettingsBtn.BackColor = Color.Teal

        ' A template ID is pulled in only when MainTransaction2 is showing.
        If MainTransaction2.Visible = True Then
            SMSTempl.Text = MainTransaction2.SMSTemplateIDTextBox.Text
        End If

        Timer1.Enabled = True

    End Sub

    Private Sub SaveBtn_Click(sender As System.Object, e As System.EventArgs) Handles SaveBtn.Click
        ' Both fields must be non-empty; otherwise the handler returns silently without touching
        ' the row.
        If UserTxt.Text = "" Or PasswordTxt.Text = "" Then
            Exit Sub
        End If

        ' These text boxes are bound to the settings row, so clearing them first stops fields
        ' unused by the newly chosen provider from keeping another provider's values. If ComboBox1
        ' matches no branch below, the row is left cleared but unsaved.
        SMSSetWebsiteTextBox.Text = ""
        SMSSetAPI1TextBox.Text = ""
        SMSSetUserNameTextBox.Text = ""
        SMSSetAPI2TextBox.Text = ""
        SMSSetPasswordTextBox.Text = ""
        SMSSenderCodeTextBox.Text = ""
        SMSSenderTextBox.Text = ""
        SMSSetAPI3TextBox.Text = ""
        SMSSetAPI4TextBox.Text = ""
        SMSSettCountryCodeTextBox.Text = ""
        SMSSetAPI5TextBox.Text = ""


        ' The API fields receive fixed query-string fragments, each of which precedes a value such
        ' as the user name or password.
        If ComboBox1.Text = "Bahrain SMS" Then
            SMSSetWebsiteTextBox.Text = "https://www.bahrainsms.net"
            SMSSetAPI1TextBox.Text = "https://www.bahrainsms.net/api/?username="
            SMSSetUserNameTextBox.Text = UserTxt.Text
            SMSSetAPI2TextBox.Text = "&password="
            SMSSetPasswordTextBox.Text = PasswordTxt.Text
            SMSSetAPI3TextBox.Text = "&sms="
            SMSSetAPI4TextBox.Text = "&mobile="
            SMSSettCountryCodeTextBox.Text = CountryCode.Text
            SMSSetAPI5TextBox.Text = "&binary=0"

            Me.Validate()
            Me.SMSSettingsTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

            MsgBox("Saved")
        End If


        ' No API fragments or sender code are written here, so those fields stay empty after the
        ' clearing above.
        If ComboBox1.Text = "BH-SMS" Then
            SMSSetWebsiteTextBox.Text = "https://bhsms.net"
            SMSSetUserNameTextBox.Text = UserTxt.Text
            SMSSetPasswordTextBox.Text = PasswordTxt.Text
            SMSSettCountryCodeTextBox.Text = CountryCode.Text
            SMSSenderTextBox.Text = CenterTxt.Text

            Me.Validate()
            Me.SMSSettingsTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            MsgBox("Saved")
        End If

        ' Country code is not written in this branch, so it is saved empty.
        If ComboBox1.Text = "BHASHSMS" Then
            SMSSetWebsiteTextBox.Text = "http://bhashsms.com"
            SMSSetAPI1TextBox.Text = "http://bhashsms.com/api/sendmsg.php?user="
            SMSSetUserNameTextBox.Text = UserTxt.Text
            SMSSetAPI2TextBox.Text = "&pass="
            SMSSetPasswordTextBox.Text = PasswordTxt.Text
            SMSSenderCodeTextBox.Text = "&sender="
            SMSSenderTextBox.Text = CenterTxt.Text
            SMSSetAPI3TextBox.Text = "&phone="

            Me.Validate()
            Me.SMSSettingsTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            MsgBox("Saved")
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SMSBtn_Click(sender As Object, e As EventArgs) Handles SMSBtn.Click
        Try
            ' The ping's Boolean result is ignored. Only an exception raised by the ping shows the
            ' message.
            If My.Computer.Network.Ping("www.google.com") Then
            End If

        Catch ex As Exception
            MsgBox("Computer not connected to the internet.")
        End Try

        ' Returning to the SMS tab also stops BulkSMSTimer.
        TabControl1.SelectedIndex = 0
        BulkSMSTimer.Enabled = False
    End Sub


    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        ' Index 1 is the settings tab. As with the SMS tab, switching here also halts
        ' BulkSMSTimer.
        TabControl1.SelectedIndex = 1
        BulkSMSTimer.Enabled = False
    End Sub

    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub

End Class
