Imports System.Data.SqlClient
''' <summary>
''' Dialog for adding one manufacturer name: it checks the name, inserts it into ManufacturerTbl,
''' then either refreshes a visible caller form and closes, or rebuilds itself for the next entry.
''' </summary>
Public Class NewManufactrurer

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Used by both save handlers for the duplicate-name lookup; cmd2 is replaced by a fresh
    ''' command from CreateCommand on every save, so parameters never pile up across saves.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    ''' <summary>
    ''' Used only in Load to read the current user's permission value for this voucher into
    ''' pernewtxt.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' drag is true between a mouse-down and mouse-up on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner taken at the press.
    ''' </summary>
    Private drag As Boolean
    Private mousey As Integer
    Private mousex As Integer
    ''' <summary>
    ''' Keeps that offset fixed while dragging: with Left 100 and a press at screen X 130, mousex is
    ''' 30, so moving the cursor to X 200 puts Left at 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Fills the dataset table behind the grid and its binding source, then looks up PNew for the
    ''' logged-in user. PermissionTimer later reads the result from pernewtxt.
    ''' </summary>
    Private Sub NewManufactrurer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ManufacturerTblTableAdapter.Fill(DordaFenDBDataSet.ManufacturerTbl)

        Dim dr As SqlDataReader
        With con21
            .ConnectionString = Form1.DTConText.Text
            ' Close-if-open lets this run again on the same field connection, as SaveNew_Click
            ' does after rebuilding the form.
            If con21.State = ConnectionState.Open Then
                .Close()
            End If
            .Open()
            cmd21 = con21.CreateCommand
            cmd21.CommandType = CommandType.Text
            cmd21.CommandText = "SELECT " & "PNew" & " FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Manufacturers Of Products'"
            cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
            cmd21.ExecuteNonQuery()
            dr = cmd21.ExecuteReader()
            ' Only the first column of the first row is used; with no matching row pernewtxt keeps
            ' the text it already had.
            If dr.Read() Then
                pernewtxt.Text = dr(0).ToString
            End If
        End With
        con21.Close()
    End Sub


    ''' <summary>
    ''' Checks run in a fixed order: leading or trailing space, then an existing row with the same
    ''' name, then empty text, and only then the insert. Example: " Acme" has first character " ",
    ''' so the spaces form opens and nothing is queried.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim firstChar As String
        firstChar = Strings.Left(ManufactTxt.Text, 1)

        Dim lastChar As String
        lastChar = Strings.Right(ManufactTxt.Text, 1)

        Dim mytext As String = Nothing
        ' An empty box gives "" for both characters, so it passes here and is caught by the empty
        ' check further down.
        If firstChar = " " Or lastChar = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        Dim dr2 As SqlDataReader
        With con2
            .ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                .Close()
            End If
            .Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ManufacturerName FROM ManufacturerTbl WHERE ManufacturerName = @ManufacturerName"
            cmd2.Parameters.AddWithValue("@ManufacturerName", ManufactTxt.Text)
            cmd2.ExecuteNonQuery()
            dr2 = cmd2.ExecuteReader()
            If dr2.Read() Then
                mytext = dr2(0).ToString
            End If
        End With
        con2.Close()
        ' mytext stays Nothing when the lookup finds no row, so only a returned name equal to the
        ' typed text blocks the save.
        If mytext IsNot Nothing AndAlso ManufactTxt.Text = mytext Then
            MsgForm.MsgLabel.Text = "Manufacturer already exist"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        If ManufactTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleatly"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' The insert builds its own connection from MdiMainFrm.DTConText.Text with ";Persist
            ' Security Info=True" appended, while the lookups use Form1.DTConText.Text.
            Dim cn As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmdinsert As New SqlCommand("insert into ManufacturerTbl
(ManufacturerName)
values(
@MManufacturerName)", cn)
            cmdinsert.Parameters.Add("@MManufacturerName", SqlDbType.VarChar).Value = ManufactTxt.Text

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            cn.Open()
            Try
                ' An affected-row count other than 1 shows "Error", yet the caller refresh below
                ' still runs; an exception here propagates after Finally closes cn.
                If cmdinsert.ExecuteNonQuery = 1 Then
                Else
                    MsgForm.MsgLabel.Text = "Error"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            Finally
                cn.Close()
            End Try
            ' Only the first visible form in this order is refreshed. The two item forms also get
            ' the new name set in ManufactCmb. ManufacturerList is only refilled.
            If NewItemFrm.Visible = True Then
                NewItemFrm.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                NewItemFrm.ManufacturerTblTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.ManufacturerTbl)
                NewItemFrm.ManufactCmb.Text = ManufactTxt.Text
                Me.Close()
            ElseIf EditItemFrm.Visible = True Then
                EditItemFrm.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                EditItemFrm.ManufacturerTblTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.ManufacturerTbl)
                EditItemFrm.ManufactCmb.Text = ManufactTxt.Text
                Me.Close()
            ElseIf ManufacturerList.Visible = True Then
                ManufacturerList.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ManufacturerList.ManufacturerTblTableAdapter.Fill(ManufacturerList.DordaFenDBDataSet.ManufacturerTbl)
                Me.Close()
            Else
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sizes RectangleShape2 to the form's width and height, anchored at the top-left corner, each
    ''' time the form becomes active.
    ''' </summary>
    Private Sub NewManufactrurer_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control instead of reaching the focused one. F6 runs the
    ''' close-after-save path, passing the key arguments as the click's EventArgs.
    ''' </summary>
    Private Sub NewManufactrurer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F6 Then
            SaveBtn_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Runs its check once because the timer is disabled on either branch. It relies on Load having
    ''' already put the permission value in pernewtxt. Only the exact text "Block" closes the form.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If pernewtxt.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()
        End If
        PermissionTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Same checks and insert as SaveBtn_Click, but afterwards the form rebuilds itself so another
    ''' manufacturer can be entered.
    ''' </summary>
    Private Sub SaveNew_Click(sender As Object, e As EventArgs) Handles SaveNew.Click
        Dim firstChar As String
        firstChar = Strings.Left(ManufactTxt.Text, 1)

        Dim lastChar As String
        lastChar = Strings.Right(ManufactTxt.Text, 1)

        Dim mytext As String = Nothing
        If firstChar = " " Or lastChar = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If
        Dim dr2 As SqlDataReader
        With con2
            .ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                .Close()
            End If
            .Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select ManufacturerName FROM ManufacturerTbl WHERE ManufacturerName = @ManufacturerName"
            cmd2.Parameters.AddWithValue("@ManufacturerName", ManufactTxt.Text)
            cmd2.ExecuteNonQuery()
            dr2 = cmd2.ExecuteReader()
            If dr2.Read() Then
                mytext = dr2(0).ToString
            End If
        End With
        con2.Close()
        If mytext IsNot Nothing AndAlso ManufactTxt.Text = mytext Then
            MsgForm.MsgLabel.Text = "Manufacturer already exist"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        If ManufactTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleatly"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            Dim cn As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmdinsert As New SqlCommand("insert into ManufacturerTbl
(ManufacturerName)
values(
@MManufacturerName)", cn)
            cmdinsert.Parameters.Add("@MManufacturerName", SqlDbType.VarChar).Value = ManufactTxt.Text

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            cn.Open()
            Try
                If cmdinsert.ExecuteNonQuery = 1 Then
                Else
                    MsgForm.MsgLabel.Text = "Error"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            Finally
                cn.Close()
            End Try
            ' Both branches reset the form; only the NewItemFrm branch refills that form's list
            ' first. InitializeComponent recreates the designer controls, and Load refills the
            ' grid and rereads the permission. RectangleShape2 is sized here because the form is
            ' already active, so Activated does not run to do it.
            If NewItemFrm.Visible = True Then
                NewItemFrm.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                NewItemFrm.ManufacturerTblTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.ManufacturerTbl)
                DisposeOldControls()
                Me.Controls.Clear()
                Me.InitializeComponent()
                Call NewManufactrurer_Load(e, e)
                RectangleShape2.Width = Me.Width
                RectangleShape2.Height = Me.Height
                RectangleShape2.Left = 0
                RectangleShape2.Top = 0
            Else
                DisposeOldControls()
                Me.Controls.Clear()
                Me.InitializeComponent()
                Call NewManufactrurer_Load(e, e)
                RectangleShape2.Width = Me.Width
                RectangleShape2.Height = Me.Height
                RectangleShape2.Left = 0
                RectangleShape2.Top = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Goes from the last index down because disposing a control removes it from Controls, which
    ''' would shift the indices of a forward loop.
    ''' </summary>
    Private Sub DisposeOldControls()
        For i As Integer = Me.Controls.Count - 1 To 0 Step -1
            Me.Controls(i).Dispose()
        Next
        ' The timers are components rather than child controls, so the loop above does not dispose
        ' them; InitializeComponent then creates new ones.
        PermissionTimer.Dispose()
        Timer1.Dispose()
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending value, EndEdit writes the current row into
    ''' the dataset, and UpdateAll sends every changed row back through the table adapters.
    ''' </summary>
    Private Sub ManufacturerTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ManufacturerTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ManufacturerTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ManufactTxt_TextChanged(sender As Object, e As EventArgs) Handles ManufactTxt.TextChanged
        ' Setting Text raises TextChanged again; each pass strips these characters, so the next
        ' pass finds none and the calls stop. In the Like filter below, ' would end the quoted
        ' literal and % and * are wildcards. The caret is put back where the typing left it.
        Dim caret As Integer = ManufactTxt.SelectionStart
        Dim lengthBefore As Integer = ManufactTxt.Text.Length
        ManufactTxt.Text = ManufactTxt.Text.Replace(Chr(34), "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("'", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("!", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("%", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("*", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("`", "")
        ' Example: typing ' after "ab" leaves "ab'" with the caret at 3. Stripping shortens the
        ' text by 1, so the caret goes to 3 - 1 = 2, the end of "ab".
        ManufactTxt.SelectionStart = Math.Max(0, caret - (lengthBefore - ManufactTxt.Text.Length))

        ' An empty box removes the filter, so the grid shows the full list again.
        If ManufactTxt.Text <> "" Then
            ' Typing "ac" gives the filter ManufacturerName Like '%ac%', so the grid lists
            ' existing names that contain "ac".
            ManufacturerTblBindingSource.Filter = "ManufacturerName Like '%" & ManufactTxt.Text & "%'"
        Else
            ManufacturerTblBindingSource.RemoveFilter()
        End If
    End Sub
    ''' <summary>
    ''' On its first tick it puts focus in the name box and then stops itself. A rebuilt form gets a
    ''' new Timer1 from InitializeComponent.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ManufactTxt.Focus()
        Timer1.Enabled = False
    End Sub
End Class
