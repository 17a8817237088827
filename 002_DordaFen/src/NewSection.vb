' A small draggable form that adds one section name to SectionsTBL. MoveLbl's mouse handlers share
' the drag flag and a cursor offset to move the window. Both save buttons follow the same path:
' reject leading or trailing spaces, look the name up, insert it if it is new and not empty, then
' reload the section list on the first visible form out of NewItemFrm, EditItemFrm and NewProperty
' and select the new name there. SaveBtn then closes this form, while SaveNew rebuilds its
' controls so another name can be typed. ManufactTxt_TextChanged strips a fixed set of characters
' as the user types.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Public Class NewSection
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp. mousex and mousey hold the cursor's offset from the
    ''' form's top-left corner, so the form keeps that offset while it is dragged.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: the cursor is pressed at (500,300) on a form at Left 400, Top 250, giving
            ' an offset of (100,50). Moving the cursor to (520,310) places the form at Left 420,
            ' Top 260.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates from Cursor.Position are used instead of e.X and e.Y, so the offset
        ' stays valid while the form itself moves under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub NewSection_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Closes without saving anything.
        Me.Close()
    End Sub

    Private Sub NewSection_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs on every activation, so RectangleShape2 is stretched to the form's current size at
        ' its origin each time the form regains focus.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim SpaceCode As String
        Dim SpaceCode2 As String
        Dim ManufTextCheckForSpacesLeft As String
        ManufTextCheckForSpacesLeft = Me.ManufactTxt.Text
        ' For an empty text, Strings.Left and Strings.Right return an empty string, so an empty
        ' name passes this check and is caught only later by the empty-text test. A name such as "
        ' Doors" fails here and shows ErrorUnwantedSpaces.
        SpaceCode = Strings.Left(ManufTextCheckForSpacesLeft, 1)

        Dim ManufTextCheckForSpacesRight As String
        ManufTextCheckForSpacesRight = Me.ManufactTxt.Text
        SpaceCode2 = Strings.Right(ManufTextCheckForSpacesRight, 1)

        Dim SECTOR As String = Nothing

        If SpaceCode = " " Or SpaceCode2 = " " Then
            ErrorUnwantedSpaces.ShowDialog()

        Else

            ' The lookup uses Form1's connection text. The insert below builds its connection from
            ' MdiMainFrm's text with Persist Security Info appended.
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select SectionName FROM SectionsTBL WHERE SectionName = @SectionName"
            cmd2.Parameters.Add("@SectionName", SqlDbType.VarChar).Value = Me.ManufactTxt.Text
            cmd2.ExecuteNonQuery()
            Dim DR As SqlDataReader = cmd2.ExecuteReader()

            ' Only the first matching row is read. If no row matches, SECTOR stays Nothing and the
            ' name is treated as new.
            If DR.Read Then
                SECTOR = DR(0).ToString
            End If
            con2.Close()

            ' A row counts as a duplicate only when its value also equals the typed text under VB
            ' string comparison, so the database match alone is not enough.
            If SECTOR IsNot Nothing AndAlso Me.ManufactTxt.Text = SECTOR Then
                MsgBox("Section already exist")

            Else

                ' This test runs after the lookup, so an empty name still causes one database
                ' query before the message appears.
                If Me.ManufactTxt.Text = "" Then
                    MsgBox("Please Fill Compleatly")

                Else

                    ' A new connection is created for each insert. The state check before Open
                    ' does not change its behaviour, because a new connection always starts
                    ' closed.
                    Dim con3 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Dim cmd3 As New SqlCommand("insert into SectionsTBL
(SectionName)
values(
@SSectionName)", con3)
                    cmd3.Parameters.Add("@SSectionName", SqlDbType.VarChar).Value = Me.ManufactTxt.Text

                    If con3.State = ConnectionState.Open Then
                        con3.Close()
                    End If
                    con3.Open()

                    Dim reg1 As Integer = cmd3.ExecuteNonQuery
                    ' An insert of one row reports 1. Any other count shows "Error", but the flow
                    ' still goes on to refresh the other form and close.
                    If reg1 = 1 Then
                    Else
                        MsgBox("Error")
                    End If
                    con3.Close()

                    ' Only the first visible form in this order (NewItemFrm, EditItemFrm,
                    ' NewProperty) is refreshed and given the new name. If none is visible, the
                    ' form just closes.
                    If NewItemFrm.Visible = True Then

                        NewItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.SectionsTBLTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.SectionsTBL)
                        NewItemFrm.SectionCmb.Text = Me.ManufactTxt.Text
                        Me.Close()
                    ElseIf EditItemFrm.Visible = True Then
                        EditItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        EditItemFrm.SectionsTBLTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.SectionsTBL)
                        EditItemFrm.SectionCmb.Text = Me.ManufactTxt.Text
                        Me.Close()

                    ElseIf NewProperty.Visible = True Then
                        NewProperty.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewProperty.SectionsTBLTableAdapter.Fill(NewProperty.DordaFenDBDataSet.SectionsTBL)
                        NewProperty.SectionCmb.Text = Me.ManufactTxt.Text
                        Me.Close()
                    Else
                        Me.Close()
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Runs the same validation, lookup and insert as SaveBtn_Click. On success it keeps the form
    ''' open and rebuilds every control, which empties ManufactTxt for the next entry.
    ''' </summary>
    Private Sub SaveNew_Click(sender As Object, e As EventArgs) Handles SaveNew.Click
        Dim SpaceCode As String
        Dim SpaceCode2 As String
        Dim ManufTextCheckForSpacesLeft As String
        ManufTextCheckForSpacesLeft = Me.ManufactTxt.Text
        SpaceCode = Strings.Left(ManufTextCheckForSpacesLeft, 1)

        Dim ManufTextCheckForSpacesRight As String
        ManufTextCheckForSpacesRight = Me.ManufactTxt.Text
        SpaceCode2 = Strings.Right(ManufTextCheckForSpacesRight, 1)

        Dim SECTOR As String = Nothing

        If SpaceCode = " " Or SpaceCode2 = " " Then
            ErrorUnwantedSpaces.ShowDialog()

        Else

            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()

            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select SectionName FROM SectionsTBL WHERE SectionName = @SectionName"
            cmd2.Parameters.Add("@SectionName", SqlDbType.VarChar).Value = Me.ManufactTxt.Text
            cmd2.ExecuteNonQuery()
            Dim DR As SqlDataReader = cmd2.ExecuteReader()

            If DR.Read Then
                SECTOR = DR(0).ToString
            End If
            con2.Close()

            If SECTOR IsNot Nothing AndAlso Me.ManufactTxt.Text = SECTOR Then
                MsgBox("Section already exist")

            Else

                If Me.ManufactTxt.Text = "" Then
                    MsgBox("Please Fill Compleatly")

                Else

                    Dim con3 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Dim cmd3 As New SqlCommand("insert into SectionsTBL
(SectionName)
values(
@SSectionName)", con3)
                    cmd3.Parameters.Add("@SSectionName", SqlDbType.VarChar).Value = Me.ManufactTxt.Text

                    If con3.State = ConnectionState.Open Then
                        con3.Close()
                    End If
                    con3.Open()

                    Dim reg1 As Integer = cmd3.ExecuteNonQuery
                    If reg1 = 1 Then
                    Else
                        MsgBox("Error")
                    End If
                    con3.Close()

                    If NewItemFrm.Visible = True Then
                        NewItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.SectionsTBLTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.SectionsTBL)
                        NewItemFrm.SectionCmb.Text = Me.ManufactTxt.Text
                        ' InitializeComponent creates new instances of the designer controls.
                        ' Because these are WithEvents fields with Handles clauses, the handlers
                        ' in this class attach to the new controls, and the rebuilt ManufactTxt
                        ' starts out empty.
                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewSection_Load(e, e)
                        ' The form stays active through the rebuild, so Activated does not fire.
                        ' The rectangle sizing from NewSection_Activated is therefore repeated by
                        ' hand.
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0

                    ElseIf EditItemFrm.Visible = True Then
                        EditItemFrm.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        EditItemFrm.SectionsTBLTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.SectionsTBL)
                        EditItemFrm.SectionCmb.Text = Me.ManufactTxt.Text
                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewSection_Load(e, e)
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0

                    ElseIf NewProperty.Visible = True Then
                        NewProperty.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewProperty.SectionsTBLTableAdapter.Fill(NewProperty.DordaFenDBDataSet.SectionsTBL)
                        NewProperty.SectionCmb.Text = Me.ManufactTxt.Text
                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewSection_Load(e, e)
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0
                    Else
                        ' Even with no target form visible, the controls are still rebuilt so
                        ' another entry can follow.
                        ClearAndDisposeControls()
                        InitializeComponent()
                        NewSection_Load(e, e)
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub ClearAndDisposeControls()
        ' The controls are copied into an array first because Clear empties the collection.
        ' Disposing them while iterating Controls would change the collection mid-loop. With no
        ' controls, the array has length zero and the loop does nothing.
        Dim removed(Me.Controls.Count - 1) As System.Windows.Forms.Control
        Me.Controls.CopyTo(removed, 0)
        Me.Controls.Clear()
        ' The keyboard panel is kept: the keyboard piece puts it back after the rebuild.
        For Each c As System.Windows.Forms.Control In removed
            If c IsNot KeyBoardPanel Then c.Dispose()
        Next
    End Sub

    Private Sub ManufactTxt_TextChanged(sender As Object, e As EventArgs) Handles ManufactTxt.TextChanged
        ' Assigning Text raises TextChanged again, so this handler re-enters until none of these
        ' characters remain; the nested calls end because an unchanged Text raises no event. Each
        ' assignment also moves the caret to the start, so it is put back where the typing left it.
        Dim caret As Integer = ManufactTxt.SelectionStart
        Dim lengthBefore As Integer = ManufactTxt.Text.Length
        ManufactTxt.Text = ManufactTxt.Text.Replace("""", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("'", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("!", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("%", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("*", "")
        ManufactTxt.Text = ManufactTxt.Text.Replace("`", "")
        ' Example: typing "!" at the end of "ab" gives "ab!" with the caret at 3. One character is
        ' removed, so the caret goes to 3 - 1 = 2. Math.Max keeps the caret from going below zero.
        ManufactTxt.SelectionStart = Math.Max(0, caret - (lengthBefore - ManufactTxt.Text.Length))
    End Sub
End Class
End Namespace
