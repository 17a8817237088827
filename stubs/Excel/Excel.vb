' Stand-in for Excel automation, Microsoft.Office.Interop.Excel (there is no Excel and no COM
' here), written from the program's callers: New Application, Workbooks.Add, Sheets(1), Cells(r, c),
' Range(cell1, cell2) and the worksheet's default (cell1, cell2), Value2 = 2-D array,
' Columns.AutoFit, SaveAs, Close, Quit, Visible. The workbook is held in memory; SaveAs writes a
' real .xlsx (or .csv, by the file's extension) through MiniExcel. Application carries the ProgId
' "Excel.Application", so CreateObject("Excel.Application") finds it.
Namespace Microsoft.Office.Interop.Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks()

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Return New Workbook()
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Sheets As New Sheets()

        Public Sub SaveAs(Filename As Object)
            Dim sheet As Worksheet = Sheets(1)
            Dim table As New DataTable()
            For c As Integer = 1 To sheet.LastColumn
                table.Columns.Add("C" & c, GetType(Object))
            Next
            For r As Integer = 1 To sheet.LastRow
                Dim row As DataRow = table.NewRow()
                For c As Integer = 1 To sheet.LastColumn
                    row(c - 1) = If(sheet.GetCell(r, c), DBNull.Value)
                Next
                table.Rows.Add(row)
            Next
            MiniExcelLibs.MiniExcel.SaveAs(CStr(Filename), table, printHeader:=False, sheetName:="Sheet1", overwriteFile:=True)
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly list As New List(Of Worksheet) From {New Worksheet()}

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Return list(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private Const MaxRows As Integer = 1048576, MaxColumns As Integer = 16384
        Private ReadOnly values As New Dictionary(Of Long, Object)()
        Friend LastRow As Integer, LastColumn As Integer

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, MaxRows, MaxColumns)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return Cells
            End Get
        End Property

        Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Dim a As Range = Cell1, b As Range = If(Cell2, Cell1)
            Return New Range(Me, Math.Min(a.Row, b.Row), Math.Min(a.Column, b.Column), Math.Max(a.LastRow, b.LastRow), Math.Max(a.LastColumn, b.LastColumn))
        End Function

        ' The worksheet indexed with two corner cells gives the range between them.
        Default Public ReadOnly Property Item(Cell1 As Object, Cell2 As Object) As Range
            Get
                Return Range(Cell1, Cell2)
            End Get
        End Property

        Friend Function GetCell(row As Integer, column As Integer) As Object
            Dim value As Object = Nothing
            values.TryGetValue(CLng(row) * MaxColumns + column, value)
            Return value
        End Function

        Friend Sub SetCell(row As Integer, column As Integer, value As Object)
            values(CLng(row) * MaxColumns + column) = value
            LastRow = Math.Max(LastRow, row)
            LastColumn = Math.Max(LastColumn, column)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Friend ReadOnly Row As Integer, Column As Integer, LastRow As Integer, LastColumn As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer, lastRow As Integer, lastColumn As Integer)
            Me.sheet = sheet
            Me.Row = row
            Me.Column = column
            Me.LastRow = lastRow
            Me.LastColumn = lastColumn
        End Sub

        ' Cells(r, c): the cell at row r, column c counted from this range's top-left cell.
        Default Public ReadOnly Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Dim r As Integer = Row + CInt(RowIndex) - 1, c As Integer = Column + If(ColumnIndex Is Nothing, 0, CInt(ColumnIndex) - 1)
                Return New Range(sheet, r, c, r, c)
            End Get
        End Property

        ' A 2-D array fills the range from its top-left cell; any other value fills every cell.
        Public Property Value2 As Object
            Get
                Return sheet.GetCell(Row, Column)
            End Get
            Set(value As Object)
                Dim data = TryCast(value, Array)
                If data IsNot Nothing AndAlso data.Rank = 2 Then
                    Dim r0 As Integer = data.GetLowerBound(0), c0 As Integer = data.GetLowerBound(1)
                    For r As Integer = r0 To Math.Min(data.GetUpperBound(0), r0 + LastRow - Row)
                        For c As Integer = c0 To Math.Min(data.GetUpperBound(1), c0 + LastColumn - Column)
                            sheet.SetCell(Row + r - r0, Column + c - c0, data.GetValue(r, c))
                        Next
                    Next
                Else
                    For r As Integer = Row To LastRow
                        For c As Integer = Column To LastColumn
                            sheet.SetCell(r, c, value)
                        Next
                    Next
                End If
            End Set
        End Property

        Public Sub AutoFit()
        End Sub
    End Class

End Namespace
