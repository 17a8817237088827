' Runs a shift cash-count screen. On load it fills seven dataset tables using a connection string
' taken from Form1. It also lists the report templates, restores the last template used and twelve
' denomination values from text files next to the executable, and sets which opening and closing
' amount boxes can be edited. Button3 either continues the shift already in the grid or adds a new
' shift row and saves it. The Qty handlers multiply a denomination by a count, add up all line
' totals, and copy the grand total into opening cash until the opening is saved, then into closing
' cash until the closing is saved.
Imports System.IO

Partial Public Class ZReportPOS
    Inherits System.Windows.Forms.Form

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Total01.Click

    End Sub

    Private Sub ZReportPOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each adapter's connection string is set just before its Fill, so all seven tables read
        ' from the database named in Form1's DTConText box, and Form1 must already hold that text
        ' when this form loads.
        Me.MOPEmployeeSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPEmployeeSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPEmployeeSummary)
        Me.MOPCreditSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPCreditSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPCreditSummary)
        Me.MOPBankSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPBankSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPBankSummary)
        Me.MOPSummaryTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.MOPSummaryTableAdapter.Fill(Me.DordaFenDBDataSet.MOPSummary)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)

        ComboBox1.Text = MdiMainFrm.UserLBL.Text

        ' The date picker is overwritten with the main frame's transaction date only when the
        ' selector there reads exactly "Login Date"; otherwise it keeps its own value.
        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            DatePic.Value = MdiMainFrm.TransactionsDate.Value
        End If

        'THIS TO SHOW A LIST OF TEMPLATE INTO THE COMBO BOX FOR SELECTION PRINTING PURPOSE
        On Error GoTo L0
        ' The folder is resolved against the current working directory, not the executable folder,
        ' and a missing folder raises an error that jumps to L0, leaving the template list empty
        ' or partly filled.
        templates.Items.Clear()
        Dim folder As String = System.Environment.CurrentDirectory & "\Templates\Reports\Z-Report"
        Dim templateFile As String
        For Each templateFile In System.IO.Directory.GetFiles(folder)
            templates.Items.Add(Path.GetFileNameWithoutExtension(templateFile))
        Next
L0:
        ' Clearing the active error handler here lets the next On Error statement take effect.
        On Error GoTo -1
        'THIS TO GET LAST SAVED TEMPLATE USED
        On Error GoTo L1
        Dim appPath As String = My.Application.Info.DirectoryPath
        ' Z-Report.dll is read as plain text; only its first line is used, as the name of the
        ' template to preselect.
        Dim fpath As String = appPath & "\Z-Report.dll"
        Dim dsc As String
        Dim lastTemplate As String
        Dim gen As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpath)
        dsc = gen.ReadLine
        lastTemplate = dsc
        ' At end of file ReadLine gives Nothing, which VB compares equal to "", so an empty file
        ' leaves the template selection as it was.
        If lastTemplate <> "" Then
            templates.Text = lastTemplate
        End If
        gen.Close()
