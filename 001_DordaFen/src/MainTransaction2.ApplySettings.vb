' Configures MainTransaction2 for one voucher from a Timer1 tick, which turns itself off at the
' end so the work runs once. It reads one-line switches and serial-port values from text files
' next to the executable. It then filters VoucherSettingTBL to the voucher title and branch, and
' uses cells of that current row to enable, lock, hide or prefill controls and grid columns. User
' permissions come from UsrPrmiss, through SQL queries on con38 and through a filtered binding
' source, and they are applied after the voucher settings, so they win where both set the same
' control. Finally it refills the settings, picks the voucher number, loads the voucher and starts
' the chosen item-search mode.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.IO

Partial Public Class MainTransaction2
    Inherits Form

    ''' <summary>
    ''' Every later read of VoucherSettingTBLDataGridView.CurrentRow depends on the filter set
    ''' below. Cell 1 of that row holds the voucher type, and the other numbered cells hold
    ''' per-voucher switches that are compared with the exact texts "Block", "Disable" or "Enable".
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' With the company KOT mode "KOT v2", the KOT and order checkboxes and grid column 119 are
        ' hidden. The MultiKOT.dll switch file is not read in that case.
        If MdiMainFrm.CompKOTTextBox.Text = "KOT v2" Then

            KOTChk.Checked = False
            TransactionsTBLDataGridView.Columns(119).Visible = False
            KOTChk.Visible = False
            OrderChk.Checked = False
            OrderChk.Visible = False

        Else
            ' If MultiKOT.dll cannot be opened or read, control jumps to contin1 and the KOT block
            ' leaves the checkbox and column 119 as they were.
            On Error GoTo contin1
            Dim folder As String
            Dim fileName As String
            Dim fileReader As StreamReader
            Dim a As String
            folder = My.Application.Info.DirectoryPath
            fileName = folder + "\MultiKOT.dll"

            fileReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
            a = fileReader.ReadLine()

            ' Only a first line of exactly "Enable" turns KOT on. Any other text, or an empty
            ' file, where ReadLine returns Nothing, takes the disabled branch.
            If a = "Enable" Then
                KOTChk.Checked = True
                TransactionsTBLDataGridView.Columns(119).Visible = True
            Else
                KOTChk.Checked = False
                TransactionsTBLDataGridView.Columns(119).Visible = False

            End If
            fileReader.Close()

contin1:
        End If


        VcNote.Text = "Branch : " & MdiMainFrm.branchlbl.Text
        ' The filter matches the form's title text and the main window's branch label. After this,
        ' CurrentRow is the setting row of this voucher in this branch, and every cell index below
        ' refers to that row.
        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + TittleHead.Text + "'and VoucherBranch ='" + MdiMainFrm.branchlbl.Text + "'"

        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value) Then

            ' The EditableCost.dll switch applies only to Sales vouchers. A missing file jumps to
            ' contin5, which skips only the cost-column change.
            On Error GoTo contin5
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then

                Dim folder As String
                Dim fileName As String
                Dim fileReader As StreamReader
                Dim a As String
                folder = My.Application.Info.DirectoryPath
                fileName = folder + "\EditableCost.dll"

                fileReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
                a = fileReader.ReadLine()

                If a = "Enable" Then
                    ' Moving column 50 to display position 30 only changes where it is drawn on
                    ' screen. Code that reads the column by index 50 is not affected.
                    TransactionsTBLDataGridView.Columns(50).ReadOnly = False
                    TransactionsTBLDataGridView.Columns(50).DisplayIndex = 30
                Else
                    TransactionsTBLDataGridView.Columns(50).ReadOnly = True
                End If
                fileReader.Close()

            End If
