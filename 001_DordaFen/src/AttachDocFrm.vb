''' <summary>
''' Lists, adds and opens files attached to one record. They are kept in a folder built from
''' MdiMainFrm's document root and branch, a category chosen by HeadTxt ("Transactions", "Projects",
''' "Ledgers" or "Items") and DocNoTxt, with DocNameTxt as an extra level for transactions under
''' Vouchers. Load and RefreshBTN fill ListBox1 with that folder's file names, Button3 copies a
''' chosen file in and relists, Button1 opens the folder in Explorer, and OpenFileBtn or a double
''' click opens the selected file. Load reads HeadTxt, DocNameTxt and DocNoTxt, so they need their
''' values before the form is first shown. Timer1 checks the user's 'Attach Document' permission
''' once and closes the form if it is Block, and dragging MoveLbl moves the form.
''' </summary>
Public Class AttachDocFrm
    ''' <summary>
    ''' True only between MouseDown and MouseUp on MoveLbl, so MouseMove repositions the form only
    ''' while the button is held.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner at press time, in
    ''' screen pixels.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        ' Keeping the press-time offset fixed makes the form follow the cursor without jumping:
        ' Left 100 and cursor X 130 at press give mousex 30, so a cursor at X 200 puts Left at
        ' 170.
        If drag Then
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
        ' Repaints the form once the drag ends.
        Call Refresh()
    End Sub

    Private Sub AttachDocFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the folder is missing or the path is invalid, GetFiles throws and control jumps to
        ' L0; the list was already cleared, so it shows empty and the form is still made topmost.
        On Error GoTo L0
        If HeadTxt.Text = "Transactions" Then
            ListBox1.Items.Clear()
            ' Only transactions nest a DocNameTxt folder under Vouchers: root "D:\Docs", branch
            ' "Main", DocName "Sales", DocNo "15" lists D:\Docs\Main\Vouchers\Sales\15. Only bare
            ' file names are stored, so the other handlers rebuild the same folder path to reach a
            ' file.
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
        If HeadTxt.Text = "Projects" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
        If HeadTxt.Text = "Ledgers" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
        If HeadTxt.Text = "Items" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
' L0 is reached both after a normal run and after an error, so TopMost is set either way.
L0:     TopMost = True
    End Sub

    Private Sub ListBox1_Enter(sender As Object, e As EventArgs) Handles ListBox1.Enter

    End Sub

    Private Sub AttachDocFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form from its top-left corner on every
        ' activation, so it matches the form's current size.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    '*********Make  Copy And Paste New file To ManagedFolder

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Each category block repeats the same steps: require a document root, ask for a file,
        ' build the target folder ending in a backslash, copy, then relist. Any error jumps to L0
        ' and the handler ends with no message. HeadTxt holds one value, so at most one block
        ' runs.
        On Error GoTo L0
        If HeadTxt.Text = "Transactions" Then
            Dim Dir As String
            Dim Fullname As String
            Dim NewPath As String
            ' An empty root would make the target start at "\Main\..." instead of under a document
            ' root, so the copy is refused with a message.
            If MdiMainFrm.PathTxt.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    With OpenFileDialog1
                        FileName.Text = System.IO.Path.GetFileName(.FileName)
                        NewImportImg.Text = OpenFileDialog1.FileName
                    End With
                Else
                    ' Cancelling the dialog clears both boxes, which sends the code to the "Please
                    ' Select File" message below rather than to a copy.
                    FileName.Text = ""
                    NewImportImg.Text = ""
                End If
                Dir = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text & "\"
                Fullname = FileName.Text
                ' The copy keeps the source file name: choosing C:\scan\inv.pdf for DocName
                ' "Sales" and DocNo "15" gives ...\Vouchers\Sales\15\inv.pdf.
                NewPath = Dir & Fullname
                If NewImportImg.Text <> "" Then
                    ' AllDialogs shows the Windows copy progress and any overwrite prompt.
                    ' DoNothing makes a user cancel return quietly instead of throwing. Any other
                    ' failure jumps to L0 with no message. FileIO.FileSystem copies (and makes the
                    ' folders) under Mono too, where My.Computer.FileSystem takes the file for a folder.
                    FileIO.FileSystem.CopyFile(NewImportImg.Text, NewPath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    ' Relisting shows the new file; if the user cancelled in the copy dialogs, the
                    ' list is simply rebuilt unchanged.
                    ListBox1.Items.Clear()
                    For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text)
                        ListBox1.Items.Add(IO.Path.GetFileName(storefile))
                    Next
                Else
                    MsgForm.MsgLabel.Text = "Please Select File"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
        End If

        If HeadTxt.Text = "Projects" Then
            Dim Dir As String
            Dim Fullname As String
            Dim NewPath As String
            If MdiMainFrm.PathTxt.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    With OpenFileDialog1
                        FileName.Text = System.IO.Path.GetFileName(.FileName)
                        NewImportImg.Text = OpenFileDialog1.FileName
                    End With
                Else
                    FileName.Text = ""
                    NewImportImg.Text = ""
                End If
                ' Same steps as for transactions, but the folder is Projects\DocNo with no
                ' document-name level.
                Dir = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text & "\"
                Fullname = FileName.Text
                NewPath = Dir & Fullname
                If NewImportImg.Text <> "" Then
                    FileIO.FileSystem.CopyFile(NewImportImg.Text, NewPath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    ListBox1.Items.Clear()
                    For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text)
                        ListBox1.Items.Add(IO.Path.GetFileName(storefile))
                    Next
                Else
                    MsgForm.MsgLabel.Text = "Please Select File"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
        End If

        If HeadTxt.Text = "Ledgers" Then
            Dim Dir As String
            Dim Fullname As String
            Dim NewPath As String
            If MdiMainFrm.PathTxt.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    With OpenFileDialog1
                        FileName.Text = System.IO.Path.GetFileName(.FileName)
                        NewImportImg.Text = OpenFileDialog1.FileName
                    End With
                Else
                    FileName.Text = ""
                    NewImportImg.Text = ""
                End If
                ' Same steps again, with the folder Ledgers\DocNo.
                Dir = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text & "\"
                Fullname = FileName.Text
                NewPath = Dir & Fullname
                If NewImportImg.Text <> "" Then
                    FileIO.FileSystem.CopyFile(NewImportImg.Text, NewPath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    ListBox1.Items.Clear()
                    For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text)
                        ListBox1.Items.Add(IO.Path.GetFileName(storefile))
                    Next
                Else
                    MsgForm.MsgLabel.Text = "Please Select File"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
        End If
        If HeadTxt.Text = "Items" Then
            Dim Dir As String
            Dim Fullname As String
            Dim NewPath As String
            If MdiMainFrm.PathTxt.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    With OpenFileDialog1
                        FileName.Text = System.IO.Path.GetFileName(.FileName)
                        NewImportImg.Text = OpenFileDialog1.FileName
                    End With
                Else
                    FileName.Text = ""
                    NewImportImg.Text = ""
                End If
                ' Same steps again, with the folder Items\DocNo.
                Dir = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text & "\"
                Fullname = FileName.Text
                NewPath = Dir & Fullname
                If NewImportImg.Text <> "" Then
                    FileIO.FileSystem.CopyFile(NewImportImg.Text, NewPath, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    ListBox1.Items.Clear()
                    For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text)
                        ListBox1.Items.Add(IO.Path.GetFileName(storefile))
                    Next
                Else
                    MsgForm.MsgLabel.Text = "Please Select File"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
            End If
        End If
