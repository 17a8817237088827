' Adds a new KOT status: it looks up the typed text in KOTStatusTBL, rejects a match or an empty
' box, inserts the row, then reloads the status table on KOTChaingeStatusFrm and closes. The
' lookup connects with Form1's connection string, while the insert uses MdiMainFrm's with Persist
' Security Info appended.
Imports System.Data.SqlClient
Public Class KOTStatus

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        Dim DBresponceID5 As String = Nothing
        Dim DR5 As SqlDataReader
        con2.Open()
        Try
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select KOTStatus FROM KOTStatusTBL WHERE KOTStatus = @KOTStatus"
        cmd2.Parameters.Add("@KOTStatus", SqlDbType.VarChar).Value = TextBox1.Text
        cmd2.ExecuteNonQuery()
        DR5 = cmd2.ExecuteReader()
        ' Only the first matching row is read, which is enough to tell whether the status exists.
        If DR5.Read Then
            DBresponceID5 = DR5.Item(0).ToString
        End If
        Finally
            con2.Close()
        End Try
        ' DBresponceID5 stays Nothing when no row matches, so it is only compared when a row
        ' was found.
        If DBresponceID5 IsNot Nothing AndAlso TextBox1.Text = DBresponceID5 Then
            MsgBox("Area already exist")
            Exit Sub
        End If
        '----------------------------------------------------------
        If TextBox1.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If

        Dim ConnectionNew As New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
        Dim sqlCommand As New SqlCommand("insert into KOTStatusTBL
(KOTStatus)

values(

@KKOTStatus)", ConnectionNew)

        sqlCommand.Parameters.Add("@KKOTStatus", SqlDbType.VarChar).Value = TextBox1.Text


        If ConnectionNew.State = ConnectionState.Open Then
            ConnectionNew.Close()
        End If
        Try
        ConnectionNew.Open()
        Dim i As Integer = sqlCommand.ExecuteNonQuery()

        ' i is the count of inserted rows; any value other than one shows Error, yet the form
        ' still clears and closes.
        If i = 1 Then

        Else

            MsgBox("Error")

        End If
        Finally
            ConnectionNew.Close()
        End Try

        TextBox1.Text = ""

        ' The adapter's connection is set before Fill so that the other form's table is reloaded
        ' from the database with the new row.
        KOTChaingeStatusFrm.KOTStatusTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOTChaingeStatusFrm.KOTStatusTBLTableAdapter.Fill(KOTChaingeStatusFrm.DordaFenDBDataSet.KOTStatusTBL)

        Me.Close()

    End Sub

    Private Sub KOTStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
