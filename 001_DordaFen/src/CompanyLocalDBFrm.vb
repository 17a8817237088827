''' <summary>
''' Creates a new company database by copying a template .mdf file to a folder read from
''' DBLocation.dll, then records the company name in Company.dll and relaunches the application.
''' LoginBtn_Click strips punctuation and spaces from the entered name, builds the target path,
''' copies the file and rewrites Company.dll. It then calls RestartBtn_Click, which starts
''' DordaFen.exe again and ends the current process. Button4 just closes the form.
''' </summary>
Public Class CompanyLocalDBFrm

    Private Sub LoginBtn_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click

        ' Each read-and-replace pair removes one character from the name, so "Acme & Co." ends up
        ' as "AcmeCo".
        Dim strTextBox As String
        strTextBox = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox, "\", ""))

        Dim strTextBox1 As String
        strTextBox1 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox1, " ", ""))

        Dim strTextBox2 As String
        strTextBox2 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox2, ".", ""))

        Dim strTextBox3 As String
        strTextBox3 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox3, "&", ""))

        Dim strTextBox4 As String
        strTextBox4 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox4, "/", ""))

        Dim strTextBox5 As String
        strTextBox5 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox5, "_", ""))

        Dim strTextBox6 As String
        strTextBox6 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox6, "-", ""))

        Dim strTextBox7 As String
        strTextBox7 = NewCompanyName.Text
        NewCompanyName.Text = (Replace(strTextBox7, " ", ""))

        ' The source and target paths pass through the maindatalink and ToDataLink text boxes, and
        ' CopyFile reads them back from there.
        Dim maindb As String = My.Application.Info.DirectoryPath & "\EmptyLocalData\EmptyLocalDB.mdf"
        maindatalink.Text = maindb

        Dim mycon_path As String = My.Application.Info.DirectoryPath & "\DBLocation.dll"

        Dim MyFile As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(mycon_path)
        ' Only the first line is used, and it is prefixed to the name as is, so it must already
        ' end with a path separator.
        Dim OldText As String = MyFile.ReadLine()
        Dim NewText As String = OldText
        MyFile.Close()

        ' For example, "D:\Db\" + "AcmeCo" + ".mdf" gives "D:\Db\AcmeCo.mdf".
        Dim tolink As String = NewText + NewCompanyName.Text + ".mdf"

        ToDataLink.Text = tolink

        ' The check runs after stripping, so a name like "..." becomes empty and is rejected.
        If NewCompanyName.Text <> "" Then

            ' AllDialogs shows the Windows progress and overwrite dialogs, and DoNothing means a
            ' cancelled copy throws no exception.
            FileIO.FileSystem.CopyFile(maindatalink.Text, ToDataLink.Text, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            Dim my_path As String = My.Application.Info.DirectoryPath & "\Company.dll"

            Dim myFile_path As String = my_path

            ' Deleting first means the append-mode writer leaves only the new name in the file.
            If System.IO.File.Exists(myFile_path) Then
                System.IO.File.Delete(myFile_path)
            End If

            Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(my_path, True)
            objWriter.WriteLine(NewCompanyName.Text)
            objWriter.Close()

            MsgBox("Successfully Created")
            Me.Close()
            ' RestartBtn_Click ends the process with End, so nothing after this call runs.
            RestartBtn_Click(sender, e)
        Else
            MsgBox("Please Enter New Company Name")
        End If
    End Sub

    Private Sub RestartBtn_Click(sender As Object, e As EventArgs) Handles RestartBtn.Click
        'Getting the path to the EXE to be started
        Dim EXE As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "DordaFen.exe")

        'Starting a new instance of the EXE
        Dim Info As New ProcessStartInfo
        Dim Proc As New Process
        With Info
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' The "runas" verb asks Windows to start the new instance with administrator rights,
            ' which only works with UseShellExecute set.
            .Verb = "runas"
            .FileName = EXE
        End With
        Proc = Process.Start(Info)

        'ExitingProject
        End
    End Sub

    ''' <summary>
    ''' Closes the form without copying anything or restarting.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
