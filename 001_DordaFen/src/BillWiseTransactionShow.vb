' Loads one row of column-visibility settings from the CLTraSingleRpt table and mirrors it onto
' numbered check boxes: each of cells 1 to 42 holds "Show" or "Hide", and cells 43 and 44 drive
' the two free totals boxes. Toggling a numbered check box writes "Show" or "Hide" back into the
' matching cell of the grid's current row. If BillWiseTransactionReport or
' ProfitBillWiseTransactionReport is open, the matching column of that form's
' TransactionSingleTBLDataGridView is shown or hidden at once. Check box N maps to settings cell N
' and to report column N - 1, because the report grid counts from zero. Edits stay in the
' in-memory dataset until the navigator's save button writes them to the database, so Load must
' fill the row before any toggle and the save must follow the toggles for them to persist.
Partial Public Class BillWiseTransactionShow
    Inherits System.Windows.Forms.Form

    Friend WithEvents iSProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents iSFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents iSFreeAmt As DataGridViewTextBoxColumn

    Private Sub BillWiseTransactionShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The adapter's connection string is replaced with the text held on Form1 before Fill
        ' runs, so the settings are read from whatever database that text names.
        Me.CLTraSingleRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraSingleRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraSingleRpt)

        ' With an empty settings table the grid has no current row, so the method stops here.
        ' Every check box then keeps its designer state, and the CheckBox41/42 visibility and
        ' TopMost steps below are skipped too.
        If CLTraSingleRptDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim dgv As DataGridViewRow
        dgv = CLTraSingleRptDataGridView.CurrentRow

        Dim fField As Object = Nothing
        Dim mField As String = Nothing

        ' Slot 0 is Nothing so that array index i is the same number as both the check box and the
        ' grid cell it reads. The loop starts at 1, so cell 0 of the row is never read here.
        Dim CheckBoxes As CheckBox() = {Nothing, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7,
                Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15,
                Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23,
                Me.CheckBox24, Me.CheckBox25, Me.CheckBox26, Me.CheckBox27, Me.CheckBox28, Me.CheckBox29, Me.CheckBox30, Me.CheckBox31,
                Me.CheckBox32, Me.CheckBox33, Me.CheckBox34, Me.CheckBox35, Me.CheckBox36, Me.CheckBox37, Me.CheckBox38, Me.CheckBox39,
                Me.CheckBox40, Me.CheckBox41, Me.CheckBox42}

        ' A box is checked only when its cell text is exactly "Show"; DBNull, "Hide" or any other
        ' text leaves it unchecked. Setting Checked raises CheckedChanged whenever the value
        ' actually changes, so the handlers below run during loading. They write the matching text
        ' back into the row and adjust any open report's columns. For a box that starts checked, a
        ' DBNull cell is rewritten as "Hide".
        For i As Integer = 1 To 42
            fField = dgv.Cells(i).Value
            If IsDBNull(fField) Then
                CheckBoxes(i).Checked = False
            Else
                mField = fField.ToString()
                If mField = "Show" Then
                    CheckBoxes(i).Checked = True
                Else
                    CheckBoxes(i).Checked = False
                End If
            End If
        Next

        ' Cells 43 and 44 follow the same rule as the loop but drive FreeQtyTotal and FreeAmtTotal
        ' instead of a numbered box. For example, a DBNull or "Hide" in cell 43 leaves
        ' FreeQtyTotal unchecked, and "Show" in cell 44 checks FreeAmtTotal.
        fField = dgv.Cells(43).Value
        If IsDBNull(fField) Then
            FreeQtyTotal.Checked = False
        Else
            mField = fField.ToString()
            If mField = "Show" Then
                FreeQtyTotal.Checked = True
            Else
                FreeQtyTotal.Checked = False
            End If
        End If

        fField = dgv.Cells(44).Value
        If IsDBNull(fField) Then
            FreeAmtTotal.Checked = False
        Else
            mField = fField.ToString()
            If mField = "Show" Then
                FreeAmtTotal.Checked = True
            Else
                FreeAmtTotal.Checked = False
            End If
        End If

        ' CheckBox41 and CheckBox42 are hidden whenever BillWiseTransactionReport is open and
        ' shown otherwise. Their checked state was already loaded above either way, so hiding them
        ' does not change the stored cells.
        If BillWiseTransactionReport.Visible = True Then
            CheckBox41.Visible = False
            CheckBox42.Visible = False
        Else
            CheckBox41.Visible = True
            CheckBox42.Visible = True
        End If

        ' Keeps this window in front of the application's other non-topmost windows, including the
        ' report forms whose columns it changes.
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Persists the edited settings row in three ordered steps. Validate commits the value of the
    ''' focused control, and EndEdit pushes the binding source's pending row edit into the dataset.
    ''' UpdateAll then writes the dataset's changed rows to the database. Without EndEdit, the
    ''' latest toggle can still be pending and be left out of the save.
    ''' </summary>
    Private Sub CLTraSingleRptBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CLTraSingleRptBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CLTraSingleRptBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Check box 1 maps to settings cell 1 and to column 0 of the report grids. The text is written
    ''' into whichever row is current in CLTraSingleRptDataGridView, and it needs a current row to
    ''' exist. Nothing is saved here; the value reaches the database only through the navigator save
    ''' button.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(1).Value = "Show"

            ' Each report form is tested on its own, so when both are open both grids change
            ' together. A form that is not visible at the moment of the click is not touched.
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(0).Visible = True

            End If

            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(0).Visible = True

            End If
        Else
            ' Unchecking writes "Hide" rather than clearing the cell, and the Load rule reads that
            ' back as an unchecked box.
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(1).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(0).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(0).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox1, one step along. Checking writes "Show" into cell 2 and makes
    ''' column 1 of each open report grid visible; unchecking writes "Hide" and hides column 1.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(2).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(1).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(1).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(2).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(1).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(1).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox3 pairs settings cell 3 with report column 2. The column index is one less because
    ''' settings cells are numbered from 1 here while report columns start at 0.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(3).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(2).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(2).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(3).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(2).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(2).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox4 writes cell 4 and toggles report column 3. The column change reaches only reports
    ''' open at the time, while the cell text is what Load reads next time.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(4).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(3).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(3).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(4).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(3).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(3).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox5 drives cell 5 and report column 4. Both the "Show" and "Hide" branches touch the
    ''' same two grids, so the box and the column stay in step while a report is open.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(5).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(4).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(4).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(5).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(4).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(4).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox6 drives cell 6 and report column 5, and like the other handlers it writes into the
    ''' grid's current row.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(6).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(5).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(5).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(6).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(5).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(5).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Worked example: checking CheckBox7 sets cell 7 of the current row to "Show" and sets column
    ''' 6 of each open report's TransactionSingleTBLDataGridView to Visible = True.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(7).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(6).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(6).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(7).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(6).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(6).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox8 keeps cell 8 and report column 7 in step. When raised during Load it writes the
    ''' text matching the state just loaded, which can turn a DBNull or other text into "Hide".
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(8).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(7).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(7).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(8).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(7).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(7).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox9 maps to cell 9 and report column 8; unchecking it hides column 8 in both report
    ''' grids if both forms are open.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(9).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(8).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(8).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(9).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(8).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(8).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox10 maps to cell 10 and report column 9. Columns are addressed by position, so
    ''' reordering the columns of either report grid changes which column each box controls.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(10).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(9).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(9).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(10).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(9).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(9).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox11 writes cell 11 and shows or hides report column 10 by the same rule as the other
    ''' handlers.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(11).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(10).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(10).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(11).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(10).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(10).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox12 pairs cell 12 with report column 11; for example, unchecking it stores "Hide" in
    ''' cell 12 and sets column 11 to Visible = False on each open report.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(12).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(11).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(11).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(12).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(11).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(11).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox13 drives cell 13 and report column 12, and the text written is "Show" or "Hide"
    ''' exactly as Load expects to read it.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(13).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(12).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(12).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(13).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(12).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(12).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox14 maps to cell 14 and report column 13. The change stays in the dataset until the
    ''' save button runs UpdateAll.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(14).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(13).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(13).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(14).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(13).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(13).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox15 writes cell 15 and toggles column 14 on whichever report forms are visible.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(15).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(14).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(14).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(15).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(14).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(14).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox16 pairs cell 16 with report column 15; both report grids are assumed to have at
    ''' least 16 columns when their forms are open.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(16).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(15).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(15).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(16).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(15).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(15).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox17 drives cell 17 and report column 16 by the same offset of one.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(17).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(16).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(16).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(17).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(16).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(16).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox18 maps to cell 18 and report column 17, setting "Show" with Visible = True or
    ''' "Hide" with Visible = False.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(18).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(17).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(17).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(18).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(17).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(17).Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox19 writes cell 19 and toggles report column 18 on each open report grid.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(19).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(18).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(18).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(19).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(18).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(18).Visible = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' CheckBox20 maps to cell 20 and report column 19. Following the same offset, check box N
    ''' pairs with cell N and column N - 1, so CheckBox42 would pair with cell 42 and column 41.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(20).Value = "Show"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(19).Visible = True
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(19).Visible = True
            End If
        Else
            Me.CLTraSingleRptDataGridView.CurrentRow.Cells.Item(20).Value = "Hide"
            If BillWiseTransactionReport.Visible = True Then
                BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(19).Visible = False
            End If
            If ProfitBillWiseTransactionReport.Visible = True Then
                ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns(19).Visible = False
            End If
        End If
    End Sub

End Class
