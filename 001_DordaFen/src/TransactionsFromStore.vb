' Lists downloadable templates from a remote store table and saves the one picked in the grid to a
' file under the application folder. The text of TittleHead acts as the mode: Load matches it to
' choose the category query that fills StoreTBL, and Button9_Click matches it again to choose a
' local folder before downloading. A download goes through a ping, then ResolveInsideFolder, then
' WebClient.DownloadFileAsync. Afterwards either webclient_DownloadDataCompleted or
' ShowDownloadError puts Label1, Button9 and the cursor back, and a successful download closes the
' form. The Panel2 mouse handlers share drag, mousex and mousey so the user can move the form, and
' the navigator save button writes grid edits back through TableAdapterManager.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net
Imports System.ComponentModel
Imports System.IO.Compression
''' <summary>
''' Nothing in this class sets TittleHead, so the caller must put one of the exact titles tested in
''' Load and Button9_Click into it before Load runs. Any other text means no fill runs in Load, and
''' Button9 does nothing after its row check.
''' </summary>
Public Class TransactionsFromStore
    ''' <summary>
    ''' Moves the form while the button is held over Panel2, keeping the cursor at the same offset
    ''' from the form's corner that it had at MouseDown. Example: with the form's Left at 100 and
    ''' the cursor at X 130 on press, mousex is 30; when the cursor reaches X 200, Left becomes 200
    ''' - 30 = 170.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove

        If drag = True Then

            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Set by Panel2_MouseDown and cleared by Panel2_MouseUp; MouseMove repositions the form only
    ''' while it is True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Screen-pixel distance from the form's left edge to the cursor at the moment of the press;
    ''' mousey holds the same distance for the top edge.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Uses Cursor.Position rather than e.X and e.Y because those are relative to Panel2, while
    ''' Me.Left and Me.Top are screen coordinates; both sides of the subtraction must be in the same
    ''' space for the offset to stay constant.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        ' Redraws the form once the drag ends; after this, mouse moves over Panel2 no longer
        ' reposition it until the next press.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Saves grid edits in a fixed order. Validate commits the value still being typed in the
    ''' current cell, EndEdit moves the current row's pending edit into StoreTBL, and only then can
    ''' UpdateAll see it. Skipping either step leaves the last edited row unsent.
    ''' </summary>
    Private Sub StoreTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StoreTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.StoreTBLBindingSource.EndEdit()
        ' UpdateAll sends the inserted, changed and deleted rows of the tables in QuarotixDataSet
        ' through the adapters the manager holds; exceptions from the database are not caught in
        ' this handler.
        Me.TableAdapterManager.UpdateAll(Me.QuarotixDataSet)
    End Sub

    ''' <summary>
    ''' Runs the category query for the current title so the grid shows only that title's templates.
    ''' The titles are tested with separate If blocks, but each compares against a different
    ''' literal, so at most one branch runs.
    ''' </summary>
    Private Sub TransactionsFromStore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor covers the synchronous fill. The reset at the end of this method is
        ' reached only when the fill returns without throwing, because nothing here catches its
        ' exceptions.
        Me.Cursor = Cursors.WaitCursor


        If TittleHead.Text = "Transactions Templates" Then

            ' Every branch assigns this same connection string before its fill. The adapter keeps
            ' it, so a later query from FillByProductCategoryToolStripButton_Click runs against
            ' the same database.
            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            ' The category text can differ from the title ("Transactions" for "Transactions
            ' Templates"), so renaming a title means changing both the literal here and the
            ' matching Button9_Click branch.
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Transactions")
        End If
        If TittleHead.Text = "Journal Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Journals")
        End If
        If TittleHead.Text = "Standard Statement Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Standard Statement")
        End If
        If TittleHead.Text = "Stock Report Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Stock Report")
        End If
        If TittleHead.Text = "Transactions Bill Wise Report Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Transaction Report Bill Wise")
        End If
        If TittleHead.Text = "Transactions Item Wise Report Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Transaction Report Item Wise")
        End If
        If TittleHead.Text = "Barcode Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Barcodes")
        End If
        If TittleHead.Text = "BatchCode Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "BatchCodes")
        End If
        If TittleHead.Text = "Bill Wise Statement Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Bill Wise Statements")
        End If
        If TittleHead.Text = "Accounts Report Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Accounts Reports")
        End If
        ' From this branch on, the category passed equals the title text exactly, so these titles
        ' return the same rows when typed into ProductCategoryToolStripTextBox; the earlier titles
        ' do not.
        If TittleHead.Text = "GCC VAT Transactions" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "GCC VAT Transactions")
        End If
        If TittleHead.Text = "GCC VAT Payments" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "GCC VAT Payments")
        End If
        If TittleHead.Text = "GCC VAT ProfitMarginScheme" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "GCC VAT ProfitMarginScheme")
        End If
        If TittleHead.Text = "GCC VAT Summary" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "GCC VAT Summary")
        End If
        If TittleHead.Text = "Project Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Project Templates")
        End If
        If TittleHead.Text = "Sales Profit Item Wise Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Sales Profit Item Wise Templates")
        End If
        If TittleHead.Text = "Sales Profit Bill Wise Templates" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Sales Profit Bill Wise Templates")
        End If
        If TittleHead.Text = "DailySummary" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "DailySummary")
        End If
        If TittleHead.Text = "Statement Templates All" Then

            Me.StoreTBLTableAdapter.Connection.ConnectionString = "Data Source=sql.store.example;Initial Catalog=TemplateStore;Persist Security Info=True;User ID=YOUR_DB_USER;Password=YOUR_DB_PASSWORD"
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, "Statement Templates All")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs the category query with whatever is typed in the toolstrip box, so any category can be
    ''' loaded, not only those tied to a title. Any exception from the query is caught and its
    ''' message shown, and the form stays open.
    ''' </summary>
    Private Sub FillByProductCategoryToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProductCategoryToolStripButton.Click
        Try
            Me.StoreTBLTableAdapter.FillByProductCategory(Me.QuarotixDataSet.StoreTBL, ProductCategoryToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the template in the selected row. Each branch repeats the same steps for one
    ''' title: make sure a category folder exists under the current directory, read the link from
    ''' cell 2, ping, resolve cell 3 against the application folder, then start an asynchronous
    ''' download to that path. The method returns as soon as the download starts, and its result
    ''' arrives in webclient_DownloadDataCompleted.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If StoreTBLDataGridView.CurrentRow Is Nothing Then Return
        ' Pairs with the Load branch that fills category "Transactions". Its folder is
        ' Templates\Invoices, written without a trailing separator, which Directory.Exists and
        ' CreateDirectory treat the same as with one.
        If TittleHead.Text = "Transactions Templates" Then
            ' CurrentDirectory is the process's working directory, which need not match
            ' My.Application.Info.DirectoryPath used for the download target below. This folder is
            ' made before the Try, so an error creating it does not pass through
            ' ShowDownloadError.
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Invoices"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            ' The grid's column order fixes these indexes: 0 Product, 1 ProductCategory, 2
            ' ProductDownloadLink, 3 ProductSubCatetory. Reordering the columns in the designer
            ' shifts them. With no rows loaded, CurrentRow is Nothing and the click returns at the
            ' top of this handler.
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            ' Every exception in this block reaches the one Catch below, which restores the
            ' controls and shows the internet message for a thrown ping and the error text
            ' otherwise. That includes a thrown ping, a name rejected by
            ' ResolveInsideFolder, a link that is not an absolute URI, and a folder that cannot be
            ' created.
            Try
                ' A False result skips the whole download without any message. The cursor, Label1
                ' and Button9 are all changed only inside this If, so they stay as they were.
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    ' Cell 3 holds the file name relative to the application folder. It must begin
                    ' with a directory separator, because ResolveInsideFolder joins it to the
                    ' folder without adding one.
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    ' A name that resolves outside the application folder throws here, before
                    ' Label1 and Button9 change; the Catch still resets them along with the wait
                    ' cursor set above.
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    ' From here on, the completion handler restores the label, the button and the
                    ' cursor, and the Catch below restores them after an exception.
                    Label1.Visible = True
                    ' Stays disabled while the download runs, so a second click cannot start
                    ' another download on a new WebClient.
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    ' A new WebClient is created on each click, and the completion handler is
                    ' attached to this instance only; no field of the form holds it.
                    Dim ClientRef As New WebClient()
                    ' fil is already a full path from ResolveInsideFolder, and Path.Combine
                    ' returns its second argument unchanged when that argument is rooted. So
                    ' filepath equals fil, and the file lands under the application folder rather
                    ' than under ApplicationData. Example: fil "C:\App\Reports\a.rpt" gives that
                    ' same path.
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    ' The download writes to a file stream that needs an existing folder, so the
                    ' target's parent is made first; for "C:\App\Reports\Std\a.rpt" this creates
                    ' Reports\Std if it is absent.
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    ' Attached before the download starts, so the completion event cannot fire
                    ' before a handler is in place.
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ' Returns at once. Transfer and write failures arrive later as e.Error in the
                    ' completion handler, not in the Catch below, which sees only errors raised
                    ' before or while starting the download.
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with the Load category "Journals" and uses Templates\Vouchers. The other steps
        ' match the first branch, so the downloaded file's location still comes only from cell 3.
        If TittleHead.Text = "Journal Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Vouchers"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Standard Statement" category. Its folder
        ' Reports\StatementOfAccountsStd ends with a separator, unlike the two branches above.
        If TittleHead.Text = "Standard Statement Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\StatementOfAccountsStd\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Stock Report" category and the Reports\StockReport folder; the steps
        ' after the folder check are the same as in the first branch.
        If TittleHead.Text = "Stock Report Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\StockReport\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Transaction Report Bill Wise" category, although its folder is named
        ' Reports\MainBill.
        If TittleHead.Text = "Transactions Bill Wise Report Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\MainBill\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Transaction Report Item Wise" category, although its folder is named
        ' Reports\MainItem.
        If TittleHead.Text = "Transactions Item Wise Report Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\MainItem\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Barcodes" category; this folder sits directly under Templates, not
        ' under Reports.
        If TittleHead.Text = "Barcode Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Barcodes\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "BatchCodes" category; like the barcode branch, its folder is directly
        ' under Templates.
        If TittleHead.Text = "BatchCode Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\BatchCodes\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Bill Wise Statements" category and the Reports\BillWiseStatement
        ' folder.
        If TittleHead.Text = "Bill Wise Statement Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\BillWiseStatement\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Pairs with Load's "Accounts Reports" category, the last title whose category text
        ' differs from the title itself.
        If TittleHead.Text = "Accounts Report Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\AccountsReport\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' From here on the Load category equals the title; this title uses the Reports\GCCvat
        ' folder.
        If TittleHead.Text = "GCC VAT Transactions" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvat\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Exact equality keeps this branch from also matching the other GCC VAT titles that share
        ' its prefix; its folder is Reports\GCCvatPV.
        If TittleHead.Text = "GCC VAT Payments" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvatPV\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' The title joins ProfitMarginScheme without spaces, and Load tests the same literal, so
        ' the two strings must stay identical for the list and the download to agree.
        If TittleHead.Text = "GCC VAT ProfitMarginScheme" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvatProfitMargin\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Uses Reports\GCCvatSummary; a failure here goes through the same ShowDownloadError as in
        ' the other branches.
        If TittleHead.Text = "GCC VAT Summary" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\GCCvatSummary\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Project templates get Templates\Projects, outside Reports, like the barcode and batch
        ' code branches.
        If TittleHead.Text = "Project Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Projects\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Folder Reports\SalesProfitItem; the bill-wise branch below uses SaleProfitBill, so the
        ' two folder names do not follow one pattern.
        If TittleHead.Text = "Sales Profit Item Wise Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\SalesProfitItem\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        If TittleHead.Text = "Sales Profit Bill Wise Templates" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\SaleProfitBill\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' DailySummary is the only title without spaces, and Load passes the same text as its
        ' category.
        If TittleHead.Text = "DailySummary" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\DailySummary\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
        ' Last branch; Reports\StatementOfAccountsAll sits beside the StatementOfAccountsStd
        ' folder used by Standard Statement Templates.
        If TittleHead.Text = "Statement Templates All" Then
            Dim fileEntries2 As String = System.Environment.CurrentDirectory & "\Templates\Reports\StatementOfAccountsAll\"
            Dim dinfo2 As String = fileEntries2
            If Not Directory.Exists(dinfo2) Then
                Dim di As DirectoryInfo = Directory.CreateDirectory(dinfo2)
            End If
            Dim fileEntries As String = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                If My.Computer.Network.Ping("www.google.com") Then
                    Cursor = Cursors.WaitCursor
                    Dim fname As String = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim WinPath As String = My.Application.Info.DirectoryPath
                    Dim fil As String = ResolveInsideFolder(WinPath, fname)
                    Label1.Visible = True
                    Button9.Enabled = False
                    Dim FileUrl As New Uri(fileEntries)
                    Dim FileName As String = fil
                    Dim ClientRef As New WebClient()
                    Dim filepath = New String(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), FileName))
                    Dim printInfo As FileInfo = New FileInfo(filepath)
                    If Not Directory.Exists(printInfo.Directory.FullName) Then
                        Directory.CreateDirectory(printInfo.Directory.FullName)
                    End If
                    AddHandler ClientRef.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted
                    ClientRef.DownloadFileAsync(FileUrl, filepath)
                End If
            Catch ex As Exception
                ShowDownloadError(ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Undoes the label, button and cursor changes made before the download, then closes the form
    ''' when the download succeeded. Each opened form therefore downloads at most one file.
    ''' </summary>
    Private Sub webclient_DownloadDataCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' An error leaves the form open with the controls restored, so the user can pick a row and
        ' try again; only a download without an error reaches the success message and Close.
        If e.Error IsNot Nothing Then
            ShowDownloadError(e.Error)
            Return
        End If
        ' The message box blocks before the controls are restored, so Label1 stays visible and
        ' Button9 stays disabled until it is dismissed.
        MessageBox.Show("Enjoy!!!...  Successfully Downloaded")
        Label1.Visible = False
        Button9.Enabled = True
        Cursor = Cursors.Default
        Me.Close()
    End Sub
    ''' <summary>
    ''' Restores the controls changed for a download and reports why it did not finish.
    ''' </summary>
    Private Sub ShowDownloadError(ex As Exception)
        Label1.Visible = False
        Button9.Enabled = True
        Cursor = Cursors.Default
        ' Only a PingException gets the fixed internet wording; other exceptions show their own
        ' text. A rejection by ResolveInsideFolder shows "Invalid template file name.", and a
        ' download error arrives here from the completion handler with the WebClient's message.
        If TypeOf ex Is System.Net.NetworkInformation.PingException Then
            MsgBox("Computer not connected to the internet.")
        Else
            MsgBox(ex.Message)
        End If
    End Sub
    ''' <summary>
    ''' Stretches RectangleShape2 over the whole form each time the form is activated, so the shape
    ''' follows size changes made before then. A resize while the form stays active is picked up
    ''' only at the next activation.
    ''' </summary>
    Private Sub TransactionsFromStore_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Joins relativeName to baseFolder and returns the full path, or throws
    ''' UnauthorizedAccessException when the result falls outside baseFolder. Button9_Click relies
    ''' on that exception reaching its Catch, so a bad cell 3 value stops before any download
    ''' starts.
    ''' </summary>
    Private Function ResolveInsideFolder(baseFolder As String, relativeName As String) As String
        ' Normalises the base to a full path ending in exactly one separator, so "C:\App" and
        ' "C:\App\" both give "C:\App\". The trailing separator stops a sibling such as
        ' "C:\AppData\x" from passing the prefix test.
        Dim root As String = Path.GetFullPath(baseFolder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        ' Plain concatenation adds no separator, so the name must start with one. "\Reports\a.rpt"
        ' gives "C:\App\Reports\a.rpt", while "Reports\a.rpt" gives "C:\AppReports\a.rpt" and is
        ' rejected. GetFullPath also resolves "..", so "\..\x.rpt" becomes "C:\x.rpt" and fails
        ' the test.
        Dim target As String = Path.GetFullPath(baseFolder & relativeName)
        ' The comparison is ordinal and ignores case, so "c:\app\reports\a.rpt" still counts as
        ' inside "C:\App\".
        If Not target.StartsWith(root, StringComparison.OrdinalIgnoreCase) Then
            Throw New UnauthorizedAccessException("Invalid template file name.")
        End If
        ' Returns the normalised absolute path, not the name that was passed in, which is why
        ' Path.Combine in Button9_Click leaves it unchanged.
        Return target
    End Function
End Class
