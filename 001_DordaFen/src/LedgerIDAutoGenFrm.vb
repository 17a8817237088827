''' <summary>
''' Edits the ledger ID auto-generation settings held in SerialsLedTBL. On load the table adapter is
''' pointed at the connection string in Form1's DTConText, then the dataset is filled. The status
''' combo box enables or disables the prefix and starting fields. Both save buttons commit pending
''' edits and write the dataset through TableAdapterManager, and SaveBtn2 also closes the form.
''' Dragging MoveLbl moves the form.
''' </summary>
Public Class LedgerIDAutoGenFrm

#Region "Form Move"

    ''' <summary>
    ''' True only between a mouse down and mouse up on MoveLbl.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' The cursor's offset from the form's edges, taken at mouse down, keeps the form fixed
    ''' relative to the cursor while dragging.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' If Left is 100 and the cursor X is 130 at mouse down, mousex is 30, so a cursor at X
            ' 200 gives Left 170.
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

#End Region

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LedgerIDAutoGenFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill so the fill reads from the database in Form1's
        ' text box.
        Me.SerialsLedTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SerialsLedTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsLedTBL)

        ' On load an empty or Disable status locks the fields.
        If LedGenStatusComboBox.Text = "" OrElse LedGenStatusComboBox.Text = "Disable" Then
            LedPrefixTextBox.Enabled = False
            LedStartingTextBox.Enabled = False
        End If

    End Sub


    Private Sub SerialsLedTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SerialsLedTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the last control edit into the bound row, so UpdateAll
        ' includes it.
        Me.Validate()
        Me.SerialsLedTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Me.Validate()
        Me.SerialsLedTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        Me.Close()
    End Sub

    Private Sub LedgerIDAutoGenFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'ALLOWS USERFORM TO BE USED MAXIMIZED
        RectangleShape2.Width = Me.Width
        ' Run on every activation, so the rectangle covers the form's current size.
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub LedGenStatusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LedGenStatusComboBox.SelectedIndexChanged
        If LedGenStatusComboBox.Text = "Disable" Then
            LedPrefixTextBox.Enabled = False
            LedStartingTextBox.Enabled = False
        Else
            LedPrefixTextBox.Enabled = True
            LedStartingTextBox.Enabled = True
        End If

        ' This test comes after the Disable test, so an empty status overrides the Else branch and
        ' keeps the fields locked.
        If LedGenStatusComboBox.Text = "" Then
            LedPrefixTextBox.Enabled = False
            LedStartingTextBox.Enabled = False
        End If
    End Sub
End Class
