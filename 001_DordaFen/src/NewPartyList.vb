' Collects a new party's name, tax number, contact number and up to four address lines, and checks
' them. It stores them in the PartyData table unless a party with the same contact number already
' exists. After the insert, the details go one of two ways. If the order-management form is
' showing, a new order row is added to its grid and saved through its table adapter as a delivery
' or take-away order; otherwise the details are copied into the transaction form's party fields.
' The borderless window is dragged by a label, using the drag flag and cursor offsets set on mouse
' down and read on mouse move.
Imports System.Data.SqlClient

Public Class NewPartyList
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    ''' <summary>
    ''' While dragging, moves the form so the cursor keeps the offset it had at mouse down; e.g.
    ''' cursor at (500, 300) with offsets (40, 10) puts the form at Left 460, Top 290.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If (drag) Then

            Me.Top = Windows.Forms.Cursor.Position.Y - mousey

            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub

    ''' <summary>
    ''' True only between mouse down and mouse up on the label, so mouse moves at other times leave
    ''' the form where it is.
    ''' </summary>
    Private drag As Boolean

    Private mousex As Integer

    Private mousey As Integer

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True

        ' Offset of the cursor inside the form, in screen coordinates, so the form does not jump
        ' to put its corner under the cursor when dragging starts.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left

        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp

        drag = False
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Validates the input, rejects a duplicate contact number, inserts the party, then passes the
    ''' details to whichever form is in use.
    ''' </summary>
    Private Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click

        Dim varname1, varname5 As String
        Dim varname As String
        varname = LedNameTxt.Text
        ' Only the first and last characters of the name and mobile number are checked, so leading
        ' or trailing spaces are rejected while inner spaces pass. Empty text gives "" here,
        ' passes this test and is caught by the empty check below.
        varname1 = Microsoft.VisualBasic.Left(varname, 1)
        varname = LedNameTxt.Text
        varname5 = Microsoft.VisualBasic.Right(varname, 1)

        Dim varname2, varname4 As String
        Dim varname3 As String
        varname3 = MobNoTxt.Text
        varname2 = Microsoft.VisualBasic.Left(varname3, 1)
        varname3 = MobNoTxt.Text
        varname4 = Microsoft.VisualBasic.Right(varname3, 1)
        If varname1 = " " Or varname5 = " " Or varname2 = " " Or varname4 = " " Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If
        If LedNameTxt.Text = "" Or MobNoTxt.Text = "" Then
            MsgBox("Please Fill Compleately")
            Exit Sub
        End If

        ' The duplicate lookup uses the connection string held on Form1, while the insert below
        ' uses the one on MdiMainFrm.
        con2.ConnectionString = (Form1.DTConText.Text)
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text

        cmd2.CommandText = ("Select PartyContactNo FROM PartyData WHERE PartyContactNo = @PartyContactNo")
        cmd2.Parameters.AddWithValue("@PartyContactNo", MobNoTxt.Text)
        cmd2.ExecuteNonQuery()
        Dim rd As SqlDataReader = cmd2.ExecuteReader
        Dim dz As String
        ' dz holds the matching contact number only when a row comes back; with no match it stays
        ' Nothing, which VB compares as an empty string, so a filled-in number never equals it.
        If rd.Read Then
            dz = rd.Item(0).ToString
        End If
        con2.Close()

        If MobNoTxt.Text = dz Then
            MsgBox("This Party Already Exist.")
        Else
            ' Adds one line per non-empty address box to whatever Address already holds. When the
            ' first box is empty, Address is replaced with "Nill" and later boxes follow it. E.g.
            ' AD1 "12 High St", AD2 empty and AD3 "Leeds" on an empty Address give "12 High St"
            ' and "Leeds", each followed by a newline.
            If AD1.Text = "" Then
                Address.Text = ("Nill" + Environment.NewLine)
            Else
                Address.AppendText(AD1.Text + Environment.NewLine)
            End If
            If AD2.Text = "" Then
            Else
                Address.AppendText(AD2.Text + Environment.NewLine)
            End If
            If AD3.Text = "" Then
            Else
                Address.AppendText(AD3.Text + Environment.NewLine)
            End If
            If AD4.Text = "" Then
            Else
                Address.AppendText(AD4.Text + Environment.NewLine)
            End If

            Cursor = Cursors.WaitCursor
            Dim conm2 = New SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
            Dim connn2 As New SqlCommand("insert into PartyData
(PartyName,
PartyTAXNo,
PartyContactNo,
PartyAddress)




values(


@PPartyName,
@PPartyTAXNo,
@PPartyContactNo,
@PPartyAddress)", conm2)
            ' All four values are passed as VarChar parameters rather than being joined into the
            ' SQL text.
            connn2.Parameters.Add("@PPartyName", SqlDbType.VarChar).Value = LedNameTxt.Text
            connn2.Parameters.Add("@PPartyTAXNo", SqlDbType.VarChar).Value = TaxNoTxt.Text
            connn2.Parameters.Add("@PPartyContactNo", SqlDbType.VarChar).Value = MobNoTxt.Text
            connn2.Parameters.Add("@PPartyAddress", SqlDbType.VarChar).Value = Address.Text

            If conm2.State = ConnectionState.Open Then conm2.Close()
            Try
                conm2.Open()
                Dim Countm2 As Integer
                Countm2 = connn2.ExecuteNonQuery
                ' Inserting one party affects one row; any other count shows a message box, and
                ' the flow still continues to the hand-off below.
                If Countm2 = 1 Then
                Else
                    MsgBox("Error")
                End If
            Finally
                conm2.Close()
            End Try
            Cursor = Cursors.Default
            ' The caption on PartyList picks the order type. Either branch adds an order row with
            ' status "Serving", saves it, clears the inputs and closes this form.
            If KOTfrm.Visible Then
                If PartyList.SubNoteLBL.Text = "Delivery" Then
                    ' The new row is made the grid's current row, so the CurrentRow writes below fill
                    ' that row. Columns: 0 name, 3 status, 4 order type, 6 mobile, 7 tax number, 8
                    ' address, 9 branch, 10 delivery date, 11 notes.
                    SelectNewRow(KOTfrm.OrderMgmtDataGridView, KOTfrm.OrderMgmtBindingSource.AddNew())
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(0).Value = LedNameTxt.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(4).Value = "Delivery"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(9).Value = MdiMainFrm.branchlbl.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(6).Value = MobNoTxt.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(7).Value = TaxNoTxt.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(8).Value = Address.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(10).Value = DelvDatePic.Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(11).Value = notesTxt.Text
                    ' Validate and EndEdit commit the pending cell values to the bound row before
                    ' Update writes the data set to the database.
                    KOTfrm.Validate()
                    KOTfrm.OrderMgmtBindingSource.EndEdit()
                    KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
                    MobNoTxt.Text = ""
                    LedNameTxt.Text = ""
                    TaxNoTxt.Text = ""
                    Address.Text = ""
                    Me.Close()
                End If
                ' Same as the delivery branch except for the order type written to column 4.
                If PartyList.SubNoteLBL.Text = "Take Away" Then
                    SelectNewRow(KOTfrm.OrderMgmtDataGridView, KOTfrm.OrderMgmtBindingSource.AddNew())
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(0).Value = LedNameTxt.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(4).Value = "Take Away"
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(9).Value = MdiMainFrm.branchlbl.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(6).Value = MobNoTxt.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(7).Value = TaxNoTxt.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(8).Value = Address.Text
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(10).Value = DelvDatePic.Value
                    KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(11).Value = notesTxt.Text
                    KOTfrm.Validate()
                    KOTfrm.OrderMgmtBindingSource.EndEdit()
                    KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
                    MobNoTxt.Text = ""
                    LedNameTxt.Text = ""
                    TaxNoTxt.Text = ""
                    Address.Text = ""
                    Me.Close()
                End If
            End If

            ' Without the order form, the party details fill the transaction form's fields, and
            ' focus moves to its reference field after this form closes.
            If KOTfrm.Visible = False Then
                MainTransaction2.PartyMOB.Text = MobNoTxt.Text
                MainTransaction2.PartyMain.Text = LedNameTxt.Text
                MainTransaction2.TaxNoTXT.Text = TaxNoTxt.Text
                MainTransaction2.PartyAddressTxt.Text = Address.Text
                MobNoTxt.Text = ""
                LedNameTxt.Text = ""
                TaxNoTxt.Text = ""
                Address.Text = ""
                Me.Close()
                MainTransaction2.ReferMain.Focus()
            End If
            ' Runs after every branch, including those that already closed the form, so the inputs
            ' and all four address boxes start empty the next time it is shown.
            MobNoTxt.Text = ""
            LedNameTxt.Text = ""
            TaxNoTxt.Text = ""
            AD1.Text = ""
            AD2.Text = ""
            AD3.Text = ""
            AD4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' The notes box, delivery date picker and two buttons only apply to orders, so they are shown
    ''' only while the order form is visible.
    ''' </summary>
    Private Sub NewPartyList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If KOTfrm.Visible = True Then
            notesTxt.Visible = True
            Button3.Visible = True
            DelvDatePic.Visible = True
            Button5.Visible = True
        Else
            notesTxt.Visible = False
            Button3.Visible = False
            DelvDatePic.Visible = False
            Button5.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Stretches the border shape to the form's full size each time the form is activated.
    ''' </summary>
    Private Sub NewPartyList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub NewPartyList_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Enter moves focus to the next control, as Tab would; setting Handled stops the Enter key
        ' from being processed further.
        If e.KeyCode = Keys.Return Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
    End Sub
End Class
