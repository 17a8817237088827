' Handles the template menu for the batch-code template named in ComboBox1: opening
' TemplateCopyFrm for it, deleting its .rdlc file, or turning its .rdl file into .rdlc by copying
' and then deleting.
Imports System.IO

Partial Public Class BarcodeFrm3
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        TemplateCopyFrm.TittleHead.Text = "Copy BatchCode Templates"
        TemplateCopyFrm.PrecentName.Text = ComboBox1.Text
        TemplateCopyFrm.ShowDialog()
        ' ShowDialog blocks, so this form closes only after the copy form is dismissed.
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        If ComboBox1.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If

        ' Any error jumps to Err1, skipping the message and Close, so the form stays open without
        ' notice.
        On Error GoTo Err1

        Dim i As String = My.Application.Info.DirectoryPath
        Dim path1 As String = i & "\Templates\BatchCodes\" & ComboBox1.Text & ".rdlc"

        File.Delete(path1)

        MsgBox("Successfully Deleted.")
        Me.Close()
Err1: : Exit Sub
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        If ComboBox1.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        On Error GoTo Err1

        Dim i As String = My.Application.Info.DirectoryPath
        Dim path1 As String = i & "\Templates\BatchCodes\" & ComboBox1.Text & ".rdl"
        Dim path2 As String = i & "\Templates\BatchCodes\" & ComboBox1.Text & ".rdlc"

        ' For template "Foo", BatchCodes\Foo.rdl is copied to Foo.rdlc, with the system's progress
        ' and overwrite dialogs shown.
        FileIO.FileSystem.CopyFile(path1, path2, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

        ' A failed copy jumps to Err1 before this, so the .rdl is kept.
        File.Delete(path1)
Err1: : Exit Sub
    End Sub

End Class
