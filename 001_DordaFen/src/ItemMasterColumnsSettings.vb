''' <summary>
''' Edits the ItemMasterEnable table in a bound form; it loads rows using the connection string from
''' Form1's DTConText box, and both the save button and closing the form write pending edits back to
''' the database.
''' </summary>
Public Class ItemMasterColumnsSettings

    Private Sub ItemMasterEnableBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemMasterEnableBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the current row's pending edit so UpdateAll sees it as changed.
        Me.ItemMasterEnableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    Private Sub ItemMasterColumnsSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set before Fill so the rows load from the database named in Form1's DTConText box.
        ItemMasterEnableTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemMasterEnableTableAdapter.Fill(Me.DordaFenDBDataSet.ItemMasterEnable)

    End Sub

    Private Sub ItemMasterColumnsSettings_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Closing saves the same way as the save button, so unsaved edits are written without
        ' asking.
        Me.Validate()
        Me.ItemMasterEnableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
End Class
