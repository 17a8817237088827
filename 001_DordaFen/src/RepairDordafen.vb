' Shows the branch table and resets local setting files and report title rows. On load the branch
' table adapter is pointed at the connection string in Form1 and filled. The save button writes
' grid edits back through the table adapter manager. Button1 rewrites a fixed set of files in the
' application folder and deletes every ReportTittle row in the database. It then adds one fresh
' ReportTittle row per branch by walking the branch binding source and copying each branch's first
' cell, and ends the application after a success message.
Imports System.Data.SqlClient

Public Class RepairDordafen
    ''' <summary>
    ''' Shared connection used by Button1; its connection string is reassigned before each open.
    ''' </summary>
    Dim con As New SqlConnection
    ''' <summary>
    ''' The initial instance is discarded when Button1 assigns con.CreateCommand to this field.
    ''' </summary>
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' Validate runs pending control validation and EndEdit commits the row being edited, so
    ''' UpdateAll sees the latest grid values; without EndEdit the current row's edit can be left
    ''' out of the save.
    ''' </summary>
    Private Sub BranchHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BranchHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' The adapter's connection string has to be set before Fill, because Fill opens the connection
    ''' with whatever string it holds at that moment.
    ''' </summary>
    Private Sub RepairDordafen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

    End Sub
    ''' <summary>
    ''' The order matters: files first, then the database delete, then the refill, and the new rows
    ''' are built from the branch rows that Load put into BranchHeadTbl.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each of the first seven files sits between On Error labels, so an exception in one block
        ' jumps to the next label and skips only that file's remaining steps.
        On Error GoTo L0
        Dim App As String
        App = My.Application.Info.DirectoryPath
        Dim Path As String = App & "\MultiKOT.dll"
        ' The file is deleted and then opened in append mode, so it ends up holding only the line
        ' written here, for example "Disable" plus a line break, whatever it held before.
        If System.IO.File.Exists(Path) Then System.IO.File.Delete(Path)
        Dim sw As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path, True)
        sw.WriteLine("Disable")
        sw.Close()
L0:
        On Error GoTo L1
        Dim App1 As String
        App1 = My.Application.Info.DirectoryPath
        Dim Path1 As String = App1 & "\EditableCost.dll"
        If System.IO.File.Exists(Path1) Then System.IO.File.Delete(Path1)
        Dim sw1 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path1, True)
        sw1.WriteLine("Disable")
        sw1.Close()
L1:
        On Error GoTo L2
        Dim App2 As String
        App2 = My.Application.Info.DirectoryPath
        Dim Path2 As String = App2 & "\ByVoucher.dll"
        If System.IO.File.Exists(Path2) Then System.IO.File.Delete(Path2)
        Dim sw2 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path2, True)
        sw2.WriteLine("Disable")
        sw2.Close()
L2:
        On Error GoTo L3
        Dim App3 As String
        App3 = My.Application.Info.DirectoryPath
        Dim Path3 As String = App3 & "\SectionChk1.dll"
        If System.IO.File.Exists(Path3) Then System.IO.File.Delete(Path3)
        Dim sw3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path3, True)
        sw3.WriteLine("Disable")
        sw3.Close()
L3:
        On Error GoTo L4
        Dim App4 As String
        App4 = My.Application.Info.DirectoryPath
        Dim Path4 As String = App4 & "\SectionChk2.dll"
        If System.IO.File.Exists(Path4) Then System.IO.File.Delete(Path4)
        Dim sw4 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path4, True)
        sw4.WriteLine("Disable")
        sw4.Close()
L4:
        On Error GoTo L5
        Dim App5 As String
        App5 = My.Application.Info.DirectoryPath
        Dim Path5 As String = App5 & "\SectionChk3.dll"
        If System.IO.File.Exists(Path5) Then System.IO.File.Delete(Path5)
        Dim sw5 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path5, True)
        sw5.WriteLine("Disable")
        sw5.Close()
L5:
        On Error GoTo L6
        Dim App6 As String
        App6 = My.Application.Info.DirectoryPath
        Dim Path6 As String = App6 & "\SectionChk4.dll"
        If System.IO.File.Exists(Path6) Then System.IO.File.Delete(Path6)
        Dim sw6 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path6, True)
        sw6.WriteLine("Disable")
        sw6.Close()
