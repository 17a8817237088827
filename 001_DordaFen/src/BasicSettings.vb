' Edits the company record for the current branch in a settings window split into address,
' currency and logo panels, shown one at a time and docked to fill. On load, each table adapter
' takes its connection string from Form1's connection text box before filling the state, country
' and company tables. The company rows are then filtered to the branch shown on MdiMainFrm. The
' decimal-place combo box and a hidden text box hold the same choice in two forms, a run of zeros
' and a format string such as n3, converted on load and again on the final save. Every save runs
' Validate, EndEdit and UpdateAll, and the final save then starts a new copy of the program and
' ends this one.
Imports System.IO
Imports System.Data.OleDb

Public Class BasicSettings
    ''' <summary>
    ''' Holds the path of the last logo picked, or a single space after a file that could not be
    ''' read as an image.
    ''' </summary>
    Dim imgName As String
    Private daImage As OleDbDataAdapter
    Private dsImage As DataSet

    Private Sub BasicSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill opens the connection, so the connection string must be set first, and each adapter
        ' is given it separately.
        Me.StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StateListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.StateListTBL)
        Me.CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CountryListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CountryListTBL)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        branchtxt.Text = MdiMainFrm.branchlbl.Text
        ' Single quotes are doubled so a branch such as Baker's Row becomes 'Baker''s Row' and the
        ' filter expression stays valid.
        CompanyTBLBindingSource.Filter = "ComBranch = " & "'" & branchtxt.Text.Replace("'", "''") & "'"

        ' Maps the stored format string to the combo text, so n2 shows 00 and n5 shows 00000; any
        ' other value leaves the combo as it was.
        If ComDesimalPlsTextBox.Text = "n2" Then
            CmbDesimal.Text = "00"
        End If
        If ComDesimalPlsTextBox.Text = "n3" Then
            CmbDesimal.Text = "000"
        End If
        If ComDesimalPlsTextBox.Text = "n4" Then
            CmbDesimal.Text = "0000"
        End If
        If ComDesimalPlsTextBox.Text = "n5" Then
            CmbDesimal.Text = "00000"
        End If
        logopnl.Visible = False
        currencypnl.Visible = False
        adddresspanel.Visible = True
        adddresspanel.Dock = DockStyle.Fill
    End Sub

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        ' Validate pushes the focused control's pending edit, EndEdit commits it to the row, and
        ' UpdateAll writes every changed table of the dataset to the database.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub CompContactNoTextBox_TextChanged(sender As Object, e As EventArgs) Handles CompContactNoTextBox.TextChanged

    End Sub

    Private Sub CompContactNoLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Dim dlg As FileDialog = New OpenFileDialog
            dlg.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            If dlg.ShowDialog() = DialogResult.OK Then
                imgName = dlg.FileName
                ' Convert Image to Bitmap
                Dim pic As Bitmap
                ' Copying from a bitmap opened inside Using releases the file once the copy
                ' exists, so the picture box does not keep the image file locked.
                Using src As New Bitmap(imgName)
                    pic = New Bitmap(src)
                End Using
                ' Show Bitmap in PictureBox
                Dim oldImg As Image = ComLogoPictureBox.Image
                ComLogoPictureBox.Image = pic
                ' The previous image is disposed only after the picture box holds the new one, so
                ' the control never shows a disposed image.
                If oldImg IsNot Nothing Then oldImg.Dispose()
            End If
            dlg = Nothing
        Catch ex As System.ArgumentException
            ' The Bitmap constructor raises ArgumentException for a file it cannot read as an
            ' image, and the stored path is then replaced by a single space.
            imgName = " "
            MessageBox.Show(ex.Message.ToString)
        Catch h As Exception
            MessageBox.Show(h.Message.ToString)
        End Try
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        CompBasicSettingsTextBox.Text = "Done"
        ' Reverses the load mapping: the number of zeros becomes the digit of the format string,
        ' so 0000 is stored as n4.
        If CmbDesimal.Text = "00" Then
            ComDesimalPlsTextBox.Text = "n2"
        End If
        If CmbDesimal.Text = "000" Then
            ComDesimalPlsTextBox.Text = "n3"
        End If
        If CmbDesimal.Text = "0000" Then
            ComDesimalPlsTextBox.Text = "n4"
        End If
        If CmbDesimal.Text = "00000" Then
            ComDesimalPlsTextBox.Text = "n5"
        End If
        Me.Validate()
        ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
        ' is put in edit first, or Mono refreshes every box from it on the first value written.
        TryCast(CompanyTBLBindingSource.Current, DataRowView)?.BeginEdit()
        WriteBoundBoxes(Me, CompanyTBLBindingSource)
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved, Please Re-Open DordaFen")
        ' Called directly with this handler's arguments, so the save is followed by a restart
        ' without any further click.
        RestartBtn_Click(sender, e)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' This button saves before moving on to the currency panel, while Button10 and Button12
        ' only switch panels.
        adddresspanel.Visible = False
        logopnl.Visible = False
        currencypnl.Visible = True
        currencypnl.Dock = DockStyle.Fill
    End Sub

    Private Sub currencypnl_Paint(sender As Object, e As PaintEventArgs) Handles currencypnl.Paint


    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        logopnl.Visible = False
        currencypnl.Visible = False
        adddresspanel.Visible = True
        adddresspanel.Dock = DockStyle.Fill
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        adddresspanel.Visible = False
        currencypnl.Visible = False
        logopnl.Visible = True
        logopnl.Dock = DockStyle.Fill
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        adddresspanel.Visible = False
        logopnl.Visible = False
        currencypnl.Visible = True
        currencypnl.Dock = DockStyle.Fill
    End Sub

    Private Sub RestartBtn_Click(sender As Object, e As EventArgs) Handles RestartBtn.Click
        Dim proDir As String
        proDir = My.Application.Info.DirectoryPath
        ' The executable is looked for beside the running program under a fixed file name.
        Dim strPath As String = IO.Path.Combine(proDir, "DordaFen.exe")
        Dim StartInfo As New ProcessStartInfo()
        Dim pm As New Process
        With StartInfo
            .FileName = strPath
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' The runas verb works only with UseShellExecute set to True, and it asks Windows to
            ' start the program elevated.
            .Verb = "runas"
        End With
        ' End stops this process immediately after the new one starts, without raising the usual
        ' form-closing events.
        pm = Process.Start(StartInfo)
        End

    End Sub
    Private Sub ComCountryComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComCountryComboBox.SelectedIndexChanged
        ' Limits the state list to the chosen country, doubling single quotes as the branch filter
        ' does.
        StateListTBLBindingSource.Filter = "StateCountry ='" & ComCountryComboBox.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub ComCountryComboBox_LostFocus(sender As Object, e As EventArgs) Handles ComCountryComboBox.LostFocus
        ' When the country box loses focus, the currency mode, currency names and decimal places
        ' shown in the Cur text boxes are copied into the company's own fields.
        ComCurrencyModeComboBox.Text = ConCurrencyModeTextBox.Text
        ComMajorCurTextBox.Text = CurMajorCurrencyTextBox.Text
        ComMinorCurTextBox.Text = CurMinorCurrTextBox.Text
        CmbDesimal.Text = CurDecimalPlaceTextBox.Text

    End Sub
End Class
