' Starts a kitchen order for the section-head row selected in KOT_OrderSectionHeadDataGridView and
' persists section settings for the ticket. OrderStartBtn_Click runs the steps in a fixed order:
' it calls GenOrderNo, inserts the order header, marks the section head as Serving, stamps order
' fields onto each pending item row, calls PrepareKOT and PrintKOT, inserts the items, and refills
' the orders table. Every step reads the same shared state: the current head row, ordernumbtxt,
' EmployeeComboBox and the items binding source. KOTOrderSaveFailed carries the header insert's
' outcome back to the click handler. The section handlers store enable flags, template text and
' printer text as one-line files in the application folder, and AppendTextFormat writes formatted
' lines into a RichTextBox.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form


#Region "Save After checkin"

    ''' <summary>
    ''' Set by SaveKOTOrder when the order header could not be inserted.
    ''' </summary>
    Private KOTOrderSaveFailed As Boolean

    ''' <summary>
    ''' Builds one KOT_OrdersV2 header from the selected head row. OrderMainNo comes from cell 0,
    ''' OrderType from 1, Location from 2, TablePlatform from 3, PriceList from 4 and Branch from 5.
    ''' Customer, contact and payment fields start blank and Amount starts at zero. If there is no
    ''' current row, or a cell holds Nothing, the ToString calls throw, and the catch turns that
    ''' into a failed save.
    ''' </summary>
    Private Sub SaveKOTOrder()
        ' Any exception from the insert is shown and recorded in KOTOrderSaveFailed, so
        ' OrderStartBtn_Click stops before UpdateStatus and the item save.
        KOTOrderSaveFailed = False
        Try
            ' The connection string is read from a text control on Form1 on every call, so a
            ' change there applies to the next save.
            Using cn As New SqlConnection(Form1.DTConText.Text)


                Dim q1 As String = "INSERT INTO KOT_OrdersV2 " &
              "(OrderNo, Branch, OrderType, PriceList, Location, " &
              "TablePlatform, Customer, MobileNo, DeliveryAddress, CheckInTime, " &
              "ElapsedTime, CheckoutTime, ReferenceNo, OrderStatus, Waiter, " &
              "Amount, PaymentStatus, KitchenStatus, OrderMainNo, UserOR) " &
              "VALUES (@OrderNo, @Branch, @OrderType, @PriceList, @Location, " &
              "@TablePlatform, @Customer, @MobileNo, @DeliveryAddress, @CheckInTime, " &
              "@ElapsedTime, @CheckoutTime, @ReferenceNo, @OrderStatus, @Waiter, " &
              "@Amount, @PaymentStatus, @KitchenStatus, @OrderMainNo, @UserOR)"

                Using cmd As New SqlCommand(q1, cn)
                    ' OrderNo is whatever ordernumbtxt holds at this moment; the click handler
                    ' calls GenOrderNo just before this method.
                    cmd.Parameters.AddWithValue("@OrderNo", ordernumbtxt.Text)
                    ' Cell 0 is also the SN that UpdateStatus matches and the key the click
                    ' handler refills by, so the header, the head row and the refill all stay tied
                    ' to one value.
                    cmd.Parameters.AddWithValue("@OrderMainNo", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value.ToString())
                    cmd.Parameters.AddWithValue("@Branch", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value.ToString())
                    cmd.Parameters.AddWithValue("@OrderType", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value.ToString())
                    cmd.Parameters.AddWithValue("@PriceList", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value.ToString())
                    cmd.Parameters.AddWithValue("@Location", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(2).Value.ToString())
                    cmd.Parameters.AddWithValue("@TablePlatform", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(3).Value.ToString())
                    cmd.Parameters.AddWithValue("@Customer", "")
                    cmd.Parameters.AddWithValue("@MobileNo", "")
                    cmd.Parameters.AddWithValue("@DeliveryAddress", "")
                    ' CheckInTime is the local clock at save time. CheckoutTime is sent as DBNull,
                    ' so the column is stored as SQL NULL rather than a date.
                    cmd.Parameters.AddWithValue("@CheckInTime", DateTime.Now)
                    cmd.Parameters.AddWithValue("@ElapsedTime", "")
                    cmd.Parameters.AddWithValue("@CheckoutTime", DBNull.Value)
                    cmd.Parameters.AddWithValue("@ReferenceNo", "")
                    ' "Serving" must match the status the click handler passes to
                    ' FillByOrderMainNOrderStatu, or the refill after saving would not return this
                    ' header.
                    cmd.Parameters.AddWithValue("@OrderStatus", "Serving")
                    cmd.Parameters.AddWithValue("@Waiter", EmployeeComboBox.Text)
                    ' AddWithValue infers the parameter type from the boxed value, so this zero is
                    ' sent as an integer.
                    cmd.Parameters.AddWithValue("@Amount", 0)
                    cmd.Parameters.AddWithValue("@PaymentStatus", "")
                    cmd.Parameters.AddWithValue("@KitchenStatus", "")
                    cmd.Parameters.AddWithValue("@UserOR", MdiMainFrm.UserLBL.Text)


                    ' The connection is opened only after every parameter is set. The Using blocks
                    ' close it even when ExecuteNonQuery throws, so the explicit Close is reached
                    ' only on success.
                    cn.Open()
                    cmd.ExecuteNonQuery()
                    cn.Close()
                End Using
            End Using


        Catch ex As Exception
            ' Set before the message box, so the flag is already true however the user dismisses
            ' the dialog.
            KOTOrderSaveFailed = True
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Employee and Status on the KOT_OrderSectionHead row whose SN equals cell 0 of the
    ''' current head row. Errors are only shown here, and the click handler goes on to collect,
    ''' print and save items even if this update failed. A non-numeric cell makes Convert.ToInt32
    ''' throw, which the catch reports; a cell holding Nothing converts to 0.
    ''' </summary>
    Private Sub UpdateStatus()
        Try
            Using cn As New SqlClient.SqlConnection(Form1.DTConText.Text)
                cn.Open()
                Using cmd As New SqlCommand("UPDATE KOT_OrderSectionHead SET Employee=@Employee, Status=@Status WHERE SN=@SN", cn)
                    cmd.Parameters.AddWithValue("@Employee", EmployeeComboBox.Text)
                    cmd.Parameters.AddWithValue("@Status", "Serving")
                    cmd.Parameters.AddWithValue("@SN", Convert.ToInt32(KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the order context into every row of KOT_ItemsBindingSource: time, order number, head
    ''' number, waiter and user, with "LATER" in Customer, Address and Note. SaveKOTItems later
    ''' reads these same values back from grid cells 1 to 4 and 21 to 24.
    ''' </summary>
    Private Function CollectingInfo() As String
        ' For Each walks every item whatever the position, so this MoveFirst only sets which row
        ' is current while the loop runs.
        KOT_ItemsBindingSource.MoveFirst()
        For Each drv As DataRowView In KOT_ItemsBindingSource
            With drv
                ' Each row's changes are bracketed by BeginEdit and EndEdit, so they are committed
                ' to the underlying DataRow one row at a time.
                .BeginEdit()
                ' Now is read once per row, so rows in one order can carry times that differ
                ' slightly.
                .Item("Dateandtime") = DateTime.Now()
                .Item("OrderNo") = ordernumbtxt.Text

                ' The raw cell value is stored, not a string, so the DataRow column applies its
                ' own type conversion.
                .Item("OrderMainNo") = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value

                .Item("Waiter") = EmployeeComboBox.Text
                .Item("UserNM") = MdiMainFrm.UserLBL.Text
                .Item("Customer") = "LATER"
                .Item("Address") = "LATER"
                .Item("Note") = "LATER"


                .EndEdit()
            End With
        Next
        ' Commits any edit still pending on the binding source's current item before the grid is
        ' repainted.
        KOT_ItemsBindingSource.EndEdit()
        KOT_ItemsDataGridView.Refresh()

        ' Leaves the first item current for the code that runs next.
        KOT_ItemsBindingSource.MoveFirst()
    End Function

    ''' <summary>
    ''' Inserts one KOT_Items row per grid row over a single open connection, then clears the grid.
    ''' Each insert commits on its own. For example, if the third row fails, rows one and two stay
    ''' in KOT_Items, and the catch skips the clearing loop, so the grid still shows all rows.
    ''' </summary>
    Private Sub SaveKOTItems()
        ' Rows.Count includes the new-row placeholder when adding is enabled, so a grid showing
        ' only that row passes this check and the loop below skips it.
        If KOT_ItemsDataGridView.Rows.Count = 0 Then Exit Sub
        Try
            Dim cm As String = "INSERT INTO KOT_Items (Branch, Dateandtime, OrderNo, OrderMainNo, OrderType, Location, Idendifier, Waiter, Status, ItemCode, ItemName, Barcode, Category, Section, Addons, Qty, Unit, Rate, VatPercentage, Total, UserNM, Customer, Address, Note) VALUES (@Branch, @Dateandtime, @OrderNo, @OrderMainNo, @OrderType, @Location, @Idendifier, @Waiter, @Status, @ItemCode, @ItemName, @Barcode, @Category, @Section, @Addons, @Qty, @Unit, @Rate, @VatPercentage, @Total, @UserNM, @Customer, @Address, @Note)"
            Using cn As New SqlClient.SqlConnection(Form1.DTConText.Text)
                cn.Open()
                Using cmd As New SqlClient.SqlCommand(cm, cn)
                    ' Define parameters matching the table columns
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar)
                    ' Parameters are declared once and only their values change per row. VarChar
                    ' is given no size, so each value's length is used at execution.
                    cmd.Parameters.Add("@Dateandtime", SqlDbType.DateTime)
                    cmd.Parameters.Add("@OrderNo", SqlDbType.VarChar)
                    cmd.Parameters.Add("@OrderMainNo", SqlDbType.VarChar)
                    cmd.Parameters.Add("@OrderType", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Location", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Idendifier", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Waiter", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Status", SqlDbType.VarChar)
                    cmd.Parameters.Add("@ItemCode", SqlDbType.VarChar)
                    cmd.Parameters.Add("@ItemName", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Barcode", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Category", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Section", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Addons", SqlDbType.VarChar)
                    ' Qty, Rate, VatPercentage and Total use Money, a fixed-point type with four
                    ' decimal places, so these cell values must convert to a decimal.
                    cmd.Parameters.Add("@Qty", SqlDbType.Money)
                    cmd.Parameters.Add("@Unit", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Rate", SqlDbType.Money)
                    cmd.Parameters.Add("@VatPercentage", SqlDbType.Money)
                    cmd.Parameters.Add("@Total", SqlDbType.Money)
                    cmd.Parameters.Add("@UserNM", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Customer", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Address", SqlDbType.VarChar)
                    cmd.Parameters.Add("@Note", SqlDbType.VarChar)


                    ' Cells map by position: 1 is the date, 2 the order number, 3 the head number,
                    ' 4 the waiter and 5 the branch. Cells 6 to 20 hold the order and item
                    ' details, and 21 to 24 hold the user, customer, address and note; cell 0 is
                    ' never sent. An empty or DBNull cell falls back to an empty string, zero or
                    ' the current time. For example, a row with no Rate value inserts Rate 0.
                    For Each row As DataGridViewRow In KOT_ItemsDataGridView.Rows
                        ' The placeholder row holds no data and would insert a row of defaults.
                        If row.IsNewRow Then Continue For
                        ' assign values from grid cells
                        cmd.Parameters("@Branch").Value = If(Not IsDBNull(row.Cells(5).Value) AndAlso row.Cells(5).Value IsNot Nothing, row.Cells(5).Value, "")  'Branch
                        cmd.Parameters("@Dateandtime").Value = If(Not IsDBNull(row.Cells(1).Value) AndAlso row.Cells(1).Value IsNot Nothing, row.Cells(1).Value, DateTime.Now())  'DateandTime
                        cmd.Parameters("@OrderNo").Value = If(Not IsDBNull(row.Cells(2).Value) AndAlso row.Cells(2).Value IsNot Nothing, row.Cells(2).Value, "")  'OrderNo
                        cmd.Parameters("@OrderMainNo").Value = If(Not IsDBNull(row.Cells(3).Value) AndAlso row.Cells(3).Value IsNot Nothing, row.Cells(3).Value, "")  'OrderMainNo
                        cmd.Parameters("@OrderType").Value = If(Not IsDBNull(row.Cells(6).Value) AndAlso row.Cells(6).Value IsNot Nothing, row.Cells(6).Value, "")  'OrderType
                        cmd.Parameters("@Location").Value = If(Not IsDBNull(row.Cells(7).Value) AndAlso row.Cells(7).Value IsNot Nothing, row.Cells(7).Value, "") 'Location
                        cmd.Parameters("@Idendifier").Value = If(Not IsDBNull(row.Cells(8).Value) AndAlso row.Cells(8).Value IsNot Nothing, row.Cells(8).Value, "") 'Idendifier
                        cmd.Parameters("@Waiter").Value = If(Not IsDBNull(row.Cells(4).Value) AndAlso row.Cells(4).Value IsNot Nothing, row.Cells(4).Value, "") 'Waiter
                        cmd.Parameters("@Status").Value = If(Not IsDBNull(row.Cells(9).Value) AndAlso row.Cells(9).Value IsNot Nothing, row.Cells(9).Value, "") 'Status
                        cmd.Parameters("@ItemCode").Value = If(Not IsDBNull(row.Cells(10).Value) AndAlso row.Cells(10).Value IsNot Nothing, row.Cells(10).Value, "") 'ItemCode
                        cmd.Parameters("@ItemName").Value = If(Not IsDBNull(row.Cells(11).Value) AndAlso row.Cells(11).Value IsNot Nothing, row.Cells(11).Value, "") 'ItemName
                        cmd.Parameters("@Barcode").Value = If(Not IsDBNull(row.Cells(12).Value) AndAlso row.Cells(12).Value IsNot Nothing, row.Cells(12).Value, "") 'Barcode
                        cmd.Parameters("@Category").Value = If(Not IsDBNull(row.Cells(13).Value) AndAlso row.Cells(13).Value IsNot Nothing, row.Cells(13).Value, "") 'Category
                        cmd.Parameters("@Section").Value = If(Not IsDBNull(row.Cells(14).Value) AndAlso row.Cells(14).Value IsNot Nothing, row.Cells(14).Value, "") 'Section
                        cmd.Parameters("@Addons").Value = If(Not IsDBNull(row.Cells(15).Value) AndAlso row.Cells(15).Value IsNot Nothing, row.Cells(15).Value, "") 'Addons
                        cmd.Parameters("@Qty").Value = If(Not IsDBNull(row.Cells(16).Value) AndAlso row.Cells(16).Value IsNot Nothing, row.Cells(16).Value, 0) 'Qty
                        cmd.Parameters("@Unit").Value = If(Not IsDBNull(row.Cells(17).Value) AndAlso row.Cells(17).Value IsNot Nothing, row.Cells(17).Value, "") 'Unit
                        cmd.Parameters("@Rate").Value = If(Not IsDBNull(row.Cells(18).Value) AndAlso row.Cells(18).Value IsNot Nothing, row.Cells(18).Value, 0) 'Rate
                        cmd.Parameters("@VatPercentage").Value = If(Not IsDBNull(row.Cells(19).Value) AndAlso row.Cells(19).Value IsNot Nothing, row.Cells(19).Value, 0) 'VatPercentage
                        cmd.Parameters("@Total").Value = If(Not IsDBNull(row.Cells(20).Value) AndAlso row.Cells(20).Value IsNot Nothing, row.Cells(20).Value, 0) 'Total
                        cmd.Parameters("@UserNM").Value = If(Not IsDBNull(row.Cells(21).Value) AndAlso row.Cells(21).Value IsNot Nothing, row.Cells(21).Value, "") 'UserNM
                        cmd.Parameters("@Customer").Value = If(Not IsDBNull(row.Cells(22).Value) AndAlso row.Cells(22).Value IsNot Nothing, row.Cells(22).Value, "") 'Customer
                        cmd.Parameters("@Address").Value = If(Not IsDBNull(row.Cells(23).Value) AndAlso row.Cells(23).Value IsNot Nothing, row.Cells(23).Value, "") 'Address
                        cmd.Parameters("@Note").Value = If(Not IsDBNull(row.Cells(24).Value) AndAlso row.Cells(24).Value IsNot Nothing, row.Cells(24).Value, "") 'Note

                        ' One round trip per item; an exception here leaves the loop at once and
                        ' goes to the catch.
                        cmd.ExecuteNonQuery()
                    Next
                End Using
            End Using

            ' Removing from the end keeps the indexes still to be visited valid. With three rows,
            ' a forward loop removing index 0 would shift the old row 1 to index 0 and skip it.
            ' This relies on grid row i being binding-source item i.
            For i As Integer = KOT_ItemsDataGridView.Rows.Count - 1 To 0 Step -1
                If Not KOT_ItemsDataGridView.Rows(i).IsNewRow Then
                    ' Through the binding source: Mono's grid takes a bound row out of its view only.
                    KOT_ItemsBindingSource.RemoveAt(i)
                End If
            Next

            ' Repaints the grid after the removals.
            KOT_ItemsDataGridView.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Requires a waiter first. Only a failed header insert stops the sequence; errors in
    ''' UpdateStatus or SaveKOTItems are shown, but the later steps still run.
    ''' </summary>
    Private Sub OrderStartBtn_Click(sender As Object, e As EventArgs) Handles OrderStartBtn.Click
        If EmployeeComboBox.Text = "" Then
            MsgBox("Please Select a Waiter")
        Else

            ' Called before the header insert, which reads ordernumbtxt.
            GenOrderNo()

            SaveKOTOrder()
            ' Stops before the head is marked Serving and before any items are stamped, printed or
            ' saved.
            If KOTOrderSaveFailed Then Exit Sub
            UpdateStatus()


            ' Must run before PrepareKOT, PrintKOT and SaveKOTItems, so all three see rows already
            ' stamped with the order number, head number and waiter.
            CollectingInfo()

            PrepareKOT()


            PrintKOT()

            ' Items are inserted only after printing, and this call clears the grid when it
            ' succeeds.
            SaveKOTItems()

            ' Points the adapter at the same connection string the inserts used before it fills.
            KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text

            ' Refills KOT_OrdersV2 with only the rows for cell 0 of the current head row that have
            ' status "Serving", the same key and status SaveKOTOrder wrote.
            KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(
            0).Value, "Serving")

        End If
    End Sub

#End Region

#Region "Sections"
    ''' <summary>
    ''' Shows or hides section 1's template and printer fields, then replaces SectionChk1.dll in the
    ''' application folder with a single line, "Enable" or "Disable". The visibility change happens
    ''' before any file work, so it stays even when writing fails.
    ''' </summary>
    Private Sub SectionChk1_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk1.CheckedChanged
        If SectionChk1.Checked = True Then
            Section1.Visible = True
            Section1Printer.Visible = True
            ' Any file error jumps to the label, skipping the rest without a message, so the flag
            ' file may be left deleted or unwritten.
            On Error GoTo x

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk1.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            ' Append mode is requested, but the old file was just deleted, so the result always
            ' holds exactly one line.
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Enable")
            cn.Close()
x:
        Else
            Section1.Visible = False
            Section1Printer.Visible = False
            ' Same silent error path for the Disable branch, which writes the same file.
            On Error GoTo x1

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk1.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Disable")
            cn.Close()
x1:
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as section 1, for section 2 and SectionChk2.dll.
    ''' </summary>
    Private Sub SectionChk2_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk2.CheckedChanged
        If SectionChk2.Checked = True Then
            Section2.Visible = True
            Section2Printer.Visible = True
            On Error GoTo x

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk2.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Enable")
            cn.Close()
x:
        Else
            Section2.Visible = False
            Section2Printer.Visible = False
            On Error GoTo x1

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk2.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Disable")
            cn.Close()
x1:
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as section 1, for section 3 and SectionChk3.dll.
    ''' </summary>
    Private Sub SectionChk3_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk3.CheckedChanged
        If SectionChk3.Checked = True Then
            Section3.Visible = True
            Section3Printer.Visible = True
            On Error GoTo x

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk3.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Enable")
            cn.Close()
x:
        Else
            Section3.Visible = False
            Section3Printer.Visible = False
            On Error GoTo x1

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk3.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Disable")
            cn.Close()
x1:
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as section 1, for section 4 and SectionChk4.dll.
    ''' </summary>
    Private Sub SectionChk4_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk4.CheckedChanged
        If SectionChk4.Checked = True Then
            Section4.Visible = True
            Section4Printer.Visible = True
            On Error GoTo x

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk4.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Enable")
            cn.Close()
x:
        Else
            Section4.Visible = False
            Section4Printer.Visible = False
            On Error GoTo x1

            Dim fileReader As String
            fileReader = My.Application.Info.DirectoryPath & "\SectionChk4.dll"
            Dim path As String = fileReader

            If System.IO.File.Exists(path) = True Then
                System.IO.File.Delete(path)
            End If
            Dim cn As System.IO.StreamWriter
            cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
            cn.WriteLine("Disable")
            cn.Close()
x1:
        End If
    End Sub

    ''' <summary>
    ''' Rewrites eight files in the application folder, the template text and then the printer text
    ''' for sections 1 to 4 in turn. Each file is deleted and recreated with the field's text plus a
    ''' trailing line break from WriteLine. With no error handler, an IO exception midway leaves
    ''' earlier files rewritten and later ones untouched, and "Saved" is never shown.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim fileReader As String
        fileReader = My.Application.Info.DirectoryPath & "\Section1Template.dll"
        Dim path As String = fileReader

        If System.IO.File.Exists(path) = True Then
            System.IO.File.Delete(path)
        End If
        Dim cn As System.IO.StreamWriter
        cn = My.Computer.FileSystem.OpenTextFileWriter(fileReader, True)
        cn.WriteLine(Section1.Text)
        cn.Close()

        Dim fileReader1 As String
        fileReader1 = My.Application.Info.DirectoryPath & "\Section1Printer.dll"
        Dim path1 As String = fileReader1

        If System.IO.File.Exists(path1) = True Then
            System.IO.File.Delete(path1)
        End If
        Dim cn1 As System.IO.StreamWriter
        cn1 = My.Computer.FileSystem.OpenTextFileWriter(fileReader1, True)
        ' The printer field text is stored the same way as the template, one file per section.
        cn1.WriteLine(Section1Printer.Text)
        cn1.Close()

        Dim fileReader2 As String
        fileReader2 = My.Application.Info.DirectoryPath & "\Section2Template.dll"
        Dim path2 As String = fileReader2

        If System.IO.File.Exists(path2) = True Then
            System.IO.File.Delete(path2)
        End If
        Dim cn2 As System.IO.StreamWriter
        cn2 = My.Computer.FileSystem.OpenTextFileWriter(fileReader2, True)
        cn2.WriteLine(Section2.Text)
        cn2.Close()

        Dim fileReader3 As String
        fileReader3 = My.Application.Info.DirectoryPath & "\Section2Printer.dll"
        Dim path3 As String = fileReader3

        If System.IO.File.Exists(path3) = True Then
            System.IO.File.Delete(path3)
        End If
        Dim cn3 As System.IO.StreamWriter
        cn3 = My.Computer.FileSystem.OpenTextFileWriter(fileReader3, True)
        cn3.WriteLine(Section2Printer.Text)
        cn3.Close()

        Dim fileReader4 As String
        fileReader4 = My.Application.Info.DirectoryPath & "\Section3Template.dll"
        Dim path4 As String = fileReader4

        If System.IO.File.Exists(path4) = True Then
            System.IO.File.Delete(path4)
        End If
        Dim cn4 As System.IO.StreamWriter
        cn4 = My.Computer.FileSystem.OpenTextFileWriter(fileReader4, True)
        cn4.WriteLine(Section3.Text)
        cn4.Close()

        Dim fileReader5 As String
        fileReader5 = My.Application.Info.DirectoryPath & "\Section3Printer.dll"
        Dim path5 As String = fileReader5

        If System.IO.File.Exists(path5) = True Then
            System.IO.File.Delete(path5)
        End If
        Dim cn5 As System.IO.StreamWriter
        cn5 = My.Computer.FileSystem.OpenTextFileWriter(fileReader5, True)
        cn5.WriteLine(Section3Printer.Text)
        cn5.Close()

        Dim fileReader6 As String
        fileReader6 = My.Application.Info.DirectoryPath & "\Section4Template.dll"
        Dim path6 As String = fileReader6

        If System.IO.File.Exists(path6) = True Then
            System.IO.File.Delete(path6)
        End If
        Dim cn6 As System.IO.StreamWriter
        cn6 = My.Computer.FileSystem.OpenTextFileWriter(fileReader6, True)
        cn6.WriteLine(Section4.Text)
        cn6.Close()

        Dim fileReader7 As String
        fileReader7 = My.Application.Info.DirectoryPath & "\Section4Printer.dll"
        Dim path7 As String = fileReader7

        If System.IO.File.Exists(path7) = True Then
            System.IO.File.Delete(path7)
        End If
        Dim cn7 As System.IO.StreamWriter
        cn7 = My.Computer.FileSystem.OpenTextFileWriter(fileReader7, True)
        cn7.WriteLine(Section4Printer.Text)
        cn7.Close()

        ' Reached only after all eight files are written.
        MsgBox("Saved")
    End Sub


#End Region


    ''' <summary>
    ''' Appends one line in Consolas at the given size, weight and alignment, followed by
    ''' BlankLinesAfter empty lines. For example, BlankLinesAfter 2 adds the text line and then two
    ''' empty lines. Zero or a negative count runs no extra loop.
    ''' </summary>
    Private Sub AppendTextFormat(ByVal rtb As RichTextBox, ByVal Text As String, ByVal FontSize As Integer, ByVal Bold As Boolean, ByVal Align As HorizontalAlignment, Optional BlankLinesAfter As Integer = 0)
        ' Moving the caret to the end with an empty selection makes the alignment and font apply
        ' only to the newly appended text.
        rtb.SelectionStart = rtb.TextLength
        rtb.SelectionLength = 0
        rtb.SelectionAlignment = Align
        ' A new Font object is created on every call.
        rtb.SelectionFont = New Drawing.Font("Consolas", FontSize, If(Bold, FontStyle.Bold, FontStyle.Regular))
        rtb.AppendText(Text & vbCrLf)
        For i As Integer = 1 To BlankLinesAfter
            rtb.AppendText(vbCrLf)
        Next

        ' Restores the control's own font, so text appended later does not inherit this call's
        ' size or weight.
        rtb.SelectionFont = rtb.Font
    End Sub

End Class
End Namespace
