''' <summary>
''' Lets a user add account groups. Each group has a name, an "under" group and a value from
''' ComboBox1, and it is stored as a new row of AccountGroupHead through the bound data set and
''' TableAdapterManager. Load points both table adapters at the connection string held in
''' Form1.DTConText and fills the tables. It then reads the user's view, new, edit and delete flags
''' for "Accounts Groups" into text boxes, which PermissionTimer and the save buttons test for
''' "Block". Typing in AcgroupTxt filters the bound list by name. Both save handlers add and commit
''' a row, then refresh NewLedgerFrm or AccgroupList, or rebuild this form empty.
''' </summary>
Public Class AccountGroupFrm

    Dim con20 As New SqlClient.SqlConnection
    Dim cmd20 As New SqlClient.SqlCommand
    Dim con21 As New SqlClient.SqlConnection
    Dim cmd21 As New SqlClient.SqlCommand
    Dim con22 As New SqlClient.SqlConnection
    Dim cmd22 As New SqlClient.SqlCommand
    Dim con23 As New SqlClient.SqlConnection
    Dim cmd23 As New SqlClient.SqlCommand

    ''' <summary>
    ''' drag is true only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, taken at MouseDown.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Keeps the grab offset constant: with Left 100 and cursor X 130 at MouseDown, mousex is
        ' 30, so moving the cursor to X 200 puts Left at 170.
        If drag = True Then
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
        Me.Refresh()
    End Sub

    Private Sub AccountGroupFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This runs on every load, including the reloads done by both save handlers after a
        ' rebuild.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy") ''This line change the PC Short Date Format into dd/MM/yyyy

        ' Both adapters need the connection string before Fill, and it is read from
        ' Form1.DTConText, so Form1 must already hold it when this form loads.
        Me.AccountUndersTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountUndersTblTableAdapter.Fill(Me.DordaFenDBDataSet.AccountUndersTbl)
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        '''''''''''''''''''Permission''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''perview''''''''''''''''''''''''''''''''''''''''''''''''''''''
        con20.ConnectionString = Form1.DTConText.Text
        ' Each of the four blocks below opens its own connection, reads one permission column for
        ' the logged-in user (MdiMainFrm.UserLBL) and voucher "Accounts Groups", and then closes
        ' it; only the column and the target text box differ.
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Accounts Groups" & "'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()

        Dim a20 As SqlClient.SqlDataReader
        a20 = cmd20.ExecuteReader()

        ' If the user has no row, Read returns False and perviewtxt keeps whatever text it already
        ' had, so nothing is blocked unless that text already was "Block".
        If a20.Read Then
            perviewtxt.Text = a20.Item(0).ToString
        End If
        con20.Close()
        '''''''''''''''''''''''''pernew''''''''''''''''''''''''''''''''''''''''''''''
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Accounts Groups" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()

        Dim a21 As SqlClient.SqlDataReader
        a21 = cmd21.ExecuteReader()

        If a21.Read Then
            pernewtxt.Text = a21.Item(0).ToString
        End If
        con21.Close()
        ''''''''''''''''''''peredit'''''''''''''''''''''''''''''''''''''''''''''''''
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Accounts Groups" & "'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()

        Dim a22 As SqlClient.SqlDataReader
        a22 = cmd22.ExecuteReader()

        If a22.Read Then
            peredittxt.Text = a22.Item(0).ToString
        End If
        con22.Close()
        ''''''''''''''''''''perdelete'''''''''''''''''''''''''''''''''''''''''''''''
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Accounts Groups" & "'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()

        Dim a23 As SqlClient.SqlDataReader
        a23 = cmd23.ExecuteReader()

        If a23.Read Then
            perdeltxt.Text = a23.Item(0).ToString
        End If
        con23.Close()
    End Sub

    ''' <summary>
    ''' The shape is sized to the whole form on each activation; both save handlers call this again
    ''' after a rebuild, because the rebuilt shape starts with its designer size.
    ''' </summary>
    Private Sub AccountGroupFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        With RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate pushes pending edits from bound controls, EndEdit commits the current row, and
    ''' UpdateAll sends every changed table of the data set to the database in one call.
    ''' </summary>
    Private Sub AccountGroupHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles AccountGroupHeadBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.AccountGroupHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub AcgroupTxt_TextChanged(sender As Object, e As EventArgs) Handles AcgroupTxt.TextChanged

        ' The six calls remove the double quote, apostrophe, exclamation mark, percent, asterisk
        ' and backtick. An apostrophe would end the quoted filter string below, and percent and
        ' asterisk act as Like wildcards. When a character is removed, assigning Text raises
        ' TextChanged again, so the handler reruns on the cleaned text.
        AcgroupTxt.Text = AcgroupTxt.Text.Replace(Chr(34), "")
        AcgroupTxt.Text = AcgroupTxt.Text.Replace(Chr(39), "")
        AcgroupTxt.Text = AcgroupTxt.Text.Replace(Chr(33), "")
        AcgroupTxt.Text = AcgroupTxt.Text.Replace(Chr(37), "")
        AcgroupTxt.Text = AcgroupTxt.Text.Replace(Chr(42), "")
        AcgroupTxt.Text = AcgroupTxt.Text.Replace(Chr(96), "")

        ' Example: typing cash gives the filter GroupName Like '%cash%', leaving only groups whose
        ' name contains it; an empty box gives '%%' and shows every row.
        AccountGroupHeadBindingSource.Filter = "GroupName Like '%" + AcgroupTxt.Text + "%'"

        ' The comparison with GroupNameTextBox1 is exact, case included; a match colours the box
        ' pink and disables saveclose only.
        If AcgroupTxt.Text = GroupNameTextBox1.Text Then
            AcgroupTxt.BackColor = Color.LightPink
            saveclose.Enabled = False
        Else
            AcgroupTxt.BackColor = Color.White
            saveclose.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs once, because the timer disables itself on its first tick whether or not the form
    ''' closes; a "Block" view permission therefore closes the form right after it opens.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick

        If perviewtxt.Text = "Block" Then

            PermissionTimer.Enabled = False

            MsgBox("User permission denied.")
            Me.Close()
        End If

        PermissionTimer.Enabled = False

    End Sub

    Private Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click
        ' Strings.Left and Right return an empty string for empty text, so an empty name passes
        ' this space check and is caught by the empty-field test further on.
        Dim firstLetter As String = Strings.Left(AcgroupTxt.Text, 1)
        Dim lastLetter As String = Strings.Right(AcgroupTxt.Text, 1)

        If firstLetter = " " Or lastLetter = " " Then

            ErrorUnwantedSpaces.ShowDialog()

        Else
            ' Only the exact text "Block" denies; any other value, empty included, lets the save
            ' go ahead.
            If pernewtxt.Text = "Block" Then

                MsgBox("User permission denied.")

            Else


                ' All three inputs are tested on their text only, so typed values in UnderCmb and
                ' ComboBox1 are accepted as they stand.
                If AcgroupTxt.Text = "" Or UnderCmb.Text = "" Or ComboBox1.Text = "" Then
                    MsgBox("Please fill compleatly")
                Else

                    ' AddNew must come first. It makes a new blank row current, so writing the
                    ' hidden bound text boxes fills that row and does not overwrite an existing
                    ' group. Validate pushes the text into the row, EndEdit commits it, and
                    ' UpdateAll writes it to the database.
                    ' The name filter may have emptied the list; Mono's CurrencyManager then keeps
                    ' position 0 and the EndEdit inside AddNew fails, so the filter goes first.
                    Me.AccountGroupHeadBindingSource.RemoveFilter()
                    Me.AccountGroupHeadBindingSource.Position = Me.AccountGroupHeadBindingSource.IndexOf(Me.AccountGroupHeadBindingSource.AddNew())
                    GroupNameTextBox.Text = AcgroupTxt.Text
                    GrupUnderTextBox.Text = UnderCmb.Text
                    GroupActTextBox.Text = ComboBox1.Text

                    Me.Validate()
                    Me.AccountGroupHeadBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

                    ' NewLedgerFrm is tested before AccgroupList, so when both are open only
                    ' NewLedgerFrm is refreshed. Its group table is refilled first, so the saved
                    ' row is in its data set before its three fields are set to the new values.
                    If NewLedgerFrm.Visible = True Then

                        NewLedgerFrm.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewLedgerFrm.AccountGroupHeadTableAdapter.Fill(NewLedgerFrm.DordaFenDBDataSet.AccountGroupHead)

                        NewLedgerFrm.AccountGroupCmb.Text = AcgroupTxt.Text
                        NewLedgerFrm.GrupUnderTextBox.Text = UnderCmb.Text
                        NewLedgerFrm.GroupActTextBox.Text = ComboBox1.Text

                        Me.Close()

                    ElseIf AccgroupList.Visible = True Then
                        ' AccgroupList's group table is reloaded from the database so that it
                        ' includes the row just saved, and then this form closes.
                        AccgroupList.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        AccgroupList.AccountGroupHeadTableAdapter.Fill(AccgroupList.DordaFenDBDataSet.AccountGroupHead)

                        Me.Close()
                    Else


                        ' Only this branch shows a confirmation; SaveAndNew saves silently.
                        MsgBox("Saved")

                        ' This rebuilds every control and a fresh data set, then reloads data and
                        ' permissions and resizes the border, leaving an empty form for the next
                        ' group. The new PermissionTimer starts enabled, so the view check runs
                        ' again.
                        ' Mono paints the removed simple-style ComboBox1 without a parent and fails.
                        ComboBox1.Dispose()
                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        ' e is passed as the sender too; neither handler reads its arguments.
                        AccountGroupFrm_Load(e, e)

                        AccountGroupFrm_Activated(e, e)
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same checks and save as saveclose, but every branch ends by rebuilding this form
    ''' empty instead of closing it, so several groups can be entered in a row while the other open
    ''' form is still refreshed.
    ''' </summary>
    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click


        Dim firstLetter As String = Strings.Left(AcgroupTxt.Text, 1)
        Dim lastLetter As String = Strings.Right(AcgroupTxt.Text, 1)

        If firstLetter = " " Or lastLetter = " " Then

            ErrorUnwantedSpaces.ShowDialog()

        Else

            If pernewtxt.Text = "Block" Then

                MsgBox("User permission denied.")

            Else


                If AcgroupTxt.Text = "" Or UnderCmb.Text = "" Or ComboBox1.Text = "" Then
                    MsgBox("Please fill compleatly")
                Else

                    ' The name filter may have emptied the list; Mono's CurrencyManager then keeps
                    ' position 0 and the EndEdit inside AddNew fails, so the filter goes first.
                    Me.AccountGroupHeadBindingSource.RemoveFilter()
                    Me.AccountGroupHeadBindingSource.Position = Me.AccountGroupHeadBindingSource.IndexOf(Me.AccountGroupHeadBindingSource.AddNew())
                    GroupNameTextBox.Text = AcgroupTxt.Text
                    GrupUnderTextBox.Text = UnderCmb.Text
                    GroupActTextBox.Text = ComboBox1.Text

                    Me.Validate()
                    Me.AccountGroupHeadBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

                    ' As in saveclose, NewLedgerFrm takes precedence over AccgroupList. Its fields
                    ' receive the saved values, which are read before the rebuild below clears
                    ' this form.
                    If NewLedgerFrm.Visible = True Then

                        NewLedgerFrm.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewLedgerFrm.AccountGroupHeadTableAdapter.Fill(NewLedgerFrm.DordaFenDBDataSet.AccountGroupHead)

                        NewLedgerFrm.AccountGroupCmb.Text = AcgroupTxt.Text
                        NewLedgerFrm.GrupUnderTextBox.Text = UnderCmb.Text
                        NewLedgerFrm.GroupActTextBox.Text = ComboBox1.Text

                        ComboBox1.Dispose()
                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        AccountGroupFrm_Load(e, e)

                        AccountGroupFrm_Activated(e, e)
                    ElseIf AccgroupList.Visible = True Then
                        AccgroupList.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        AccgroupList.AccountGroupHeadTableAdapter.Fill(AccgroupList.DordaFenDBDataSet.AccountGroupHead)

                        ComboBox1.Dispose()
                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        AccountGroupFrm_Load(e, e)

                        AccountGroupFrm_Activated(e, e)
                    Else


                        ' With neither form open, the rebuild is the only step. It also reruns
                        ' Load, so the permissions are read again and the new PermissionTimer
                        ' repeats the view check.
                        ComboBox1.Dispose()
                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        AccountGroupFrm_Load(e, e)

                        AccountGroupFrm_Activated(e, e)
                    End If
                End If
            End If
        End If
    End Sub

End Class
