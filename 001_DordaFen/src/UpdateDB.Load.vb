' Loads the DBverTBL record through a connection string taken from Form1, then lets the user start
' an update run that Timer1 drives, beginning either from a typed position or from the stored
' last-update number. Before a run starts, the record's status field is set to "Started" and saved
' with UpdateAll, so other machines sharing the database can see it. The link and button handlers
' re-read that status first, and refuse or wait when it already says "Started". Label1 carries the
' starting number for the timer, and the start controls are disabled so a second run cannot begin
' from this form.
Partial Public Class UpdateDB
    Inherits System.Windows.Forms.Form

    Private Sub UpdateDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure to connect or fill jumps to L0, which shows a message, leaves
        ' LoadingTimeNumberTXT unset and disables the update controls.
        On Error GoTo L0
        ' The connection string must be set before Fill, because Fill opens the adapter's
        ' connection.
        Me.DBverTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.DBverTBLTableAdapter.Fill(Me.DordaFenDBDataSet.DBverTBL)
        LoadingTimeNumberTXT.Text = UpdatingNumberTextBox.Text
        Exit Sub
L0:
        MsgBox("Database could not be loaded: " & Err.Description)
        Button1.Enabled = False
        LinkLabel1.Enabled = False
    End Sub

    ''' <summary>
    ''' Validate and EndEdit push the bound control values into the dataset row before UpdateAll
    ''' writes every changed table.
    ''' </summary>
    Private Sub DBverTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DBverTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DBverTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' When CheckBox2 is checked, the status is not re-read or checked, so a run starts even if
        ' another machine has marked one as started.
        If CheckBox2.Checked = True Then
            DBUpdStatusTextBox.Text = "Started"
            Me.Validate()
            Me.DBverTBLBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            ' Val turns non-numeric text into 0, so an empty start box starts from 0.
            Label1.Text = Val(startfromTxt.Text)
            Button1.Enabled = False
            CheckBox1.Enabled = False
            LinkLabel1.Enabled = False
            Timer1.Enabled = True
            Panel1.Visible = False
            Label4.Visible = False
        Else

            ' The only lock is this status text, so it is read again from the database just before
            ' the check.
            Me.DBverTBLTableAdapter.Fill(Me.DordaFenDBDataSet.DBverTBL)
            If DBUpdStatusTextBox.Text = "Started" Then
                ' The End statement after this message closes the whole application, not just this
                ' form.
                MsgBox("Database updation processing on another system, Re-Open later")
                End

            Else



                ' The status is saved before the timer starts, so the lock is already in the
                ' database while the run proceeds.
                DBUpdStatusTextBox.Text = "Started"
                Me.Validate()
                Me.DBverTBLBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                Label1.Text = Val(startfromTxt.Text)
                Button1.Enabled = False
                CheckBox1.Enabled = False
                LinkLabel1.Enabled = False
                Timer1.Enabled = True
                Panel1.Visible = False
                Label4.Visible = False
            End If
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Panel1 fills the form while CheckBox1 is checked, and starting a run hides it again.
        If CheckBox1.Checked = True Then
            Panel1.Visible = True
            Panel1.Dock = DockStyle.Fill
        Else
            Panel1.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If an upgrade is already marked running, none starts here; only the waiting panel and
        ' Timer2 run. The status is read again from the database just before the check.
        Me.DBverTBLTableAdapter.Fill(Me.DordaFenDBDataSet.DBverTBL)
        If DBUpdStatusTextBox.Text = "Started" Then
            startingpnl.Visible = True
            startingpnl.Dock = DockStyle.Fill
            Timer2.Enabled = True
            Label4.Visible = False
        Else
            ' A run starts only when Label3 is higher than the stored last update; for example, 25
            ' against 20 starts with Label1 = 20 - 10 = 10.
            If Val(Label3.Text) > Val(DBLastUpdTextBox.Text) Then
                Label4.Visible = False
                DBUpdStatusTextBox.Text = "Started"
                Me.Validate()
                Me.DBverTBLBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                Label1.Text = Val(DBLastUpdTextBox.Text) - 10
                Button1.Enabled = False
                CheckBox1.Enabled = False
                LinkLabel1.Enabled = False
                Timer1.Enabled = True
            Else
                MsgBox("Database Already Updated. Please Update DordaFen")
            End If
        End If

    End Sub
End Class
