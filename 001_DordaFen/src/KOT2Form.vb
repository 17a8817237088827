''' <summary>
''' Loads category and item tables into one dataset, using a connection string read from MdiMainFrm,
''' and saves every dataset change when the save button is clicked.
''' </summary>
Public Class KOT2Form
    Private Sub KOT2Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
    End Sub

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        ' Edits still in controls or the binding source must be committed first, or UpdateAll will
        ' not see them.
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
End Class