L1:
        On Error GoTo -1
        'TO SHOW CURRENCY AS SELECTED PREFERENCES
        On Error Resume Next
        ' Under Resume Next, a missing CurrencyNN file makes the open and the ReadLine fail
        ' silently, so dscs stays Nothing and the label is set to empty text. Each of the twelve
        ' blocks below repeats this on its own, so one missing file affects only its own label.
        Dim paths As String = My.Application.Info.DirectoryPath
        Dim fpaths As String = paths & "\Currency01.dll"
        Dim dscs As String
        Dim gens As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths)
        dscs = gens.ReadLine
        Currency01.Text = dscs
        gens.Close()

        Dim paths2 As String = My.Application.Info.DirectoryPath
        Dim fpaths2 As String = paths2 & "\Currency02.dll"
        Dim dscs2 As String
        Dim gens2 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths2)
        dscs2 = gens2.ReadLine
        Currency02.Text = dscs2
        gens2.Close()

        Dim paths3 As String = My.Application.Info.DirectoryPath
        Dim fpaths3 As String = paths3 & "\Currency03.dll"
        Dim dscs3 As String
        Dim gens3 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths3)
        dscs3 = gens3.ReadLine
        Currency03.Text = dscs3
        gens3.Close()

        Dim paths4 As String = My.Application.Info.DirectoryPath
        Dim fpaths4 As String = paths4 & "\Currency04.dll"
        Dim dscs4 As String
        Dim gens4 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths4)
        dscs4 = gens4.ReadLine
        Currency04.Text = dscs4
        gens4.Close()

        Dim paths5 As String = My.Application.Info.DirectoryPath
        Dim fpaths5 As String = paths5 & "\Currency05.dll"
        Dim dscs5 As String
        Dim gens5 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths5)
        dscs5 = gens5.ReadLine
        Currency05.Text = dscs5
        gens5.Close()

        Dim paths6 As String = My.Application.Info.DirectoryPath
        Dim fpaths6 As String = paths6 & "\Currency06.dll"
        Dim dscs6 As String
        Dim gens6 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths6)
        dscs6 = gens6.ReadLine
        Currency06.Text = dscs6
        gens6.Close()

        Dim paths7 As String = My.Application.Info.DirectoryPath
        Dim fpaths7 As String = paths7 & "\Currency07.dll"
        Dim dscs7 As String
        Dim gens7 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths7)
        dscs7 = gens7.ReadLine
        Currency07.Text = dscs7
        gens7.Close()

        Dim paths8 As String = My.Application.Info.DirectoryPath
        Dim fpaths8 As String = paths8 & "\Currency08.dll"
        Dim dscs8 As String
        Dim gens8 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths8)
        dscs8 = gens8.ReadLine
        Currency08.Text = dscs8
        gens8.Close()


        Dim paths9 As String = My.Application.Info.DirectoryPath
        Dim fpaths9 As String = paths9 & "\Currency09.dll"
        Dim dscs9 As String
        Dim gens9 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths9)
        dscs9 = gens9.ReadLine
        Currency09.Text = dscs9
        gens9.Close()

        Dim paths10 As String = My.Application.Info.DirectoryPath
        Dim fpaths10 As String = paths10 & "\Currency10.dll"
        Dim dscs10 As String
        Dim gens10 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths10)
        dscs10 = gens10.ReadLine
        Currency10.Text = dscs10
        gens10.Close()


        Dim paths11 As String = My.Application.Info.DirectoryPath
        Dim fpaths11 As String = paths11 & "\Currency11.dll"
        Dim dscs11 As String
        Dim gens11 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths11)
        dscs11 = gens11.ReadLine
        Currency11.Text = dscs11
        gens11.Close()

        Dim paths12 As String = My.Application.Info.DirectoryPath
        Dim fpaths12 As String = paths12 & "\Currency12.dll"
        Dim dscs12 As String
        Dim gens12 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fpaths12)
        dscs12 = gens12.ReadLine
        Currency12.Text = dscs12
        gens12.Close()
        On Error GoTo L2
