' Edits the category and item ordering tables in two grids, reading the database through the
' connection string typed on Form1. Loading fills both tables, then orders the category grid by
' its first column and the items by the item grid's first two columns. Save handlers validate,
' commit the pending row edit and write changes; the category and item-sort buttons then reapply
' the ordering.
Imports System.ComponentModel

Public Class SortingSettings
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the row still being edited; without it UpdateAll misses that row's
        ' changes.
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SortingSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill so that each fill reads from that database.
        Me.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

        DataGridView1.Sort(DataGridView1.Columns(0), ListSortDirection.Ascending)

        Dim CategoryColumnName As String = ItemHeadTblDataGridView.Columns(0).DataPropertyName
        Dim sortoOrderColumnName As String = ItemHeadTblDataGridView.Columns(1).DataPropertyName

        ' With columns bound to A and B, this gives "[A] ASC, [B] ASC".
        Me.ItemHeadTblBindingSource.Sort = "[" & CategoryColumnName & "] ASC, [" & sortoOrderColumnName & "] ASC"

    End Sub


    Private Sub CategorySaveBtn_Click(sender As Object, e As EventArgs) Handles CategorySaveBtn.Click
        Me.Validate()
        Me.CategoryHeadBindingSource.EndEdit()
        Me.CategoryHeadTableAdapter.Update(Me.DordaFenDBDataSet)

        ' Edited rows can end up out of place after saving, so the grid is sorted again.
        DataGridView1.Sort(DataGridView1.Columns(0), ListSortDirection.Ascending)
    End Sub

    Private Sub ItemSortSave_Click(sender As Object, e As EventArgs) Handles ItemSortSave.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        ' Plain column names: Mono's BindingSource.Sort finds no column written in brackets.
        Me.ItemHeadTblBindingSource.Sort = Me.ItemHeadTblDataGridView.Columns(0).DataPropertyName & " ASC, " & Me.ItemHeadTblDataGridView.Columns(1).DataPropertyName & " ASC"

    End Sub
End Class
