' Starts a kitchen order from the order-taking form and keeps four per-section printer settings.
' OrderStartBtn_Click validates the input, then inserts an order header into KOT_OrdersV2 and
' marks the selected section-head row as Serving. It then stamps each pending item row with the
' order details, prints the ticket, inserts each item into KOT_Items and clears the item grid.
' Finally it reloads the open orders for that section head and resets the form. KOTOrderSaveFailed
' and TittleTemp are form-level state that link these steps, and each SectionChk handler toggles
' its section's controls and saves the choice to a file in the application folder.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Drawing.Printing.PrinterSettings
Imports ZXing

Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by CollectingInfo to decide where each item row gets its order details: "CANCELLED"
    ''' takes them from the current row of KOT_ItemsDataGridView2, and any other value takes them
    ''' from this form's own fields. OrderStartBtn_Click sets it to "ISSUED" before saving.
    ''' </summary>
    Private TittleTemp As String

    ''' <summary>
    ''' Set by SaveKOTOrder when the order header could not be inserted.
    ''' </summary>
    Private KOTOrderSaveFailed As Boolean

    Friend WithEvents UserOR As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Transactions"
    ''' <summary>
    ''' Inserts one header row, using cells 0 to 5 of the selected section-head row, the customer
    ''' labels and the waiter. The status starts as "Serving", and the payment and kitchen statuses
    ''' start as empty strings.
    ''' </summary>
    Private Sub SaveKOTOrder()

        ' Any exception from the insert is shown and recorded in KOTOrderSaveFailed, so
        ' OrderStartBtn_Click stops before UpdateStatus and the item save.
        KOTOrderSaveFailed = False
        Try
            ' Every method here reads the connection string from a text box on Form1 each time it
            ' is called, so they all use the same database.
            Using con As New SqlConnection(Form1.DTConText.Text)
                Dim query As String = "INSERT INTO KOT_OrdersV2 (OrderNo, Branch, OrderType, PriceList, Location, TablePlatform, Customer, MobileNo, DeliveryAddress, CheckInTime, ElapsedTime, CheckoutTime, ReferenceNo, OrderStatus, Waiter, Amount, PaymentStatus, KitchenStatus, OrderMainNo, UserOR) VALUES (@OrderNo, @Branch, @OrderType, @PriceList, @Location, @TablePlatform, @Customer, @MobileNo, @DeliveryAddress, @CheckInTime, @ElapsedTime, @CheckoutTime, @ReferenceNo, @OrderStatus, @Waiter, @Amount, @PaymentStatus, @KitchenStatus, @OrderMainNo, @UserOR)"
                Using com As New SqlCommand(query, con)

                    com.Parameters.AddWithValue("@OrderNo", ordernumbtxt.Text)
                    ' Cell 0 of the section-head row is the SN that UpdateStatus and the reload in
                    ' OrderStartBtn_Click also use. If no row is current, CurrentRow is Nothing,
                    ' the resulting exception is caught below and the save counts as failed.
                    com.Parameters.AddWithValue("@OrderMainNo", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value.ToString)
                    com.Parameters.AddWithValue("@Branch", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value.ToString)
                    com.Parameters.AddWithValue("@OrderType", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value.ToString)
                    com.Parameters.AddWithValue("@PriceList", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value.ToString)
                    com.Parameters.AddWithValue("@Location", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(2).Value.ToString)
                    com.Parameters.AddWithValue("@TablePlatform", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(3).Value.ToString)
                    com.Parameters.AddWithValue("@Customer", PartyLBL.Text)
                    com.Parameters.AddWithValue("@MobileNo", MobLBL.Text)
                    com.Parameters.AddWithValue("@DeliveryAddress", AddressLBL.Text)
                    ' CheckInTime uses the local clock. CheckoutTime is sent as DBNull, so the
                    ' column is stored as NULL.
                    com.Parameters.AddWithValue("@CheckInTime", Date.Now)
                    com.Parameters.AddWithValue("@ElapsedTime", "")
                    com.Parameters.AddWithValue("@CheckoutTime", DBNull.Value)
                    com.Parameters.AddWithValue("@ReferenceNo", "")
                    com.Parameters.AddWithValue("@OrderStatus", "Serving")
                    com.Parameters.AddWithValue("@Waiter", EmployeeComboBox.Text)
                    ' The amount is passed as label text, so the server converts the string. Text
                    ' it cannot convert makes the insert fail and sets KOTOrderSaveFailed.
                    com.Parameters.AddWithValue("@Amount", TotalAmtLBL.Text)
                    com.Parameters.AddWithValue("@PaymentStatus", "")
                    com.Parameters.AddWithValue("@KitchenStatus", "")
                    com.Parameters.AddWithValue("@UserOR", MdiMainFrm.UserLBL.Text)
                    con.Open()
                    com.ExecuteNonQuery()
                    con.Close()

                End Using
            End Using
        Catch ex As Exception
            ' This flag is the only signal OrderStartBtn_Click checks before continuing with the
            ' status update, printing and item save.
            KOTOrderSaveFailed = True
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    ''' <summary>
    ''' Marks the selected section head row as being served by the chosen waiter. As in
    ''' SaveKOTOrder, a failure here is shown to the user.
    ''' </summary>
    Private Sub UpdateStatus()
        ' Errors are shown but not reported back, so OrderStartBtn_Click still saves and prints
        ' the items if this update fails.
        Try
            Using con As New SqlClient.SqlConnection(Form1.DTConText.Text)
                con.Open()
                Using cmd As New SqlClient.SqlCommand("UPDATE KOT_OrderSectionHead SET Employee=@Employee, Status=@Status WHERE SN=@SN", con)
                    cmd.Parameters.AddWithValue("@Employee", EmployeeComboBox.Text)
                    cmd.Parameters.AddWithValue("@Status", "Serving")
                    ' SN must convert to an integer, for example the cell value "12" becomes 12. A
                    ' non-numeric or empty cell throws inside the Try and only shows a message.
                    cmd.Parameters.AddWithValue("@SN", Convert.ToInt32(KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites the order columns of every row in KOT_ItemsBindingSource. SaveKOTItems later
    ''' reads these values back from the grid cells, so this must run before it.
    ''' </summary>
    Private Function CollectingInfo() As String
        Me.KOT_ItemsBindingSource.MoveFirst()
        For Each r As DataRowView In Me.KOT_ItemsBindingSource
            ' TittleTemp does not change inside the loop, so every row takes the same branch.
            If TittleTemp = "CANCELLED" Then
                r.BeginEdit()
                r("Dateandtime") = Date.Now
                ' The cancelled branch copies cells 3, 4, 8, 22 and 23 of the other grid's current
                ' row into OrderNo, OrderMainNo, Waiter, Customer and Address.
                r("OrderNo") = KOT_ItemsDataGridView2.CurrentRow.Cells(3).Value
                r("OrderMainNo") = KOT_ItemsDataGridView2.CurrentRow.Cells(4).Value
                r("Waiter") = KOT_ItemsDataGridView2.CurrentRow.Cells(8).Value
                r("UserNM") = MdiMainFrm.UserLBL.Text
                r("Customer") = KOT_ItemsDataGridView2.CurrentRow.Cells(22).Value
                r("Address") = KOT_ItemsDataGridView2.CurrentRow.Cells(23).Value
                ' Both branches set Note to an empty string for every row.
                r("Note") = ""
                r.EndEdit()
            Else
                r.BeginEdit()
                r("Dateandtime") = Date.Now
                r("OrderNo") = ordernumbtxt.Text
                r("OrderMainNo") = KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value
                r("Waiter") = EmployeeComboBox.Text
                r("UserNM") = MdiMainFrm.UserLBL.Text
                r("Customer") = PartyLBL.Text
                r("Address") = AddressLBL.Text
                r("Note") = ""
                r.EndEdit()
            End If
        Next r

        ' Commits any pending edit to the underlying table, so the refreshed grid and the later
        ' steps see the stamped values.
        Me.KOT_ItemsBindingSource.EndEdit()
        Me.KOT_ItemsDataGridView.Refresh()
        Me.KOT_ItemsBindingSource.MoveFirst()
    End Function
    ''' <summary>
    ''' Inserts each grid row with one parameterized command. Only the parameter values change from
    ''' row to row.
    ''' </summary>
    Private Sub SaveKOTItems()
        ' An empty grid returns without touching the database. If the grid shows a new-row
        ' placeholder, that placeholder is counted here but skipped in the loop.
        If KOT_ItemsDataGridView.Rows.Count = 0 Then
            Return
        Else
            Try
                Dim updateQuery As String = "INSERT INTO KOT_Items (Branch, Dateandtime, OrderNo, OrderMainNo, OrderType, Location, Idendifier, Waiter, Status, ItemCode, ItemName, Barcode, Category, Section, Addons, Qty, Unit, Rate, VatPercentage, Total, UserNM, Customer, Address, Note) VALUES (@Branch, @Dateandtime, @OrderNo, @OrderMainNo, @OrderType, @Location, @Idendifier, @Waiter, @Status, @ItemCode, @ItemName, @Barcode, @Category, @Section, @Addons, @Qty, @Unit, @Rate, @VatPercentage, @Total, @UserNM, @Customer, @Address, @Note)"
                Using sqlCon As New SqlClient.SqlConnection(Form1.DTConText.Text)
                    sqlCon.Open()
                    Using sqlCmd As New SqlClient.SqlCommand(updateQuery, sqlCon)
                        ' Parameters are declared once with explicit types, so each row only
                        ' replaces their values.
                        sqlCmd.Parameters.Add("@Branch", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Dateandtime", SqlDbType.DateTime)
                        sqlCmd.Parameters.Add("@OrderNo", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@OrderMainNo", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@OrderType", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Location", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Idendifier", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Waiter", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Status", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@ItemCode", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@ItemName", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Barcode", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Category", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Section", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Addons", SqlDbType.VarChar)
                        ' Qty, Rate, VatPercentage and Total are sent as Money, so a missing cell
                        ' falls back to 0 rather than "".
                        sqlCmd.Parameters.Add("@Qty", SqlDbType.Money)
                        sqlCmd.Parameters.Add("@Unit", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Rate", SqlDbType.Money)
                        sqlCmd.Parameters.Add("@VatPercentage", SqlDbType.Money)
                        sqlCmd.Parameters.Add("@Total", SqlDbType.Money)
                        sqlCmd.Parameters.Add("@UserNM", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Customer", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Address", SqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@Note", SqlDbType.VarChar)
                        ' Cell positions do not follow the column order of the INSERT. For
                        ' example, cell 4 goes to @Waiter, cell 5 to @Branch, and cells 6, 7 and 8
                        ' go to OrderType, Location and Idendifier.
                        For Each row As DataGridViewRow In KOT_ItemsDataGridView.Rows
                            If row.IsNewRow Then Continue For
                            ' Each cell that is DBNull or Nothing gets a default: "" for text,
                            ' Date.Now for the date, and 0 for money.
                            sqlCmd.Parameters("@Branch").Value = If(Not IsDBNull(row.Cells(5).Value) AndAlso row.Cells(5).Value IsNot Nothing, row.Cells(5).Value, "")
                            sqlCmd.Parameters("@Dateandtime").Value = If(Not IsDBNull(row.Cells(1).Value) AndAlso row.Cells(1).Value IsNot Nothing, row.Cells(1).Value, Date.Now)
                            sqlCmd.Parameters("@OrderNo").Value = If(Not IsDBNull(row.Cells(2).Value) AndAlso row.Cells(2).Value IsNot Nothing, row.Cells(2).Value, "")
                            sqlCmd.Parameters("@OrderMainNo").Value = If(Not IsDBNull(row.Cells(3).Value) AndAlso row.Cells(3).Value IsNot Nothing, row.Cells(3).Value, "")
                            sqlCmd.Parameters("@OrderType").Value = If(Not IsDBNull(row.Cells(6).Value) AndAlso row.Cells(6).Value IsNot Nothing, row.Cells(6).Value, "")
                            sqlCmd.Parameters("@Location").Value = If(Not IsDBNull(row.Cells(7).Value) AndAlso row.Cells(7).Value IsNot Nothing, row.Cells(7).Value, "")
                            sqlCmd.Parameters("@Idendifier").Value = If(Not IsDBNull(row.Cells(8).Value) AndAlso row.Cells(8).Value IsNot Nothing, row.Cells(8).Value, "")
                            sqlCmd.Parameters("@Waiter").Value = If(Not IsDBNull(row.Cells(4).Value) AndAlso row.Cells(4).Value IsNot Nothing, row.Cells(4).Value, "")
                            sqlCmd.Parameters("@Status").Value = If(Not IsDBNull(row.Cells(9).Value) AndAlso row.Cells(9).Value IsNot Nothing, row.Cells(9).Value, "")
                            sqlCmd.Parameters("@ItemCode").Value = If(Not IsDBNull(row.Cells(10).Value) AndAlso row.Cells(10).Value IsNot Nothing, row.Cells(10).Value, "")
                            sqlCmd.Parameters("@ItemName").Value = If(Not IsDBNull(row.Cells(11).Value) AndAlso row.Cells(11).Value IsNot Nothing, row.Cells(11).Value, "")
                            sqlCmd.Parameters("@Barcode").Value = If(Not IsDBNull(row.Cells(12).Value) AndAlso row.Cells(12).Value IsNot Nothing, row.Cells(12).Value, "")
                            sqlCmd.Parameters("@Category").Value = If(Not IsDBNull(row.Cells(13).Value) AndAlso row.Cells(13).Value IsNot Nothing, row.Cells(13).Value, "")
                            sqlCmd.Parameters("@Section").Value = If(Not IsDBNull(row.Cells(14).Value) AndAlso row.Cells(14).Value IsNot Nothing, row.Cells(14).Value, "")
                            sqlCmd.Parameters("@Addons").Value = If(Not IsDBNull(row.Cells(15).Value) AndAlso row.Cells(15).Value IsNot Nothing, row.Cells(15).Value, "")
                            sqlCmd.Parameters("@Qty").Value = If(Not IsDBNull(row.Cells(16).Value) AndAlso row.Cells(16).Value IsNot Nothing, row.Cells(16).Value, 0)
                            sqlCmd.Parameters("@Unit").Value = If(Not IsDBNull(row.Cells(17).Value) AndAlso row.Cells(17).Value IsNot Nothing, row.Cells(17).Value, "")
                            sqlCmd.Parameters("@Rate").Value = If(Not IsDBNull(row.Cells(18).Value) AndAlso row.Cells(18).Value IsNot Nothing, row.Cells(18).Value, 0)
                            sqlCmd.Parameters("@VatPercentage").Value = If(Not IsDBNull(row.Cells(19).Value) AndAlso row.Cells(19).Value IsNot Nothing, row.Cells(19).Value, 0)
                            sqlCmd.Parameters("@Total").Value = If(Not IsDBNull(row.Cells(20).Value) AndAlso row.Cells(20).Value IsNot Nothing, row.Cells(20).Value, 0)
                            sqlCmd.Parameters("@UserNM").Value = If(Not IsDBNull(row.Cells(21).Value) AndAlso row.Cells(21).Value IsNot Nothing, row.Cells(21).Value, "")
                            sqlCmd.Parameters("@Customer").Value = If(Not IsDBNull(row.Cells(22).Value) AndAlso row.Cells(22).Value IsNot Nothing, row.Cells(22).Value, "")
                            sqlCmd.Parameters("@Address").Value = If(Not IsDBNull(row.Cells(23).Value) AndAlso row.Cells(23).Value IsNot Nothing, row.Cells(23).Value, "")
                            sqlCmd.Parameters("@Note").Value = If(Not IsDBNull(row.Cells(24).Value) AndAlso row.Cells(24).Value IsNot Nothing, row.Cells(24).Value, "")
                            ' Each row runs as its own statement with no enclosing transaction.
                            ' Rows inserted before a failing row stay in the table, and the
                            ' exception skips the grid clearing below.
                            sqlCmd.ExecuteNonQuery()
                        Next
                    End Using
                End Using
                ' Removes rows from the last index down, so each removal does not shift rows that
                ' have not been visited yet. With three rows, indexes 2, 1 and 0 are removed in
                ' that order.
                For i As Integer = KOT_ItemsDataGridView.Rows.Count - 1 To 0 Step -1
                    If KOT_ItemsDataGridView.Rows(i).IsNewRow = False Then ' Avoid deleting the new row placeholder
                        KOT_ItemsDataGridView.Rows.RemoveAt(i)
                    End If
                Next
                KOT_ItemsDataGridView.Refresh()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The steps run in a fixed order. Header insert, then status update, then stamping the item
    ''' rows, then printing, then saving the items. The item save comes last because it empties the
    ''' grid.
    ''' </summary>
    Private Sub OrderStartBtn_Click(sender As Object, e As EventArgs) Handles OrderStartBtn.Click
        If KOT_ItemsDataGridView.RowCount = 0 Then
            MsgBox("Error: There is no items added.")
        ElseIf PartyLBL.Text = "" And KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value = "DELIVERY" Then
            MsgBox("Error: Please select a customer.")
        ElseIf PartyLBL.Text = "" And KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value = "PLATFORMS" Then
            MsgBox("Error: Please select a customer.")
        ElseIf EmployeeComboBox.Text = "" Then
            MsgBox("Please Select a Waiter")
        Else
            ' "ISSUED" makes CollectingInfo take its values from this form rather than from the
            ' cancelled-order grid.
            TittleTemp = "ISSUED"
            GenOrderNo()
            SaveKOTOrder()
            ' Only a failed header insert stops the sequence. Failures in the later steps are
            ' shown, and the handler carries on.
            If KOTOrderSaveFailed Then Exit Sub
            UpdateStatus()
            CollectingInfo()
            PrepareKOT()
            PrintKOT()
            SaveKOTItems()
            ' Reloads the KOT_OrdersV2 rows for this section head's SN that are still "Serving",
            ' so the grid shows every open order for it, including the new one.
            Me.KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")
            Me.TabControl2.SelectedTab = Me.GetStartTab
            CenterPanel()
            VisibleRadio()
            ' For DINE IN with exactly one open order, the bill-to-selected option is hidden. With
            ' more than one, both billing options show and the selected button is docked left.
            ' Other order types show only the selected option, filling the panel.
            If KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value = "DINE IN" Then
                If KOT_OrdersV2DataGridView.RowCount = 1 Then
                    RadioButton2.Visible = False
                    BilltoSelectedBtn.Visible = False
                Else
                    RadioButton1.Visible = True
                    BilltoAll.Visible = True
                    RadioButton2.Visible = True
                    BilltoSelectedBtn.Visible = True
                    BilltoSelectedBtn.Dock = Windows.Forms.DockStyle.Left
                End If
            Else
                RadioButton1.Visible = False
                BilltoAll.Visible = False
                RadioButton2.Visible = True
                BilltoSelectedBtn.Visible = True
                BilltoSelectedBtn.Dock = Windows.Forms.DockStyle.Fill
            End If

            ' Clears the total and customer labels for the next order. The total resets to a
            ' three-decimal zero.
            TotalAmtLBL.Text = "0.000"
            PartyLBL.Text = ""
            MobLBL.Text = ""
            AddressLBL.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides section 1's controls, then saves the checkbox state as a single "Enable" or
    ''' "Disable" line in SectionChk1.dll in the application folder.
    ''' </summary>
    Private Sub SectionChk1_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk1.CheckedChanged
        If SectionChk1.Checked = True Then
            Section1.Visible = True
            Section1Printer.Visible = True
            ' Any file error jumps to L0 and skips the rest of the write. The visibility change
            ' above has already been applied by then.
            On Error GoTo L0
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk1.dll"
            ' Deletes the file until it no longer exists. OpenTextFileWriter in append mode then
            ' creates a new file, so the file holds only the single status line.
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Enable")
            Filecreate.Close()
