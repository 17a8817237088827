Imports System.Data.SqlClient
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Class-level Dim fields are Private. An open SqlConnection
    ''' keeps its pooled connection until it is closed or disposed. Declaring it here does not
    ''' register it with components, so the code that opens it is the one that must close it.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' This is a second connection and command pair. Two queries can be prepared at once without
    ''' one overwriting the other's command text or connection state.
    ''' </summary>
    Dim cndcon As New SqlConnection
    Dim cndcmd As New SqlCommand

End Class
End Namespace
