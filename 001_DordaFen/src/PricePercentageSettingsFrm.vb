' Lets the user edit sales, wholesale, MRP, minimum and maximum rate percentages bound to the
' ItemHeadSettings table, and save them. On load, the dataset is filled using the connection
' string from Form1's DTConText. The current user's view permission for "Price Percentage
' Settings" is then read into newpermission, which PermissionTimer checks so it can close the form
' on "Block". Each activation resizes RectangleShape2 and reformats the rates. Dragging MoveLbl
' moves the window.
Imports System.Data.SqlClient
Public Class PricePercentageSettingsFrm

    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' Set while the mouse button is held on MoveLbl. mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner, so the form follows the cursor without jumping.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor. For example, if
            ' the form was grabbed 40 px right of its left edge, a cursor at X=500 puts Left at
            ' 460.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub PricePercentageSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.ItemHeadSettingsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadSettingsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadSettings)
        con21.ConnectionString = Form1.DTConText.Text
        ' Closing first avoids Open throwing if the connection is already open.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand()
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Price Percentage Settings'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim permission1 As SqlDataReader = cmd21.ExecuteReader()
        ' Only the first matching row is used. With no row, newpermission keeps whatever text it
        ' already had.
        If permission1.Read Then
            newpermission.Text = permission1(0).ToString
        End If
        con21.Close()
    End Sub

    Private Sub PricePercentageSettingsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape over the whole form from its top-left corner, following any size
        ' change since the last activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        ' Reformats the rates on every activation. CDbl throws if a box holds text that is not a
        ' number, and the reformat is then skipped.
        Try
            DecimalPlaceBtn_Click(sender, e)
        Catch ex As InvalidCastException
        End Try
    End Sub

    Private Sub ItemHeadSettingsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadSettingsBindingNavigatorSaveItem.Click

    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Me.Validate()
        ' EndEdit pushes the value still being edited in a bound box into the dataset, so it is
        ' included in the update below.
        Me.ItemHeadSettingsBindingSource.EndEdit()
        ' UpdateAll writes every pending change held in the dataset, not only the current row.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        ' TopMost is switched off so the message box can appear above this form, then switched
        ' back on afterwards.
        Me.TopMost = False
        MsgBox("Saved")
        Me.TopMost = True
        Me.Activate()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        ' Builds a composite format from the configured decimal setting. If it holds "N2", 1234.5
        ' becomes "1,234.50", and the Replace below strips the group separator to give "1234.50".
        Dim decimalplacetext As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Dim groupsep As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator
        ' Empty boxes are skipped because CDbl cannot convert an empty string.
        If SalesRatePercentageTextBox.Text <> "" Then
            SalesRatePercentageTextBox.Text = String.Format(decimalplacetext, CDbl(SalesRatePercentageTextBox.Text))
            SalesRatePercentageTextBox.Text = SalesRatePercentageTextBox.Text.Replace(groupsep, String.Empty)
        End If
        If WholeSaleRatePercentageTextBox.Text <> "" Then
            WholeSaleRatePercentageTextBox.Text = String.Format(decimalplacetext, CDbl(WholeSaleRatePercentageTextBox.Text))
            WholeSaleRatePercentageTextBox.Text = WholeSaleRatePercentageTextBox.Text.Replace(groupsep, String.Empty)
        End If
        If MRPRatePercentageTextBox.Text <> "" Then
            MRPRatePercentageTextBox.Text = String.Format(decimalplacetext, CDbl(MRPRatePercentageTextBox.Text))
            MRPRatePercentageTextBox.Text = MRPRatePercentageTextBox.Text.Replace(groupsep, String.Empty)
        End If
        If MINRatePercentageTextBox.Text <> "" Then
            MINRatePercentageTextBox.Text = String.Format(decimalplacetext, CDbl(MINRatePercentageTextBox.Text))
            MINRatePercentageTextBox.Text = MINRatePercentageTextBox.Text.Replace(groupsep, String.Empty)
        End If
        If MAXRatePercentageTextBox.Text <> "" Then
            MAXRatePercentageTextBox.Text = String.Format(decimalplacetext, CDbl(MAXRatePercentageTextBox.Text))
            MAXRatePercentageTextBox.Text = MAXRatePercentageTextBox.Text.Replace(groupsep, String.Empty)
        End If
    End Sub

    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        ' The comparison is exact and case-sensitive, so only the text "Block" closes the form.
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            Me.TopMost = False
            MsgBox("User permission denied.")
            Me.TopMost = True
            Me.Activate()
            Me.Close()
        End If
        ' Whatever the permission text, the timer is off after its first tick, so the check runs
        ' only once.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub
End Class
