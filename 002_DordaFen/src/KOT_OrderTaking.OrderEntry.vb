' Drives a kitchen order-taking form. Loading the form fills the lookup tables, printer lists and
' per-section settings, then shows the home tab. The dine-in path loads section heads for the
' current branch and draws one button per table. A table click selects that table's row and loads
' its serving orders. Category and item buttons then add order lines that copy fields from the
' selected table row and item row. Most handlers read Form1.DTConText.Text as the connection
' string and rely on KOT_OrderSectionHeadDataGridView.CurrentRow pointing at the chosen table.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    Private Sub CenterPanel()
        ' Integer division keeps the offsets whole; e.g. a 1000-wide client area and a 400-wide
        ' panel give Left = 300, and a panel wider than the client area gets a negative offset.
        Panel1.Left = (Me.ClientSize.Width - Panel1.Width) \ 2
        Panel1.Top = (Me.ClientSize.Height - Panel1.Height) \ 2
    End Sub
    Private Sub KOT_OrderSectionHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles KOT_OrderSectionHeadBindingNavigatorSaveItem.Click
        ' Validate commits any pending edit in the focused control before EndEdit pushes the
        ' current row into the dataset; UpdateAll then writes every changed table of
        ' DordaFenDBDataSet through the manager.
        Me.Validate()
        Me.KOT_OrderSectionHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub KOT_OrderTaking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, so the lookup tables come from
        ' the database named in Form1's connection text rather than the designer default.
        Me.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)

        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

        Me.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledger rows of type "Employee" are loaded into LedgerHeadTbl here.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Employee")

        ' Fill the 4 comboboxes with available printers
        For Each cb As ComboBox In New ComboBox() {Section1Printer, Section2Printer, Section3Printer, Section4Printer}
            ' BeginUpdate/EndUpdate suspend repainting while the installed printer names are
            ' added, and Clear stops a second load from duplicating the entries.
            cb.BeginUpdate()
            cb.Items.Clear()
            For Each printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                cb.Items.Add(printer)
            Next
            cb.EndUpdate()
        Next

        ' Each settings block below has its own On Error label, so a missing or unreadable file
        ' skips only that one setting and loading continues with the next block.
        On Error GoTo L0
        Dim TextPath As String = My.Application.Info.DirectoryPath & "\Section1Template.dll"

        ' Opens text file in Read mode
        Dim FileReader1 As System.IO.StreamReader
        FileReader1 = My.Computer.FileSystem.OpenTextFileReader(TextPath)
        Dim Text1 As String
        ' Only the first line of the file is used; the rest of its contents is ignored.
        Text1 = FileReader1.ReadLine

        Section1.Text = Text1

        ' Closes the text file
        FileReader1.Close()
' On Error GoTo -1 clears the pending error so the next On Error GoTo can install a fresh handler;
' without it a second failure would not be caught.
L0: On Error GoTo -1

        On Error GoTo L1
        Dim TextPath1 As String = My.Application.Info.DirectoryPath & "\Section1Printer.dll"

        ' Opens text file in Read mode
        Dim FileReader11 As System.IO.StreamReader
        FileReader11 = My.Computer.FileSystem.OpenTextFileReader(TextPath1)
        Dim Text11 As String
        Text11 = FileReader11.ReadLine

        Section1Printer.Text = Text11

        ' Closes the text file
        FileReader11.Close()
L1: On Error GoTo -1

        On Error GoTo L2
        Dim TextPath2 As String = My.Application.Info.DirectoryPath & "\Section2Template.dll"

        ' Opens text file in Read mode
        Dim FileReader2 As System.IO.StreamReader
        FileReader2 = My.Computer.FileSystem.OpenTextFileReader(TextPath2)
        Dim Text2 As String
        Text2 = FileReader2.ReadLine

        Section2.Text = Text2

        ' Closes the text file
        FileReader2.Close()
