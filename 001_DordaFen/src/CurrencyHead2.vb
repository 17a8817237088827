' Keeps the CurrencyHead table: it loads rows through a connection string read from Form1, adds
' rows from an entry panel, removes rows except the home currency, and saves edits back to the
' database. The drag field and the two offsets are shared by the Panel2 mouse handlers, so
' dragging that panel moves the window. Closing through Button4 refills MainTransaction2's
' currency table when that form is showing, so it sees the changes. Timer1 checks the package once
' and closes the form for the "POS" package.
Imports System.Data.OleDb
Imports System.Drawing.Imaging

Public Class CurrencyHead2


    Private drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's corner, taken at mouse down; for example, cursor X 500 with
    ''' Left 300 gives 200, and moving the cursor to 550 sets Left to 350.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown

        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()

    End Sub


    Private Sub CurrencyHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CurrencyHeadBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit pending grid edits first, so UpdateAll writes them too.
        Me.Validate()
        Me.CurrencyHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub CurrencyHead2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection string must be set before Fill opens the connection.
        CurrencyHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CurrencyHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CurrencyHead)


    End Sub

    Private Sub CurrencyHead2_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the outline shape over the whole form each time it is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If MainTransaction2.Visible = True Then
            MainTransaction2.CurrencyHeadTableAdapter.Fill(MainTransaction2.DordaFenDBDataSet.CurrencyHead)
        End If

        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' All five inputs must be filled before a row is added.
        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" And ComboBox1.Text <> "" Then

            SelectNewRow(CurrencyHeadDataGridView, CurrencyHeadBindingSource.AddNew())
            CurrencyHeadDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            CurrencyHeadDataGridView.CurrentRow.Cells(1).Value = TextBox2.Text
            CurrencyHeadDataGridView.CurrentRow.Cells(2).Value = TextBox3.Text
            CurrencyHeadDataGridView.CurrentRow.Cells(3).Value = TextBox4.Text
            CurrencyHeadDataGridView.CurrentRow.Cells(4).Value = ComboBox1.Text


            ' The new row reaches the database only when it is saved.
            Panel1.Visible = False
        Else
            MsgBox("Please Fill Completely")
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Blocks removal of the row whose first cell is "Home Currency".
        If CurrencyHeadDataGridView.CurrentRow.Cells(0).Value = "Home Currency" Then
            MsgBox("Cannot remove home currency")
        Else
            Me.CurrencyHeadBindingSource.RemoveCurrent()
        End If


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Validate()
        Me.CurrencyHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        MsgBox("Saved")


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            Timer1.Enabled = False
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        End If

        ' Both branches leave the timer disabled, so the package check runs on the first tick
        ' only.
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Shows the entry panel used by Button1, and Button6 hides it without adding.
        Panel1.Visible = True

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Panel1.Visible = False
    End Sub
End Class
