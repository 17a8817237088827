''' <summary>
''' Creates a tax class (TaxHeadTbl row). VAT or GST follows the company's tax type; the rates of
''' the other type are kept at 0, as on EditTaxclass. After saving, the open lists and item forms
''' are refilled and the item forms get the new class.
''' </summary>
Public Class NewTaxClassFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner. For example, with Top 50 and the
    ''' cursor at Y 80 the offset is 30, and a later cursor at Y 150 puts Top at 120.
    ''' </summary>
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

    Private Sub NewTaxClassFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The mode starts as the company tax type shown on MdiMainFrm, and every rate box starts
        ' at 0, so the rates of the type not in use are saved as 0.
        TaxModeCmb.Text = MdiMainFrm.ComTaxTypeLabel1.Text
        For Each Rate As TextBox In {PvatText, SvatText, SGSTper, CGSTper, IGSTper, CESSper, GSTPertxt}
            Rate.Text = 0
        Next
        ' Called directly so the boxes are enabled for the starting mode whether or not setting
        ' Text above raised the event.
        TaxModeCmb_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub TaxModeCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxModeCmb.SelectedIndexChanged
        ' Only the exact text "VAT" enables the two VAT boxes; any other text, including empty,
        ' enables the GST boxes instead.
        Dim Vat As Boolean = (TaxModeCmb.Text = "VAT")
        PvatText.Enabled = Vat
        SvatText.Enabled = Vat
        For Each Rate As TextBox In {SGSTper, CGSTper, IGSTper, CESSper, GSTPertxt}
            Rate.Enabled = Not Vat
        Next
    End Sub

    Private Sub NewTaxClassFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The rectangle is stretched over the whole form on every activation, so it follows the
        ' form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Leading or trailing spaces fail this test, including text made only of spaces, so the
        ' empty check below catches only truly empty text.
        If TaxClassID.Text <> TaxClassID.Text.Trim Then
            ErrorUnwantedSpaces.ShowDialog()
            Exit Sub
        End If
        If TaxClassID.Text = "" Then
            MsgBox("Please Fill Compleately")
            Exit Sub
        End If

        Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "Select TaxSpecifcID FROM TaxHeadTbl WHERE TaxSpecifcID = @TaxClass"
            cmd.Parameters.AddWithValue("@TaxClass", TaxClassID.Text)
            ' Nothing means no row has this ID, so an existing ID stops the save; leaving the
            ' Using block closes the connection.
            If cmd.ExecuteScalar() IsNot Nothing Then
                MsgBox("This TaxClass Already Exist.")
                Exit Sub
            End If

            ' A fresh command starts with no parameters, so adding @TaxClass again does not clash
            ' with the one added for the lookup.
            cmd = con.CreateCommand
            cmd.CommandText = "INSERT INTO TaxHeadTbl (TaxSpecifcID, PurchaseVATPer, SalesVatPer, SGSTPer, CGSTPer, IGSTPer, CessPer, TCDiscription) VALUES (@TaxClass, @PurchaseVATPer, @SalesVatPer, @SGSTPer, @CGSTPer, @IGSTPer, @CessPer, @TCDiscription)"
            cmd.Parameters.AddWithValue("@TaxClass", TaxClassID.Text)
            ' Val reads the leading number of the text and gives 0 when there is none, so "5.5x"
            ' is stored as 5.5 and "abc" as 0.
            cmd.Parameters.AddWithValue("@PurchaseVATPer", Val(PvatText.Text))
            cmd.Parameters.AddWithValue("@SalesVatPer", Val(SvatText.Text))
            cmd.Parameters.AddWithValue("@SGSTPer", Val(SGSTper.Text))
            cmd.Parameters.AddWithValue("@CGSTPer", Val(CGSTper.Text))
            cmd.Parameters.AddWithValue("@IGSTPer", Val(IGSTper.Text))
            cmd.Parameters.AddWithValue("@CessPer", Val(CESSper.Text))
            cmd.Parameters.AddWithValue("@TCDiscription", descriptiontxt.Text)
            cmd.ExecuteNonQuery()
        End Using

        MsgBox("Successfully Saved.")
        ' Each open form is refilled after taking the current connection string. The item forms
        ' then have the new class selected in their tax class combo.
        If TaxClassListFrm.Visible = True Then
            TaxClassListFrm.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            TaxClassListFrm.TaxHeadTblTableAdapter.Fill(TaxClassListFrm.DordaFenDBDataSet.TaxHeadTbl)
        End If
        If NewItemFrm.Visible = True Then
            NewItemFrm.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            NewItemFrm.TaxHeadTblTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.TaxHeadTbl)
            NewItemFrm.TaxClassCmb.Text = TaxClassID.Text
        End If
        If EditItemFrm.Visible = True Then
            EditItemFrm.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            EditItemFrm.TaxHeadTblTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.TaxHeadTbl)
            EditItemFrm.TaxClassCmb.Text = TaxClassID.Text
        End If
        If QuickNewItemFrm.Visible = True Then
            QuickNewItemFrm.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            QuickNewItemFrm.TaxHeadTblTableAdapter.Fill(QuickNewItemFrm.DordaFenDBDataSet.TaxHeadTbl)
            QuickNewItemFrm.TaxClassCmb.Text = TaxClassID.Text
        End If
        If NewProperty.Visible = True Then
            NewProperty.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            NewProperty.TaxHeadTblTableAdapter.Fill(NewProperty.DordaFenDBDataSet.TaxHeadTbl)
            NewProperty.TaxClassCmb.Text = TaxClassID.Text
        End If
        Me.Close()
    End Sub

    Private Sub TaxClassID_TextChanged(sender As Object, e As EventArgs) Handles TaxClassID.TextChanged
        ' Removes double quotes, single quotes, !, * and backticks as they are typed, so "GST'18"
        ' becomes "GST18" and the lookup and insert never see these characters.
        TaxClassID.Text = System.Text.RegularExpressions.Regex.Replace(TaxClassID.Text, "[""'!*`]", "")
    End Sub
End Class