L2: On Error GoTo -1

        On Error GoTo L3
        Dim TextPath12 As String = My.Application.Info.DirectoryPath & "\Section2Printer.dll"

        ' Opens text file in Read mode
        Dim FileReader12 As System.IO.StreamReader
        FileReader12 = My.Computer.FileSystem.OpenTextFileReader(TextPath12)
        Dim Text12 As String
        Text12 = FileReader12.ReadLine

        Section2Printer.Text = Text12

        ' Closes the text file
        FileReader12.Close()
L3: On Error GoTo -1

        On Error GoTo L4
        Dim TextPath3 As String = My.Application.Info.DirectoryPath & "\Section3Template.dll"

        ' Opens text file in Read mode
        Dim FileReader3 As System.IO.StreamReader
        FileReader3 = My.Computer.FileSystem.OpenTextFileReader(TextPath3)
        Dim Text3 As String
        Text3 = FileReader3.ReadLine

        Section3.Text = Text3

        ' Closes the text file
        FileReader3.Close()
L4: On Error GoTo -1

        On Error GoTo L5
        Dim TextPath13 As String = My.Application.Info.DirectoryPath & "\Section3Printer.dll"

        ' Opens text file in Read mode
        Dim FileReader13 As System.IO.StreamReader
        FileReader13 = My.Computer.FileSystem.OpenTextFileReader(TextPath13)
        Dim Text13 As String
        Text13 = FileReader13.ReadLine

        Section3Printer.Text = Text13

        ' Closes the text file
        FileReader13.Close()
L5: On Error GoTo -1

        On Error GoTo L6
        Dim TextPath4 As String = My.Application.Info.DirectoryPath & "\Section4Template.dll"

        ' Opens text file in Read mode
        Dim FileReader4 As System.IO.StreamReader
        FileReader4 = My.Computer.FileSystem.OpenTextFileReader(TextPath4)
        Dim Text4 As String
        Text4 = FileReader4.ReadLine

        Section4.Text = Text4

        ' Closes the text file
        FileReader4.Close()
L6: On Error GoTo -1
        On Error GoTo L7
        Dim TextPath14 As String = My.Application.Info.DirectoryPath & "\Section4Printer.dll"

        ' Opens text file in Read mode
        Dim FileReader14 As System.IO.StreamReader
        FileReader14 = My.Computer.FileSystem.OpenTextFileReader(TextPath14)
        Dim Text14 As String
        Text14 = FileReader14.ReadLine

        Section4Printer.Text = Text14

        ' Closes the text file
        FileReader14.Close()
L7: On Error GoTo -1
        On Error GoTo L8
        Dim TextPath55 As String = My.Application.Info.DirectoryPath & "\SectionChk1.dll"

        ' Opens text file in Read mode
        Dim FileReader15 As System.IO.StreamReader
        FileReader15 = My.Computer.FileSystem.OpenTextFileReader(TextPath55)
        Dim Text15 As String
        Text15 = FileReader15.ReadLine

        ' The match is exact and case-sensitive: "enable", an empty file (ReadLine returns
        ' Nothing) or any other text leaves the box unchecked.
        If Text15 = "Enable" Then
            SectionChk1.Checked = True
        Else
            SectionChk1.Checked = False
        End If

        ' Closes the text file
        FileReader15.Close()
L8: On Error GoTo -1
        On Error GoTo L9
        Dim TextPath5 As String = My.Application.Info.DirectoryPath & "\SectionChk2.dll"

        ' Opens text file in Read mode
        Dim FileReader5 As System.IO.StreamReader
        FileReader5 = My.Computer.FileSystem.OpenTextFileReader(TextPath5)
        Dim Text5 As String
        Text5 = FileReader5.ReadLine

        If Text5 = "Enable" Then
            SectionChk2.Checked = True
        Else
            SectionChk2.Checked = False
        End If

        ' Closes the text file
        FileReader5.Close()
L9: On Error GoTo -1

        On Error GoTo L10
        Dim TextPath6 As String = My.Application.Info.DirectoryPath & "\SectionChk3.dll"

        ' Opens text file in Read mode
        Dim FileReader6 As System.IO.StreamReader
        FileReader6 = My.Computer.FileSystem.OpenTextFileReader(TextPath6)
        Dim Text6 As String
        Text6 = FileReader6.ReadLine

        If Text6 = "Enable" Then
            SectionChk3.Checked = True
        Else
            SectionChk3.Checked = False
        End If

        ' Closes the text file
        FileReader6.Close()
