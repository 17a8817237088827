' Keeps the settings-tab preferences as one-line text files beside the executable, loads them back
' into the controls when a tab is entered, and saves company-table edits through the binding
' source and the table adapter manager. Each preference file is deleted and then reopened for
' append, so after a save it holds just the single line that the Enter handlers read back.
' Checkbox preferences are written the moment they change, and the combo-box preferences are
' written only when Button19 saves. Every save button ends by calling RestartBtn_Click, which
' starts a new instance and ends this one, so the new values take effect on the next launch.
Imports System.IO
Partial Public Class ApplicationSettingsFrm
    Inherits System.Windows.Forms.Form

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Each of the four preference files is written in its own block whose On Error jumps to
        ' the label after that block, so a failure on one file (for example a read-only folder)
        ' skips only the rest of that file's steps and carries on with the next.
        On Error GoTo skipma
        Dim DirName As String = My.Application.Info.DirectoryPath
        Dim FileN As String = DirName & "\AutoBackup.dll"
        '       Start of file checker if they are there
        Dim File4 As String = FileN
        ' The delete is needed because OpenTextFileWriter is opened with append True; without it
        ' each save would add a line below the old one, and TabPage3_Enter, which reads only the
        ' first line, would keep showing the old value.
        If IO.File.Exists(File4) = True Then
            IO.File.Delete(File4)
        End If
        '       End of file checker if there
        Dim write As IO.StreamWriter
        write = My.Computer.FileSystem.OpenTextFileWriter(FileN, True)
        write.WriteLine((Me.AutBackupCMB.Text))
        write.Close()
        ' Only the backup choice is also copied into the main MDI form, so the running session
        ' sees it before the restart.
        MdiMainFrm.AutoBackupTxt.Text = Me.AutBackupCMB.Text

skipma:

        ' On Error GoTo -1 clears the error state left by a jump to the label; without it a second
        ' error would not be caught by the next handler and would stop the method.
        On Error GoTo -1
        On Error GoTo skipman
        Dim DirName2 As String = My.Application.Info.DirectoryPath
        Dim FileN2 As String = DirName2 & "\ManageItemList.dll"
        '       Start of file checker if they are there
        Dim File5 As String = FileN2
        If IO.File.Exists(File5) = True Then
            IO.File.Delete(File5)
        End If
        '       End of file checker if there
        Dim write2 As IO.StreamWriter
        write2 = My.Computer.FileSystem.OpenTextFileWriter(FileN2, True)
        write2.WriteLine((Me.ItemListManageCmb.Text))
        write2.Close()
skipman:

        On Error GoTo -1
        On Error GoTo skipman2
        Dim DirName3 As String = My.Application.Info.DirectoryPath
        Dim FileN3 As String = DirName3 & "\TransactionsDateSelection.dll"
        '       Start of file checker if they are there
        Dim File6 As String = FileN3
        If IO.File.Exists(File6) = True Then
            IO.File.Delete(File6)
        End If
        '       End of file checker if there
        Dim write3 As IO.StreamWriter
        write3 = My.Computer.FileSystem.OpenTextFileWriter(FileN3, True)
        write3.WriteLine((Me.dateselectcmb.Text))
        write3.Close()
skipman2:

        On Error GoTo -1
        On Error GoTo skipman3
        Dim DirName9 As String = My.Application.Info.DirectoryPath
        Dim FileN9 As String = DirName9 & "\AppInterface.dll"
        '       Start of file checker if they are there
        Dim File7 As String = FileN9
        If IO.File.Exists(File7) = True Then
            IO.File.Delete(File7)
        End If
        '       End of file checker if there
        Dim write9 As IO.StreamWriter
        write9 = My.Computer.FileSystem.OpenTextFileWriter(FileN9, True)
        write9.WriteLine((Me.interfacecombo.Text))
        write9.Close()
