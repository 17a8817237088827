' Exports a DataGridView's visible columns to a new Excel workbook through COM interop, lets the
' form be dragged by Panel2, saves grid edits, and prepares report data on load. Load points each
' table adapter at the connection string in Form1's DTConText before filling, picks the branch
' from whichever caller form is visible, filters company and title rows by it, writes the title
' row back and lists template names. Export fills one array, writes it in a single range
' assignment, and releases the COM objects in Finally.
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class BillWisePrintForm
    Inherits System.Windows.Forms.Form

    Public Sub ExportVisibleColumnsToExcel(ByVal dgv As DataGridView)

        Dim xlApp As New Excel.Application
        Dim xlWb As Excel.Workbook = xlApp.Workbooks.Add
        Dim xlWs As Excel.Worksheet = xlWb.Sheets(1)

        Try
            xlApp.Visible = False

            Dim visibleCols As New List(Of Integer)
            For i As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(i).Visible Then
                    visibleCols.Add(i)
                End If
            Next

            Dim rowCount As Integer = dgv.Rows.Count
            Dim colCount As Integer = visibleCols.Count


            ' Row 0 holds headers, so there are rowCount+1 rows; VB upper bounds are inclusive, so
            ' colCount-1 gives colCount columns. For example, 3 grid rows and 2 visible columns
            ' give a 4-by-2 array, matching A1:B4 below.
            Dim exportData(rowCount, colCount - 1) As Object


            For j As Integer = 0 To visibleCols.Count - 1
                exportData(0, j) = dgv.Columns(visibleCols(j)).HeaderText
            Next

            For i As Integer = 0 To rowCount - 1
                For j As Integer = 0 To visibleCols.Count - 1
                    Dim cellValue As Object = dgv.Rows(i).Cells(visibleCols(j)).Value
                    ' Empty cells become empty strings, and every value is written as text, not as
                    ' its typed value.
                    exportData(i + 1, j) = If(cellValue IsNot Nothing, cellValue.ToString(), "")
                Next
            Next


            Dim startCell As Excel.Range = xlWs.Cells(1, 1)
            Dim endCell As Excel.Range = xlWs.Cells(rowCount + 1, colCount)


            Dim exportRange As Excel.Range = xlWs.Range(startCell, endCell)
            ' Assigning the whole 2-D array to Value2 writes every cell in one COM call instead of
            ' one call per cell.
            exportRange.Value2 = exportData


            xlWs.Columns.AutoFit()


            Dim sfd As New SaveFileDialog
            sfd.Filter = "Excel Files (*.xlsx)|*.xlsx"
            sfd.FileName = "Report.xlsx"

            ' The workbook is saved only when the user confirms; on cancel it is still closed
            ' unsaved in Finally.
            If sfd.ShowDialog() = DialogResult.OK Then
                xlWb.SaveAs(sfd.FileName)
                MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close(False) discards unsaved changes so Quit shows no prompt; release then runs
            ' worksheet, workbook, application, innermost first.
            xlWb.Close(False)
            xlApp.Quit()
            ReleaseObject(xlWs)
            ReleaseObject(xlWb)
            ReleaseObject(xlApp)
        End Try

    End Sub


    ''' <summary>
    ''' Decrements the COM wrapper's reference count; setting obj to Nothing clears only this ByVal
    ''' copy, and GC.Collect runs even if the release failed.
    ''' </summary>
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub


    ''' <summary>
    ''' drag, mousex and mousey are shared by these three handlers: MouseDown stores the cursor's
    ''' offset from the form's corner and MouseMove keeps it, e.g. pressing at (500,300) with the
    ''' form at (400,250) stores (100,50).
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Top = MousePosition.Y - mousey
            Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = MousePosition.X - Left
        mousey = MousePosition.Y - Top

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's edit and EndEdit pushes the current row into the
    ''' dataset; only then does UpdateAll see the change.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)


    End Sub

    Private Sub BillWisePrintForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before Fill, which opens the connection.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)

        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)


        ' If several caller forms are visible, the last matching check wins.
        If StatementOfAccSelectorFRm.Visible = True Then BranchCombo.Text = StatementOfAccSelectorFRm.BranchCombo.Text
        If AccountHeadRptFrm.Visible = True Then BranchCombo.Text = AccountHeadRptFrm.BranchCombo.Text
        If OutstandingBillsFrm.Visible = True Then BranchCombo.Text = MdiMainFrm.branchlbl.Text

        ' Doubling single quotes keeps a branch name containing an apostrophe from breaking the
        ' filter expression.
        Me.CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"
        Me.ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text.Replace("'", "''") & "'"

        Me.RptTittleTextBox.Text = "Statement Of Accounts (" & "Head : " & Me.PartyTXT.Text & ")"
        Me.RptBranchTextBox.Text = Me.BranchCombo.Text

        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

        ' If the template folder is missing, GetFiles raises an error and control jumps to L0,
        ' leaving ComboBox2 empty.
        On Error GoTo L0
        ComboBox2.Items.Clear() ' Clear existing items
        ' This path is built from the executable's folder, not the current working directory.
        Dim templateFolder As String = Application.StartupPath + ("\Templates\Reports\BillWiseStatement")
        Dim templateFiles As String() = Directory.GetFiles(templateFolder)

        For Each filePath As String In templateFiles
            ComboBox2.Items.Add(Path.GetFileNameWithoutExtension(filePath)) ' Extract filename without extension
        Next
L0:

        If StatementOfAccSelectorFRm.Visible = True Then


            BranchCombo.Text = StatementOfAccSelectorFRm.BranchCombo.Text


        End If

        If AccountHeadRptFrm.Visible = True Then

            BranchCombo.Text = AccountHeadRptFrm.BranchCombo.Text


        End If

        If OutstandingBillsFrm.Visible = True Then

            BranchCombo.Text = MdiMainFrm.branchlbl.Text


        End If


        ' Branch choice and the All check are editable only while the main form's branch label is
        ' enabled.
        If MdiMainFrm.branchlbl.Enabled = True Then
            Me.BranchCombo.Enabled = True
            Me.AllCheck.Enabled = True
        Else
            Me.BranchCombo.Enabled = False
            Me.AllCheck.Enabled = False
        End If
    End Sub

End Class