L10: On Error GoTo -1

        On Error GoTo L11
        Dim TextPath7 As String = My.Application.Info.DirectoryPath & "\SectionChk4.dll"

        ' Opens text file in Read mode
        Dim FileReader7 As System.IO.StreamReader
        FileReader7 = My.Computer.FileSystem.OpenTextFileReader(TextPath7)
        Dim Text7 As String
        Text7 = FileReader7.ReadLine

        If Text7 = "Enable" Then
            SectionChk4.Checked = True
        Else
            SectionChk4.Checked = False
        End If

        ' Closes the text file
        FileReader7.Close()
L11: On Error GoTo -1


        ' Once every setting has been tried, the form always opens on the home tab with the panel
        ' centred.
        TabControl1.SelectedTab = HomeTab
        CenterPanel()

    End Sub
    ''' <summary>
    ''' The toolbar fill handlers pass the typed text straight to the adapter queries and show any
    ''' exception's message instead of letting it escape the event.
    ''' </summary>
    Private Sub FillByOrderTypeBranchLocationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderTypeBranchLocationToolStripButton.Click
        Try

            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, Me.OrderTypeToolStripTextBox.Text, Me.BranchToolStripTextBox.Text, Me.LocationToolStripTextBox.Text)

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub FillByOrderTypeBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderTypeBranchToolStripButton.Click
        Try

            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, Me.OrderTypeToolStripTextBox1.Text, Me.BranchToolStripTextBox1.Text)

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub LocationCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LocationCmb.SelectedIndexChanged


        ' "All" loads every DINE IN section head for the branch shown on MdiMainFrm; any other
        ' location adds that location as a further filter.
        If LocationCmb.Text = "All" Then
            Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text)
        Else
            Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text, LocationCmb.Text)
        End If

        ' The table buttons are rebuilt from the grid just refilled, so they always match the
        ' current location choice.
        Dineinflow()
    End Sub
    Private Sub dineinbtn_Click(sender As Object, e As EventArgs) Handles dineinbtn.Click

        ' The grid is then filled for the whole branch, matching the "All" choice, before the
        ' buttons are built and the dine-in tab is shown.
        LocationCmb.Text = "All"
        Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text)

        Dineinflow()
        TabControl1.SelectedTab = DineInTab

    End Sub
    Sub Dineinflow()
        ' Old buttons are disposed and removed before new ones are made, so repeated refreshes do
        ' not pile up controls.
        DisposePanelControls(DineinLayoutPanel1)
        DineinLayoutPanel1.Controls.Clear()

        ' Builds one table button per data row of the section-head grid; cell 0 is the id, cell 3
        ' the table, cell 6 the section and cell 7 the status.
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows

            ' The grid's placeholder row for new entries holds no table and is skipped.
            If row.IsNewRow Then Continue For

            Dim button As New Button()

            Dim Id As String = Convert.ToString(row.Cells(0).Value)

            Dim Section As String = Convert.ToString(row.Cells(6).Value)
            Dim Table As String = Convert.ToString(row.Cells(3).Value)

            With button
                If Section.Trim <> "" Then
                    ' With a section the caption has two lines, e.g. table "T5" in section "Hall"
                    ' shows "T5" above "(Hall)"; a blank or whitespace section shows only the
                    ' table.
                    .Text = Table & vbCrLf & "(" & Section & ")"
                Else
                    .Text = Table
                End If

                .Name = "BTN" & Id
                ' The id is stored in Tag so BtnItm_Click can find the matching grid row again.
                .Tag = Id

                .Size = New Size(150, 102)
                .FlatStyle = FlatStyle.Flat
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = Color.White
                .TextAlign = ContentAlignment.BottomCenter

                .ImageAlign = ContentAlignment.TopCenter

                Dim Status As String = Convert.ToString(row.Cells(7).Value)

                ' Status is compared ignoring case, so "serving" or "SERVING" also shows the red
                ' busy look; any other value, including empty, shows green.
                If Status.Equals("Serving", StringComparison.OrdinalIgnoreCase) Then
                    .BackColor = Color.DarkRed
                    ' The picture is taken from a button already on the form, so every busy table
                    ' shows the same image object.
                    .Image = TableServeingBtn.Image
                Else
                    .BackColor = Color.DarkGreen
                    .Image = TableEmptyBtn.Image
                End If

            End With
            AddHandler button.Click, AddressOf BtnItm_Click
            DineinLayoutPanel1.Controls.Add(button)
        Next
    End Sub
    Private Sub BtnItm_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Tblebtn As Button = DirectCast(sender, Button)
        Dim TableId As String = Tblebtn.Tag.ToString()

        ' Find the row in the grid and select it
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows

            If row.IsNewRow Then Continue For

            ' The tag holds the cell 0 value as text, so both sides are compared as strings.
            If row.Cells(0).Value.ToString = TableId Then
                KOT_OrderSectionHeadDataGridView.ClearSelection()
                row.Selected = True
                ' Setting CurrentCell is what moves CurrentRow to this table; the order lookup
                ' below and Additemtolist both read CurrentRow.
                KOT_OrderSectionHeadDataGridView.CurrentCell = row.Cells(0)

                Exit For
            End If
        Next


        TabControl1.SelectedTab = ProcessingTab
        Me.KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads the KOT_OrdersV2 lines of the selected table that are still in status "Serving".
        ' If no row matched the tag, CurrentRow stays on the previously current row.
        Me.KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, CStr(KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value), "Serving")

    End Sub
    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try

            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LedLedgerTypeToolStripTextBox.Text)

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FillByOrderMainNOrderStatuToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderMainNOrderStatuToolStripButton.Click
        Try

            Me.KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, Me.OrderMainNoToolStripTextBox.Text, Me.OrderStatusToolStripTextBox.Text)

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub CategoryHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellEnter
        ' The price type comes from the current section row, so there is nothing to build without
        ' one.
        If KOT_OrderSectionHeadDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        If Me.CategoryHeadDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim catName As String = CategoryHeadDataGridView.CurrentRow.Cells(0).Value.ToString

        ' Quotes are doubled for the filter syntax, e.g. category O'Brien becomes
        ' ItemCategory='O''Brien' instead of an unterminated string.
        Me.ItemHeadTblBindingSource.Filter = "ItemCategory='" + catName.Replace("'", "''") + "'"

        Dim num As Integer
        Dim numRows As Integer

        ' Walks backwards so RemoveAt does not shift the indexes still to be visited.
        For y = FlowLayoutPanel2.Controls.Count - 1 To 0 Step -1
            If FlowLayoutPanel2.Controls(y).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                ' Each item button owns its font and picture, so they are disposed with it.
                Dim oldBtn As Control = FlowLayoutPanel2.Controls(y)
                Dim oldFont As Font = oldBtn.Font
                FlowLayoutPanel2.Controls.RemoveAt(y)
                If TypeOf oldBtn Is Button AndAlso DirectCast(oldBtn, Button).Image IsNot Nothing Then DirectCast(oldBtn, Button).Image.Dispose()
                oldBtn.Dispose()
                ' The font is released only when it is not the panel's own font, which child
                ' controls can share.
                If oldFont IsNot FlowLayoutPanel2.Font Then oldFont.Dispose()
            End If
        Next
        ' Column 12 is the default price column; e.g. "WholeSale Price" selects 13, "Maximum
        ' Retail Price" 14, and any other text keeps 12.
        num = 12
        Dim pricetype As String
        pricetype = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value.ToString

        Select Case pricetype
            Case "Retail Price"
                num = 12
            Case "WholeSale Price"
                num = 13
            Case "Maximum Retail Price"
                num = 14
        End Select
        ' The loop bound is inclusive: with 10 grid rows i runs 0 to 9, and with 300 rows it stops
        ' at 150, giving at most 151 buttons.
        numRows = Math.Min(ItemHeadTblDataGridView.RowCount - 1, 150)

        For i = 0 To numRows
            If ItemHeadTblDataGridView.Rows(i).IsNewRow Then
                Continue For
            Else
                Dim btn As New Button With {
                    .Size = New Size(100, 135),
                    .TextAlign = ContentAlignment.BottomCenter,
                    .ImageAlign = ContentAlignment.TopCenter,
                    .FlatStyle = FlatStyle.Flat,
                    .BackColor = Color.White,
                    .ForeColor = Color.Black,
                    .Font = New Font("Segoe UI", 8, FontStyle.Regular)
                }
                ' If() turns a Nothing cell into "" so ToString cannot fail on it.
                Dim barcode As String = (If(ItemHeadTblDataGridView.Rows(i).Cells(1).Value, "")).ToString()
                Dim itemID As String = (If(ItemHeadTblDataGridView.Rows(i).Cells(3).Value, "")).ToString()
                Dim itemNAME As String = (If(ItemHeadTblDataGridView.Rows(i).Cells(4).Value, "")).ToString()

                Dim priceDec As Decimal = 0D
                ' An empty cell reads as "0" and unparsable text leaves priceDec at 0, so a bad
                ' price shows as (0.000); 2.5 shows as (2.500).
                Decimal.TryParse((If(ItemHeadTblDataGridView.Rows(i).Cells(num).Value, "0")).ToString(), priceDec)

                btn.Text = barcode + vbCrLf + "(" + priceDec.ToString("0.000") + ")"
                btn.Name = itemID
                ' The button keeps the item id in Name and cell 4's value in Tag; BtnItm_Click2
                ' filters on the Tag value.
                btn.Tag = itemNAME

                ' Images are looked up as <item id>.jpg in the Items folder under the path shown
                ' on MdiMainFrm; items without a file get a text-only button.
                Dim imgName As String = itemID + ".jpg"
                Dim folder As String = MdiMainFrm.PathTxt.Text + "\Items\"

                If System.IO.File.Exists(folder & imgName) Then
                    ' Image.FromFile keeps the file open until the image is disposed, so the
                    ' picture is copied into a new bitmap and the source is released when the
                    ' Using block ends.
                    Using srcImg As Image = Image.FromFile(folder & imgName)
                        Dim btnHeight As Integer = 90
                        ' The copy is 100 by 90 and the source is stretched to fill it without
                        ' keeping its aspect ratio; the 135-high button leaves room below for the
                        ' text.
                        Dim bmp As New Bitmap(btn.Width, btnHeight)

                        Using g As Graphics = Graphics.FromImage(bmp)
                            g.Clear(Color.White)
                            g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality

                            ' Stretch to button size
                            g.DrawImage(srcImg, New Rectangle(0, 0, btn.Width, btnHeight))
                        End Using

                        btn.Image = bmp
                    End Using
                End If
                AddHandler btn.Click, AddressOf BtnItm_Click2
                FlowLayoutPanel2.Controls.Add(btn)
            End If

        Next
    End Sub
    Private Sub BtnItm_Click2(ByVal sender As Object, ByVal e As EventArgs)
        Dim Tblebtn As Button = DirectCast(sender, Button)

        ' Narrows the item binding source by barcode so Additemtolist reads the chosen item from
        ' ItemHeadTblDataGridView.CurrentRow.
        Me.ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & Convert.ToString(Tblebtn.Tag).Replace("'", "''") & "'"
        Additemtolist()
    End Sub
    Private Sub Additemtolist()
        ' The new row is made current (Mono's grid does not follow AddNew's position by itself), and
        ' every CurrentRow write below targets that new row.
        SelectNewRow(KOT_ItemsDataGridView, Me.KOT_ItemsBindingSource.AddNew())
        ' Cells 1 to 9 hold the time, two fixed 1s, "Waiter", and four values copied from the
        ' selected table row (cells 5, 1, 2, 3), then the status "Serving" that BtnItm_Click later
        ' filters on.
        KOT_ItemsDataGridView.CurrentRow.Cells(1).Value = DateTime.Now
        KOT_ItemsDataGridView.CurrentRow.Cells(2).Value = 1
        KOT_ItemsDataGridView.CurrentRow.Cells(3).Value = 1
        KOT_ItemsDataGridView.CurrentRow.Cells(4).Value = "Waiter"
        KOT_ItemsDataGridView.CurrentRow.Cells(5).Value = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(6).Value = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(7).Value = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(2).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(8).Value = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(3).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(9).Value = "Serving"
        ' Cells 10 to 19 copy item fields from the current item row; quantity in cell 16 starts at
        ' 1 and cell 18 takes column 12, the retail price, whatever price type the table uses.
        KOT_ItemsDataGridView.CurrentRow.Cells(10).Value = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(11).Value = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(12).Value = ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(13).Value = ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(14).Value = ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(15).Value = ItemHeadTblDataGridView.CurrentRow.Cells(41).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(16).Value = 1
        KOT_ItemsDataGridView.CurrentRow.Cells(17).Value = ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
        KOT_ItemsDataGridView.CurrentRow.Cells(18).Value = ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
        ' A DBNull in item column 18 is stored as 0 rather than left null.
        KOT_ItemsDataGridView.CurrentRow.Cells(19).Value = If(IsDBNull(ItemHeadTblDataGridView.CurrentRow.Cells(18).Value), 0, ItemHeadTblDataGridView.CurrentRow.Cells(18).Value)
        ' Cell 21 records the user name shown on MdiMainFrm; the remaining cells are fixed texts.
        KOT_ItemsDataGridView.CurrentRow.Cells(20).Value = 50
        KOT_ItemsDataGridView.CurrentRow.Cells(21).Value = MdiMainFrm.UserLBL.Text
        KOT_ItemsDataGridView.CurrentRow.Cells(22).Value = "Customer make later"
        KOT_ItemsDataGridView.CurrentRow.Cells(23).Value = "Customer address make later"
        KOT_ItemsDataGridView.CurrentRow.Cells(24).Value = "note make later"
        ' Totals are computed only after every cell of the new line has been filled.
        CalculateTotals()
        ' Mono's grid adds a committed new row a second time; rebuilt, it matches the list.
        KOT_ItemsBindingSource.EndEdit()
        KOT_ItemsBindingSource.ResetBindings(False)

    End Sub
    ''' <summary>
    ''' Takes the branch's stored KotDailyOrderNo plus one (NULL counts as 0), shows it and writes
    ''' it back, e.g. a stored 41 shows and saves 42.
    ''' </summary>
    Private Sub GenOrderNo()
        Try
            Using conn As New SqlConnection(Form1.DTConText.Text)
                conn.Open()

                Dim cmd1 As New SqlCommand("SELECT ISNULL(KotDailyOrderNo,0) + 1 FROM CompanyTBL WHERE ComBranch=@ComBranch", conn)

                ' The branch comes from cell 5 of the selected table row, so a table must be
                ' selected before an order number is made.
                cmd1.Parameters.AddWithValue("@ComBranch", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value.ToString)

                Dim ordernumber As Integer = Convert.ToInt32(cmd1.ExecuteScalar())
                ordernumbtxt.Text = ordernumber.ToString

                ' Update CompanyTBL
                Dim cmd2 As New SqlCommand("UPDATE CompanyTBL SET KotDailyOrderNo=@KotDailyOrderNo WHERE ComBranch=@ComBranch", conn)
                cmd2.Parameters.AddWithValue("@KotDailyOrderNo", ordernumber)
                cmd2.Parameters.AddWithValue("@ComBranch", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value.ToString)
                ' The read and the write are separate statements on one connection; the shown
                ' number is set before the update, so an update failure still leaves it on screen.
                cmd2.ExecuteNonQuery()


            End Using
        Catch ex As Exception
            ' Any failure, including a missing CompanyTBL row or no selected table, is shown as a
            ' critical message box instead of being thrown.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
End Namespace
