' Edits company details and per-voucher print settings, reading and writing both tables through
' the connection string held in Form1's DTConText text box. On load it fills both tables and
' narrows the voucher settings to the current branch and to the voucher name shown on the visible
' invoice or journal print form. ViewReport saves both tables, tells the journal form to refresh
' if it is open, and closes. The window can be dragged by pressing and moving over MoveLbl, and a
' link lets the user pick a logo image file.
Partial Public Class TransactionsPrintSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As DataGridViewTextBoxColumn
    Friend WithEvents Button64 As Button
    Friend WithEvents TandCTextBox As TextBox
    Friend WithEvents Button47 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents VoucherHeadTextBox As TextBox
    Friend WithEvents PrefixTextBox As TextBox
    Friend WithEvents SuffixTextBox As TextBox
    Friend WithEvents VCNoHeadTextBox As TextBox
    Friend WithEvents Button49 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    ''' <summary>
    ''' Path of the last chosen logo file; set to a single space when the chosen file cannot be
    ''' loaded as a bitmap.
    ''' </summary>
    Private imgName As String
    ''' <summary>
    ''' True only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner, taken at MouseDown.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        ' Validate first so the control being edited pushes its value into the binding, then
        ' EndEdit commits the current row before UpdateAll writes the changed tables.
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the saved offset keeps the grab point under the cursor: a cursor at
            ' (500, 300) with offset (40, 10) puts the form at Left 460, Top 290.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset is in screen coordinates, the same space as Me.Left and Me.Top, so MouseMove
        ' can subtract it directly.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub


    Private Sub TransactionsPrintSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before each Fill, because Fill opens the adapter's
        ' connection.
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.BranchCmb.Text = MdiMainFrm.branchlbl.Text
        If InvoiceFrm.Visible = True Then
            ' Single quotes are doubled so names containing apostrophes stay valid in the filter
            ' expression. If both forms are visible, the journal filter below replaces this one.
            ' If neither is visible, no filter is set and every voucher setting row is shown.
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & InvoiceFrm.VcNameTxt.Text.Replace("'", "''") & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        End If
        If JournalPrintFrm.Visible = True Then
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & JournalPrintFrm.VcNameTxt.Text.Replace("'", "''") & "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        End If
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        ' Company changes are saved first, then voucher settings through their own adapter; each
        ' binding source needs its own EndEdit so its current row is committed before the update.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        If JournalPrintFrm.Visible = True Then
            ' Turning the timer on lets the open journal form pick up the saved settings after
            ' this form closes.
            JournalPrintFrm.RefreshTimer.Enabled = True
        End If
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Dim dialog As FileDialog = New OpenFileDialog()
            dialog.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            Dim result As DialogResult = dialog.ShowDialog()

            If result = Windows.Forms.DialogResult.OK Then
                imgName = dialog.FileName
                ' A file that is not a valid image makes the Bitmap constructor throw
                ' ArgumentException, handled below; the picture box keeps its previous image.
                Dim img As Bitmap = New Bitmap(imgName)
                Me.ComLogoPictureBox.Image = CType(img, Image)
            End If

            dialog = Nothing
        Catch ex As ArgumentException
            imgName = " "
            MessageBox.Show(ex.Message.ToString())
        Catch ex2 As Exception
            MessageBox.Show(ex2.Message.ToString())
        End Try
    End Sub


End Class
