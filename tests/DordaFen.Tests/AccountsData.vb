' Ledgers with unique names for the accounting vouchers and statements, besides what a new company
' holds (TestData). Also reads posted rows back for the tests.
Public Module AccountsData
    ' A ledger with a unique name; returns the name.
    Public Function NewLedger(prefix As String, ledgerType As String, under As String, Optional specific As String = "") As String
        Dim name = prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Exec("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAccountSpecific, LedAct, LedStatementLockStatus) VALUES (@p0, @p1, @p2, @p3, 'Active', '')", name, ledgerType, under, specific)
        Return name
    End Function

    Public Sub Exec(sql As String, ParamArray values As Object())
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Table(sql As String, ParamArray values As Object()) As DataTable
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim t As New DataTable()
            Using da As New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function
End Module
