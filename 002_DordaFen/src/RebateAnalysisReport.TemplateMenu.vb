Namespace Global.DordaFen
Partial Public Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The template store is an online service of the vendor; as in AccountsSummaryFrm the item
    ''' does nothing. Templates come in through Import Templates From File.
    ''' </summary>
    Private Sub ImportNewTemplatesFromStoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportNewTemplatesFromStoreToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Renames the selected template from .rdlc to .rdl, opens it in the program the system
    ''' associates with .rdl, then copies the .rdl back to .rdlc and removes the .rdl.
    ''' </summary>
    Private Sub ReDesignTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReDesignTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        Dim folder As String = My.Application.Info.DirectoryPath & "\Templates\Reports\MainItem\"
        Dim rdlc As String = folder & pvtemplatescmb.Text & ".rdlc"
        Dim rdl As String = folder & pvtemplatescmb.Text & ".rdl"
        FileIO.FileSystem.CopyFile(rdlc, rdl, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
        IO.File.Delete(rdlc)
        Process.Start(rdl)
        MsgBox("After finish editing, 1) Select one of another template and click to show. 2) Select new designed template and click to show.")
        ' A failed copy back leaves the files as the failing step left them, without a message.
        Try
            FileIO.FileSystem.CopyFile(rdl, rdlc, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            IO.File.Delete(rdl)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies an edited .rdl of the selected template over its .rdlc and removes the .rdl. Without
    ''' an .rdl nothing changes.
    ''' </summary>
    Private Sub RefreshTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshTemplateToolStripMenuItem.Click
        If pvtemplatescmb.Text = "" Then
            MsgBox("Please Select A Template")
            Exit Sub
        End If
        Dim folder As String = My.Application.Info.DirectoryPath & "\Templates\Reports\MainItem\"
        Try
            FileIO.FileSystem.CopyFile(folder & pvtemplatescmb.Text & ".rdl", folder & pvtemplatescmb.Text & ".rdlc", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            IO.File.Delete(folder & pvtemplatescmb.Text & ".rdl")
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
