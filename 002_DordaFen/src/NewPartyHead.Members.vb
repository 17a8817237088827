' Remembers the customer category across form openings and loads party choices for the form's
' category. lastCustomerCategory is read from a file in the application directory only while it is
' Nothing. After that, the selection handler updates it and rewrites the file, so later restores
' use the value in memory.
Namespace Global.DordaFen
Partial Public Class NewPartyHead
    Inherits System.Windows.Forms.Form

    ' The request that SavePartyAsync captures and InsertParty stores.
    Private Class SavePartyRequest
    End Class

    Partial Private Class SaveRequest
        Inherits SavePartyRequest
    End Class

    Private Function LoadPartyChoices(userName As String, country As String) As LoadResult
        Return LoadChoices(connectionString, userName, partyCategory, country)
    End Function

    ' Selects the customer category last chosen (this session, else the one kept in the settings file).
    Private Sub RestoreCustomerCategory()
        If lastCustomerCategory Is Nothing Then
            Try
                lastCustomerCategory = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, CustomerCategoryFile)).Trim()
            Catch ex As Exception
                ' A missing or unreadable file sets an empty string rather than Nothing, so the
                ' file is not read again on later calls.
                lastCustomerCategory = ""
            End Try
        End If
        Dim index = PartyCategoryCmb.FindStringExact(lastCustomerCategory)
        ' When there is no exact match, FindStringExact returns -1 and the first item is selected
        ' instead.
        PartyCategoryCmb.SelectedIndex = If(index >= 0, index, 0)
    End Sub

    Private Sub PartyCategoryCmb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PartyCategoryCmb.SelectionChangeCommitted
        lastCustomerCategory = PartyCategoryCmb.Text
        Try
            ' A failed write is ignored. The choice still applies for the rest of the session
            ' through lastCustomerCategory.
            IO.File.WriteAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, CustomerCategoryFile), lastCustomerCategory)
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