contin5:


        End If
        ' From here, errors in the blocked-field checks jump to contin4. That skips the
        ' serial-port reads, the column setup and the cost-price permission block.
        On Error GoTo contin4
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(39).Value) Then
            ' Setting cells 39, 43 and 49 are re-checked below against permission cells 17 and 14.
            ' Those later checks overwrite DiscountAmtCon and DatePicMain, so the permission value
            ' is the one that stays.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(39).Value = "Block" Then
                DiscountAmtCon.Enabled = False
            Else
                DiscountAmtCon.Enabled = True
            End If
        End If

        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(43).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(43).Value = "Block" Then
                DatePicMain.Enabled = False
                TimePicMain.Enabled = False

            Else
                DatePicMain.Enabled = True
                TimePicMain.Enabled = True
            End If
        End If
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(49).Value) Then
            ' Cell 49 locks grid columns 31, 45 and 49 and the price button together. The else
            ' branch unlocks all four, so switching to a voucher without the block re-enables
            ' them.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(49).Value = "Block" Then
                TransactionsTBLDataGridView.Columns(31).ReadOnly = True
                TransactionsTBLDataGridView.Columns(45).ReadOnly = True
                TransactionsTBLDataGridView.Columns(49).ReadOnly = True
                PriceBtn.Enabled = False
            Else
                TransactionsTBLDataGridView.Columns(31).ReadOnly = False
                TransactionsTBLDataGridView.Columns(45).ReadOnly = False
                TransactionsTBLDataGridView.Columns(49).ReadOnly = False
                PriceBtn.Enabled = True
            End If
        End If
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(83).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(83).Value = "Disable" Then
                PricelistCombo.Enabled = False

            Else
                PricelistCombo.Enabled = True
            End If
        End If


        ' Each serial-port file's first line goes straight into its combo box text. A missing file
        ' jumps to contin2 and leaves the remaining port combos unread.
        On Error GoTo contin2
        Dim folder5 As String
        Dim fileName5 As String
        Dim fileReader5 As StreamReader
        Dim a5 As String

        folder5 = My.Application.Info.DirectoryPath
        fileName5 = folder5 + "\PORTNAME.dll"

        fileReader5 = My.Computer.FileSystem.OpenTextFileReader(fileName5)
        a5 = fileReader5.ReadLine()

        PortCombo.Text = a5
        fileReader5.Close()

        Dim fileReader4 As StreamReader
        Dim a4 As String
        Dim folder1 As String
        Dim fileName1 As String


        folder1 = My.Application.Info.DirectoryPath
        fileName1 = folder1 + "\BAUNDRATE.dll"
        fileReader4 = My.Computer.FileSystem.OpenTextFileReader(fileName1)

        a4 = fileReader4.ReadLine()

        BndrateCombo.Text = a4
        fileReader4.Close()

        Dim fileReader3 As StreamReader
        Dim folder3 As String
        Dim a3 As String

        Dim fileName2 As String

        folder3 = My.Application.Info.DirectoryPath
        fileName2 = folder1 + "\DATABITS.dll"
        fileReader3 = My.Computer.FileSystem.OpenTextFileReader(fileName2)

        a3 = fileReader3.ReadLine()

        DataBitsCombo.Text = a3
        fileReader3.Close()

        Dim fileReader2 As StreamReader
        Dim folder2 As String
        Dim a2 As String
        Dim fileName3 As String

        folder2 = My.Application.Info.DirectoryPath
        fileName3 = folder1 + "\PARITY.dll"
        fileReader2 = My.Computer.FileSystem.OpenTextFileReader(fileName3)

        a2 = fileReader2.ReadLine()

        PartyCombo.Text = a2
        fileReader2.Close()

        Dim fileReadai As StreamReader
        Dim folderai As String
        Dim aai As String
        Dim fileNameai As String

        folderai = My.Application.Info.DirectoryPath
        fileNameai = folder1 + "\STOPBITS.dll"
        fileReadai = My.Computer.FileSystem.OpenTextFileReader(fileNameai)

        aai = fileReadai.ReadLine()

        StopBitsCmbo.Text = aai
        fileReadai.Close()

        Dim fileBeadai As StreamReader
        Dim folderbi As String
        Dim aboi As String
        Dim fileNamebi As String

        ' Lines.dll is checked with File.Exists, so if it is absent LineCombo keeps its text and
        ' no error jump happens. Its value, such as "Screen 1" or "Screen 2", later chooses the
        ' monitor for the customer display.
        Dim pathtu As String = ""

        folderbi = My.Application.Info.DirectoryPath
        fileNamebi = folderbi + "\Lines.dll"
        pathtu = fileNamebi
        If File.Exists(pathtu) Then
            fileBeadai = My.Computer.FileSystem.OpenTextFileReader(fileNamebi)

            aboi = fileBeadai.ReadLine()

            LineCombo.Text = aboi
            fileBeadai.Close()
        End If


