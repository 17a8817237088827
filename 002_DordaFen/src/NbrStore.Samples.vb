Namespace Global.DordaFen

Partial Friend NotInheritable Class NbrStore

 ''' <summary>
 ''' Keeps a signed SDK sample in its own archive (E_Invoice_SampleArchive_V1), apart from the
 ''' documents that may be submitted; History lists it as "SDK sample".
 ''' </summary>
 Private Shared Function ArchiveSample(ByVal cn As System.Data.SqlClient.SqlConnection, ByVal tx As System.Data.SqlClient.SqlTransaction, ByVal saved As NbrInvoice, ByVal result As NbrSdkResult, ByVal customerCategory As String) As Guid
  Dim document As Guid = Guid.NewGuid()
  Using archive As New System.Data.SqlClient.SqlCommand("INSERT dbo.E_Invoice_SampleArchive_V1(DocumentID,InvoiceUUID,RevisionNo,CreatedUtc,FileSHA256) VALUES(@doc,@id,@rev,SYSUTCDATETIME(),@sha);", cn, tx)
   archive.Parameters.Add("@doc", SqlDbType.UniqueIdentifier).Value = document
   archive.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = saved.UUID
   archive.Parameters.Add("@rev", SqlDbType.Int).Value = saved.Revision
   archive.Parameters.Add("@sha", SqlDbType.Char, 64).Value = result.FileSha256
   archive.ExecuteNonQuery()
  End Using
  Return document
 End Function

End Class

End Namespace