L0:
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        If HeadTxt.Text = "Transactions" Then

            ' Opens Explorer on the record's folder; the path is wrapped in quotes so spaces in
            ' the root, branch or document names stay one argument.
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text
            Dim Uppath As String = filepath
            Process.Start("explorer.exe", """" & Uppath & """")
        End If

        If HeadTxt.Text = "Projects" Then

            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text
            Dim Uppath As String = filepath
            Process.Start("explorer.exe", """" & Uppath & """")
        End If


        If HeadTxt.Text = "Ledgers" Then

            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text
            Dim Uppath As String = filepath
            Process.Start("explorer.exe", """" & Uppath & """")
        End If
        If HeadTxt.Text = "Items" Then

            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text
            Dim Uppath As String = filepath
            Process.Start("explorer.exe", """" & Uppath & """")
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        On Error GoTo L0

        ' Narrows MdiMainFrm's shared permission binding to this user's 'Attach Document' row,
        ' which also changes what that grid shows. Single quotes in the user name are doubled for
        ' the filter syntax, so O'Neil becomes 'O''Neil'.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + MdiMainFrm.UserLBL.Text.Replace("'", "''") + "'and PVoucher ='Attach Document'"
        ' Column 2 of the current row holds the permission value; when no row matches, CurrentRow
        ' is Nothing and the form stays open.
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            ' The timer is stopped before the message so the check cannot fire again while the
            ' form closes.
            Timer1.Enabled = False
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True

            Me.Close()
        End If
L0:
        ' Reached on every path, errors included, so the permission check runs only on the first
        ' tick.
        Timer1.Enabled = False

    End Sub

    Private Sub OpenFileBtn_Click(sender As Object, e As EventArgs) Handles OpenFileBtn.Click
        If HeadTxt.Text = "Transactions" Then
            ' ListBox1.Text is the selected file name; starting the full path lets the shell open
            ' it with the program associated with its extension.
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If

        ' Projects, ledgers and items drop the document-name level, matching the folders Load
        ' lists.
        If HeadTxt.Text = "Projects" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If
        If HeadTxt.Text = "Ledgers" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If
        If HeadTxt.Text = "Items" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick

        ' A double click does the same as OpenFileBtn, building the same path per category from
        ' the selected entry.
        If HeadTxt.Text = "Transactions" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If

        If HeadTxt.Text = "Projects" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If
        If HeadTxt.Text = "Ledgers" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If
        If HeadTxt.Text = "Items" Then
            Dim filepath As String = MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text & "\" & ListBox1.Text
            System.Diagnostics.Process.Start(filepath)
        End If
    End Sub

    Private Sub RefreshBTN_Click(sender As Object, e As EventArgs) Handles RefreshBTN.Click
        ' Rebuilds the list exactly as Load does, picking up files added or removed outside the
        ' form, such as through the Explorer window Button1 opens; an error again leaves the list
        ' empty and still sets TopMost.
        On Error GoTo L0
        If HeadTxt.Text = "Transactions" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Vouchers\" & DocNameTxt.Text & "\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
        If HeadTxt.Text = "Projects" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Projects\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
        If HeadTxt.Text = "Ledgers" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Ledgers\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
        If HeadTxt.Text = "Items" Then
            ListBox1.Items.Clear()
            For Each storefile As String In IO.Directory.GetFiles(MdiMainFrm.PathTxt.Text + "\" + MdiMainFrm.branchlbl.Text + "\Items\" & DocNoTxt.Text)
                ListBox1.Items.Add(IO.Path.GetFileName(storefile))
            Next
        End If
L0:     TopMost = True
    End Sub
End Class