contin2:


        ' Each call pairs a grid column index with a setting cell. For example, setting cell 6 is
        ' passed with transaction column 17 and cell 92 with column 10. Changing the setting
        ' table's column order shifts these pairs.
        With VoucherSettingTBLDataGridView.CurrentRow
            SetColumnVisibilityAndWidth(17, .Cells(6).Value)
            SetColumnVisibilityAndWidth(18, .Cells(7).Value)
            SetColumnVisibilityAndWidth(24, .Cells(13).Value)
            SetColumnVisibilityAndWidth(28, .Cells(17).Value)
            SetColumnVisibilityAndWidth(31, .Cells(18).Value)
            SetColumnVisibilityAndWidth(32, .Cells(19).Value)
            SetColumnVisibilityAndWidth(33, .Cells(20).Value)
            SetColumnVisibilityAndWidth(49, .Cells(36).Value)
            SetColumnVisibilityAndWidth(10, .Cells(92).Value)
            SetColumnVisibilityAndWidth(56, .Cells(99).Value)


        End With

        Dim userper As String

        ' The connection string is copied from the main window each time. The Open check makes
        ' sure Open is not called on a connection that is already open.
        con38.ConnectionString = MdiMainFrm.DTConText.Text
        If con38.State = ConnectionState.Open Then
            con38.Close()
        End If


        con38.Open()
        cmd38 = con38.CreateCommand
        cmd38.CommandType = CommandType.Text
        ' The user name is passed as a parameter, and the permission name is fixed text. Only the
        ' first returned row's PView is read.
        cmd38.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Cost Price'"
        cmd38.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd38.ExecuteNonQuery()
        Dim Permreader As SqlDataReader = cmd38.ExecuteReader()
        If Permreader.Read = True Then
            userper = Permreader.Item(0).ToString
        End If
        con38.Close()

        ' If no permission row exists, userper stays Nothing, which VB compares as an empty
        ' string, so the columns are not hidden and the else branch applies settings cells 93 and
        ' 94.
        If userper = "Block" Then

            TransactionsTBLDataGridView.Columns(50).Visible = False
            TransactionsTBLDataGridView.Columns(116).Visible = False
            ' Block hides cost columns 50 and 116 for every voucher type. Only the listed
            ' stock-side types also get the totals recolored and the payment-amount fields hidden.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Project" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

                ' All the total fields get the same fixed foreground color.
                BillAmountNet.ForeColor = Color.FromArgb(0, 64, 64)
                TotalTaxTxt.ForeColor = Color.FromArgb(0, 64, 64)
                NonTaxableTxt.ForeColor = Color.FromArgb(0, 64, 64)
                TaxableTotalTXT.ForeColor = Color.FromArgb(0, 64, 64)
                PurBillDiscountTextBox.ForeColor = Color.FromArgb(0, 64, 64)
                TotalBillAmt.ForeColor = Color.FromArgb(0, 64, 64)
                ExtraAcAmt.ForeColor = Color.FromArgb(0, 64, 64)
                CGSTTotal.ForeColor = Color.FromArgb(0, 64, 64)
                SGSTTotal.ForeColor = Color.FromArgb(0, 64, 64)
                IGSTTotal.ForeColor = Color.FromArgb(0, 64, 64)
                CessTotal.ForeColor = Color.FromArgb(0, 64, 64)

                MOPBillAmtTxt.Visible = False
                MOPPaidAmtTxt.Visible = False
                MOPBalAmtTxt.Visible = False

                BankAmt.Visible = False

                MOPPartyBillAmt.Visible = False
                MixCashAmt.Visible = False
                MixBankAmt.Visible = False
                MixPartyAmt.Visible = False

            End If

        Else
            With VoucherSettingTBLDataGridView.CurrentRow
                SetColumnVisibilityAndWidth(50, .Cells(93).Value)
                SetColumnVisibilityAndWidth(116, .Cells(94).Value)

            End With
        End If

