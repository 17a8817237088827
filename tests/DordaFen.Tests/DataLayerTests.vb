
' The typed DataSet layer that every screen reads and writes through, against the company database.
Public Class DataLayerTests

    <Fact>
    Public Sub CategoryRoundTripsThroughItsAdapter()
        ' The name carries eight hex digits of a new GUID, so rows left by earlier runs never
        ' match it.
        Dim name = "Cat " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim ds As New DordaFenDBDataSet()
        Dim adapter As New CategoryHeadTableAdapter()
        adapter.Connection.ConnectionString = ConnectionString

        Dim row = ds.CategoryHead.AddCategoryHeadRow(name, Nothing, "VAT 5%", "Kitchen", 3D, "Yes")
        Assert.Equal(1, adapter.Update(ds.CategoryHead))
        Assert.True(row.CatID > 0)

        ' GetData fills a separate table from the database, so this row is a second copy holding
        ' the values as saved before the next change.
        Dim stale = adapter.GetData().FindByCatID(row.CatID)
        Assert.Equal("Kitchen", stale.CategorySection)
        Assert.Equal(3D, stale.CategorySort)

        row.CategorySection = "Bar"
        ' Updating the single modified row sends only its change and reports one row affected.
        Assert.Equal(1, adapter.Update(row))

        ' A copy read before that change no longer matches: the optimistic check refuses it.
        stale.CategorySection = "Hall"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(stale))

        Dim id = row.CatID
        ' Delete only marks the row; the following Update sends the removal, after which a fresh
        ' read no longer finds the key.
        row.Delete()
        Assert.Equal(1, adapter.Update(ds.CategoryHead))
        Assert.Null(adapter.GetData().FindByCatID(id))
    End Sub

    <Fact>
    Public Sub VoucherLinesAreFoundByTypePartyAndBranch()
        Dim party = "Party " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim ds As New DordaFenDBDataSet()
        Dim adapter As New TransactionSingleTBLTableAdapter()
        adapter.Connection.ConnectionString = ConnectionString
        ' Two lines go to the signed-in branch and one to "Second", so the branch filter below
        ' must keep exactly two.
        For Each lineBranch In {Branch, Branch, "Second"}
            Dim r = ds.TransactionSingleTBL.NewTransactionSingleTBLRow()
            r.MSVoucherName = "Sales" : r.MSVoucherType = "Sales" : r.MSParyt = party : r.MSBranch = lineBranch
            r.MSDate = New Date(2026, 3, 15)
            ds.TransactionSingleTBL.AddTransactionSingleTBLRow(r)
        Next
        Assert.Equal(3, adapter.Update(ds.TransactionSingleTBL))

        Dim found As New DordaFenDBDataSet.TransactionSingleTBLDataTable()
        ' The type is passed as lower-case "sales" against stored "Sales"; the count of two shows
        ' the match still holds.
        adapter.FillByMSVoucherTypeMSParytMSBranch(found, "sales", party, Branch)
        Assert.Equal(2, found.Count)
        Assert.All(found, Sub(r) Assert.Equal(New Date(2026, 3, 15), r.MSDate))

        ' Login02 counts the vouchers with plain SQL on the same connection string.
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand("SELECT COUNT(MSID) FROM TransactionSingleTBL WHERE MSParyt = @p", con)
            cmd.Parameters.AddWithValue("@p", party)
            con.Open()
            ' This count has no branch filter, so it takes all three lines.
            Assert.Equal(3, cmd.ExecuteScalar())
        End Using
    End Sub

End Class
