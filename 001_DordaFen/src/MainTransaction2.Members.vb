' Methods of the voucher screen that other screens call: WIP_Dashboard (PartySelectionA) and
' FTP_MainFrm (GenerateImageRow).
Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the party selector for the voucher's type, as the customer button does. WIP_Dashboard
    ''' then writes the project's customer into PartyMain, which the selector searches for.
    ''' </summary>
    Public Sub PartySelectionA()
        btncustomer_Click(btncustomer, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Fills the picture (cell 130, MImage) of the current item line from the file whose link
    ''' FTP_MainFrm put in cell 129 (MImageURL). The link is relative to the FTP base folder, as
    ''' FTP_MainFrm shows it in FullLinkTxt. The save stores both cells.
    ''' </summary>
    Public Sub GenerateImageRow()
        If TransactionsTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim ImageLink As String = Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(129).Value)
        If ImageLink = "" Then Exit Sub
        Try
            Using Client As New Net.WebClient()
                TransactionsTBLDataGridView.CurrentRow.Cells(130).Value = Client.DownloadData(MdiMainFrm.BaseFolderTextBox.Text + ImageLink)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