L6:
        ' The remaining files get WriteLine with an empty string, so each ends up containing just
        ' a line break.
        Dim App7 As String
        App7 = My.Application.Info.DirectoryPath
        Dim Path7 As String = App7 & "\Section1Template.dll"
        If System.IO.File.Exists(Path7) Then System.IO.File.Delete(Path7)
        Dim sw7 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path7, True)
        sw7.WriteLine("")
        sw7.Close()
        Dim App78 As String
        App78 = My.Application.Info.DirectoryPath
        Dim Path78 As String = App78 & "\Section1Printer.dll"
        If System.IO.File.Exists(Path78) Then System.IO.File.Delete(Path78)
        Dim sw78 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path78, True)
        sw78.WriteLine("")
        sw78.Close()

        Dim App8 As String
        App8 = My.Application.Info.DirectoryPath
        Dim Path8 As String = App8 & "\Section2Template.dll"
        If System.IO.File.Exists(Path8) Then System.IO.File.Delete(Path8)
        Dim sw8 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path8, True)
        sw8.WriteLine("")
        sw8.Close()
        Dim App88 As String
        App88 = My.Application.Info.DirectoryPath
        Dim Path88 As String = App88 & "\Section2Printer.dll"
        If System.IO.File.Exists(Path88) Then System.IO.File.Delete(Path88)
        Dim sw88 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path88, True)
        sw88.WriteLine("")
        sw88.Close()

        Dim App9 As String
        App9 = My.Application.Info.DirectoryPath
        Dim Path9 As String = App9 & "\Section3Template.dll"
        If System.IO.File.Exists(Path9) Then System.IO.File.Delete(Path9)
        Dim sw9 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path9, True)
        sw9.WriteLine("")
        sw9.Close()
        Dim App99 As String
        App99 = My.Application.Info.DirectoryPath
        Dim Path99 As String = App99 & "\Section3Printer.dll"
        If System.IO.File.Exists(Path99) Then System.IO.File.Delete(Path99)
        Dim sw99 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path99, True)
        sw99.WriteLine("")
        sw99.Close()

        Dim App10 As String
        App10 = My.Application.Info.DirectoryPath
        Dim Path10 As String = App10 & "\Section4Template.dll"
        If System.IO.File.Exists(Path10) Then System.IO.File.Delete(Path10)
        Dim sw10 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path10, True)
        sw10.WriteLine("")
        sw10.Close()
        Dim App100 As String
        App100 = My.Application.Info.DirectoryPath
        Dim Path100 As String = App100 & "\Section4Printer.dll"
        If System.IO.File.Exists(Path100) Then System.IO.File.Delete(Path100)
        Dim sw100 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path100, True)
        sw100.WriteLine("")
        sw100.Close()

        Dim App11 As String
        App11 = My.Application.Info.DirectoryPath
        Dim Path11 As String = App11 & "\AccountsSummary.dll"
        If System.IO.File.Exists(Path11) Then System.IO.File.Delete(Path11)
        Dim sw11 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path11, True)
        sw11.WriteLine("")
        sw11.Close()

        ' This string comes from MdiMainFrm, while the table adapters use Form1's text box; both
        ' need to name the same database for the delete and the refill to act on one table.
        con.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        ' Closing first keeps Open from throwing if the shared connection was left open.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()

        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text
        ' With no WHERE clause, every ReportTittle row is removed before the new ones are added.
        cmd.CommandText = "delete FROM ReportTittle"

        cmd.ExecuteNonQuery()
        con.Close()
        ' Reloads the table after the delete so the local ReportTittle rows match the database
        ' before new rows are added.
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Dim B As Integer
        ' B is one more than the branch grid's row count and the loop stops before it, so each
        ' branch gets one row. For example, 3 branches give B = 4.
        B = (Me.BranchHeadTblDataGridView.RowCount) + 1
        ' Starting at the first branch pairs the k-th new title row with the k-th branch.
        Me.BranchHeadTblBindingSource.MoveFirst()
        For xx As Integer = 1 To Val(B) - 1
            ' AddNew appends a pending row to ReportTittleBindingSource; the next line writes into
            ' the grid's current row, relying on that row being the new one.
            SelectNewRow(Me.ReportTittleDataGridView, Me.ReportTittleBindingSource.AddNew())
            ' Copies only the first cell, and it is read from the branch grid's current row, which
            ' is expected to follow BranchHeadTblBindingSource as MoveNext advances it.
            Me.ReportTittleDataGridView.CurrentRow.Cells(0).Value = Me.BranchHeadTblDataGridView.CurrentRow.Cells(0).Value
            Me.BranchHeadTblBindingSource.MoveNext()
        Next
        ' Rewinds the branch binding source so its position is back at the first row.
        Me.BranchHeadTblBindingSource.MoveFirst()

        ' EndEdit commits the last added row, which AddNew leaves pending; Update then sends all
        ' added rows to the database as inserts.
        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        ' After the message, End terminates the whole application, not just this form.
        MsgBox("Successfully Repaird.")

        End
    End Sub
End Class
