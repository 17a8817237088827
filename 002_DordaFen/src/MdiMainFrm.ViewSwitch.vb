Imports System.IO

Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    ''' <summary>
    ''' The chosen view ("Classic" or "Modern"), kept beside the exe like the other settings files.
    ''' ReadClassicView reads it at start; the two view buttons write it.
    ''' </summary>
    Private Shared ReadOnly navigationViewPath As String = Path.Combine(My.Application.Info.DirectoryPath, "NavigationView.dll")

    ' The user32 calls (paint buffering, redraw, thread window list) exist only on Windows; Mono
    ' draws its own windows and has none of them.
    Private Shared ReadOnly nativeWindows As Boolean = Environment.OSVersion.Platform = PlatformID.Win32NT

    Private Sub ClassicViewButton_Click(sender As Object, e As EventArgs) Handles ClassicViewButton.Click
        SaveNavigationView(True)
    End Sub

    Private Sub ModernViewButton_Click(sender As Object, e As EventArgs) Handles ModernViewButton.Click
        SaveNavigationView(False)
    End Sub

    Private Sub SaveNavigationView(classic As Boolean)
        File.WriteAllText(navigationViewPath, If(classic, "Classic", "Modern"))
        ApplyNavigationView(classic)
    End Sub

    ' From the 001 copy: 002 keeps the Stock Report item but had no handler for it.
    Private Sub StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockReportToolStripMenuItem.Click
        If StockRptFrm.WindowState = FormWindowState.Minimized Then
            StockRptFrm.WindowState = FormWindowState.Maximized
        Else
            StockRptFrm.Show()
        End If
    End Sub

End Class
End Namespace
