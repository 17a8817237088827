' Loads and saves the company record and a set of per-machine options for the settings window.
' Company fields go through CompanyTBLBindingSource and TableAdapterManager. The document folder
' and the serial port options are kept as one-line text files beside the executable, and each file
' is rewritten by deleting it and writing a single line. Load and the tab's Enter handler read
' those files back into the controls and ignore any read failure. Each save ends by calling
' RestartBtn_Click, which relaunches the program and ends this process, so new values take effect
' only after the restart.
Partial Class ApplicationSettingsFrm

    Private Sub ApplicationSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Connection strings are set before any Fill. This includes MdiMainFrm's adapters, so the
        ' main window's company and voucher settings tables are reloaded from the same database
        ' while this form opens.
        StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        StateListTBLTableAdapter.Fill(DordaFenDBDataSet.StateListTBL)
        CountryListTBLTableAdapter.Fill(DordaFenDBDataSet.CountryListTBL)
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        MdiMainFrm.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MdiMainFrm.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        MdiMainFrm.CompanyTBLTableAdapter.Fill(MdiMainFrm.DordaFenDBDataSet.CompanyTBL)
        MdiMainFrm.VoucherSettingTBLTableAdapter.Fill(MdiMainFrm.DordaFenDBDataSet.VoucherSettingTBL)
        Try
            ' Only the first line of DocumentsLink.dll is used. A missing or unreadable file is
            ' swallowed by the empty Catch and leaves PathTxt unchanged.
            Dim directoryPath As String = My.Application.Info.DirectoryPath
            Dim Path As String = directoryPath + "\DocumentsLink.dll"
            Dim reader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
            PathTxt.Text = reader.ReadLine()
            reader.Close()
        Catch ex As Exception
        End Try
        ' n2 to n5 are .NET numeric format strings with two to five decimals. The combo shows the
        ' same count as zeros, so n3 becomes 000. Any other value leaves CmbDesimal as it was.
        If ComDesimalPlsTextBox.Text = "n2" Then CmbDesimal.Text = "00"
        If ComDesimalPlsTextBox.Text = "n3" Then CmbDesimal.Text = "000"
        If ComDesimalPlsTextBox.Text = "n4" Then CmbDesimal.Text = "0000"
        If ComDesimalPlsTextBox.Text = "n5" Then CmbDesimal.Text = "00000"
    End Sub

    Private Sub BranchCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BranchCmb.SelectedIndexChanged
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Close()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Six serial settings are each saved to their own file. An existing file is deleted first
        ' and the file is then opened for append, so each one ends up holding just one line, which
        ' TabPage2_Enter reads back. With no error handling here, a failure on one file stops the
        ' remaining writes and the restart.
        Dim directoryPath As String = My.Application.Info.DirectoryPath
        Dim Path As String = directoryPath + "\PORTNAME.dll"
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If
        Dim portNameWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path, True)
        portNameWriter.WriteLine(PortCombo.Text)
        portNameWriter.Close()
        Dim baudRateFile As String = directoryPath + "\BAUNDRATE.dll"
        If IO.File.Exists(baudRateFile) Then
            IO.File.Delete(baudRateFile)
        End If
        Dim baudRateWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(baudRateFile, True)
        baudRateWriter.WriteLine(BndrateCombo.Text)
        baudRateWriter.Close()
        Dim dataBitsFile As String = directoryPath + "\DATABITS.dll"
        If IO.File.Exists(dataBitsFile) Then
            IO.File.Delete(dataBitsFile)
        End If
        Dim dataBitsWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(dataBitsFile, True)
        dataBitsWriter.WriteLine(DataBitsCombo.Text)
        dataBitsWriter.Close()
        Dim parityFile As String = directoryPath + "\PARITY.dll"
        If IO.File.Exists(parityFile) Then
            IO.File.Delete(parityFile)
        End If
        Dim parityWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(parityFile, True)
        parityWriter.WriteLine(PartyCombo.Text)
        parityWriter.Close()
        Dim stopBitsFile As String = directoryPath + "\STOPBITS.dll"
        If IO.File.Exists(stopBitsFile) Then
            IO.File.Delete(stopBitsFile)
        End If
        Dim stopBitsWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(stopBitsFile, True)
        stopBitsWriter.WriteLine(StopBitsCmbo.Text)
        stopBitsWriter.Close()
        Dim linesFile As String = directoryPath + "\Lines.dll"
        If IO.File.Exists(linesFile) Then
            IO.File.Delete(linesFile)
        End If
        Dim linesWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(linesFile, True)
        linesWriter.WriteLine(LineCombo.Text)
        linesWriter.Close()
        MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, Nothing)
        RestartBtn_Click(sender, e)
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Close()
    End Sub

    Private Sub CmbDesimal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbDesimal.SelectedIndexChanged
        ' This is the inverse of the mapping in Load: 00 is stored as n2, and so on up to 00000 as
        ' n5. Other texts leave ComDesimalPlsTextBox unchanged.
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
    End Sub

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Validate()
        CompanyTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Cancel leaves the picture and imgName unchanged. New Bitmap throws ArgumentException
            ' for a file that is not a readable image, and that case also sets imgName to a single
            ' space before the message is shown.
            Dim dialog As FileDialog = New OpenFileDialog With {.Filter = "Image IO.File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"}
            If dialog.ShowDialog() = DialogResult.OK Then
                imgName = dialog.FileName
                ComLogoPictureBox.Image = New Bitmap(imgName)
            End If
        Catch ex As ArgumentException
            imgName = " "
            MessageBox.Show(ex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        ' The cursor's distance from the form corner is stored here, and MouseMove subtracts it,
        ' so the point that was grabbed stays under the cursor while drag is set.
        drag = True
        mousex = Cursor.Position.X - MyBase.Left
        mousey = Cursor.Position.Y - MyBase.Top
    End Sub

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            MyBase.Top = Cursor.Position.Y - mousey
            MyBase.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        MyBase.Refresh()
    End Sub

    Private Sub PathBTN_Click(sender As Object, e As EventArgs) Handles PathBTN.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' This only updates the text box. The folder is written to DocumentsLink.dll when
            ' ViewReport_Click saves.
            PathTxt.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click
    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        ' All six reads share one Try. PORTNAME, BAUNDRATE, DATABITS and PARITY are opened without
        ' an existence check, so if any of them is missing, the files after it are not read and
        ' their combos keep their current text. STOPBITS and Lines are each skipped on their own
        ' when absent.
        Try
            Dim directoryPath As String = My.Application.Info.DirectoryPath
            Dim Path As String = directoryPath + "\PORTNAME.dll"
            Dim portNameReader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
            PortCombo.Text = portNameReader.ReadLine()
            portNameReader.Close()
            Path = directoryPath + "\BAUNDRATE.dll"
            Dim baudRateReader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
            BndrateCombo.Text = baudRateReader.ReadLine()
            baudRateReader.Close()
            Path = directoryPath + "\DATABITS.dll"
            Dim dataBitsReader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
            DataBitsCombo.Text = dataBitsReader.ReadLine()
            dataBitsReader.Close()
            Path = directoryPath + "\PARITY.dll"
            Dim parityReader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
            PartyCombo.Text = parityReader.ReadLine()
            parityReader.Close()
            Path = directoryPath + "\STOPBITS.dll"
            If IO.File.Exists(Path) Then
                Dim stopBitsReader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
                StopBitsCmbo.Text = stopBitsReader.ReadLine()
                stopBitsReader.Close()
            End If
            Path = directoryPath + "\Lines.dll"
            If IO.File.Exists(Path) Then
                Dim linesReader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Path)
                LineCombo.Text = linesReader.ReadLine()
                linesReader.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        Dim currencyMode As String = ComCurrencyModeComboBox.Text
        If ComCurrencyModeComboBox.Text = "International" Then
            ComCurrencyModeComboBox.Text = "Asian"
        End If
        If ComCurrencyModeComboBox.Text = "Asian" Then
            ComCurrencyModeComboBox.Text = "International"
        End If
        ComCurrencyModeComboBox.Text = currencyMode
        ' The company row is saved first. DocumentsLink.dll is then rewritten with the single line
        ' from PathTxt, the same file Load reads back into PathTxt.
        Validate()
        CompanyTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
        Dim directoryPath As String = My.Application.Info.DirectoryPath
        Dim Path As String = directoryPath + "\DocumentsLink.dll"
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If
        Dim writer As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path, True)
        writer.WriteLine(PathTxt.Text)
        writer.Close()
        MsgBox("Saved, Please Re-Open DordaFen", MsgBoxStyle.OkOnly, Nothing)
        RestartBtn_Click(sender, e)
    End Sub

End Class
