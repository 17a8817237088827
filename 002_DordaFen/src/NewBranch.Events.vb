' Event handlers for a borderless form that collects a new branch's company, address, currency and
' stock settings and writes them into several tables of one typed dataset. On load, every table
' adapter is pointed at the connection string held in Form1's DTConText box and filled, and then
' the defaults are set. Text handlers strip characters from the name fields and refilter
' BranchHeadTbl to flag a branch that already exists. Saving adds and stores rows in CompanyTBL,
' BranchHeadTbl, StockLocationHead and ReportTittle, plus one VoucherSettingTBL row per voucher
' name, and then hands the branch to VoucherDefault. The address handler rebuilds TextBox7 from
' the address fields and uses lastGeneratedAddressCityLine, shared between calls, to keep the text
' the user typed.
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks

Namespace Global.DordaFen
Partial Public Class NewBranch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While drag is set, the form follows the cursor and keeps the offset captured at mouse down.
    ''' For example, if the form's Left is 100 and the cursor X is 130, mousex is 30; moving the
    ''' cursor to 150 puts Left at 120.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records where the cursor sits inside the form, so the form does not jump to put its corner
    ''' under the pointer when dragging starts.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Ends the drag, so later mouse moves over the label no longer move the form.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each adapter gets the shared connection string before its Fill, because Fill opens that
    ''' connection. The VoucherNamesTBL rows loaded here drive the voucher loop in SaveBtn2_Click.
    ''' </summary>
    Private Sub NewBranch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VoucherNamesTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.VoucherNamesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherNamesTBL)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.StateListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.StateListTBL)

        Me.CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.CountryListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CountryListTBL)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text 'to change connection
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)


        StkCalcMode.Text = "By Item Cost"
        BackColorCmb.Text = "Azure"
        ' Called directly after the default colour is set, so that colour is applied on load
        ' whether or not the assignment raises SelectedIndexChanged.
        ApplyBranchBackgroundColor()
        ComBatchWiseCostingComboBox.Text = "Enabled"
        DutyAndTaxesPostingComboBox.Text = "Enable"
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 over the whole client area each time the form is activated, so it
    ''' keeps matching the form's current size.
    ''' </summary>
    Private Sub NewBranch_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub


    ''' <summary>
    ''' Validate commits the focused control's value, EndEdit pushes the pending row into the table,
    ''' and UpdateAll then writes every changed table in the dataset.
    ''' </summary>
    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub CountryCMB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CountryCMB.SelectedIndexChanged

    End Sub

    Private Sub CountryCMB_LostFocus(sender As Object, e As EventArgs) Handles CountryCMB.LostFocus
        ' Limits the state list to the chosen country. Single quotes are doubled so the name stays
        ' inside the filter literal; for example, Cote d'Ivoire becomes 'Cote d''Ivoire'.
        Me.StateListTBLBindingSource.Filter = "StateCountry ='" & CountryCMB.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Try ' Display File Open Dialog
            Dim fd As FileDialog = New OpenFileDialog()
            ' Only .jpg, .bmp and .gif files are offered in the dialog.
            fd.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            Dim result As DialogResult = fd.ShowDialog()
            ' Check That User selected image file
            If (result = System.Windows.Forms.DialogResult.OK) Then
                ' Store image Path in Global Variable imgName
                imgName = fd.FileName
                ' Show the image in the logo box
                Dim bm As Bitmap = New Bitmap(imgName)
                ' imgName keeps the chosen path, while the logo image itself is what
                ' SaveBtn2_Click later stores in the company row.
                LogoIMG.Image = bm
            Else

            End If
            fd = Nothing

        Catch ARGEx As ArgumentException
            ' An ArgumentException here comes from the Bitmap constructor when the file cannot be
            ' read as an image. imgName is set to a single space, and the logo already shown stays
            ' unchanged.
            imgName = " "

            MessageBox.Show(ARGEx.Message.ToString)

        Catch x As Exception
            MessageBox.Show(x.Message.ToString)
        End Try

    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' Every listed field must be non-empty before anything is saved. The tax number, contact,
        ' email and address-part fields are optional.
        If BranchIDTXT.Text = "" Or BackColorCmb.Text = "" Or CompanyNameTXT.Text = "" Or TextBox7.Text = "" Or CountryCMB.Text = "" Or StateCMB.Text = "" Or
            ConCurrencyModeComboBox.Text = "" Or CurDefTaxTypeComboBox.Text = "" Or CurMajorCurrencyTextBox.Text = "" Or CurMinorCurrTextBox.Text = "" Or
            CurSymbolTextBox.Text = "" Or CurDecimalPlaceComboBox.Text = "" Or StkCalcMode.Text = "" Then

            MsgBox("Please Fill Completely")

        Else
            ' BranchIDTXT cannot contain quotes, because its TextChanged handler strips them, so
            ' the name can go into the literal as it is. The duplicate test then compares with
            ' BranchNameTextBox, so it depends on that box showing the current row of this
            ' filtered source.
            BranchHeadTblBindingSource.Filter = "BranchName = '" & BranchIDTXT.Text & "'" 'to check if new branch already exist
            If BranchIDTXT.Text = BranchNameTextBox.Text Then
                MsgBox("This Branch Already Exist")
            Else ' new Branch

                ' Values are written by grid cell index, so this order must match the column order
                ' of CompanyTBLDataGridView. Reordering those columns would put data in the wrong
                ' fields.
                SelectNewRow(CompanyTBLDataGridView, CompanyTBLBindingSource.AddNew())
                CompanyTBLDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
                CompanyTBLDataGridView.CurrentRow.Cells(1).Value = CompanyNameTXT.Text
                CompanyTBLDataGridView.CurrentRow.Cells(2).Value = TAXNumberTXT.Text
                CompanyTBLDataGridView.CurrentRow.Cells(3).Value = TextBox7.Text 'changed index 3 row

                ' If no logo was picked, the cell gets whatever LogoIMG holds, which may be
                ' Nothing.
                CompanyTBLDataGridView.CurrentRow.Cells(4).Value = LogoIMG.Image
                CompanyTBLDataGridView.CurrentRow.Cells(5).Value = CountryCMB.Text
                CompanyTBLDataGridView.CurrentRow.Cells(6).Value = StateCMB.Text
                CompanyTBLDataGridView.CurrentRow.Cells(7).Value = ConCurrencyModeComboBox.Text
                CompanyTBLDataGridView.CurrentRow.Cells(8).Value = CurDefTaxTypeComboBox.Text
                CompanyTBLDataGridView.CurrentRow.Cells(9).Value = CurMajorCurrencyTextBox.Text
                CompanyTBLDataGridView.CurrentRow.Cells(10).Value = CurMinorCurrTextBox.Text
                CompanyTBLDataGridView.CurrentRow.Cells(11).Value = CurSymbolTextBox.Text

                ' The number of zeros chosen becomes a .NET numeric format string, for example
                ' "000" becomes "n3". Any other text leaves cell 12 unset.
                If CurDecimalPlaceComboBox.Text = "00" Then
                    CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n2" ' inserting n2 in db as per format
                End If
                If CurDecimalPlaceComboBox.Text = "000" Then
                    CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n3" ' inserting n3 in db as per format
                End If
                If CurDecimalPlaceComboBox.Text = "0000" Then
                    CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n4" ' inserting n4 in db as per format
                End If
                If CurDecimalPlaceComboBox.Text = "00000" Then
                    CompanyTBLDataGridView.CurrentRow.Cells(12).Value = "n5" ' inserting n5 in db as per format
                End If

                ' The date pickers' display text is stored, so the saved form of the date follows
                ' each picker's format setting.
                CompanyTBLDataGridView.CurrentRow.Cells(13).Value = DateTimePicker1.Text ' fiscal year start
                CompanyTBLDataGridView.CurrentRow.Cells(14).Value = DateTimePicker2.Text
                CompanyTBLDataGridView.CurrentRow.Cells(15).Value = StkCalcMode.Text
                CompanyTBLDataGridView.CurrentRow.Cells(16).Value = ComBatchWiseCostingComboBox.Text
                CompanyTBLDataGridView.CurrentRow.Cells(17).Value = ComTransactionQRcodeComboBox.Text
                CompanyTBLDataGridView.CurrentRow.Cells(18).Value = DutyAndTaxesPostingComboBox.Text

                CompanyTBLDataGridView.CurrentRow.Cells(19).Value = contactnotxt.Text
                CompanyTBLDataGridView.CurrentRow.Cells(20).Value = emailtxt.Text
                CompanyTBLDataGridView.CurrentRow.Cells(21).Value = locationtxt.Text

                ' A new company row is always stored as "Enable".
                CompanyTBLDataGridView.CurrentRow.Cells(22).Value = "Enable"
                CompanyTBLDataGridView.CurrentRow.Cells(23).Value = CRTxt.Text
                CompanyTBLDataGridView.CurrentRow.Cells(24).Value = StreetTXT.Text

                CompanyTBLDataGridView.CurrentRow.Cells(25).Value = BlockTXT.Text

                CompanyTBLDataGridView.CurrentRow.Cells(26).Value = BldgTXT.Text
                CompanyTBLDataGridView.CurrentRow.Cells(27).Value = FlatTXT.Text
                CompanyTBLDataGridView.CurrentRow.Cells(28).Value = CityTXT.Text
                CompanyTBLDataGridView.CurrentRow.Cells(29).Value = CountryCodeTXT.Text

                ' The company row is written before any other row is added. Each table below is
                ' saved right after its row is filled, and nothing catches errors, so a failure
                ' partway leaves the earlier tables already written.
                Me.Validate()
                Me.CompanyTBLBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

                ' Insert ''

                ' The name filter above leaves no row; under Mono the grid then gets no current
                ' row for the added one, so the filter goes first.
                BranchHeadTblBindingSource.RemoveFilter()
                ' The branch head row stores the branch name, its background colour and the
                ' "Enable" status.
                SelectNewRow(BranchHeadTblDataGridView, BranchHeadTblBindingSource.AddNew())
                BranchHeadTblDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
                BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = BackColorCmb.Text ' inserting color
                BranchHeadTblDataGridView.CurrentRow.Cells(2).Value = "Enable"

                Me.Validate()
                Me.BranchHeadTblBindingSource.EndEdit()
                ' Only the BranchHeadTbl adapter runs here, so this step writes only that table's
                ' changes.
                Me.BranchHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
                '  Insert ''
                SelectNewRow(StockLocationHeadDataGridView, StockLocationHeadBindingSource.AddNew())
                StockLocationHeadDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text
                ' Each new branch starts with one stock location named "<Default>".
                StockLocationHeadDataGridView.CurrentRow.Cells(1).Value = "<Default>"

                Me.Validate()
                Me.StockLocationHeadBindingSource.EndEdit()
                Me.StockLocationHeadTableAdapter.Update(Me.DordaFenDBDataSet)

                SelectNewRow(ReportTittleDataGridView, ReportTittleBindingSource.AddNew())
                ' Only the branch key is set in the report title row; its other columns stay at
                ' their defaults.
                ReportTittleDataGridView.CurrentRow.Cells(0).Value = BranchIDTXT.Text

                Me.Validate()
                Me.ReportTittleBindingSource.EndEdit()
                Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
                ' The loop runs RowCount times. For example, with 4 voucher name rows, ctr is 5
                ' and x goes from 1 to 4, so four settings rows are created.
                Dim ctr As Integer = VoucherNamesTBLDataGridView.RowCount + 1
                ' The loop reads VoucherNamesTBLDataGridView.CurrentRow, so the source is moved to
                ' its first row first and advanced with MoveNext on each pass.
                VoucherNamesTBLBindingSource.MoveFirst()
                For x As Integer = 1 To Val(ctr) - 1
                    SelectNewRow(VoucherSettingTBLDataGridView, VoucherSettingTBLBindingSource.AddNew())
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = VoucherNamesTBLDataGridView.CurrentRow.Cells(0).Value
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = VoucherNamesTBLDataGridView.CurrentRow.Cells(1).Value
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value = BranchIDTXT.Text
                    ' Each voucher type starts the new branch with its three numeric settings at
                    ' zero.
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(3).Value = 0
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(4).Value = 0
                    VoucherSettingTBLDataGridView.CurrentRow.Cells(5).Value = 0
                    VoucherNamesTBLBindingSource.MoveNext()
                Next
                ' The voucher name source is returned to its first row so the grid is left where
                ' it started.
                VoucherNamesTBLBindingSource.MoveFirst()
                Me.Validate()
                Me.VoucherSettingTBLBindingSource.EndEdit()
                Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
                ' VoucherDefault is given the branch and the action type before this form closes
                ' and it opens as a dialog.
                VoucherDefault.branchtxt.Text = BranchIDTXT.Text
                VoucherDefault.ActionTypeTXT.Text = "Branch"
                Me.Close()
                VoucherDefault.ShowDialog()


            End If
        End If

    End Sub

    Private Sub BranchIDTXT_TextChanged(sender As Object, e As EventArgs) Handles BranchIDTXT.TextChanged
        ' Setting Text inside its own TextChanged raises the event again only when a character was
        ' actually removed. The nested call then sees clean text, so the recursion stops.
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(Chr(34), "") ' removing inverted comma
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("'", "") ' removing single comma
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("!", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("%", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("*", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("`", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("[", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("]", "")

        ' Quotes and backticks are stripped above because a quote would end the string literal in
        ' this filter expression. % and * are wildcard characters in a Like filter, and an unclosed
        ' [ makes its pattern invalid.
        BranchHeadTblBindingSource.Filter = "BranchName Like '%" & BranchIDTXT.Text & "%'"
        ' If the filter leaves an exact match showing in BranchNameTextBox, the box turns pink and
        ' saving is disabled until the name differs.
        If BranchIDTXT.Text = BranchNameTextBox.Text Then
            BranchIDTXT.BackColor = Color.LightPink
            SaveBtn2.Enabled = False


        Else
            BranchIDTXT.BackColor = Color.White
            SaveBtn2.Enabled = True
        End If
        Dim intBath As Integer
        Dim a1 As String
        a1 = BranchIDTXT.Text
        intBath = Len(a1)
        ' This fires once the name reaches 10 characters. It only warns and returns focus; the
        ' text is not shortened.
        If intBath > 9 Then
            MsgBox("Maximum Allowed 10 Letters.")
            BranchIDTXT.Focus()
        End If
    End Sub

    Private Sub BackColorCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BackColorCmb.SelectedIndexChanged
        ApplyBranchBackgroundColor()
    End Sub

    ''' <summary>
    ''' Each character found in strInvalidChars is first replaced with a space by the Mid statement,
    ''' and then all spaces are removed, including ones the user typed. For example, "Main-Br 1"
    ''' becomes "Main Br 1" and then "MainBr1".
    ''' </summary>
    Private Sub BranchIDTXT_LostFocus(sender As Object, e As EventArgs) Handles BranchIDTXT.LostFocus
        Dim i As Integer
        Dim strCompName As String
        Dim strInvalidChars As String
        strCompName = BranchIDTXT.Text
        strInvalidChars = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
        For i = 1 To Len(strCompName)
            If InStr(strInvalidChars, Mid(strCompName, i, 1)) <> 0 Then
                Mid(strCompName, i, 1) = " "
            End If
        Next

        BranchIDTXT.Text = strCompName
        BranchIDTXT.Text = BranchIDTXT.Text.Replace(" ", "") ' to reduce lenght to 10, if click outside with spaces
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the country list editor as a child of MdiMainFrm. This form then closes, so
        ' anything entered on it is discarded.
        UpdateCountryListFrm.MdiParent = MdiMainFrm
        UpdateCountryListFrm.Show()
        Me.Close()

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Replaces the logo with the image held in PictureBox1.
        LogoIMG.Image = PictureBox1.Image
    End Sub

    Private Sub CompanyNameTXT_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTXT.TextChanged
        ' Uses the same stripping as the branch name, but square brackets are kept here, since
        ' this text is not put into a filter.
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(34), "") ' removing inverted comma
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace(Chr(39), "") ' removing single comma
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("!", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("%", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("*", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("`", "")
    End Sub

    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click
        ' Moves the user to the second tab; nothing is checked or saved here.
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub AddressFields_TextChanged(sender As Object, e As EventArgs) Handles BldgTXT.TextChanged, BlockTXT.TextChanged, StreetTXT.TextChanged, CRTxt.TextChanged, CountryCodeTXT.TextChanged, CityTXT.TextChanged, FlatTXT.TextChanged
        ' Extract the custom text (Line 3+) from existing textbox content
        Dim customText As String = ""
        Dim lines() As String = TextBox7.Lines
        If lines.Length > 2 Then
            ' Take the 3rd line, without the generated city/country part, as custom text
            customText = lines(2).Trim()
            If lastGeneratedAddressCityLine <> "" AndAlso customText.StartsWith(lastGeneratedAddressCityLine, StringComparison.Ordinal) Then
                customText = customText.Substring(lastGeneratedAddressCityLine.Length).TrimStart(","c, " "c)
            End If
        End If
        ' Lines from the fourth onward are added back to the user's text unchanged.
        For i As Integer = 3 To lines.Length - 1
            If customText <> "" Then customText &= Environment.NewLine
            customText &= lines(i)
        Next
        customText = customText.Trim()
        ' Generate the standard template content
        ' Line 1: CR value
        Dim CRLine As String = ""
        If CRTxt.Text.Trim() <> "" Then
            CRLine = "CR : " & CRTxt.Text.Trim()
        End If
        ' Line 2: Street, Block, Building, Flat comma-separated
        Dim fields As New List(Of String)
        If StreetTXT.Text.Trim() <> "" Then fields.Add("Street: " & StreetTXT.Text.Trim())
        If BlockTXT.Text.Trim() <> "" Then fields.Add("Block: " & BlockTXT.Text.Trim())
        If BldgTXT.Text.Trim() <> "" Then fields.Add("Building: " & BldgTXT.Text.Trim())
        If FlatTXT.Text.Trim() <> "" Then fields.Add("Flat/Unit: " & FlatTXT.Text.Trim())
        Dim streetLine As String = String.Join(", ", fields.ToArray())
        ' Line 3: City and Country
        Dim cityCountryParts As New List(Of String)
        If CityTXT.Text.Trim() <> "" Then cityCountryParts.Add(CityTXT.Text.Trim())
        If CountryCodeTXT.Text.Trim() <> "" Then cityCountryParts.Add(CountryCodeTXT.Text.Trim())
        lastGeneratedAddressCityLine = String.Join(", ", cityCountryParts.ToArray())
        ' Merge city-country line with the custom text to form the third line
        Dim thirdLine As String = lastGeneratedAddressCityLine
        If customText <> "" Then
            If thirdLine <> "" Then thirdLine &= ", "
            thirdLine &= customText
        End If
        Dim templateContent As String = ""
        ' The lines are joined only if at least one has content. For example, a CR of 123 and only
        ' a city of Manama give "CR : 123", an empty street line and "Manama".
        If CRLine <> "" OrElse streetLine <> "" OrElse thirdLine <> "" Then
            templateContent = CRLine & Environment.NewLine & streetLine & Environment.NewLine & thirdLine
        End If
        ' If the new generated template equals existing textbox content, skip update
        If TextBox7.Text = templateContent Then
            ' Returning when the text is unchanged avoids reassigning the same text to TextBox7.
            Return
        End If
        ' Set the text box contents to the generated template content
        TextBox7.Text = templateContent
    End Sub

End Class
End Namespace
