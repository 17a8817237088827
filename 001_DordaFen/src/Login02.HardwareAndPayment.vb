' Handles three jobs for the login form: dragging the window by Panel2, reading the motherboard
' serial and processor IDs through WMI, and loading or clearing PaymentFileTBL rows. The three
' mouse handlers share the drag flag and the mousex and mousey offsets, so MouseDown must run
' before MouseMove has any effect. The payment load picks its client ID from text files beside the
' executable, then queries the server whose connection string sits in SrvLnkTxt.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class Login02
    Inherits System.Windows.Forms.Form

#Region "click"

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Keeps the cursor's grab offset fixed, e.g. cursor at (500,300) with offset (40,10)
            ' puts the form at Left 460, Top 290.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' The offset is taken once per press and reused by every move until release.
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseUp
        ' Clearing the flag makes later MouseMove events do nothing.
        drag = False
        Refresh()
    End Sub
#End Region

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
#Region "System ID"


    Private Function SystemSerialNumber() As String
        Dim ObjWmi As Object = GetObject("WinMgmts:")
        Dim s As String = ""
        For Each Board As Object In ObjWmi.InstancesOf("Win32_BaseBoard")
            ' Every board adds a leading ", " separator, so two boards give ", A, B" before
            ' trimming.
            s &= ", " & Board.SerialNumber
        Next
        If s.Length > 0 Then
            ' Drops the first separator to leave "A, B"; with no boards the result stays an empty
            ' string.
            s = s.Substring(2)
        End If
        Return s
    End Function

    Private Function CpuId() As String
        Dim computerName = "."
        ' The "." name points WMI at the local machine's root\cimv2 namespace.
        Dim wmi = GetObject("winmgmts:" &
            "{impersonationLevel=impersonate}!\\" &
            computerName & "\root\cimv2")
        Dim processors = wmi.ExecQuery("Select * from Win32_Processor")
        Dim s = ""
        For Each cpu_info In processors
            s &= ", " & cpu_info.ProcessorId
        Next
        ' Same trimming as SystemSerialNumber, so several processors come back as "X, Y".
        If s.Length > 0 Then s = s.Substring(2)
        Return s
    End Function

#End Region

    ''''''FILE PAYMENT BY CLIENT'''''
    Private Sub LoadPaymentFileData()

        Dim path As String = My.Application.Info.DirectoryPath
        Dim fileName As String = path + "\Company.dll"
        Dim objReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
        ' Only the first line of Company.dll is read, and it becomes the ClientID for the listed
        ' connection types.
        Dim oneTextFromFile2 As String = objReader.ReadLine
        objReader.Close()

        Dim path2 As String = My.Application.Info.DirectoryPath
        Dim fileName2 As String = path2 + "\ConType.dll"
        Dim objReader2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName2)
        Dim oneTextFromFile3 As String = objReader2.ReadLine
        objReader2.Close()

        ' Only these five exact strings use the Company.dll value; any other type, including a
        ' blank line, uses SysErgEmailLabel1's text instead.
        If oneTextFromFile3 = "DordaFen Cloud" Or oneTextFromFile3 = "DordaFen Cloud 2" Or oneTextFromFile3 = "DordaFen Cloud 3" Or oneTextFromFile3 = "DordaFen Cloud 4" Or oneTextFromFile3 = "DordaFen Cloud Connect" Then
            Try
                Dim paymentfilequery As String = "
     SELECT *
     FROM PaymentFileTBL
     WHERE ClientID = @ClientID"

                Using conn8 As New SqlConnection(SrvLnkTxt.Text)
                    conn8.Open()

                    Using pmntcmd As New SqlCommand(paymentfilequery, conn8)
                        pmntcmd.Parameters.AddWithValue("@ClientID", oneTextFromFile2)
                        Dim pmntadp As New SqlDataAdapter(pmntcmd)
                        Dim pmnttbl As New DataTable()
                        pmntadp.Fill(pmnttbl)
                        ' On any failure the catch leaves the grid's earlier data source in place.
                        PaymentFileOnlineGridView.DataSource = pmnttbl
                    End Using
                End Using

            Catch ex As Exception

            End Try
        Else
            Try
                Dim paymentfilequery As String = "
         SELECT *
         FROM PaymentFileTBL
         WHERE ClientID = @ClientID"

                Using conn3 As New SqlConnection(SrvLnkTxt.Text)
                    conn3.Open()

                    Using pmntcmd As New SqlCommand(paymentfilequery, conn3)
                        pmntcmd.Parameters.AddWithValue("@ClientID", SysErgEmailLabel1.Text)
                        Dim pmntadp As New SqlDataAdapter(pmntcmd)
                        Dim pmnttbl As New DataTable()
                        pmntadp.Fill(pmnttbl)
                        PaymentFileOnlineGridView.DataSource = pmnttbl
                    End Using
                End Using

            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub DeletePaymentFilePrevious()

        ' Uses Form1's DTConText connection string, not SrvLnkTxt, so the target database may
        ' differ from the load.
        Dim deletepaymentfileprev As New SqlConnection(Form1.DTConText.Text)
        Try
            deletepaymentfileprev.Open()
            ' With no WHERE clause this removes every row, for all clients.
            Dim deletepaymentfileprevStr As String = "DELETE FROM PaymentFileTBL"
            Dim deletepaymentfileprevCmd As SqlCommand = New SqlCommand(deletepaymentfileprevStr, deletepaymentfileprev)
            deletepaymentfileprevCmd.ExecuteNonQuery()
        Catch ex As Exception
        Finally
            deletepaymentfileprev.Close()
        End Try
    End Sub

End Class
