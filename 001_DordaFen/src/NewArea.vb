' A borderless dialog that adds an area name to AreaPartyTBL. Both save buttons reject a name with
' a leading or trailing space, a name already stored, or an empty name. They then insert the name
' along with ComboBox1's text and reload the area list of whichever caller form is visible.
' SaveAndNew closes the dialog afterwards, while SaveBtn rebuilds the controls for the next entry.
' Dragging MoveLbl moves the window.
Imports System.Data.SqlClient
Public Class NewArea
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' drag is true only while the mouse is held on MoveLbl; mousex and mousey keep the cursor's
    ''' offset from the form's corner, so the window follows the cursor without jumping.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: Left is 100 and the press is at screen X 130, so mousex is 30; when the
            ' cursor reaches 180, Left becomes 150.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub NewArea_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter takes its connection string from Form1's DTConText text, which must be set
        ' before Fill runs.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        ' Only ledger heads whose LedLedgerType is Employee stay visible through the binding
        ' source.
        Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
    End Sub
    Private Sub NewArea_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form at the origin each time the form is
        ' activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height

        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        Dim s1 As String = TextBox1.Text
        ' Strings.Left and Strings.Right return the first and last character; for empty text both
        ' return an empty string, so the empty case passes here and is caught further down.
        Dim result1 As String = Strings.Left(s1, 1)

        Dim s2 As String = TextBox1.Text
        Dim result2 As String = Strings.Right(s2, 1)

        ' Only the plain space character is tested, and this happens before any database work.
        If result1 = " " Or result2 = " " Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If

        Dim strcheck As String
        con2.ConnectionString = Form1.DTConText.Text
        ' con2 is a form field reused across clicks, so it is closed first if still open before
        ' Open is called again.
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If

        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select PartyAreaName FROM AreaPartyTBL WHERE PartyAreaName = @PartyAreaName"
        cmd2.Parameters.Add("@PartyAreaName", SqlDbType.VarChar).Value = TextBox1.Text
        cmd2.ExecuteNonQuery()

        Dim dr2 As SqlDataReader
        dr2 = cmd2.ExecuteReader
        If dr2.Read Then
            strcheck = dr2.Item(0).ToString
        End If
        con2.Close()

        ' strcheck stays Nothing when no row matches, so the duplicate message appears only for an
        ' exact stored match.
        If strcheck IsNot Nothing AndAlso TextBox1.Text = strcheck Then
            MsgBox("Area already exist")
            Exit Sub
        End If

        If TextBox1.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If

        ' The insert connects with MdiMainFrm's DTConText text plus Persist Security Info, while
        ' the lookup above used Form1's.
        Dim conInsert As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        Dim cmdInsert As New SqlCommand("insert into AreaPartyTBL
(PartyAreaName,
PartyAreaDelDriver)

values(

@PPartyAreaName,
@PPartyAreaDelDriver)", conInsert)

        cmdInsert.Parameters.Add("@PPartyAreaName", SqlDbType.VarChar).Value = TextBox1.Text
        ' The text shown in ComboBox1 is stored as typed or selected, not a bound value.
        cmdInsert.Parameters.Add("@PPartyAreaDelDriver", SqlDbType.VarChar).Value = ComboBox1.Text

        If conInsert.State = ConnectionState.Open Then
            conInsert.Close()
        End If
        conInsert.Open()

        Dim rows As Integer = cmdInsert.ExecuteNonQuery

        ' A row count other than 1 only shows a message; the caller refresh and close below still
        ' run.
        If rows = 1 Then
        Else
            MsgBox("Error")
        End If
        conInsert.Close()
        ' Only the first visible form in the order NewPartyHead, EditPartyHead, AreaList is
        ' refreshed, and the first two get the new name put into AreaCmb.
        If NewPartyHead.Visible = True Then
            NewPartyHead.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            NewPartyHead.AreaPartyTBLTableAdapter.Fill(NewPartyHead.DordaFenDBDataSet.AreaPartyTBL)
            NewPartyHead.AreaCmb.Text = TextBox1.Text
            Me.Close()
        ElseIf EditPartyHead.Visible = True Then
            EditPartyHead.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            EditPartyHead.AreaPartyTBLTableAdapter.Fill(EditPartyHead.DordaFenDBDataSet.AreaPartyTBL)
            ' TryCast gives Nothing when the binding source's DataSource is not a DataTable, and
            ' then no row is added; Rows.Add puts the name in the table's first column.
            Dim areas As DataTable = TryCast(EditPartyHead.AreaPartyTBLBindingSource.DataSource, DataTable)
            If areas IsNot Nothing Then areas.Rows.Add(TextBox1.Text)
            EditPartyHead.AreaCmb.Text = TextBox1.Text
            Me.Close()
        ElseIf AreaList.Visible = True Then
            AreaList.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            AreaList.AreaPartyTBLTableAdapter.Fill(AreaList.DordaFenDBDataSet.AreaPartyTBL)
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs the same checks and insert as SaveAndNew, but keeps the dialog open for another entry.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim s1 As String = TextBox1.Text
        Dim result1 As String = Strings.Left(s1, 1)

        Dim s2 As String = TextBox1.Text
        Dim result2 As String = Strings.Right(s2, 1)

        If result1 = " " Or result2 = " " Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If

        Dim strcheck As String
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If

        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select PartyAreaName FROM AreaPartyTBL WHERE PartyAreaName = @PartyAreaName"
        cmd2.Parameters.Add("@PartyAreaName", SqlDbType.VarChar).Value = TextBox1.Text
        cmd2.ExecuteNonQuery()

        Dim dr2 As SqlDataReader
        dr2 = cmd2.ExecuteReader
        If dr2.Read Then
            strcheck = dr2.Item(0).ToString
        End If
        con2.Close()

        If strcheck IsNot Nothing AndAlso TextBox1.Text = strcheck Then
            MsgBox("Area already exist")
            Exit Sub
        End If

        If TextBox1.Text = "" Then
            MsgBox("Please Fill Compleatly")
            Exit Sub
        End If

        Dim conInsert As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        Dim cmdInsert As New SqlCommand("insert into AreaPartyTBL
(PartyAreaName,
PartyAreaDelDriver)

values(

@PPartyAreaName,
@PPartyAreaDelDriver)", conInsert)

        cmdInsert.Parameters.Add("@PPartyAreaName", SqlDbType.VarChar).Value = TextBox1.Text
        cmdInsert.Parameters.Add("@PPartyAreaDelDriver", SqlDbType.VarChar).Value = ComboBox1.Text

        If conInsert.State = ConnectionState.Open Then
            conInsert.Close()
        End If
        conInsert.Open()

        Dim rows As Integer = cmdInsert.ExecuteNonQuery

        If rows = 1 Then
        Else
            MsgBox("Error")
        End If
        conInsert.Close()
        ' The party edit screen lists the areas it read when it opened, so the new area is added
        ' to that list; its chosen area is selected again, as Mono's combo drops it.
        If EditPartyHead.Visible = True Then
            Dim areas As DataTable = TryCast(EditPartyHead.AreaPartyTBLBindingSource.DataSource, DataTable)
            Dim chosen As String = EditPartyHead.AreaCmb.Text
            If areas IsNot Nothing Then areas.Rows.Add(TextBox1.Text)
            EditPartyHead.AreaCmb.Text = chosen
        End If
        If NewPartyHead.Visible = True Then
            NewPartyHead.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            NewPartyHead.AreaPartyTBLTableAdapter.Fill(NewPartyHead.DordaFenDBDataSet.AreaPartyTBL)
            ' Clearing the controls and running InitializeComponent again recreates them with
            ' designer defaults, which empties TextBox1. The Load and Activated events do not fire
            ' again, so NewArea_Load is called directly and RectangleShape2 is resized by hand.
            Me.Controls.Clear()
            InitializeComponent()
            NewArea_Load(e, e)
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        ElseIf AreaList.Visible = True Then
            AreaList.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            AreaList.AreaPartyTBLTableAdapter.Fill(AreaList.DordaFenDBDataSet.AreaPartyTBL)
            Me.Controls.Clear()
            InitializeComponent()
            NewArea_Load(e, e)
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        Else
            Me.Controls.Clear()
            InitializeComponent()
            NewArea_Load(e, e)
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        End If
    End Sub

    ''' <summary>
    ''' Strips double quote, single quote, exclamation mark, percent, asterisk and backtick from the
    ''' name as it is typed.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim pos As Integer = TextBox1.SelectionStart
        Dim before As Integer = TextBox1.Text.Length
        TextBox1.Text = TextBox1.Text.Replace(ChrW(34), "")
        TextBox1.Text = TextBox1.Text.Replace("'", "")
        TextBox1.Text = TextBox1.Text.Replace("!", "")
        TextBox1.Text = TextBox1.Text.Replace("%", "")
        TextBox1.Text = TextBox1.Text.Replace("*", "")
        TextBox1.Text = TextBox1.Text.Replace("`", "")
        ' Moves the caret back by the number of characters removed. Example: typing a quote after
        ' "ab" in "abc" gives "ab'c" with the caret at 3; the length goes from 4 to 3, so the
        ' caret returns to 2. Math.Max keeps the result from going below zero.
        If before <> TextBox1.Text.Length Then TextBox1.SelectionStart = Math.Max(0, pos - (before - TextBox1.Text.Length))
    End Sub

End Class
