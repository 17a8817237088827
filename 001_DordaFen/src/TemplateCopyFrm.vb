' Copies one .rdlc report template to a new name inside the same template folder, and picks the
' folder from the exact caption in TittleHead. Dragging Panel2 moves the window: MouseDown records
' where the cursor sits relative to the form, MouseMove repositions the form while the drag flag
' is set, and MouseUp clears it. Each time the form is activated, RectangleShape2 is resized to
' the form's full size. SaveAndNew checks that both name boxes are filled, then walks a series of
' independent caption checks. The matching check builds the source and target paths under the
' application directory, copies, reports success and closes. If no caption matches, nothing is
' copied and no message appears.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class TemplateCopyFrm
    ''' <summary>
    ''' True only between a MouseDown and a MouseUp on Panel2, so simply hovering over the panel
    ''' never moves the form.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Horizontal distance, in screen pixels, from the form's left edge to the cursor at MouseDown.
    ''' For example, Left 300 and cursor X 340 give 40; a later cursor X of 500 then sets Left to
    ''' 460, so the grabbed point stays under the cursor.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' Vertical counterpart of mousex, measured from the form's top edge.
    ''' </summary>
    Dim mousey As Integer

    ''' <summary>
    ''' Uses the screen-based Cursor.Position rather than e.Location, which is relative to the panel
    ''' and would shift as the form itself moves under it.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Captures both offsets from the form's current screen position so that the first MouseMove
    ''' leaves the form where it is.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub
    ''' <summary>
    ''' Ends the drag; the Refresh repaints the form and its shape at the new position.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Closes the dialog without copying anything.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does nothing; the only layout work is done in Activated.
    ''' </summary>
    Private Sub TemplateCopyFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, so the rectangle is refitted to the
    ''' form's current Width and Height at origin 0,0 on each activation, not just once.
    ''' </summary>
    Private Sub TemplateCopyFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    ''' <summary>
    ''' Both boxes are read at click time: PrecentName holds the existing template name and
    ''' newnametxt the name of the copy, both without the .rdlc extension, which is appended below.
    ''' </summary>
    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click

        ' Only exactly empty text is rejected; the names are not otherwise checked before they are
        ' joined into a file path. Or evaluates both sides, which costs nothing here because both
        ' are plain Text reads.
        If PrecentName.Text = "" Or newnametxt.Text = "" Then
            MsgBox("Please Fill Compleatly")
        Else


            ' These blocks are separate Ifs, not ElseIf, but each tests a different literal
            ' caption, so at most one copy runs per click. Trace: app directory C:\App,
            ' PrecentName "Inv1", newnametxt "Inv1B" give source
            ' C:\App\Templates\Invoices\Inv1.rdlc and target C:\App\Templates\Invoices\Inv1B.rdlc.
            If TittleHead.Text = "Copy Transactions Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Invoices\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Invoices\" & newnametxt.Text & ".rdlc"
                ' AllDialogs hands the copy to the Windows shell, which shows progress and errors
                ' and asks before replacing an existing target. With UICancelOption.DoNothing,
                ' cancelling that dialog returns without an exception. FileIO.FileSystem copies here
                ' under Mono too, where My.Computer.FileSystem takes this overload's file for a folder.
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                ' Me.Close does not leave the handler, so the remaining caption tests still run
                ' after it. They simply fail to match.
                MsgBox("Successfully Copied")
                Me.Close()
            End If

            ' The journals caption maps to the Vouchers folder, so caption wording and folder name
            ' are not tied to each other. Both must be kept in step by hand.
            If TittleHead.Text = "Copy Journals Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Vouchers\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Vouchers\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' Standard statements live one level deeper, under Templates\Reports, like most report
            ' kinds below.
            If TittleHead.Text = "Copy Standard Statement Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\StatementOfAccountsStd\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\StatementOfAccountsStd\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The path is built from the caption's folder every time, so source and target always
            ' share a directory; a copy never crosses folders.
            If TittleHead.Text = "Copy Stock Report Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\StockReport\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\StockReport\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' This caption has no "Copy" prefix, unlike most others. The comparison is on the
            ' literal text, so the caption set on TittleHead must match it character for
            ' character.
            If TittleHead.Text = "Transactions Bill Wise Report Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\MainBill\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\MainBill\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' Item-wise transaction templates use the MainItem folder, the counterpart of MainBill
            ' above.
            If TittleHead.Text = "Copy Transactions Item Wise Report Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\MainItem\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\MainItem\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' Barcode templates sit directly under Templates, not under Templates\Reports.
            If TittleHead.Text = "Copy Barcode Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Barcodes\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Barcodes\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' Batch code templates are likewise a direct subfolder of Templates.
            If TittleHead.Text = "Copy BatchCode Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\BatchCodes\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\BatchCodes\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If

            ' Bill-wise statements have their own folder, separate from the two
            ' StatementOfAccounts folders.
            If TittleHead.Text = "Copy Bill Wise Statement Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\BillWiseStatement\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\BillWiseStatement\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If

            ' Accounts report templates map to Reports\AccountsReport.
            If TittleHead.Text = "Copy Accounts Report Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\AccountsReport\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\AccountsReport\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The four GCC VAT captions each map to a distinct folder whose name is abbreviated:
            ' GCCvat, GCCvatPV, GCCvatProfitMargin and GCCvatSummary.
            If TittleHead.Text = "GCC VAT Transactions" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\GCCvat\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\GCCvat\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The payments caption maps to the GCCvatPV folder.
            If TittleHead.Text = "GCC VAT Payments" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\GCCvatPV\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\GCCvatPV\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The profit margin scheme caption maps to the GCCvatProfitMargin folder.
            If TittleHead.Text = "GCC VAT ProfitMarginScheme" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\GCCvatProfitMargin\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\GCCvatProfitMargin\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The summary caption maps to the GCCvatSummary folder.
            If TittleHead.Text = "GCC VAT Summary" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\GCCvatSummary\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\GCCvatSummary\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If

            ' Project templates are a direct subfolder of Templates.
            If TittleHead.Text = "Copy Projects" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Projects\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Projects\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' Item-wise sales profit templates go to Reports\SalesProfitItem.
            If TittleHead.Text = "Sales Profit Item Wise Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\SalesProfitItem\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\SalesProfitItem\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The folder is spelled SaleProfitBill, while the item-wise folder above is
            ' SalesProfitItem. The string must match the directory on disk exactly, or the source
            ' file is not found.
            If TittleHead.Text = "Sales Profit Bill Wise Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\SaleProfitBill\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\SaleProfitBill\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The caption carries no "Templates" suffix; only the exact text "Copy DailySummary"
            ' selects this folder.
            If TittleHead.Text = "Copy DailySummary" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\DailySummary\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\DailySummary\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' "All" statements use StatementOfAccountsAll, separate from the Std folder used by
            ' the standard statement caption.
            If TittleHead.Text = "Copy Statement Templates All" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\StatementOfAccountsAll\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\StatementOfAccountsAll\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If

            ' Here the caption equals the folder name with no prefix. The same holds for Z-Report
            ' and AccountsSummary below.
            If TittleHead.Text = "POSSummary" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\POSSummary\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\POSSummary\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' The hyphen is part of both the caption and the folder name.
            If TittleHead.Text = "Z-Report" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\Z-Report\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\Z-Report\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' KOT templates sit directly under Templates rather than under Reports.
            If TittleHead.Text = "Copy KOT Templates" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\KOT\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\KOT\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
            ' Last caption checked. Any other TittleHead text falls through every block, so the
            ' click does nothing and the form stays open.
            If TittleHead.Text = "AccountsSummary" Then
                Dim path As String = My.Application.Info.DirectoryPath
                Dim sourcePath As String = path & "\Templates\Reports\AccountsSummary\" & PrecentName.Text & ".rdlc"
                Dim targetPath As String = path & "\Templates\Reports\AccountsSummary\" & newnametxt.Text & ".rdlc"
                FileIO.FileSystem.CopyFile(sourcePath, targetPath, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                MsgBox("Successfully Copied")
                Me.Close()
            End If
        End If
    End Sub

End Class
