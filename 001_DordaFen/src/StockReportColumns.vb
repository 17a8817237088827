''' <summary>
''' Lets the user pick which columns of the stock report grid are shown, keeping a "Show" or "Hide"
''' flag for each column in a row of the StkRptWidthRp table. Loading fills that table and copies
''' each flag of the grid's current row into its checkbox. Each checkbox handler writes its flag
''' back into that row and, while StockRptFrm is visible, shows or hides the matching column of its
''' ItemHeadTblDataGridView straight away. In this form, flags reach the database through the two
''' save handlers, which commit pending edits and then call UpdateAll. Checkbox numbers, flag cells
''' and report columns do not line up one to one.
''' </summary>
Public Class StockReportColumns
    ''' <summary>
    ''' Toolbar save of the binding navigator; it runs the same commit sequence as Button35 but
    ''' leaves the form open.
    ''' </summary>
    Private Sub StkRptWidthRpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StkRptWidthRpBindingNavigatorSaveItem.Click
        ' Validate comes first so that a value still being typed in the focused control is
        ' committed before the binding source ends its edit; without it the last change can be
        ' left out of the save.
        Me.Validate()
        ' EndEdit pushes the current row's pending changes into the DataSet, and UpdateAll only
        ' sees rows already changed there, so this step must come before the update.
        Me.StkRptWidthRpBindingSource.EndEdit()
        ' Writes every changed table of the DataSet to the database through the manager's
        ' adapters; a database error propagates out of this handler.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub StockReportColumns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string comes from a text box on the Form1 default instance, so that value
        ' must already be set when this form loads, before Fill uses the connection.
        Me.StkRptWidthRpTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' After the fill, the bound grid has a current row, which every read below depends on. If
        ' the table comes back empty, CurrentRow is Nothing and the first read fails, so the table
        ' needs at least one row.
        Me.StkRptWidthRpTableAdapter.Fill(Me.DordaFenDBDataSet.StkRptWidthRp)

        ' Any value other than the exact text "Show" leaves the box unchecked. Setting Checked
        ' raises CheckedChanged only when the state actually changes, and then the handler writes
        ' the same flag back to the cell and may update the report form, so loading can touch both
        ' even though the user changed nothing.
        If StkRptWidthRpDataGridView.CurrentRow.Cells(0).Value = "Show" Then
            CheckBox1.Checked = True
        Else : CheckBox1.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(1).Value = "Show" Then
            CheckBox2.Checked = True
        Else : CheckBox2.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(2).Value = "Show" Then
            CheckBox3.Checked = True
        Else : CheckBox3.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(3).Value = "Show" Then
            CheckBox4.Checked = True
        Else : CheckBox4.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(4).Value = "Show" Then
            CheckBox5.Checked = True
        Else : CheckBox5.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(5).Value = "Show" Then
            CheckBox6.Checked = True
        Else : CheckBox6.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(6).Value = "Show" Then
            CheckBox7.Checked = True
        Else : CheckBox7.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(7).Value = "Show" Then
            CheckBox8.Checked = True
        Else : CheckBox8.Checked = False
        End If
        ' Cells 8 to 12 are not read by this form; from here the checkbox number is one more than
        ' the cell index, so CheckBox14 reads cell 13.
        If StkRptWidthRpDataGridView.CurrentRow.Cells(13).Value = "Show" Then
            CheckBox14.Checked = True
        Else : CheckBox14.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(14).Value = "Show" Then
            CheckBox15.Checked = True
        Else : CheckBox15.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(15).Value = "Show" Then
            CheckBox16.Checked = True
        Else : CheckBox16.Checked = False
        End If

        ' Cell 16 is not read here in index order; CheckBox22 reads it at the end.
        If StkRptWidthRpDataGridView.CurrentRow.Cells(17).Value = "Show" Then
            CheckBox18.Checked = True
        Else : CheckBox18.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(18).Value = "Show" Then
            CheckBox19.Checked = True
        Else : CheckBox19.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(19).Value = "Show" Then
            CheckBox20.Checked = True
        Else : CheckBox20.Checked = False
        End If
        If StkRptWidthRpDataGridView.CurrentRow.Cells(20).Value = "Show" Then
            CheckBox21.Checked = True
        Else : CheckBox21.Checked = False
        End If
        ' CheckBox22 breaks the numbering pattern: it reads cell 16, not cell 21.
        If StkRptWidthRpDataGridView.CurrentRow.Cells(16).Value = "Show" Then
            CheckBox22.Checked = True
        Else : CheckBox22.Checked = False
        End If


    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Same commit sequence as the navigator save: validate, end the binding edit, then update
        ' all tables, and only then close.
        Me.Validate()
        Me.StkRptWidthRpBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' Reached only if UpdateAll returned without an error; an exception leaves the form open
        ' with its edits still pending.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checkboxes 1 to 8 map straight through: CheckBox1 writes cell 0 and toggles report column 0,
    ''' and so on up to CheckBox8, which writes cell 7 and toggles column 7.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Writes to the grid's current row, the same row the load step read from, so the flag
            ' lands on whichever row is current when the box is clicked.
            StkRptWidthRpDataGridView.CurrentRow.Cells(0).Value = "Show"
            ' The report grid is changed only while StockRptFrm is showing; otherwise only the
            ' stored flag changes here.
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(0).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(0).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(0).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(1).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(1).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(1).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(1).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(2).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(2).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(2).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(2).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(3).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(3).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(3).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(3).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(4).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(4).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(4).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(4).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(5).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(5).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(5).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(5).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(6).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(6).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(6).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(6).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(7).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(7).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(7).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(7).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' From here the cell index and the report column index differ: CheckBox14 writes cell 13 but
    ''' toggles report column 8, CheckBox15 writes cell 14 and toggles column 9, and CheckBox16
    ''' writes cell 15 and toggles column 10.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(13).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(8).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(13).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(8).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(14).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(9).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(14).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(9).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(15).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(10).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(15).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(10).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox18 and CheckBox19 write cells 17 and 18 and toggle report columns 11 and 12,
    ''' continuing the run that CheckBox16 left at column 10.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(17).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(11).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(17).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(11).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(18).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(12).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(18).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(12).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' The report column index jumps here: CheckBox20 writes cell 19 but toggles report column 16,
    ''' and CheckBox21 writes cell 20 and toggles column 17, so report columns 13 to 15 are never
    ''' switched by this form.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(19).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(16).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(19).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(16).Visible = False
            End If
        End If
    End Sub
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(20).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(17).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(20).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(17).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox22 writes cell 16, which falls between the cells of CheckBox16 and CheckBox18, but
    ''' toggles report column 18, the highest column this form controls.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            StkRptWidthRpDataGridView.CurrentRow.Cells(16).Value = "Show"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(18).Visible = True
            End If
        Else : StkRptWidthRpDataGridView.CurrentRow.Cells(16).Value = "Hide"
            If StockRptFrm.Visible Then
                StockRptFrm.ItemHeadTblDataGridView.Columns(18).Visible = False
            End If
        End If
    End Sub
End Class
