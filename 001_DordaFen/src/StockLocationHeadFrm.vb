' A form that lists the stock locations of the current branch and adds new ones. On load it fills
' the StockLocationHead table and reads the user's view, new, edit and delete flags from UsrPrmiss
' into hidden text boxes. The user name comes from MdiMainFrm.UserLBL, and the connection string
' comes from Form1.DTConText. A timer closes the form when view is "Block", and Save checks the
' new flag. Typing in BranchTxt filters the second binding source to flag duplicate names. Saving
' inserts through the first binding source, then rebuilds the form from scratch.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Public Class StockLocationHeadFrm
    ''' <summary>
    ''' Each connection and command pair serves one of the four permission queries in Load, and is
    ''' reassigned each time Load runs.
    ''' </summary>
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    ''' <summary>
    ''' State for dragging the form by MoveLbl: mousex and mousey hold the cursor's offset from the
    ''' form's top-left corner at mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' A fixed offset keeps the grabbed point under the cursor. For example, grabbing at
            ' 30,10 inside the form with the cursor at 500,300 gives Left 470 and Top 290.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub StockLocationHeadBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockLocationHeadBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending text box edits into the dataset before UpdateAll
        ' writes all table changes.
        Me.Validate()
        Me.StockLocationHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub StockLocationHeadFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, and it is the same one the permission
        ' queries use.
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)

        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then con20.Close()
        con20.Open()
        cmd20 = con20.CreateCommand()
        cmd20.CommandType = CommandType.Text
        ' The row is chosen by user name and the fixed voucher name, and only the first matching
        ' row is read. If no row matches, perviewtxt keeps its current text.
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = " + "'" + "Stock Locations Or Stores" + "'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim DR As SqlDataReader
        DR = cmd20.ExecuteReader
        If DR.Read() Then
            perviewtxt.Text = DR.Item(0).ToString()
        End If
        con20.Close()

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = " + "'" + "Stock Locations Or Stores" + "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR1 As SqlDataReader
        DR1 = cmd21.ExecuteReader
        If DR1.Read() Then
            ' SaveBtn2_Click compares this flag with "Block".
            pernewtxt.Text = DR1.Item(0).ToString()
        End If
        con21.Close()

        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then con22.Close()
        con22.Open()
        cmd22 = con22.CreateCommand()
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = " + "'" + "Stock Locations Or Stores" + "'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim DR2 As SqlDataReader
        DR2 = cmd22.ExecuteReader
        If DR2.Read() Then
            peredittxt.Text = DR2.Item(0).ToString()
        End If
        con22.Close()

        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then con23.Close()
        con23.Open()
        cmd23 = con23.CreateCommand()
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = " + "'" + "Stock Locations Or Stores" + "'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim DR3 As SqlDataReader
        DR3 = cmd23.ExecuteReader
        If DR3.Read() Then
            perdeltxt.Text = DR3.Item(0).ToString()
        End If
        con23.Close()
    End Sub

    Private Sub BranchTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BranchTxt.TextChanged
        ' Quotes, !, %, * and backticks are stripped before the text goes into the filter
        ' expression. A reassignment that removes a character raises TextChanged again, and that
        ' nested run finds nothing left to strip.
        BranchTxt.Text = BranchTxt.Text.Replace("""", "")
        BranchTxt.Text = BranchTxt.Text.Replace("'", "")
        BranchTxt.Text = BranchTxt.Text.Replace("!", "")
        BranchTxt.Text = BranchTxt.Text.Replace("%", "")
        BranchTxt.Text = BranchTxt.Text.Replace("*", "")
        BranchTxt.Text = BranchTxt.Text.Replace("`", "")
        ' The Regex wraps each square bracket in brackets so Like matches it literally, for
        ' example "A[1]" becomes "A[[]1[]]". Only rows of the current branch whose name contains
        ' the text stay in the list.
        Me.StockLocationHeadBindingSource1.Filter = "StockLocBranch = " + "'" + MdiMainFrm.branchlbl.Text + "'" + "and" + " StockLocationName Like " & "'%" & Regex.Replace(BranchTxt.Text, "[\[\]]", "[$0]") & "%'"
        ' StockLocationNameTextBox1 shows the current row of the filtered list. Only an exact,
        ' case-sensitive match with a row of the filtered list blocks Save. For example, "Main"
        ' is blocked if a row is "Main", but not if it is "main".
        Dim NameExists As Boolean = False
        ' The List already reflects the filter set above, so only same-branch rows are compared.
        For Each RowView As DataRowView In Me.StockLocationHeadBindingSource1.List
            If RowView("StockLocationName").ToString() = BranchTxt.Text Then NameExists = True
        Next
        If NameExists Then
            BranchTxt.BackColor = Color.LightPink
            SaveBtn2.Enabled = False
        Else
            BranchTxt.BackColor = Color.White
            SaveBtn2.Enabled = True
        End If
    End Sub

    Private Sub SaveBtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn2.Click
        Dim LeftTxt As String = BranchTxt.Text
        Dim FirstChar As String = Strings.Left(LeftTxt, 1)
        Dim RightTxt As String = BranchTxt.Text
        Dim LastChar As String = Strings.Right(RightTxt, 1)

        ' Strings.Left and Strings.Right return "" for empty text, so an empty box passes this
        ' test and reaches the empty check below.
        If FirstChar = " " Or LastChar = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        Else
            If pernewtxt.Text = "Block" Then
                MsgBox("User permission denied.")
            Else
                If BranchTxt.Text = "" Then
                    MsgBox("Please Fill Compleatly")
                Else
                    ' AddNew appends a blank row, and moving Position to its index binds
                    ' StockLocBranchTextBox and StockLocationNameTextBox to that row.
                    Me.StockLocationHeadBindingSource.Position = Me.StockLocationHeadBindingSource.IndexOf(Me.StockLocationHeadBindingSource.AddNew())
                    Me.StockLocBranchTextBox.Text = MdiMainFrm.branchlbl.Text
                    Me.StockLocationNameTextBox.Text = BranchTxt.Text
                    ' The text box values must be committed to the new row before UpdateAll
                    ' inserts it.
                    Me.Validate()
                    Me.StockLocationHeadBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                    MsgBox("Successfully created")
                    ' Disposing a control removes it from Controls, so the loop ends when none are
                    ' left. The data components are then disposed, InitializeComponent recreates
                    ' the designer controls, and Load refills data and permissions. The result is
                    ' a freshly opened form with an empty BranchTxt.
                    While Me.Controls.Count > 0
                        Me.Controls(0).Dispose()
                    End While
                    PermissionTimer.Dispose()
                    StockLocationHeadBindingSource1.Dispose()
                    StockLocationHeadBindingSource.Dispose()
                    StockLocationHeadTableAdapter.Dispose()
                    TableAdapterManager.Dispose()
                    DordaFenDBDataSet.Dispose()
                    Me.Controls.Clear()
                    InitializeComponent()
                    ' Load does not read its arguments, so passing e as the sender has no effect.
                    StockLocationHeadFrm_Load(e, e)
                End If
            End If
        End If
    End Sub

    Private Sub StockLocationHeadFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PermissionTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermissionTimer.Tick
        ' The timer checks the flag repeatedly. It is disabled before the message box so later
        ' ticks cannot show the message again.
        If perviewtxt.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgBox("User permission denied.")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
