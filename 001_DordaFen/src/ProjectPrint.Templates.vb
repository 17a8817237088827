' Manages report template files named by the ComboBox2 selection, all kept under the application's
' Templates\Projects folder. Both menu actions do nothing but show a prompt when no template is
' selected. Delete removes the matching .rdlc file, confirms it and closes the form. Refresh
' copies the .rdl file onto the .rdlc of the same name using Windows file dialogs, then deletes
' the .rdl. A cancelled dialog raises nothing, so the delete still runs, and any runtime error
' jumps to L0 and ends the handler silently.
Partial Class ProjectPrint
    Inherits System.Windows.Forms.Form

    Private Sub DeleteTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template", MsgBoxStyle.OkOnly)
        Else
            On Error GoTo L0
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim templatePath As String = appPath & "\Templates\Projects\" & ComboBox2.Text & ".rdlc"
            Dim deletePath As String = templatePath
            System.IO.File.Delete(deletePath)
            MsgBox("Successfully Deleted.", MsgBoxStyle.OkOnly)
            Me.Close()
L0:
        End If
    End Sub

    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If ComboBox2.Text = "" Then
            MsgBox("Please Select A Template", MsgBoxStyle.OkOnly)
        Else
            On Error GoTo L0
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim sourcePath As String = appPath & "\Templates\Projects\" & ComboBox2.Text & ".rdl"
            Dim targetPath As String = appPath & "\Templates\Projects\" & ComboBox2.Text & ".rdlc"
            FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Dim deletePath As String = sourcePath
            System.IO.File.Delete(deletePath)
L0:
        End If
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub
End Class