L0:
        ElseIf SectionChk1.Checked = False Then
            Section1.Visible = False
            Section1Printer.Visible = False

            On Error GoTo L1
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk1.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Disable")
            Filecreate.Close()
L1:
        End If
    End Sub
    ''' <summary>
    ''' Same as SectionChk1_CheckedChanged, but for section 2's controls and SectionChk2.dll.
    ''' </summary>
    Private Sub SectionChk2_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk2.CheckedChanged
        If SectionChk2.Checked = True Then
            Section2.Visible = True
            Section2Printer.Visible = True

            On Error GoTo L0
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk2.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Enable")
            Filecreate.Close()
L0:
        ElseIf SectionChk2.Checked = False Then
            Section2.Visible = False
            Section2Printer.Visible = False

            On Error GoTo L1
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk2.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Disable")
            Filecreate.Close()
L1:
        End If
    End Sub
    ''' <summary>
    ''' Same as SectionChk1_CheckedChanged, but for section 3's controls and SectionChk3.dll.
    ''' </summary>
    Private Sub SectionChk3_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk3.CheckedChanged
        If SectionChk3.Checked = True Then
            Section3.Visible = True
            Section3Printer.Visible = True

            On Error GoTo L0
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk3.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Enable")
            Filecreate.Close()
L0:
        ElseIf SectionChk3.Checked = False Then
            Section3.Visible = False
            Section3Printer.Visible = False

            On Error GoTo L1
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk3.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Disable")
            Filecreate.Close()
L1:
        End If
    End Sub
    ''' <summary>
    ''' Same as SectionChk1_CheckedChanged, but for section 4's controls and SectionChk4.dll.
    ''' </summary>
    Private Sub SectionChk4_CheckedChanged(sender As Object, e As EventArgs) Handles SectionChk4.CheckedChanged
        If SectionChk4.Checked = True Then
            Section4.Visible = True
            Section4Printer.Visible = True

            On Error GoTo L0
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk4.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Enable")
            Filecreate.Close()
L0:
        ElseIf SectionChk4.Checked = False Then
            Section4.Visible = False
            Section4Printer.Visible = False

            On Error GoTo L1
            Dim strPath As String = My.Application.Info.DirectoryPath & "\SectionChk4.dll"
            Do While (File.Exists(strPath))
                File.Delete(strPath)
            Loop
            Dim Filecreate As System.IO.StreamWriter
            Filecreate = My.Computer.FileSystem.OpenTextFileWriter(strPath, True)
            Filecreate.WriteLine("Disable")
            Filecreate.Close()
L1:
        End If
    End Sub
#End Region
End Class
