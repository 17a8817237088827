' Moves the form when MoveLbl is dragged, and on load fills the form's data tables, sets their
' filters and restores the last conversion-barcode template and page size. The three mouse
' handlers share drag, mousex and mousey. MouseDown must run first to set the offsets that
' MouseMove uses while drag is True. Load points each table adapter at the main form's connection
' string before filling it and lists the template files. It then calls LoadDLL_KOT whether or not
' the listing succeeded, so the saved choices are restored even when the template folder is
' missing. Those choices are one-line text files kept beside the executable.
Partial Class BarcodeConversion

    'Members that only the 002 C# copy holds (BarcodeConversion.Designer.cs / .cs), ported to VB.
    Private drag As Boolean = False
    ''' <summary>
    ''' Cursor offset from the form's top-left corner in screen pixels, taken at MouseDown and kept
    ''' constant while dragging.
    ''' </summary>
    Private mousex As Integer = 0
    Private mousey As Integer = 0

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab offset: with Left at 100 and the cursor pressed at X 130, mousex is
            ' 30, so moving the cursor to X 200 puts Left at 170.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub BarcodeFrm4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is set before its Fill, since Fill opens that
        ' connection.
        BatchHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        BatchHeadTableAdapter.Fill(DordaFenDBDataSet.BatchHead)

        BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        BarcodeImageTblTableAdapter.Fill(DordaFenDBDataSet.BarcodeImageTbl)

        ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl)

        CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL)

        UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UnitConvertionHeadTableAdapter.Fill(DordaFenDBDataSet.UnitConvertionHead)

        ' The filters use the text already in the item code, branch and conversion barcode fields
        ' at load time.
        ItemHeadTblBindingSource.Filter = "ItemCode = '" & ItemCodeTxt.Text & "'"
        CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        UnitConvertionHeadBindingSource.Filter = "ConvBarcode = '" & ConversionBarcodeTXT.Text & "'"

        Try
            ComboBox2.Items.Clear()
            ' Template names are the file names, without extension, found under the process's
            ' current directory. A missing folder makes GetFiles throw and leaves the list empty.
            Dim Mpath As String = "" & Environment.CurrentDirectory & "\Templates\ConversionBarcodes"
            Dim Mydirectory As String() = IO.Directory.GetFiles(Mpath)
            Dim MyIndex As Integer = 0

            Dim MyCounter As Integer = Mydirectory.Length - 1
            For MyIndex = 0 To MyCounter
                Dim mydrs As String = Mydirectory(MyIndex)
                ComboBox2.Items.Add(IO.Path.GetFileNameWithoutExtension(mydrs))
            Next

            LoadDLL_KOT()
        Catch er As Exception
            ' The saved choices are restored even when listing the templates fails.
            LoadDLL_KOT()
        End Try

    End Sub

    Private Function LoadDLL_KOT() As String
        Dim MyFolderPath As String = Nothing
        Try
            ' Each saved choice is the first line of a small text file beside the executable. It
            ' is read under its own Try, so a missing or unreadable file leaves only that field
            ' unchanged.
            Dim MyDLL_File_Path As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "CBarcode.dll")
            If IO.File.Exists(MyDLL_File_Path) Then
                Using objReader As New IO.StreamReader(MyDLL_File_Path)
                    ComboBox2.Text = objReader.ReadLine()
                End Using
            End If
        Catch ex As Exception
        End Try
        Try
            Dim MyDLL_File_Path_PageSize As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "CBarcodePageSize.dll")
            If IO.File.Exists(MyDLL_File_Path_PageSize) Then
                Using objReader As New IO.StreamReader(MyDLL_File_Path_PageSize)
                    PageSizeTemplateComboBox.Text = objReader.ReadLine()
                End Using
            End If
        Catch ex As Exception
        End Try
        ' Width and height are restored only for the Custom page size, after that size has been
        ' read above.
        If PageSizeTemplateComboBox.Text = "Custom" Then
            Try
                Dim MyDLL_File_Path_PageSizeWidth As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "CBarcodeWidth.dll")
                If IO.File.Exists(MyDLL_File_Path_PageSizeWidth) Then
                    Using objReader As New IO.StreamReader(MyDLL_File_Path_PageSizeWidth)
                        PrintWidthTextBox.Text = objReader.ReadLine()
                    End Using
                End If
            Catch ex As Exception
            End Try
            Try
                Dim MyDLL_File_Path_PageSizeHeight As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "CBarcodeHeight.dll")
                If IO.File.Exists(MyDLL_File_Path_PageSizeHeight) Then
                    Using objReader As New IO.StreamReader(MyDLL_File_Path_PageSizeHeight)
                        PrintHeightTextBox.Text = objReader.ReadLine()
                    End Using
                End If
            Catch ex As Exception
            End Try
        End If
        Return MyFolderPath
    End Function

End Class