skipman3:

        ' The order matters. Validate commits the control being edited, EndEdit pushes the bound
        ' row into the DataSet, and only then does UpdateAll write the changes to the database.
        ' Mono's EndEdit does not pull the bound boxes into the row (the decimals box is set by
        ' code), so the row is put in edit and the boxes written first, as BasicSettings does.
        Me.Validate()
        TryCast(CompanyTBLBindingSource.Current, DataRowView)?.BeginEdit()
        WriteBoundBoxes(Me, CompanyTBLBindingSource)
        Me.CompanyTBLBindingSource.EndEdit()

        ' UpdateAll runs only after the row has been committed to the DataSet; anything still held
        ' in the binding source at this point would not reach the database.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved, Please Re-Open DordaFen")
        ' RestartBtn_Click ends this process, so the message box is the user's only confirmation
        ' and nothing placed after this call would run.
        RestartBtn_Click(sender, e)
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        On Error GoTo skipman
        Dim DirName As String = My.Application.Info.DirectoryPath
        Dim FileN As String = DirName & "\AutoBackup.dll"
        Dim aFile As IO.StreamReader
        ' The first three files share one handler. If any of them is missing, for instance before
        ' the first save, the jump to skipman skips every file after it in this block. A missing
        ' AutoBackup.dll therefore leaves ItemListManageCmb and dateselectcmb unchanged as well.
        aFile = My.Computer.FileSystem.OpenTextFileReader(FileN)
        Dim aLine As String
        aLine = aFile.ReadLine
        ' Only the first line is used, matching the single line Button19 writes.
        Me.AutBackupCMB.Text = aLine
        aFile.Close()


        Dim DirName2 As String = My.Application.Info.DirectoryPath
        Dim FileN2 As String = DirName2 & "\ManageItemList.dll"
        Dim aFile2 As IO.StreamReader
        aFile2 = My.Computer.FileSystem.OpenTextFileReader(FileN2)
        Dim aLine2 As String
        aLine2 = aFile2.ReadLine
        Me.ItemListManageCmb.Text = aLine2
        aFile2.Close()

        Dim DirName3 As String = My.Application.Info.DirectoryPath
        Dim FileN3 As String = DirName3 & "\TransactionsDateSelection.dll"
        Dim aFile3 As IO.StreamReader
        aFile3 = My.Computer.FileSystem.OpenTextFileReader(FileN3)
        Dim aLine3 As String
        aLine3 = aFile3.ReadLine
        Me.dateselectcmb.Text = aLine3
        aFile3.Close()
skipman:
        On Error GoTo -1

        ' AppInterface.dll has its own handler, so it loads even when one of the first three files
        ' is missing.
        On Error GoTo skipman3
        Dim DirName9 As String = My.Application.Info.DirectoryPath
        Dim FileN9 As String = DirName9 & "\AppInterface.dll"
        Dim aFile9 As IO.StreamReader
        aFile9 = My.Computer.FileSystem.OpenTextFileReader(FileN9)
        Dim aLine9 As String
        aLine9 = aFile9.ReadLine
        Me.interfacecombo.Text = aLine9
        aFile9.Close()
skipman3:
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        UpdateCountryListFrm.TopMost = True
        ' The settings form is closed after the country-list form opens, so its unsaved edits are
        ' dropped.
        UpdateCountryListFrm.Show()
        Me.Close()
    End Sub

    Private Sub ComCountryComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComCountryComboBox.SelectedIndexChanged
        ' Single quotes are doubled so a country name cannot break the filter. For example,
        ' People's Republic becomes StateCountry ='People''s Republic'.
        StateListTBLBindingSource.Filter = "StateCountry ='" & ComCountryComboBox.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub ComCountryComboBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComCountryComboBox.LostFocus
        ' On leaving the country box, the values in the Cur and Con text boxes are copied into the
        ' company's currency and tax fields. This overwrites whatever the user had typed there.
        ComCurrencyModeComboBox.Text = ConCurrencyModeTextBox.Text
        ComMajorCurTextBox.Text = CurMajorCurrencyTextBox.Text
        ComMinorCurTextBox.Text = CurMinorCurrTextBox.Text
        CmbDesimal.Text = CurDecimalPlaceTextBox.Text
        ComSymbolTextBox.Text = CurSymbolTextBox.Text
        ComTaxTypeComboBox.Text = CurDefTaxTypeTextBox.Text
    End Sub

    Private Sub ComCurrencyModeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComCurrencyModeComboBox.SelectedIndexChanged

    End Sub

    Private Sub ASCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ASCheck.CheckedChanged
        ' The box is stored as the word Enable or Disable, and TabPage4_Enter turns it back into
        ' the checked state.
        If ASCheck.Checked = True Then
            On Error GoTo skipma

            Dim DirName As String = My.Application.Info.DirectoryPath
            Dim FileN As String = DirName & "\ASCheck.dll"
            '       Start of file checker if they are there
            Dim File4 As String = FileN
            If IO.File.Exists(File4) = True Then
                IO.File.Delete(File4)
            End If
            '       End of file checker if there
            Dim write As IO.StreamWriter
            ' Append mode with the delete above leaves exactly one line in the file.
            write = My.Computer.FileSystem.OpenTextFileWriter(FileN, True)
            write.WriteLine("Enable")
            write.Close()
skipma:
        Else

            On Error GoTo skipma2
            Dim DirName As String = My.Application.Info.DirectoryPath
            Dim FileN As String = DirName & "\ASCheck.dll"
            '       Start of file checker if they are there
            Dim File4 As String = FileN
            If IO.File.Exists(File4) = True Then
                IO.File.Delete(File4)
            End If
            '       End of file checker if there
            Dim write As IO.StreamWriter
            write = My.Computer.FileSystem.OpenTextFileWriter(FileN, True)
            write.WriteLine("Disable")
            write.Close()
skipma2:
        End If

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter

        On Error GoTo skipman3
        Dim DirName9 As String = My.Application.Info.DirectoryPath
        Dim FileN9 As String = DirName9 & "\ASCheck.dll"
        Dim aFile9 As IO.StreamReader
        aFile9 = My.Computer.FileSystem.OpenTextFileReader(FileN9)
        Dim aLine9 As String
        aLine9 = aFile9.ReadLine
        ' Only the exact line Enable checks the box. Disable, an empty file or any other text
        ' unchecks it, and a missing file jumps to skipman3 and leaves the box as it was.
        If aLine9 = "Enable" Then
            ' Setting Checked raises ASCheck_CheckedChanged when the state changes, and that
            ' handler rewrites the file with the same word it has just been read from.
            Me.ASCheck.Checked = True
        Else : Me.ASCheck.Checked = False
        End If
        aFile9.Close()
skipman3:
        ' The error state is reset before the next handler so that EditableCost still loads after
        ' a failure reading ASCheck.dll.
        On Error GoTo -1

        On Error GoTo skip
        Dim DirName As String = My.Application.Info.DirectoryPath
        Dim FileN As String = DirName & "\EditableCost.dll"
        Dim aFile As IO.StreamReader
        aFile = My.Computer.FileSystem.OpenTextFileReader(FileN)
        Dim aLine As String
        aLine = aFile.ReadLine
        If aLine = "Enable" Then
            Me.EditableCost.Checked = True
        Else : Me.EditableCost.Checked = False
        End If
        aFile.Close()
skip:

    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' Nothing is written here because the checkbox handlers have already saved their files;
        ' this button only confirms and restarts.
        MsgBox("Saved, Please Re-Open DordaFen")
        RestartBtn_Click(sender, e)

    End Sub

    Private Sub EditableCost_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditableCost.CheckedChanged
        ' This handler follows the same Enable/Disable scheme as ASCheck_CheckedChanged, using its
        ' own file.
        If EditableCost.Checked = True Then
            On Error GoTo skipma

            Dim DirName As String = My.Application.Info.DirectoryPath
            Dim FileN As String = DirName & "\EditableCost.dll"
            '       Start of file checker if they are there
            Dim File4 As String = FileN
            If IO.File.Exists(File4) = True Then
                IO.File.Delete(File4)
            End If
            '       End of file checker if there
            Dim write As IO.StreamWriter
            write = My.Computer.FileSystem.OpenTextFileWriter(FileN, True)
            write.WriteLine("Enable")
            write.Close()
skipma:
        Else

            On Error GoTo skipma2
            Dim DirName As String = My.Application.Info.DirectoryPath
            Dim FileN As String = DirName & "\EditableCost.dll"
            '       Start of file checker if they are there
            Dim File4 As String = FileN
            If IO.File.Exists(File4) = True Then
                IO.File.Delete(File4)
            End If
            '       End of file checker if there
            Dim write As IO.StreamWriter
            write = My.Computer.FileSystem.OpenTextFileWriter(FileN, True)
            write.WriteLine("Disable")
            write.Close()
skipma2:
        End If

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' KOTPrint is shown on top without closing the settings form, unlike the country-list
        ' link.
        KOTPrint.TopMost = True
        KOTPrint.Show()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub LineCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineCombo.SelectedIndexChanged
        ' The logo preview and its three links appear only for Screen 1 or Screen 2; any other
        ' choice hides all four.
        If Me.LineCombo.Text = "Screen 1" Or Me.LineCombo.Text = "Screen 2" Then
            Me.PictureBox2.Visible = True
            Me.ScreenLink.Visible = True
            Me.DeleteLink.Visible = True
            Me.LinkLabel4.Visible = True
            Try
                Dim imagePath As String = IO.Path.Combine(Application.StartupPath, "SecondScreenLogo.jpg")
                If IO.File.Exists(imagePath) Then
                    ' Read from a copy in memory, so the file stays free to be overwritten.
                    Me.PictureBox2.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(imagePath)))
                    Me.PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
                End If
            Catch
            End Try
        Else
            Me.PictureBox2.Visible = False
            Me.ScreenLink.Visible = False
            Me.DeleteLink.Visible = False
            Me.LinkLabel4.Visible = False
        End If
    End Sub


    Private Sub ScreenLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ScreenLink.LinkClicked
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "JPEG Image|*.jpg;*.jpeg"
        openFileDialog.Title = "Select a JPEG Image"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim selectedImagePath As String = openFileDialog.FileName
            Dim targetPath As String = IO.Path.Combine(Application.StartupPath, "SecondScreenLogo.jpg")
            Try
                ' The copy overwrites the existing logo. This works while a preview is shown
                ' because the preview was loaded from a copy in memory.
                IO.File.Copy(selectedImagePath, targetPath, True)
                If IO.File.Exists(targetPath) Then
                    Me.PictureBox2.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(targetPath)))
                    Me.PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
                End If
            Catch ex As Exception
                MessageBox.Show("Error copying image: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    Private Sub DeleteLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DeleteLink.LinkClicked
        ' No file is deleted here; the user is only told how to remove the logo by hand.
        MsgBox("Please Close DordaFen, open the DordaFen folder, And manually delete the file SecondScreenLogo.jpg")
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim folderPath As String = IO.Path.Combine(Application.StartupPath, "Second_Display_SlideShow")
        If Not IO.Directory.Exists(folderPath) Then
            ' The folder is created first so that Explorer opens on a folder that exists, even on
            ' first use.
            IO.Directory.CreateDirectory(folderPath)
        End If
        Process.Start("explorer.exe", folderPath)
    End Sub

    Private Sub SaveScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveScale.Click
        ' This uses the same commit order as Button19, without the BeginEdit and WriteBoundBoxes
        ' steps.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved, Please Re-Open DordaFen")
        RestartBtn_Click(sender, e)
    End Sub
    Private Sub QRLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles QRLink.LinkClicked
        Try
            Dim ofd As FileDialog = New OpenFileDialog
            'opf for image
            ofd.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            ' The value 1 is DialogResult.OK.
            If ofd.ShowDialog = 1 Then
                ' retriving image
                imgName = ofd.FileName
                ' The bitmap is built straight from the chosen path, unlike the logo handlers,
                ' which load from a copy in memory.
                Dim fi As Bitmap = New Bitmap(imgName)
                'showing image to pictureBox
                BankPaymetnQRPictureBox.Image = fi
            End If
            ofd = Nothing
        Catch ex As ArgumentException
            ' An ArgumentException from the Bitmap constructor means the file is not a readable
            ' image. In that case imgName is set to a single space and the picture box keeps its
            ' current image.
            imgName = " "
            MessageBox.Show(ex.Message.ToString)
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        ' Button53 uses the same save-and-restart sequence as SaveScale_Click.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved, Please Re-Open DordaFen")
        RestartBtn_Click(sender, e)
    End Sub

    Private Sub RestartBtn_Click(sender As Object, e As EventArgs) Handles RestartBtn.Click
        Dim strExpMgmtPath As String
        strExpMgmtPath = My.Application.Info.DirectoryPath
        ' The program restarted is always DordaFen.exe in the application's own folder, whatever
        ' name this process was started under.
        strExpMgmtPath = IO.Path.Combine(strExpMgmtPath, "DordaFen.exe")
        Dim processInfo As New ProcessStartInfo()
        Dim newProcess As New Process()
        With processInfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' With UseShellExecute True, the runas verb asks Windows to start the new process
            ' elevated, so a UAC prompt may appear.
            .Verb = "runas"
            .FileName = strExpMgmtPath
        End With
        ' End stops this process at once after the new one starts, so form closing events do not
        ' run and only data already saved survives.
        newProcess = Process.Start(processInfo)
        End
    End Sub

End Class