L2:
        ' From here on, errors are no longer skipped.
        On Error GoTo -1
        ' Label text equal to "Save" marks that amount as saved; the matching cash and bank boxes
        ' are then locked, and any other text leaves them editable.
        If ZOpeningSaveLabel1.Text = "Save" Then
            ZOpeningCashTextBox.Enabled = False
            ZOpeningBankTextBox.Enabled = False
        Else
            ZOpeningCashTextBox.Enabled = True
            ZOpeningBankTextBox.Enabled = True
        End If

        If ZClosingSaveLabel1.Text = "Save" Then
            ZClosingCashTextBox.Enabled = False
            ZClosingBankTextBox.Enabled = False
        Else
            ZClosingCashTextBox.Enabled = True
            ZClosingBankTextBox.Enabled = True
        End If

        ' Clearing a Qty box that held text raises its TextChanged handler, so Qty01 and Qty02
        ' recompute their totals here, and the opening cash box may be overwritten with the new
        ' sum.
        Qty01.Text = ""
        Qty02.Text = ""
        Qty03.Text = ""
        Qty04.Text = ""
        Qty05.Text = ""
        Qty06.Text = ""
        Qty07.Text = ""
        Qty08.Text = ""
        Qty09.Text = ""
        Qty10.Text = ""
        Qty11.Text = ""
        Qty12.Text = ""

        Button3.Enabled = False
        Button1.Enabled = False

        TabControl1.SelectedIndex = 0

        ReportViewer1.RefreshReport()


    End Sub

    ''' <summary>
    ''' The three toolbar text boxes are passed as branch, user and date filters; any failure is
    ''' shown in a message box instead of being thrown.
    ''' </summary>
    Private Sub FillByBranchUserDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchUserDateToolStripButton.Click
        Try
            Me.ZPOSReportTableAdapter.FillByBranchUserDate(Me.DordaFenDBDataSet.ZPOSReport, ZBranchToolStripTextBox.Text, ZUserToolStripTextBox.Text, ZdateToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' A "Save" on the third closing label blocks the button entirely, before any row is
        ' checked or added.
        If ZClosingSaveLabel3.Text = "Save" Then
            MsgBox("Shift Already Closed...")
            Exit Sub
        End If

        ' VB converts "0" to a number here, so any existing row counts as an open shift. Only a
        ' Yes answer acts on it; No and Cancel fall through to the enable and save steps below.
        If ZPOSReportDataGridView.RowCount > "0" Then

            Select Case MsgBox("Shift already open. Do you want to continue selected shift ? ", MsgBoxStyle.YesNoCancel, "Shift")
                Case MsgBoxResult.Yes
                    MdiMainFrm.ShiftTXT.Text = ShiftLBL.Text

                    MainTransaction2.ShiftTXT.Text = ShiftLBL.Text

                    Me.Close()


                Case MsgBoxResult.No


                Case MsgBoxResult.Cancel


            End Select

        Else

            ' The cells written next depend on the new row being the grid's current row and on
            ' column order: 0 date, 1 user, 2 shift, 3 branch.
            SelectNewRow(ZPOSReportDataGridView, Me.ZPOSReportBindingSource.AddNew())

            ZPOSReportDataGridView.CurrentRow.Cells(0).Value = DatePic.Value
            ZPOSReportDataGridView.CurrentRow.Cells(1).Value = ComboBox1.Text

            ' RadioButton1 chooses "Shift 1"; any other state records "Shift 2".
            If RadioButton1.Checked = True Then
                ZPOSReportDataGridView.CurrentRow.Cells(2).Value = "Shift 1"
            Else
                ZPOSReportDataGridView.CurrentRow.Cells(2).Value = "Shift 2"
            End If

            ZPOSReportDataGridView.CurrentRow.Cells(3).Value = MdiMainFrm.branchlbl.Text

            ' Moves to the second tab and checks Openradio, so the counting that follows is
            ' treated as an opening.
            TabControl1.SelectedIndex = 1

            Me.Openradio.Checked = True

        End If

        If ZOpeningSaveLabel1.Text = "Save" Then
            ZOpeningCashTextBox.Enabled = False
            ZOpeningBankTextBox.Enabled = False
        Else
            ZOpeningCashTextBox.Enabled = True
            ZOpeningBankTextBox.Enabled = True
        End If

        If ZClosingSaveLabel1.Text = "Save" Then
            ZClosingCashTextBox.Enabled = False
            ZClosingBankTextBox.Enabled = False
        Else
            ZClosingCashTextBox.Enabled = True
            ZClosingBankTextBox.Enabled = True
        End If

        ' Whatever the closing label says, both closing boxes end up disabled after this button.
        ZClosingCashTextBox.Enabled = False
        ZClosingBankTextBox.Enabled = False


        ' These steps run on every path, including after Me.Close on Yes. Validate commits pending
        ' control edits, EndEdit pushes the binding-source row into the table, and Update writes
        ' the dataset's changes to the database.
        Me.Validate()
        Me.ZPOSReportBindingSource.EndEdit()
        Me.ZPOSReportTableAdapter.Update(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Next2Btn_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Example: Currency01 "100" and Qty01 "3" give 300. With the format from ComDesimalPlsTextBox
    ''' set to "N2" this shows "300.00". A count of 12 on the same note shows "1200.00" once the
    ''' thousands comma is removed.
    ''' </summary>
    Private Sub Qty01_TextChanged(sender As Object, e As EventArgs) Handles Qty01.TextChanged

        Total01.Text = Val(Currency01.Text) * Val(Qty01.Text)

        Dim totals As String

        totals = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        ' CDbl parses the text just written from a Double, so it needs the current culture to read
        ' that text back.
        Total01.Text = String.Format(totals, CDbl(Total01.Text))

        ' Commas are stripped because Val stops at the first comma: Val("1,200.00") is 1, which
        ' would spoil the sum below.
        Total01.Text = Total01.Text.Replace(",", String.Empty)



        ' The grand total adds all thirteen line totals, so a line with no count (empty text) adds
        ' 0.
        Total.Text = Val(Total01.Text) +
                     Val(Total02.Text) +
                     Val(Total03.Text) +
                     Val(Total04.Text) +
                     Val(Total05.Text) +
                     Val(Total06.Text) +
                     Val(Total07.Text) +
                     Val(Total08.Text) +
                     Val(Total09.Text) +
                     Val(Total10.Text) +
                     Val(Total11.Text) +
                     Val(Total12.Text) +
                     Val(Total13.Text)

        Dim totalFormat As String

        totalFormat = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        Total.Text = String.Format(totalFormat, CDbl(Total.Text))

        Total.Text = Total.Text.Replace(",", String.Empty)

        ' The total goes to opening cash while the opening is unsaved. Once it is saved, the total
        ' goes to closing cash until that is saved too. When both are saved, only the totals
        ' change.
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)

            Dim ZOpen As String

            ZOpen = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

            ZOpeningCashTextBox.Text = String.Format(ZOpen, CDbl(ZOpeningCashTextBox.Text))

            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", String.Empty)

        Else

            If ZClosingSaveLabel1.Text = "Save" Then
            Else
                ZClosingCashTextBox.Text = Val(Total.Text)

                Dim ZClose As String

                ZClose = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

                ZClosingCashTextBox.Text = String.Format(ZClose, CDbl(ZClosingCashTextBox.Text))

                ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", String.Empty)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Works the same way as Qty01_TextChanged for the second denomination: it recomputes Total02,
    ''' then the grand total, then routes that total to the unsaved opening or closing cash box.
    ''' </summary>
    Private Sub Qty02_TextChanged(sender As Object, e As EventArgs) Handles Qty02.TextChanged
        Total02.Text = Val(Currency02.Text) * Val(Qty02.Text)

        Dim totals As String

        totals = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        Total02.Text = String.Format(totals, CDbl(Total02.Text))

        Total02.Text = Total02.Text.Replace(",", String.Empty)



        Total.Text = Val(Total01.Text) +
                     Val(Total02.Text) +
                     Val(Total03.Text) +
                     Val(Total04.Text) +
                     Val(Total05.Text) +
                     Val(Total06.Text) +
                     Val(Total07.Text) +
                     Val(Total08.Text) +
                     Val(Total09.Text) +
                     Val(Total10.Text) +
                     Val(Total11.Text) +
                     Val(Total12.Text) +
                     Val(Total13.Text)

        Dim totalFormat As String

        totalFormat = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        Total.Text = String.Format(totalFormat, CDbl(Total.Text))

        Total.Text = Total.Text.Replace(",", String.Empty)


        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)

            Dim ZOpen As String

            ZOpen = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

            ZOpeningCashTextBox.Text = String.Format(ZOpen, CDbl(ZOpeningCashTextBox.Text))

            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", String.Empty)

        Else

            If ZClosingSaveLabel1.Text = "Save" Then
            Else
                ZClosingCashTextBox.Text = Val(Total.Text)

                Dim ZClose As String

                ZClose = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

                ZClosingCashTextBox.Text = String.Format(ZClose, CDbl(ZClosingCashTextBox.Text))

                ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", String.Empty)

            End If
        End If

    End Sub

End Class
