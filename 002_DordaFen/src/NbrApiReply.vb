' Plain holder for one API reply's status, body, outcome and returned data.
Namespace Global.DordaFen
Friend NotInheritable Class NbrApiReply
    Friend HttpStatus As Integer, Body As String, Outcome As String = "Unknown", ReturnedXml As Byte(), QRCode As String, Message As String
End Class
End Namespace
