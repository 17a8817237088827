' Edits an existing tax class: the user can rename it and change its VAT or GST rates, and the new
' values are written both to the class's TaxHeadTbl row and to every ItemHeadTbl row whose
' ItemTAXClass matches the old name. SaveBtn_Click first rejects a leading or trailing space, an
' empty ID, or a name already held by another class. It then runs a fixed sequence of
' single-statement updates, each opening and closing its own connection built from
' Form1.DTConText. The old name is read from the oldtaxclass control, so rates are written by old
' name before the rename. On success the list form's TaxHeadTbl is refilled and this form closes.
Imports System.Data.SqlClient


Public Class EditTaxclass
    ''' <summary>
    ''' These connection and command pairs serve the separate update statements in SaveBtn_Click;
    ''' every command used there is replaced by CreateCommand on its connection, so the New
    ''' instances created here are overwritten before they run anything.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand

    Dim con4 As New SqlConnection
    Dim cmd4 As New SqlCommand

    Dim con5 As New SqlConnection
    Dim cmd5 As New SqlCommand

    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand

    Dim con7 As New SqlConnection
    Dim cmd7 As New SqlCommand

    Dim con8 As New SqlConnection
    Dim cmd8 As New SqlCommand

    Dim con9 As New SqlConnection
    Dim cmd9 As New SqlCommand

    Dim con10 As New SqlConnection
    Dim cmd10 As New SqlCommand

    Dim con11 As New SqlConnection
    Dim cmd11 As New SqlCommand

    Dim con12 As New SqlConnection
    Dim cmd12 As New SqlCommand

    Dim con13 As New SqlConnection
    Dim cmd13 As New SqlCommand

    Dim con14 As New SqlConnection
    Dim cmd14 As New SqlCommand

    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand

    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand

    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand

    Dim con24 As New SqlConnection
    Dim cmd24 As New SqlCommand
    Dim con25 As New SqlConnection
    Dim cmd25 As New SqlCommand

    Dim con26 As New SqlConnection
    Dim cmd26 As New SqlCommand

    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner at the moment of the press.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer


    ''' <summary>
    ''' While dragging, the form is placed at the cursor position minus the stored offset, so the
    ''' point that was grabbed stays under the cursor. Example: Left 100 and cursor X 150 at press
    ''' give mousex 50; when the cursor reaches X 300, Left becomes 250.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Cursor.Position is in screen coordinates, matching Me.Left and Me.Top, so the offset
        ' stays correct wherever on the label the press happens.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once at its final position.
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Closes without writing anything to the database.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads TaxModeCmb.Text as it stands when the form loads. VAT enables only the two VAT boxes
    ''' and sets the GST boxes to 0, while GST does the reverse. Any other text leaves the boxes as
    ''' designed. Because Save writes all seven rate boxes, the scheme not in use is stored as 0.
    ''' </summary>
    Private Sub EditTaxclass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '2019-03-06
        If TaxModeCmb.Text = "VAT" Then
            PvatText.Enabled = True
            SvatText.Enabled = True
            SGSTper.Enabled = False
            CGSTper.Enabled = False
            IGSTper.Enabled = False
            CESSper.Enabled = False
            GSTPertxt.Enabled = False
            ' An integer assigned to Text is converted implicitly by VB, so the box shows "0".
            SGSTper.Text = 0
            CGSTper.Text = 0
            IGSTper.Text = 0
            CESSper.Text = 0
            GSTPertxt.Text = 0
        End If
        If TaxModeCmb.Text = "GST" Then
            PvatText.Enabled = False
            SvatText.Enabled = False
            PvatText.Text = 0
            SvatText.Text = 0
            SGSTper.Enabled = True
            CGSTper.Enabled = True
            IGSTper.Enabled = True
            CESSper.Enabled = True
            GSTPertxt.Enabled = True
        End If
        '2019-03-06
    End Sub

    ''' <summary>
    ''' Runs on every activation, so the border shape is stretched to cover the whole form even if
    ''' its size changed since the last activation.
    ''' </summary>
    Private Sub EditTaxclass_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' The checks run in order: spaces at either end, then an empty ID, then a clash with another
    ''' class, and only then the updates. Each update runs on its own connection with no surrounding
    ''' transaction, so an exception part-way through leaves the earlier updates in place.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Left and Right with length 1 return "" for an empty ID, so an empty ID passes the space
        ' check and is caught by the empty test below.
        Dim LeftTaxText As String = TaxClassID.Text
        Dim LeftTaxclass As String = Microsoft.VisualBasic.Left(LeftTaxText, 1)
        Dim RightTaxText As String = TaxClassID.Text
        Dim RightTaxclass As String = Microsoft.VisualBasic.Right(RightTaxText, 1)

        Dim LeftTaxclass1 As String
        Dim LeftTaxclassText1 As String = TaxClassID.Text
        LeftTaxclass1 = Microsoft.VisualBasic.Left(LeftTaxclassText1, 1)

        Dim RightTaxclass1 As String
        Dim RightTaxclassText1 As String = TaxClassID.Text
        RightTaxclass1 = Microsoft.VisualBasic.Right(RightTaxclassText1, 1)

        Dim Dtname As String

        ' Example: " T5" gives a first character of " ", so the error dialog shows and nothing is
        ' saved. Only the space character is tested, and the second pair of variables holds the
        ' same values as the first.
        If LeftTaxclass = " " Or RightTaxclass = " " Or LeftTaxclass1 = " " Or RightTaxclass1 = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        Else



            If TaxClassID.Text = "" Then
                MsgBox("Please Fill Compleately")
            Else
                ' The lookup uses the connection string exactly as typed in Form1.DTConText, with
                ' no extra keywords added.
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then
                    con2.Close()
                End If
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Select TaxSpecifcID FROM TaxHeadTbl WHERE TaxSpecifcID = @TaxClass"
                cmd2.Parameters.AddWithValue("@TaxClass", TaxClassID.Text)
                ' ExecuteNonQuery runs the SELECT once and its result is discarded; ExecuteReader
                ' below runs it again to read the row.
                cmd2.ExecuteNonQuery()
                Dim dr As SqlDataReader
                dr = cmd2.ExecuteReader()
                ' Dtname is set only if a row with the new ID exists. Otherwise it stays Nothing,
                ' and VB string comparison treats Nothing as equal to "", so the clash test below
                ' is passed.
                If dr.Read Then
                    Dtname = dr.Item(0).ToString
                End If
                con2.Close()

                ' A clash is reported only when the found ID differs from the class being edited.
                ' Example: renaming T5 to T12 while T12 exists is blocked. Saving T5 under its own
                ' name finds T5, but it equals oldtaxclass, so the save goes on.
                If Not Dtname = "" And TaxClassID.Text <> oldtaxclass.Text Then
                    MsgBox("This TaxClass Already Exist.")
                Else

                    ' Every update connection adds Persist Security Info=True to the base string
                    ' from Form1.
                    con4.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con4.State = ConnectionState.Open Then
                        con4.Close()
                    End If
                    con4.Open()
                    cmd4 = con4.CreateCommand
                    cmd4.CommandType = CommandType.Text
                    ' All rate updates match rows by the old class name. They must run before the
                    ' rename statements further down, which change that name in both tables. Each
                    ' rate is passed as the text box's string.
                    cmd4.CommandText = "Update ItemHeadTbl SET ItemPurchaseVatPer = @Value Where ItemTAXClass = @OldClass;"
                    cmd4.Parameters.AddWithValue("@Value", PvatText.Text)
                    cmd4.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd4.ExecuteNonQuery()
                    con4.Close()

                    con5.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con5.State = ConnectionState.Open Then
                        con5.Close()
                    End If
                    con5.Open()
                    cmd5 = con5.CreateCommand
                    cmd5.CommandType = CommandType.Text
                    ' Each rate is written in pairs, once to the items that use the class and once
                    ' to the class row itself, so the item rows carry a copy of the class rates.
                    cmd5.CommandText = "Update TaxHeadTbl SET PurchaseVATPer = @Value Where TaxSpecifcID = @OldClass;"
                    cmd5.Parameters.AddWithValue("@Value", PvatText.Text)
                    cmd5.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd5.ExecuteNonQuery()
                    con5.Close()

                    con6.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con6.State = ConnectionState.Open Then
                        con6.Close()
                    End If
                    con6.Open()
                    cmd6 = con6.CreateCommand
                    cmd6.CommandType = CommandType.Text
                    cmd6.CommandText = "Update ItemHeadTbl SET ItemSalesVatPer = @Value Where ItemTAXClass = @OldClass;"
                    cmd6.Parameters.AddWithValue("@Value", SvatText.Text)
                    cmd6.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd6.ExecuteNonQuery()
                    con6.Close()

                    con7.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con7.State = ConnectionState.Open Then
                        con7.Close()
                    End If
                    con7.Open()
                    cmd7 = con7.CreateCommand
                    cmd7.CommandType = CommandType.Text
                    cmd7.CommandText = "Update TaxHeadTbl SET SalesVatPer = @Value Where TaxSpecifcID = @OldClass;"
                    cmd7.Parameters.AddWithValue("@Value", SvatText.Text)
                    cmd7.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd7.ExecuteNonQuery()
                    con7.Close()

                    con8.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con8.State = ConnectionState.Open Then
                        con8.Close()
                    End If
                    con8.Open()
                    cmd8 = con8.CreateCommand
                    cmd8.CommandType = CommandType.Text
                    cmd8.CommandText = "Update ItemHeadTbl SET ItemSGSTPer = @Value Where ItemTAXClass = @OldClass;"
                    cmd8.Parameters.AddWithValue("@Value", SGSTper.Text)
                    cmd8.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd8.ExecuteNonQuery()
                    con8.Close()
                    ' con8 is reused for the second statement of the SGST pair; it was closed just
                    ' above, so the state check finds it closed and simply reopens it.
                    con8.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con8.State = ConnectionState.Open Then
                        con8.Close()
                    End If
                    con8.Open()
                    cmd8 = con8.CreateCommand
                    cmd8.CommandType = CommandType.Text
                    cmd8.CommandText = "Update TaxHeadTbl SET SGSTPer = @Value Where TaxSpecifcID = @OldClass;"
                    cmd8.Parameters.AddWithValue("@Value", SGSTper.Text)
                    cmd8.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd8.ExecuteNonQuery()
                    con8.Close()

                    ' The CGST pair follows the same item-then-class pattern, using con9 for the
                    ' items and con10 for the class row.
                    con9.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con9.State = ConnectionState.Open Then
                        con9.Close()
                    End If
                    con9.Open()
                    cmd9 = con9.CreateCommand
                    cmd9.CommandType = CommandType.Text
                    cmd9.CommandText = "Update ItemHeadTbl SET ItemCGSTPer = @Value Where ItemTAXClass = @OldClass;"
                    cmd9.Parameters.AddWithValue("@Value", CGSTper.Text)
                    cmd9.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd9.ExecuteNonQuery()
                    con9.Close()
                    con10.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con10.State = ConnectionState.Open Then
                        con10.Close()
                    End If
                    con10.Open()
                    cmd10 = con10.CreateCommand
                    cmd10.CommandType = CommandType.Text
                    cmd10.CommandText = "Update TaxHeadTbl SET CGSTPer = @Value Where TaxSpecifcID = @OldClass;"
                    cmd10.Parameters.AddWithValue("@Value", CGSTper.Text)
                    cmd10.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd10.ExecuteNonQuery()
                    con10.Close()

                    ' The IGST pair uses con11 and con12.
                    con11.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con11.State = ConnectionState.Open Then
                        con11.Close()
                    End If
                    con11.Open()
                    cmd11 = con11.CreateCommand
                    cmd11.CommandType = CommandType.Text
                    cmd11.CommandText = "Update ItemHeadTbl SET ItemIGSTPer = @Value Where ItemTAXClass = @OldClass;"
                    cmd11.Parameters.AddWithValue("@Value", IGSTper.Text)
                    cmd11.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd11.ExecuteNonQuery()
                    con11.Close()

                    con12.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con12.State = ConnectionState.Open Then
                        con12.Close()
                    End If
                    con12.Open()
                    cmd12 = con12.CreateCommand
                    cmd12.CommandType = CommandType.Text
                    cmd12.CommandText = "Update TaxHeadTbl SET IGSTPer = @Value Where TaxSpecifcID = @OldClass;"
                    cmd12.Parameters.AddWithValue("@Value", IGSTper.Text)
                    cmd12.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd12.ExecuteNonQuery()
                    con12.Close()

                    ' The CESS pair uses con13 and con14 and writes to the CessPer column of the
                    ' class row.
                    con13.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con13.State = ConnectionState.Open Then
                        con13.Close()
                    End If
                    con13.Open()
                    cmd13 = con13.CreateCommand
                    cmd13.CommandType = CommandType.Text
                    cmd13.CommandText = "Update ItemHeadTbl SET ItemCESSPer = @Value Where ItemTAXClass = @OldClass;"
                    cmd13.Parameters.AddWithValue("@Value", CESSper.Text)
                    cmd13.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd13.ExecuteNonQuery()
                    con13.Close()
                    con14.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con14.State = ConnectionState.Open Then
                        con14.Close()
                    End If
                    con14.Open()
                    cmd14 = con14.CreateCommand
                    cmd14.CommandType = CommandType.Text
                    cmd14.CommandText = "Update TaxHeadTbl SET CessPer = @Value Where TaxSpecifcID = @OldClass;"
                    cmd14.Parameters.AddWithValue("@Value", CESSper.Text)
                    cmd14.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd14.ExecuteNonQuery()
                    con14.Close()

                    ' The class row is renamed first, then the items are pointed at the new name.
                    ' When the ID is unchanged, both statements set the name to its current value.
                    con25.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con25.State = ConnectionState.Open Then
                        con25.Close()
                    End If
                    con25.Open()
                    cmd25 = con25.CreateCommand
                    cmd25.CommandType = CommandType.Text
                    cmd25.CommandText = "Update TaxHeadTbl SET TaxSpecifcID = @Value Where TaxSpecifcID = @OldClass;"
                    cmd25.Parameters.AddWithValue("@Value", TaxClassID.Text)
                    cmd25.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd25.ExecuteNonQuery()
                    con25.Close()

                    con24.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con24.State = ConnectionState.Open Then
                        con24.Close()
                    End If
                    con24.Open()
                    cmd24 = con24.CreateCommand
                    cmd24.CommandType = CommandType.Text
                    ' This moves every item from the old class name to the new one; after this
                    ' step no row keeps the old name.
                    cmd24.CommandText = "Update ItemHeadTbl SET ItemTAXClass = @Value Where ItemTAXClass = @OldClass;"
                    cmd24.Parameters.AddWithValue("@Value", TaxClassID.Text)
                    cmd24.Parameters.AddWithValue("@OldClass", oldtaxclass.Text)
                    cmd24.ExecuteNonQuery()
                    con24.Close()

                    con26.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
                    If con26.State = ConnectionState.Open Then
                        con26.Close()
                    End If
                    con26.Open()
                    cmd26 = con26.CreateCommand
                    cmd26.CommandType = CommandType.Text
                    ' Unlike the other statements, this one matches by the new ID in TaxClassID.
                    ' It must run after the rename above: run earlier with a changed name, it
                    ' would match no row and the description would not be saved.
                    cmd26.CommandText = "Update TaxHeadTbl SET TCDiscription = @Value Where TaxSpecifcID = @OldClass;"
                    cmd26.Parameters.AddWithValue("@Value", descriptiontxt.Text)
                    cmd26.Parameters.AddWithValue("@OldClass", TaxClassID.Text)
                    cmd26.ExecuteNonQuery()
                    con26.Close()

                    MsgBox("Successfully Updated.")
                    ' The list form's adapter gets the plain connection string again, and Fill
                    ' reloads its TaxHeadTbl so the list shows the edited class before this form
                    ' closes.
                    TaxClassListFrm.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    TaxClassListFrm.TaxHeadTblTableAdapter.Fill(TaxClassListFrm.DordaFenDBDataSet.TaxHeadTbl)
                    Me.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes double quote, apostrophe, exclamation mark, asterisk and backtick as they are typed
    ''' or pasted. Example: ab'c* becomes abc. Each assignment that changes Text raises this handler
    ''' again, and the nested call finds nothing left to strip, so the recursion ends.
    ''' </summary>
    Private Sub TaxClassID_TextChanged(sender As Object, e As EventArgs) Handles TaxClassID.TextChanged
        TaxClassID.Text = TaxClassID.Text.Replace("""", "")
        TaxClassID.Text = TaxClassID.Text.Replace("'", "")
        TaxClassID.Text = TaxClassID.Text.Replace("!", "")
        TaxClassID.Text = TaxClassID.Text.Replace("*", "")
        TaxClassID.Text = TaxClassID.Text.Replace("`", "")

    End Sub

End Class
