' Creates a new branch from a borderless form. On load, every table adapter is pointed at the
' connection string in Form1.DTConText and fills the shared typed dataset. On save, rows are added
' and written to the company, branch head, stock location, report title and voucher setting
' tables, in that order. The branch ID and company name boxes strip quote and wildcard characters
' as they are typed, and the branch ID is matched against existing branch names through a filter
' on the BranchHeadTbl binding source. After saving, the form closes and VoucherDefault opens for
' the new branch.
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.IO
Public Class NewBranch

#Region "Drag without Border"

    ''' <summary>
    ''' Path of the logo chosen through LinkLabel1; set to a single space when the chosen file
    ''' cannot be loaded as a bitmap.
    ''' </summary>
    Dim imgName As String
    Dim daImage As OleDbDataAdapter
    Dim dsImage As DataSet

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner, captured at MouseDown.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor: with the
            ' form at Left 100 and the press at X 130, mousex is 30, so a cursor at X 200 puts
            ' Left at 170.
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen cursor coordinates are used rather than e.X and e.Y, so the offset is measured
        ' from the form and not from the label.
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

#End Region

    Private Sub NewBranch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the connection string before its Fill, so Form1.DTConText must already
        ' hold a valid string when this form loads.
        Me.VoucherNamesTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherNamesTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherNamesTBL)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        StockLocationHeadTableAdapter.Fill(DordaFenDBDataSet.StockLocationHead)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)
        Me.StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StateListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.StateListTBL)
        Me.CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CountryListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CountryListTBL)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        ' Defaults for a new branch; the back colour combo's name also colours the form at once.
        StkCalcMode.Text = "By Item Cost"
        BackColorCmb.Text = "Azure"
        Me.BackColor = Color.FromName(BackColorCmb.Text)

        ComBatchWiseCostingComboBox.Text = "Enabled"
        DutyAndTaxesPostingComboBox.Text = "Enable"


    End Sub
    Private Sub NewBranch_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The rectangle is stretched over the whole form on each activation so it frames the
        ' window edge.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        ' Validate pushes pending control edits, EndEdit commits the current row into the dataset,
        ' and UpdateAll writes every changed table.
        Validate()
        CompanyTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)
    End Sub

    Private Sub CountryCMB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CountryCMB.SelectedIndexChanged

    End Sub

    Private Sub CountryCMB_LostFocus(sender As Object, e As EventArgs) Handles CountryCMB.LostFocus
        ' Limits the state list to the chosen country when the combo loses focus, not on selection
        ' change; apostrophes are doubled so a name such as one containing ' stays a valid filter
        ' literal.
        StateListTBLBindingSource.Filter = "StateCountry ='" & CountryCMB.Text.Replace("'", "''") & "'"

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Dim img As FileDialog = New OpenFileDialog
            img.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            If (img.ShowDialog() = DialogResult.OK) Then
                imgName = img.FileName
                ' Loading a file that is not a valid image throws ArgumentException, which resets
                ' imgName and shows the message.
                Dim pic As Bitmap = New Bitmap(imgName)
                LogoIMG.Image = pic
            End If
            img = Nothing
        Catch ae As ArgumentException
            imgName = " "
            MessageBox.Show(ae.Message.ToString)
        Catch ae As Exception
            MessageBox.Show(ae.Message.ToString)
        End Try

    End Sub
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click

        ' Every field in this test must be filled; the tax number, contact, email and location
        ' fields may stay empty.
        If BranchIDTXT.Text = "" Or BackColorCmb.Text = "" Or CompanyNameTXT.Text = "" Or TextBox7.Text = "" Or CountryCMB.Text = "" Or StateCMB.Text = "" Or ConCurrencyModeComboBox.Text = "" Or CurDefTaxTypeComboBox.Text = "" Or CurMajorCurrencyTextBox.Text = "" Or CurMinorCurrTextBox.Text = "" Or CurSymbolTextBox.Text = "" Or CurDecimalPlaceComboBox.Text = "" Or StkCalcMode.Text = "" Then
            MsgBox("Please Fill Completely")
            Exit Sub
        End If

        ' With the source filtered to names equal to the ID, the comparison below stops the save
        ' before any row is added when BranchNameTextBox shows the same name.
        BranchHeadTblBindingSource.Filter = "BranchName = '" & BranchIDTXT.Text & "'"
        If BranchIDTXT.Text = BranchNameTextBox.Text Then
            MsgBox("This Branch Already Exist")
            Exit Sub

        End If

        ' AddNew makes the new row current in the grid, so the values go in by column position 0
        ' to 21; the grid's column order must match these indexes.
        CompanyTBLBindingSource.AddNew()
        CompanyTBLDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
        CompanyTBLDataGridView.CurrentRow.Cells(1).Value = CompanyNameTXT.Text
        CompanyTBLDataGridView.CurrentRow.Cells(2).Value = TAXNumberTXT.Text
        CompanyTBLDataGridView.CurrentRow.Cells(3).Value = TextBox7.Text
        CompanyTBLDataGridView.CurrentRow.Cells(4).Value = LogoIMG.Image
        CompanyTBLDataGridView.CurrentRow.Cells(5).Value = CountryCMB.Text
        CompanyTBLDataGridView.CurrentRow.Cells(6).Value = StateCMB.Text
        CompanyTBLDataGridView.CurrentRow.Cells(7).Value = ConCurrencyModeComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(8).Value = CurDefTaxTypeComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(9).Value = CurMajorCurrencyTextBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(10).Value = CurMinorCurrTextBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(11).Value = CurSymbolTextBox.Text

        ' The decimal-place pattern becomes a numeric format string, e.g. "000" gives "n3"; any
        ' other text leaves cell 12 unset.
        If CurDecimalPlaceComboBox.Text = "00" Then
            CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n2"
        End If
        If CurDecimalPlaceComboBox.Text = "000" Then
            CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n3"
        End If
        If CurDecimalPlaceComboBox.Text = "0000" Then
            CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n4"
        End If
        If CurDecimalPlaceComboBox.Text = "00000" Then
            CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n5"
        End If

        ' Dates are stored as the pickers' displayed text.
        CompanyTBLDataGridView.CurrentRow.Cells(13).Value = DateTimePicker1.Text
        CompanyTBLDataGridView.CurrentRow.Cells(14).Value = DateTimePicker2.Text
        CompanyTBLDataGridView.CurrentRow.Cells(15).Value = StkCalcMode.Text

        CompanyTBLDataGridView.CurrentRow.Cells(16).Value = ComBatchWiseCostingComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(17).Value = ComTransactionQRcodeComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(18).Value = DutyAndTaxesPostingComboBox.Text

        CompanyTBLDataGridView.CurrentRow.Cells(19).Value = contactnotxt.Text
        CompanyTBLDataGridView.CurrentRow.Cells(20).Value = emailtxt.Text
        CompanyTBLDataGridView.CurrentRow.Cells(21).Value = locationtxt.Text

        ' The company row is written through UpdateAll first; each later table is written with its
        ' own adapter's Update.
        Validate()
        CompanyTBLBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(DordaFenDBDataSet)

        BranchHeadTblBindingSource.AddNew()
        BranchHeadTblDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
        BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = BackColorCmb.Text

        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.BranchHeadTblTableAdapter.Update(DordaFenDBDataSet)

        StockLocationHeadBindingSource.AddNew()
        StockLocationHeadDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
        ' Each new branch gets one stock location named "<Default>".
        StockLocationHeadDataGridView.CurrentRow.Cells(1).Value = "<Default>"
        Me.Validate()
        Me.StockLocationHeadBindingSource.EndEdit()
        Me.StockLocationHeadTableAdapter.Update(DordaFenDBDataSet)


        ReportTittleBindingSource.AddNew()
        ReportTittleDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(DordaFenDBDataSet)


        ' The loop runs Voucoun - 1 times, i.e. once per grid row: 12 voucher name rows give 12
        ' new setting rows.
        Dim Voucoun As Integer = VoucherNamesTBLDataGridView.RowCount + 1
        ' Starting from the first voucher name, each pass copies columns 0 and 1 of the current
        ' name row plus the branch ID into a new setting row, then steps to the next name.
        VoucherNamesTBLBindingSource.MoveFirst()

        For i1 = 1 To Val(Voucoun) - 1
            VoucherSettingTBLBindingSource.AddNew()
            VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = VoucherNamesTBLDataGridView.CurrentRow.Cells(0).Value
            VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value
            VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchIDTXT.Text
            VoucherNamesTBLBindingSource.MoveNext()
        Next
        ' Returns the voucher names to the first row once copying is done.
        VoucherNamesTBLBindingSource.MoveFirst()

        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet)

        ' VoucherDefault receives the branch ID and the action type "Branch" before it is shown
        ' modally after this form closes.
        VoucherDefault.branchtxt.Text = BranchIDTXT.Text
        VoucherDefault.ActionTypeTXT.Text = "Branch"


        Me.Close()
        VoucherDefault.ShowDialog()
    End Sub

    Private Sub BranchIDTXT_TextChanged(sender As Object, e As EventArgs) Handles BranchIDTXT.TextChanged
        ' Removes the double quote, single quote, exclamation mark, percent sign, asterisk and
        ' backtick; assigning Text re-enters this handler when the value changes, and the nested
        ' pass has nothing left to remove.
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(34), "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(39), "")

        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(33), "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(37), "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(42), "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(96), "")


        ' Surrounding % makes the filter match any branch name that contains the typed text; "["
        ' becomes "[[]" so it is taken literally, and quotes were already stripped above.
        Me.BranchHeadTblBindingSource.Filter = "BranchName Like" & "'" & "%" & BranchIDTXT.Text.Replace("[", "[[]") & "%" & "'"
        ' An exact match with BranchNameTextBox marks the ID as taken: the box turns pink and
        ' saving is disabled until the text differs.
        If BranchIDTXT.Text = BranchNameTextBox.Text Then
            BranchIDTXT.BackColor = Color.LightPink
            SaveBtn2.Enabled = False
        Else
            BranchIDTXT.BackColor = Color.White
            SaveBtn2.Enabled = True
        End If
        ' The message appears once the text reaches 10 characters, e.g. on typing the tenth; the
        ' text itself is not shortened.
        Dim lngStrLen As Integer = Len(BranchIDTXT.Text)
        If lngStrLen > 9 Then
            MsgBox("Maximum Allowed 10 Letters.")
            BranchIDTXT.Focus()
        End If
    End Sub

    Private Sub BackColorCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BackColorCmb.SelectedIndexChanged

        ' The form background follows the chosen colour name.
        Me.BackColor = Color.FromName(BackColorCmb.Text)

    End Sub

    Private Sub BranchIDTXT_LostFocus(sender As Object, e As EventArgs) Handles BranchIDTXT.LostFocus
        Dim Y As Integer
        Dim BranchIDTXTstr As String
        Dim CA2 As String
        BranchIDTXTstr = BranchIDTXT.Text
        ' Each character of the ID found in CA2 is overwritten with a space by the Mid statement,
        ' then all spaces are removed, so "AB-C D" becomes "ABCD".
        CA2 = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
        For Y = 1 To Len(BranchIDTXTstr)

            If InStr(CA2, Mid(BranchIDTXTstr, Y, 1)) > 0 Then
                Mid(BranchIDTXTstr, Y, 1) = " "
            End If
        Next

        BranchIDTXT.Text = BranchIDTXTstr
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(" ", "")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' Opens the country list form inside MdiMainFrm and closes this form.
        UpdateCountryListFrm.MdiParent = MdiMainFrm
        UpdateCountryListFrm.Show()
        Me.Close()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Uses the image already in PictureBox1 as the logo instead of a file.
        LogoIMG.Image = PictureBox1.Image
    End Sub

    Private Sub CompanyNameTXT_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTXT.TextChanged
        ' Strips the same six characters as the branch ID box, with no length or duplicate check.
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(34), "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(39), "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(33), "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(37), "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(42), "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(96), "")

    End Sub
End Class