contin4:


        ' The tax-category picker is shown only for sales and purchase vouchers and their returns.
        ' Sales types list OUTPUT categories and purchase types list INPUT categories. The VAT/GST
        ' check further down can override this visibility.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
            Label51.Visible = True
            ComboBox1.Visible = True
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Then

                TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'OUTPUT'"


            End If

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then

                TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'INPUT'"


            End If
        Else

            Label51.Visible = False
            ComboBox1.Visible = False

        End If


        ' The stock location, user and order type are reset on every run. The defaults below are
        ' copied only when their setting cells are not DBNull, so otherwise the control keeps its
        ' current text.
        StkLocCombo.Text = DefaultStkLocationTextBox.Text
        UserLbL.Text = MdiMainFrm.UserLBL.Text
        ordertypttxt.Text = ""

        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(58).Value) Then
            PricelistCombo.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(58).Value
        End If
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(59).Value) Then
            EmployeeTxt.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(59).Value
        End If
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(60).Value) Then
            MSModeOfPaymentComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(60).Value
        End If

        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value) Then
            TaxModeCmb.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(73).Value
        End If
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value) Then
            ItemSearchModeComboBox.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(48).Value
        End If
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(98).Value) Then
            ComboBox1.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(98).Value
        End If


        ' Cost, retail, wholesale and MRP permissions repeat the same query pattern. Each "Block"
        ' hides one column in the item list (columns 11 to 14) and the matching column in the
        ' unit-conversion list (columns 5 to 8).
        Dim userper4 As String
        con38.ConnectionString = MdiMainFrm.DTConText.Text
        If con38.State = ConnectionState.Open Then
            con38.Close()
        End If

        con38.Open()
        cmd38 = con38.CreateCommand
        cmd38.CommandType = CommandType.Text
        cmd38.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Cost Price'"
        cmd38.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd38.ExecuteNonQuery()
        Dim Permreader4 As SqlDataReader = cmd38.ExecuteReader()
        If Permreader4.Read = True Then
            userper4 = Permreader4.Item(0).ToString
        End If
        con38.Close()

        If userper4 = "Block" Then
            ItemHeadTblDataGridView.Columns(11).Visible = False
            UnitConvertionHeadDataGridView.Columns(5).Visible = False
        End If

        Dim userper5 As String

        con38.ConnectionString = MdiMainFrm.DTConText.Text
        If con38.State = ConnectionState.Open Then
            con38.Close()
        End If

        con38.Open()
        cmd38 = con38.CreateCommand
        cmd38.CommandType = CommandType.Text
        cmd38.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Retail Price'"
        cmd38.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd38.ExecuteNonQuery()
        Dim Permreader5 As SqlDataReader = cmd38.ExecuteReader()
        If Permreader5.Read = True Then
            userper5 = Permreader5.Item(0).ToString
        End If
        con38.Close()
        If userper5 = "Block" Then
            ItemHeadTblDataGridView.Columns(12).Visible = False
            UnitConvertionHeadDataGridView.Columns(6).Visible = False
        End If

        Dim userper6 As String

        con38.ConnectionString = MdiMainFrm.DTConText.Text
        If con38.State = ConnectionState.Open Then
            con38.Close()
        End If

        con38.Open()
        cmd38 = con38.CreateCommand
        cmd38.CommandType = CommandType.Text
        cmd38.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Wholesale Price'"
        cmd38.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd38.ExecuteNonQuery()
        Dim Permreader6 As SqlDataReader = cmd38.ExecuteReader()

        If Permreader6.Read = True Then

            userper6 = Permreader6.Item(0).ToString
        End If
        con38.Close()
        If userper6 = "Block" Then
            ItemHeadTblDataGridView.Columns(13).Visible = False
            UnitConvertionHeadDataGridView.Columns(7).Visible = False
        End If

        Dim userper7 As String

        con38.ConnectionString = MdiMainFrm.DTConText.Text
        If con38.State = ConnectionState.Open Then
            con38.Close()
        End If

        con38.Open()
        cmd38 = con38.CreateCommand
        cmd38.CommandType = CommandType.Text
        cmd38.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show MRP'"
        cmd38.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd38.ExecuteNonQuery()
        Dim Permreader7 As SqlDataReader = cmd38.ExecuteReader()

        If Permreader7.Read = True Then

            userper7 = Permreader7.Item(0).ToString
        End If
        con38.Close()

        If userper7 = "Block" Then
            ItemHeadTblDataGridView.Columns(14).Visible = False
            UnitConvertionHeadDataGridView.Columns(8).Visible = False
        End If

        ' Permission flags come from the row for this voucher name under UsergroupLBL (the user's
        ' group, whose rows User Accounts' permission page edits, else the user). Cell 2 blocks
        ' the whole voucher, and cells 5 to 17 block single actions. Only the exact text "Block"
        ' restricts.
        UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UsergroupLBL.Text & "'and PVoucher ='" & TittleHead.Text & "'"

        ' Close does not leave this method, so it exits after the message. Timer1 is stopped so
        ' the tick does not repeat the setup.
        If UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
            SqlConnection.ClearAllPools()
            Timer1.Enabled = False
            MsgBox("User Permission Blocked")
            Exit Sub
        End If
        ' Permission cell 6 controls browsing existing vouchers. Load, back, forward, search and
        ' the number box are enabled or disabled together.
        If UsrPrmissDataGridView.CurrentRow.Cells(6).Value = "Block" Then
            LoadBtn.Enabled = False
            MoveBackBtn.Enabled = False
            MoveForwordBtn.Enabled = False
            SearchVoucherBtn.Enabled = False
            VcNoTxt.Enabled = False
        Else

            LoadBtn.Enabled = True
            MoveBackBtn.Enabled = True
            MoveForwordBtn.Enabled = True
            SearchVoucherBtn.Enabled = True
            VcNoTxt.Enabled = True
        End If

        ' Each of these checks sets one menu item or button both ways, so a user with fewer
        ' restrictions has controls restored that an earlier run disabled.
        If UsrPrmissDataGridView.CurrentRow.Cells(5).Value = "Block" Then
            DeleteVoucherCtrlDelToolStripMenuItem.Enabled = False
        Else

            DeleteVoucherCtrlDelToolStripMenuItem.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(7).Value = "Block" Then
            RePrintVoucherF11ToolStripMenuItem.Enabled = False
        Else

            RePrintVoucherF11ToolStripMenuItem.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(8).Value = "Block" Then
            VoucherOptionsToolStripMenuItem.Enabled = False
        Else

            VoucherOptionsToolStripMenuItem.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(9).Value = "Block" Then
            ImportFromOtherTransactionsToolStripMenuItem.Enabled = False
        Else

            ImportFromOtherTransactionsToolStripMenuItem.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(10).Value = "Block" Then
            AttachDocumentToolStripMenuItem.Enabled = False
        Else

            AttachDocumentToolStripMenuItem.Enabled = True
        End If
        If UsrPrmissDataGridView.CurrentRow.Cells(11).Value = "Block" Then
            ExtraAccBBTTN.Enabled = False
        Else

            ExtraAccBBTTN.Enabled = True

        End If


        If UsrPrmissDataGridView.CurrentRow.Cells(12).Value = "Block" Then
            ShowProfitF1ToolStripMenuItem.Enabled = False
        Else

            ShowProfitF1ToolStripMenuItem.Enabled = True
        End If

        If UsrPrmissDataGridView.CurrentRow.Cells(13).Value = "Block" Then
            BillWiseSettlementToolStripMenuItem.Enabled = False
        Else

            BillWiseSettlementToolStripMenuItem.Enabled = True

        End If
        ' This overwrites the date picker state set earlier from voucher setting cell 43.
        ' TimePicMain keeps the value from that earlier check.
        If UsrPrmissDataGridView.CurrentRow.Cells(14).Value = "Block" Then
            DatePicMain.Enabled = False
        Else

            DatePicMain.Enabled = True

        End If

        If UsrPrmissDataGridView.CurrentRow.Cells(17).Value = "Block" Then
            DiscountAmtCon.Enabled = False
        Else

            DiscountAmtCon.Enabled = True

        End If


        ' Cells 15 and 16 only hide columns and have no else branch. Columns 32, 33 and 46 are
        ' shown again only by the earlier SetColumnVisibilityAndWidth calls.
        If UsrPrmissDataGridView.CurrentRow.Cells(15).Value = "Block" Then
            TransactionsTBLDataGridView.Columns(32).Visible = False
        End If

        If UsrPrmissDataGridView.CurrentRow.Cells(16).Value = "Block" Then
            TransactionsTBLDataGridView.Columns(33).Visible = False
            TransactionsTBLDataGridView.Columns(46).Visible = False
        End If

        ' Stock Transfer shows both the branch and location destination fields. Location Transfer
        ' shows only the location field, and every other type hides all four controls.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
            DestBranchCmb.Visible = True
            Label44.Visible = True
            DestLocationCombo.Visible = True
            Label46.Visible = True
        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
            DestBranchCmb.Visible = False
            Label44.Visible = False
            DestLocationCombo.Visible = True
            Label46.Visible = True

        End If

        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value <> "Stock Transfer" And VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value <> "Location Transfer" Then
            DestBranchCmb.Visible = False
            Label44.Visible = False
            DestLocationCombo.Visible = False
            Label46.Visible = False

        End If


        ' The menu form receives the voucher title and type in its temporary text boxes.
        MenueFrm.VouvhrTemp.Text = TittleHead.Text
        MenueFrm.VCTypeTemp.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value


        ' The company tax type decides again which tax controls show. VAT shows the tax-category
        ' picker for every voucher type, GST hides it and shows the GST fields, and any other
        ' value leaves the earlier voucher-type visibility.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

            Label51.Visible = True
            ComboBox1.Visible = True

            GSTTType.Visible = False
            GSTBusType.Visible = False
            Label42.Visible = False
            CGSTTotal.Visible = False
            Label53.Visible = False
            SGSTTotal.Visible = False
            Label55.Visible = False
            IGSTTotal.Visible = False
            Label57.Visible = False
            CessTotal.Visible = False
        End If

        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then

            Label51.Visible = False
            ComboBox1.Visible = False

            GSTTType.Visible = True
            GSTBusType.Visible = True
            Label42.Visible = True
            CGSTTotal.Visible = True
            Label53.Visible = True
            SGSTTotal.Visible = True
            Label55.Visible = True
            IGSTTotal.Visible = True
            Label57.Visible = True
            CessTotal.Visible = True
        End If
        If ProjectDashboard.Visible = True Then
            ProjectRefLbl.Text = ProjectDashboard.ProjVcNoTextBox.Text
        End If


        ' Setting cell 82 chooses the first focused field: the item search box for "Item Search",
        ' otherwise the party field. A DBNull cell leaves focus unchanged.
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value = "Item Search" Then
                SearchText2.Focus()

            Else
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(82).Value <> "Item Search" Then
                    PartyMain.Focus()

                End If
            End If

        End If

        ShiftTXT.Text = MdiMainFrm.ShiftTXT.Text

        ' Physical Stock vouchers lock grid column 28 and show column 114. Every other type
        ' unlocks column 28 and hides column 114.
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                TransactionsTBLDataGridView.Columns(28).ReadOnly = True
                TransactionsTBLDataGridView.Columns(114).Visible = True
            Else
                TransactionsTBLDataGridView.Columns(28).ReadOnly = False
                TransactionsTBLDataGridView.Columns(114).Visible = False
            End If
        End If


        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(37).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(37).Value = "Disable" Then
                UnHoldBtn.Enabled = False
            Else
                UnHoldBtn.Enabled = True
            End If
        End If


        ' Column 118 shows only when setting cell 96 is not "Disable" and the package is not
        ' "POS". A DBNull cell leaves the column as it was.
        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(96).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(96).Value = "Disable" Then
                TransactionsTBLDataGridView.Columns(118).Visible = False
            Else
                If MdiMainFrm.PackageLBL.Text = "POS" Then
                    TransactionsTBLDataGridView.Columns(118).Visible = False
                Else
                    TransactionsTBLDataGridView.Columns(118).Visible = True
                End If

            End If
        End If


        ' The settings are refilled from the database and the same filter is applied again, so
        ' CurrentRow again points at this voucher's row for the checks below.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + TittleHead.Text + "'and VoucherBranch ='" + MdiMainFrm.branchlbl.Text + "'"


        ' With no number held in TempVcno, the next number is Val of the last-number label plus
        ' one: "57" gives 58, "12A" gives 13, and an empty label gives 1. A held TempVcno is used
        ' as it is.
        If TempVcno.Text = "" Then
            VcNoTxt.Text = Val(LastVcNoBLabel1.Text) + 1

        End If

        If TempVcno.Text <> "" Then
            VcNoTxt.Text = TempVcno.Text
        End If

        If Not IsDBNull(VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value) Then
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                KOTChk.Visible = True
            Else
                KOTChk.Visible = True
            End If

        End If


        ' The voucher number has to be set before this call, because LoadBtn_Click runs with the
        ' number now in VcNoTxt. Focus for Alter mode is set after the load.
        LoadBtn_Click(sender, e)

        If Alter.Checked = True Then
            SearchText2.Focus()
        End If

        ' The interface label chooses which button images and texts to copy into the employee and
        ' order buttons. Only Restaurant POS without KOT v2 turns KOTChk on.
        If MdiMainFrm.Uinterface.Text = "DordaFen POS" Then
            EmployeePOSBtn.Image = POSEmployeeBtn.Image
            EmployeePOSBtn.Text = POSEmployeeBtn.Text
            OrdersBtn.Image = POSOrderBTN.Image
            OrdersBtn.Text = POSOrderBTN.Text
            KOTChk.Checked = False
            KOTChk.Visible = False
        Else
            If MdiMainFrm.Uinterface.Text = "Restaurant POS" Then
                If MdiMainFrm.CompKOTTextBox.Text = "KOT v2" Then
                    KOTChk.Checked = False
                    TransactionsTBLDataGridView.Columns(119).Visible = False
                    KOTChk.Visible = False
                    OrderChk.Checked = False
                    OrderChk.Visible = False
                    EmployeePOSBtn.Image = RestEmployeeBtn.Image
                    EmployeePOSBtn.Text = RestEmployeeBtn.Text
                    OrdersBtn.Image = RestOrderBtn.Image
                    OrdersBtn.Text = RestOrderBtn.Text

                Else

                    EmployeePOSBtn.Image = RestEmployeeBtn.Image
                    EmployeePOSBtn.Text = RestEmployeeBtn.Text
                    OrdersBtn.Image = RestOrderBtn.Image
                    OrdersBtn.Text = RestOrderBtn.Text
                    KOTChk.Checked = True
                    KOTChk.Visible = True
                End If
            Else

                EmployeePOSBtn.Image = POSEmployeeBtn.Image
                EmployeePOSBtn.Text = POSEmployeeBtn.Text
                OrdersBtn.Image = POSOrderBTN.Image
                OrdersBtn.Text = POSOrderBTN.Text
                KOTChk.Checked = False
                KOTChk.Visible = False
            End If
        End If

        If LineCombo.Text = "Screen 1" Then

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then

                ' The customer display opens only for Sales vouchers when more than one monitor
                ' exists. "Screen 1" puts it at the origin of AllScreens(0), and "Screen 2" at the
                ' origin of AllScreens(1).
                If Screen.AllScreens.Length > 1 Then

                    CustomerDisplayForm.Location = Screen.AllScreens(0).Bounds.Location
                    CustomerDisplayForm.Show()
                    CustomerDisplayForm.TopMost = True

                End If

            End If

        End If
        If LineCombo.Text = "Screen 2" Then

            If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then

                If Screen.AllScreens.Length > 1 Then

                    CustomerDisplayForm.Location = Screen.AllScreens(1).Bounds.Location
                    CustomerDisplayForm.Show()
                    CustomerDisplayForm.TopMost = True

                End If

            End If

        End If


        ' The item search mode, possibly prefilled from setting cell 48 above, starts barcode
        ' scanning, batch-code scanning or the product list. Any text other than the two scan
        ' modes opens the product list.
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            ScanBtnBr_Click(sender, e)
        Else
            If ItemSearchModeComboBox.Text = "Batch Code Scan" Then
                BatchSelBtn_Click(sender, e)
            Else
                btnproductlist_Click(sender, e)

            End If

        End If

        ' A voucher titled exactly "Stock Transfer" gets a taller Panel35 (270 instead of 243).
        If TittleHead.Text = "Stock Transfer" Then
            Panel35.Height = 270
        Else
            Panel35.Height = 243
        End If
        ' Turning the timer off here ends the run, so this setup does not repeat on the next tick.
        Timer1.Enabled = False

    End Sub
End Class
