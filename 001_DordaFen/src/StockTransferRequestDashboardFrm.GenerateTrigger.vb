' Lets other code run the generate action without the button being clicked.
Partial Public Class StockTransferRequestDashboardFrm
    Inherits System.Windows.Forms.Form

    Public Function ClickGenerate() As String
        ' Passes Nothing for both sender and event arguments, since no real click happened.
        GenerateBtn_Click(Nothing, Nothing)

    End Function
End Class
