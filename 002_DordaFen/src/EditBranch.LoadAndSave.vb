' Lets the user edit one branch's company record and its background colour, saves both to the
' database, and then restarts the program. On load, each table adapter takes its connection string
' from Form1's DTConText box and fills its table. The company and branch-head lists are then
' narrowed to the branch named in BranchIDTXT, and the current grid rows are copied field by field
' into the editing controls. Saving copies the controls back into the same grid cells by position,
' writes the dataset, and relaunches the executable elevated before ending this process.
Namespace Global.DordaFen
Partial Public Class EditBranch
    Inherits System.Windows.Forms.Form

    Private Sub NewBranch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, so all four tables come from
        ' the database chosen on Form1.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        Me.StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StateListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.StateListTBL)
        Me.CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CountryListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CountryListTBL)

        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        ' Both filters match the text in BranchIDTXT, so that box must already hold the branch
        ' name when the form loads. BranchIDTXT_TextChanged strips apostrophes from it, so the
        ' name cannot end the quoted literal early.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchIDTXT.Text & "'"
        BranchHeadTblBindingSource.Filter = "BranchName = '" & BranchIDTXT.Text & "'"

        ' Cells are read by column position, so this order must match both the CompanyTBL grid's
        ' columns and the write-back in SaveBtn2_Click. If the filter leaves no row, CurrentRow is
        ' Nothing and this line throws.
        CompanyNameTXT.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(1).Value
        TAXNumberTXT.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(2).Value
        TextBox7.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(3).Value
        ' The logo comes from ComLogoPictureBox instead of a cell, and LogoIMG now refers to that
        ' same Image object. LinkLabel1_LinkClicked checks this identity before disposing
        ' anything.
        LogoIMG.Image = ComLogoPictureBox.Image
        CountryCMB.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(5).Value
        StateCMB.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(6).Value
        ConCurrencyModeComboBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(7).Value
        CurDefTaxTypeComboBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(8).Value
        CurMajorCurrencyTextBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(9).Value
        CurMinorCurrTextBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(10).Value
        CurSymbolTextBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(11).Value
        CurDecimalPlaceComboBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(12).Value
        DateTimePicker1.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(13).Value
        DateTimePicker2.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(14).Value
        StkCalcMode.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(15).Value
        ComBatchWiseCostingComboBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(16).Value
        ComTransactionQRcodeComboBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(17).Value
        DutyAndTaxesPostingComboBox.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(18).Value
        contactnotxt.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(19).Value
        emailtxt.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(20).Value
        locationtxt.Text = Me.CompanyTBLDataGridView.CurrentRow.Cells(21).Value
        ' From column 23 on, Convert.ToString turns a DBNull cell into an empty string, so these
        ' optional fields load even when they are unset.
        CRTxt.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(23).Value)
        StreetTXT.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(24).Value)
        BlockTXT.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(25).Value)
        BldgTXT.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(26).Value)
        FlatTXT.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(27).Value)
        CityTXT.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(28).Value)
        CountryCodeTXT.Text = Convert.ToString(Me.CompanyTBLDataGridView.CurrentRow.Cells(29).Value)


        ' Column 1 of the filtered branch-head row holds the colour name, so the form is tinted
        ' before it first shows.
        BackColorCmb.Text = Me.BranchHeadTblDataGridView.CurrentRow.Cells(1).Value
        ApplyBranchBackgroundColor()
    End Sub
    Private Sub NewBranch_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation stretches the shape to the form's current size and anchors it at the
        ' top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        ' Validate commits the focused control and EndEdit pushes the current row into the
        ' dataset. UpdateAll then writes every changed table.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    Private Sub CountryCMB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CountryCMB.SelectedIndexChanged

    End Sub
    Private Sub CountryCMB_LostFocus(sender As Object, e As EventArgs) Handles CountryCMB.LostFocus
        ' Only states of the chosen country stay listed. Doubling each apostrophe keeps a name
        ' such as "Cote d'Ivoire" valid inside the quoted filter.
        StateListTBLBindingSource.Filter = "StateCountry ='" & CountryCMB.Text.Replace("'", "''") & "'"

    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Dim dlg As FileDialog = New OpenFileDialog()
            dlg.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"

            If dlg.ShowDialog() = DialogResult.OK Then
                ' The chosen path is kept in imgName; an ArgumentException below resets it to a
                ' single space.
                imgName = dlg.FileName
                ' The image is read into memory so the file stays free after loading.
                Dim img As Bitmap = New Bitmap(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(imgName)))
                Dim oldImg As Image = LogoIMG.Image
                LogoIMG.Image = img
                ' Only a logo picked here before is disposed; the company's and the default logo stay.
                If oldImg IsNot Nothing AndAlso oldImg IsNot ComLogoPictureBox.Image AndAlso oldImg IsNot PictureBox1.Image Then
                    oldImg.Dispose()
                End If
            End If
            ' The dialog is disposed only when no exception was raised before this point.
            dlg.Dispose()
            dlg = Nothing
        Catch ex As ArgumentException
            ' The Bitmap constructor raises ArgumentException when the file's bytes are not a
            ' readable image.
            imgName = " "
            MessageBox.Show(ex.Message.ToString())
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString())
        End Try
    End Sub
    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click

        ' Only these boxes are required. The tax number, dates, costing, QR, posting, contact and
        ' address fields may stay empty.
        If BranchIDTXT.Text = "" Or BackColorCmb.Text = "" Or CompanyNameTXT.Text = "" Or TextBox7.Text = "" Or CountryCMB.Text = "" Or StateCMB.Text = "" Or ConCurrencyModeComboBox.Text = "" Or CurDefTaxTypeComboBox.Text = "" Or CurMajorCurrencyTextBox.Text = "" Or CurMinorCurrTextBox.Text = "" Or CurSymbolTextBox.Text = "" Or CurDecimalPlaceComboBox.Text = "" Or StkCalcMode.Text = "" Then
            MsgBox("Please Fill Completely")
        Else


            ' Values are written back to the same column positions they were loaded from. Column 4
            ' is skipped, because the logo travels through ComLogoPictureBox on the next line.
            Me.CompanyTBLDataGridView.CurrentRow.Cells(1).Value = CompanyNameTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(2).Value = TAXNumberTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(3).Value = TextBox7.Text
            ComLogoPictureBox.Image = LogoIMG.Image

            Me.CompanyTBLDataGridView.CurrentRow.Cells(5).Value = CountryCMB.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(6).Value = StateCMB.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(7).Value = ConCurrencyModeComboBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(8).Value = CurDefTaxTypeComboBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(9).Value = CurMajorCurrencyTextBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(10).Value = CurMinorCurrTextBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(11).Value = CurSymbolTextBox.Text

            ' The picked number of zeros is stored as a .NET numeric format string, so "000"
            ' becomes "n3", meaning three decimals. Any other text leaves the cell's old value in
            ' place.
            If CurDecimalPlaceComboBox.Text = "00" Then
                Me.CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n2"
            End If

            If CurDecimalPlaceComboBox.Text = "000" Then
                Me.CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n3"
            End If
            If CurDecimalPlaceComboBox.Text = "0000" Then
                Me.CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n4"
            End If

            If CurDecimalPlaceComboBox.Text = "00000" Then
                Me.CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n5"
            End If


            Me.CompanyTBLDataGridView.CurrentRow.Cells(13).Value = DateTimePicker1.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(14).Value = DateTimePicker2.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(15).Value = StkCalcMode.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(16).Value = ComBatchWiseCostingComboBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(17).Value = ComTransactionQRcodeComboBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(18).Value = DutyAndTaxesPostingComboBox.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(19).Value = contactnotxt.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(20).Value = emailtxt.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(21).Value = locationtxt.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(23).Value = CRTxt.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(24).Value = StreetTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(25).Value = BlockTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(26).Value = BldgTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(27).Value = FlatTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(28).Value = CityTXT.Text
            Me.CompanyTBLDataGridView.CurrentRow.Cells(29).Value = CountryCodeTXT.Text

            ' The company row is saved first. The colour is then written to the branch-head row
            ' and saved through that table's own adapter.
            Me.Validate()
            Me.CompanyTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

            Me.BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = BackColorCmb.Text

            Me.Validate()
            Me.BranchHeadTblBindingSource.EndEdit()
            ' Update is given the whole dataset, but this adapter writes only the BranchHeadTbl
            ' changes.
            Me.BranchHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)

            MsgBox("Successfully Updated, DordaFen will be Re-Open.")

            ' The executable is looked up next to the running application's files.
            Dim utilidaspath As String = My.Application.Info.DirectoryPath

            Dim app As String = IO.Path.Combine(utilidaspath, "DordaFen.exe")
            Dim psi As New ProcessStartInfo
            Dim procStart As New Process
            With psi
                .UseShellExecute = True
                .WindowStyle = ProcessWindowStyle.Normal
                ' With UseShellExecute on, the "runas" verb asks Windows to start the program
                ' elevated. If that prompt is declined, Process.Start throws before End is
                ' reached.
                .Verb = "runas"
            End With
            psi.FileName = app
            ' End stops this process at once, so the relaunched instance is left running alone.
            procStart = Process.Start(psi)
            End
        End If

    End Sub

    Private Sub BackColorCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BackColorCmb.SelectedIndexChanged
        ' Picking a colour re-tints the form straight away, before anything is saved.
        ApplyBranchBackgroundColor()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This restores the default logo held by PictureBox1. LinkLabel1_LinkClicked never
        ' disposes that image.
        LogoIMG.Image = PictureBox1.Image
    End Sub
    Private Sub BranchIDTXT_TextChanged(sender As Object, e As EventArgs) Handles BranchIDTXT.TextChanged
        ' Each assignment that changes Text raises TextChanged again, and the nested call strips
        ' the remaining characters. For example, O"Brien's becomes OBriens. Removing quotes and
        ' wildcard characters keeps the name usable inside the filter strings built at load.
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("""", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("'", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("!", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("%", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("*", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("`", "")
    End Sub

    Private Sub CompanyNameTXT_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTXT.TextChanged
        ' The same characters are stripped from the company name, by the same re-entrant
        ' TextChanged pass.
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("""", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("'", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("!", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("%", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("*", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("`", "")
    End Sub

    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click
        ' This only switches to the second tab; nothing is validated or saved.
        TabControl1.SelectedTab = TabPage2
    End Sub
    Private Sub ApplyBranchBackgroundColor()
        ' The box's text must be a known colour name such as "LightBlue" for Color.FromName to
        ' give a real colour.
        Dim selectedColor As Color = Color.FromName(BackColorCmb.Text)
        Me.BackColor = selectedColor

        For Each tp As TabPage In TabControl1.TabPages
            ' While UseVisualStyleBackColor is on, the visual style paints over BackColor, so it
            ' is turned off first.
            tp.UseVisualStyleBackColor = False
            tp.BackColor = selectedColor
        Next

        ' The control is invalidated so the tab strip repaints in the new colour.
        TabControl1.Invalidate()
    End Sub
End Class
End Namespace
