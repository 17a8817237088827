' Lets the window be dragged by MoveLbl, saves ledger edits, and on load fills the adapters and
' sets up templates and column formats. The drag handlers share drag, mousex and mousey: MouseDown
' records the cursor's offset from the form, MouseMove repositions the form while drag is set, and
' MouseUp clears it.
Imports System.IO
Imports Microsoft.Win32
Partial Public Class CounterClossingFrm
    Inherits System.Windows.Forms.Form

    Private Sub MoveLbl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset keeps the grab point under the cursor, e.g. cursor X 500 with Left 420 gives
        ' mousex 80, so moving the cursor to 600 sets Left to 520.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub LedgerMainTBLBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles LedgerMainTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the pending grid edit first; without them UpdateAll would
        ' miss the current row's changes.
        Me.Validate()
        Me.LedgerMainTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub AccountHeadRptFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This changes the current user's short date format for every program, not just this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.FillByLedAccountSpecific(Me.DordaFenDBDataSet.LedgerHeadTbl, "CashOrBank")
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)


        ' If the DailySummary folder is missing, GetFiles raises and control jumps to L0, so the
        ' list stays empty but the column formats are still applied.
        On Error GoTo L0
        TemplateCmb.Items.Clear()
        Dim ExpPath As String = Environment.CurrentDirectory & "\Templates\Reports\" & "DailySummary"
        Dim details() As String = Directory.GetFiles(ExpPath)
        For Each fil As String In details
            TemplateCmb.Items.Add(Path.GetFileNameWithoutExtension(fil))
        Next
L0:
        Dim deci As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        ' Columns are chosen by index, so reordering the grid's columns changes which ones get the
        ' decimal format.
        Me.LedgerMainTBLDataGridView.Columns(12).DefaultCellStyle.Format = deci
        Me.LedgerMainTBLDataGridView.Columns(13).DefaultCellStyle.Format = deci
        Me.LedgerMainTBLDataGridView.Columns(14).DefaultCellStyle.Format = deci


    End Sub
End Class
