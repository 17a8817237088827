' Dispose of NewBranch that only 001 has (001_DordaFen/src/NewBranch.Designer.vb), brought into the built 002
' copy as a piece of the partial class.
Namespace Global.DordaFen
Partial Class NewBranch
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
