' A form for editing the current branch's company record and its branch back colour, with a label
' that drags the borderless window. On load it points every table adapter at the connection string
' in Form1.DTConText, fills the tables, filters them by the branch name already in BranchIDTXT,
' and copies the selected grid rows into the editors. SaveBtn2 writes the editors back into the
' same grid cells, saves the company and branch tables, then relaunches DordaFen.exe and ends this
' process. BranchIDTXT must hold the branch name before Load runs, because both filters are built
' from it.
Imports System.IO
Public Class EditBranch
    Private imgName As String
    Private daImage As System.Data.OleDb.OleDbDataAdapter
    Private dsImage As System.Data.DataSet
    ''' <summary>
    ''' Drag state: drag is True only between MouseDown and MouseUp on MoveLbl, and mousex/mousey
    ''' hold the cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer


    ''' <summary>
    ''' The form follows the cursor and keeps the grab offset. For example, a cursor at (500,300)
    ''' over a form at Left 400, Top 250 gives an offset of (100,50). Moving the cursor to (520,310)
    ''' puts the form at Left 420, Top 260.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    ''' <summary>
    ''' Ending the drag and repainting clears any drawing artifacts left behind during the move.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each adapter gets its connection string before its Fill, so all four tables are read from
    ''' the same database the main form uses. The CompanyTBL and BranchHeadTbl filters must leave a
    ''' matching row, because the code that follows reads from CurrentRow.
    ''' </summary>
    Private Sub NewBranch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StateListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.StateListTBL)
        Me.CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CountryListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CountryListTBL)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchIDTXT.Text & "'"
        BranchHeadTblBindingSource.Filter = "BranchName = '" & BranchIDTXT.Text & "'"
        ' These reads use grid column positions, not column names: columns 1 to 21 map to the
        ' editors. Column 4 is skipped because the logo arrives through the ComLogoPictureBox
        ' binding instead.
        CompanyNameTXT.Text = CompanyTBLDataGridView.CurrentRow.Cells(1).Value
        TAXNumberTXT.Text = CompanyTBLDataGridView.CurrentRow.Cells(2).Value
        TextBox7.Text = CompanyTBLDataGridView.CurrentRow.Cells(3).Value
        LogoIMG.Image = ComLogoPictureBox.Image
        CountryCMB.Text = CompanyTBLDataGridView.CurrentRow.Cells(5).Value
        StateCMB.Text = CompanyTBLDataGridView.CurrentRow.Cells(6).Value
        ConCurrencyModeComboBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(7).Value
        CurDefTaxTypeComboBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(8).Value
        CurMajorCurrencyTextBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(9).Value
        CurMinorCurrTextBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(10).Value
        CurSymbolTextBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(11).Value
        CurDecimalPlaceComboBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(12).Value
        DateTimePicker1.Text = CompanyTBLDataGridView.CurrentRow.Cells(13).Value
        DateTimePicker2.Text = CompanyTBLDataGridView.CurrentRow.Cells(14).Value
        StkCalcMode.Text = CompanyTBLDataGridView.CurrentRow.Cells(15).Value
        ComBatchWiseCostingComboBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(16).Value
        ComTransactionQRcodeComboBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(17).Value
        DutyAndTaxesPostingComboBox.Text = CompanyTBLDataGridView.CurrentRow.Cells(18).Value

        contactnotxt.Text = CompanyTBLDataGridView.CurrentRow.Cells(19).Value
        emailtxt.Text = CompanyTBLDataGridView.CurrentRow.Cells(20).Value
        locationtxt.Text = CompanyTBLDataGridView.CurrentRow.Cells(21).Value

        ' The branch colour is stored as a colour name, so Color.FromName turns the saved text
        ' straight back into the form's BackColor.
        BackColorCmb.Text = BranchHeadTblDataGridView.CurrentRow.Cells(1).Value
        BackColor = Color.FromName(BackColorCmb.Text)

    End Sub

    ''' <summary>
    ''' Activated fires each time the form gains focus, so the border shape is stretched to the
    ''' form's current size every time.
    ''' </summary>
    Private Sub NewBranch_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0


    End Sub


    ''' <summary>
    ''' Validate commits the focused control's pending edit, and EndEdit pushes the binding source's
    ''' edit into the dataset. Only after both steps can UpdateAll write the changed rows of every
    ''' table.
    ''' </summary>
    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub CountryCMB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CountryCMB.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' States are narrowed to the typed country when the combo loses focus. Single quotes are
    ''' doubled so a name with an apostrophe stays inside the filter literal: Cote d'Ivoire becomes
    ''' 'Cote d''Ivoire'.
    ''' </summary>
    Private Sub CountryCMB_LostFocus(sender As Object, e As EventArgs) Handles CountryCMB.LostFocus
        StateListTBLBindingSource.Filter = "StateCountry ='" & CountryCMB.Text.Replace("'", "''") & "'"
    End Sub

    ''' <summary>
    ''' The chosen image only appears in LogoIMG. It reaches the database only when SaveBtn2 copies
    ''' it into the bound ComLogoPictureBox.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try


            Dim ofd As FileDialog = New OpenFileDialog()
            ofd.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"

            If ofd.ShowDialog = DialogResult.OK Then
                imgName = ofd.FileName
                Dim bmp As Bitmap = New Bitmap(imgName)
                LogoIMG.Image = bmp
            End If

            ofd = Nothing
        Catch ex As ArgumentException
            imgName = " "
            MessageBox.Show(ex.Message.ToString())
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString())
        End Try
    End Sub

    Private Sub SaveBtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn2.Click
        ' These fields are required. The tax number, dates, costing, QR code, duty posting,
        ' contact, email and location may be left empty.
        If BranchIDTXT.Text = "" Or BackColorCmb.Text = "" Or CompanyNameTXT.Text = "" Or TextBox7.Text = "" Or CountryCMB.Text = "" Or StateCMB.Text = "" Or ConCurrencyModeComboBox.Text = "" Or CurDefTaxTypeComboBox.Text = "" Or CurMajorCurrencyTextBox.Text = "" Or CurMinorCurrTextBox.Text = "" Or CurSymbolTextBox.Text = "" Or CurDecimalPlaceComboBox.Text = "" Or StkCalcMode.Text = "" Then
            MsgBox("Please Fill Completely")
            Exit Sub
        End If
        ' This is the reverse of the mapping in Load, using the same column positions, with the
        ' logo again going through ComLogoPictureBox.
        CompanyTBLDataGridView.CurrentRow.Cells(1).Value = CompanyNameTXT.Text
        CompanyTBLDataGridView.CurrentRow.Cells(2).Value = TAXNumberTXT.Text
        CompanyTBLDataGridView.CurrentRow.Cells(3).Value = TextBox7.Text
        ComLogoPictureBox.Image = LogoIMG.Image
        CompanyTBLDataGridView.CurrentRow.Cells(5).Value = CountryCMB.Text
        CompanyTBLDataGridView.CurrentRow.Cells(6).Value = StateCMB.Text
        CompanyTBLDataGridView.CurrentRow.Cells(7).Value = ConCurrencyModeComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(8).Value = CurDefTaxTypeComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(9).Value = CurMajorCurrencyTextBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(10).Value = CurMinorCurrTextBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(11).Value = CurSymbolTextBox.Text

        ' The decimal-place text is stored as a .NET numeric format string: "00" becomes "n2", and
        ' so on up to "00000" becoming "n5". Any other text leaves column 12 unchanged.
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

        CompanyTBLDataGridView.CurrentRow.Cells(13).Value = DateTimePicker1.Text
        CompanyTBLDataGridView.CurrentRow.Cells(14).Value = DateTimePicker2.Text
        CompanyTBLDataGridView.CurrentRow.Cells(15).Value = StkCalcMode.Text

        CompanyTBLDataGridView.CurrentRow.Cells(16).Value = ComBatchWiseCostingComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(17).Value = ComTransactionQRcodeComboBox.Text
        CompanyTBLDataGridView.CurrentRow.Cells(18).Value = DutyAndTaxesPostingComboBox.Text

        CompanyTBLDataGridView.CurrentRow.Cells(19).Value = contactnotxt.Text
        CompanyTBLDataGridView.CurrentRow.Cells(20).Value = emailtxt.Text
        CompanyTBLDataGridView.CurrentRow.Cells(21).Value = locationtxt.Text

        ' The company table is saved first through the manager. The branch colour is then written
        ' and saved separately through its own adapter.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)


        BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = BackColorCmb.Text

        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.BranchHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)

        MsgBox("Successfully Updated, DordaFen will be Re-Open.")

        ' A successful save restarts the program: DordaFen.exe is started from the application
        ' folder with the "runas" verb, which needs UseShellExecute set to True. The End statement
        ' then stops this process at once, so the new instance loads the saved settings.
        Dim path As String = My.Application.Info.DirectoryPath
        Dim exePath As String = IO.Path.Combine(path, "DordaFen.exe")
        Dim startInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        With startInfo
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        startInfo.FileName = exePath
        myProcess = Process.Start(startInfo)
        End

    End Sub


    ''' <summary>
    ''' The form previews the selected colour immediately, before anything is saved.
    ''' </summary>
    Private Sub BackColorCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BackColorCmb.SelectedIndexChanged
        BackColor = Color.FromName(BackColorCmb.Text)
    End Sub

    ''' <summary>
    ''' LinkLabel3 replaces the chosen logo with the image held in PictureBox1.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LogoIMG.Image = PictureBox1.Image
    End Sub


    ''' <summary>
    ''' Quotes, backquotes, "!", "%" and "*" are stripped as they are typed, so the branch name
    ''' cannot break the quoted filter strings built in Load. Each assignment that changes the text
    ''' raises this handler again, and the loop stops once there is nothing left to remove.
    ''' </summary>
    Private Sub BranchIDTXT_TextChanged(sender As Object, e As EventArgs) Handles BranchIDTXT.TextChanged
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("""", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("'", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("!", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("%", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("*", "")
        BranchIDTXT.Text = BranchIDTXT.Text.Replace("`", "")
    End Sub

    ''' <summary>
    ''' The company name is cleaned of the same characters, in the same way as BranchIDTXT.
    ''' </summary>
    Private Sub CompanyNameTXT_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTXT.TextChanged
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("""", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("'", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("!", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("%", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("*", "")
        CompanyNameTXT.Text = CompanyNameTXT.Text.Replace("`", "")
    End Sub
End Class
