Namespace Global.DordaFen
Partial Public Class PartyHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True unless the user's UsrPrmiss row for the feature holds "Block" in the given column of
    ''' PerUserName, PVoucher, PView, PNew, PEdit, PDelete (2 = PView); no row allows, as the other
    ''' screens read these report permissions.
    ''' </summary>
    Private Function EnsureFeaturePermission(feature As String, column As Integer, userName As String) As Boolean
        Using connection As New SqlClient.SqlConnection(connectionString)
            connection.Open()
            Using command As New SqlClient.SqlCommand("SELECT PerUserName, PVoucher, PView, PNew, PEdit, PDelete FROM dbo.UsrPrmiss WHERE PerUserName = @User AND PVoucher = @Feature", connection)
                command.CommandTimeout = DatabaseTimeout
                command.Parameters.Add("@User", SqlDbType.VarChar, 100).Value = userName
                command.Parameters.Add("@Feature", SqlDbType.VarChar, 100).Value = feature
                Using reader = command.ExecuteReader()
                    Return Not reader.Read() OrElse Convert.ToString(reader(column)) <> "Block"
                End Using
            End Using
        End Using
    End Function
End Class
End Namespace
