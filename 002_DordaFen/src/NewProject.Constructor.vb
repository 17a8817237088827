' New and Dispose of NewProject that only 001 has (001_DordaFen/src/NewProject.OlderConstructor.vb), brought into the built 002
' copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class NewProject
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, and components stays
            ' Nothing when the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the designer
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
