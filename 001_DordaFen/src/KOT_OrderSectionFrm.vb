' Manages order sections for a kitchen order screen: rows in KOT_OrderSectionHead, each keyed by
' order type, branch and location and carrying an identifier and a price list. On load, the form
' fills the branch and "Employee" ledger lookups and sets defaults. Next then loads the matching
' sections into one shared grid and switches to the tab for the chosen order type. Each tab's add
' handler checks its inputs, inserts one row whose Idendifier comes from that tab's own control
' (or the fixed "Default"), and refills the grid. The delete link removes the grid's current row
' by its SN. Every database call uses the connection string held in Form1.DTConText.Text, copied
' into the table adapter or a new SqlConnection right before use.
Imports System.Data.SqlClient
Public Class KOT_OrderSectionFrm

    ''' <summary>
    ''' Set by MoveLbl's mouse-down and cleared on mouse-up, so the form follows the cursor only
    ''' while the button is held over the label.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Horizontal distance from the form's left edge to the cursor at mouse-down, kept constant
    ''' while dragging so the form doesn't jump under the pointer.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Moves the form so the cursor keeps the offset captured at mouse-down. For example, with Left
    ''' 100 and the cursor at screen X 250, mousex is 150; when the cursor reaches X 300, Left
    ''' becomes 300 - 150 = 150.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Captures the cursor's offset from the form's top-left corner in screen coordinates.
    ''' Cursor.Position is used rather than e.X/e.Y because the latter are relative to the label,
    ''' not the form.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints once the drag ends so any traces left by moving the form are cleared.
        Me.Refresh()
    End Sub
    Private Sub KOT_OrderSectionFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' FlatButtons, a 0x1 item size and fixed sizing together hide the tab headers, so the user
        ' can't pick a tab; only NextBtn and the back links switch tabs in code.
        TabControl1.Appearance = TabAppearance.FlatButtons
        TabControl1.ItemSize = New Size(0, 1)
        TabControl1.SizeMode = TabSizeMode.Fixed
        ' The adapter's connection string must be replaced before Fill, otherwise the adapter
        ' would use whatever string it was built with rather than the one in Form1.DTConText.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only ledger rows whose ledger type is "Employee" are loaded, narrowing the LedgerHeadTbl
        ' table to employee entries.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, "Employee")
        ' Defaults the branch to the one shown on the main MDI form, so the usual case needs no
        ' branch choice.
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        OrderTypeCmb.Text = "DINE IN"
    End Sub
    ''' <summary>
    ''' Fills the grid from the toolstrip's own text boxes rather than the form's combos. It does
    ''' not set the adapter's connection string itself, so it uses whatever string the adapter holds
    ''' at that moment, for example the one NextBtn assigned. Any failure is shown as a message
    ''' instead of being thrown.
    ''' </summary>
    Private Sub FillByOrderTypeBranchLocationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderTypeBranchLocationToolStripButton.Click
        Try
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeToolStripTextBox.Text, BranchToolStripTextBox.Text, LocationToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only DINE IN lets the user choose a location, starting at "Ground Floor". Every other order
    ''' type locks the combo to "Default", so Next, the add handlers and the delete refill all
    ''' filter and insert with location "Default" for those types.
    ''' </summary>
    Private Sub OrderTypeCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OrderTypeCmb.SelectedIndexChanged
        If OrderTypeCmb.Text = "DINE IN" Then
            LocationCmb.Enabled = True
            LocationCmb.Text = "Ground Floor"
        Else
            LocationCmb.Enabled = False
            LocationCmb.Text = "Default"
        End If
    End Sub

    ''' <summary>
    ''' Refills LedgerHeadTbl with whatever ledger type is typed in the toolstrip box, replacing the
    ''' "Employee" rows loaded at startup. Errors are reported in a message box.
    ''' </summary>
    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on each activation and stretches RectangleShape2 to cover the whole form from its
    ''' top-left corner, so the shape tracks the form's current size.
    ''' </summary>
    Private Sub KOT_OrderSectionFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ' ================================
    ' NEXT BUTTON CLICK
    ' Load filtered data into DataGridView
    ' ================================
    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click

        ' VALIDATION - Order Type required
        If OrderTypeCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Order Type.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OrderTypeCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Branch required
        If BranchCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Branch.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            BranchCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Location required
        If LocationCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Location.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            LocationCmb.Focus() : Exit Sub
        End If

        ' Set correct connection before FillBy
        Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Fill DataGridView with filtered data based on selected Order Type, Branch, Location
        Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(
            Me.DordaFenDBDataSet.KOT_OrderSectionHead,
            OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

        ' Switch to appropriate tab based on Order Type

        'Handle DINE IN Section
        If OrderTypeCmb.Text = "DINE IN" Then
            TabControl1.SelectedTab = DineinTab
            KOT_OrderSectionHeadDataGridView.Visible = True ' Show KOT Order section data grid view for DINE IN (for notifying existing Order section data )
            ' Column 0 is hidden, not removed, because DeleteLink reads the SN from Cells(0) of
            ' the current row.
            KOT_OrderSectionHeadDataGridView.Columns(0).Visible = False ' Hide 'SN' column from DataGridView 
        End If

        'Handle DELIVERY Section
        If OrderTypeCmb.Text = "DELIVERY" Then
            TabControl1.SelectedTab = DeliveryTab
            KOT_OrderSectionHeadDataGridView.Visible = True ' Show KOT Order section data grid view for DELIVERY (for notifying existing Order section data )
            KOT_OrderSectionHeadDataGridView.Columns(0).Visible = False ' Hide 'SN' column from DataGridView 
        End If

        'Handle PLATFORMS Section
        If OrderTypeCmb.Text = "PLATFORMS" Then
            TabControl1.SelectedTab = PlatformsTab
            KOT_OrderSectionHeadDataGridView.Visible = True ' Show KOT Order section data grid view for PLATFORMS (for notifying existing Order section data )
            KOT_OrderSectionHeadDataGridView.Columns(0).Visible = False ' Hide 'SN' column from DataGridView 
        End If

        'Handle TAKEAWAY Section
        If OrderTypeCmb.Text = "TAKEAWAY" Then
            TabControl1.SelectedTab = TakeawayTab
            KOT_OrderSectionHeadDataGridView.Visible = True ' Show KOT Order section data grid view for TAKEAWAY (for notifying existing Order section data )
            KOT_OrderSectionHeadDataGridView.Columns(0).Visible = False ' Hide 'SN' column from DataGridView 
        End If

        'Handle DRIVE THROUGH Section
        If OrderTypeCmb.Text = "DRIVE THROUGH" Then
            TabControl1.SelectedTab = DrivthroughTab
            KOT_OrderSectionHeadDataGridView.Visible = True ' Show KOT Order section data grid view for DRIVE THROUGH (for notifying existing Order section data )
            KOT_OrderSectionHeadDataGridView.Columns(0).Visible = False ' Hide 'SN' column from DataGridView 
        End If
    End Sub

    ' ================================
    ' ADD DINEIN CLICK
    ' Insert new DINEIN Order Section
    ' ================================
    Private Sub AddDineinBtn2_Click(sender As Object, e As EventArgs) Handles AddDineinBtn2.Click

        ' VALIDATION - Order Type required
        If OrderTypeCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Order Type.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OrderTypeCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Branch required
        If BranchCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Branch.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            BranchCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Location required
        If LocationCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Location.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            LocationCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Idendifier required
        If IdendifierTXT.Text.Trim = "" Then
            MessageBox.Show("Please enter Identifier.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            IdendifierTXT.Focus() : Exit Sub
        End If

        ' VALIDATION - Price List required
        If PriceListCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Price List.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            PriceListCmb.Focus() : Exit Sub
        End If

        Try
            ' Insert new record into KOT_OrderSectionHead
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()
                ' Parameters are used for every value, so quotes or other SQL characters typed
                ' into the combos are stored as text. Each parameter is declared as VarChar of
                ' size 100, which limits the string sent for that column.
                Dim sql As String = "INSERT INTO KOT_OrderSectionHead (OrderType, Branch, Location, Idendifier, PriceList) VALUES (@OrderType, @Branch, @Location, @Idendifier, @PriceList)"
                Using cmd As New SqlCommand(sql, con)
                    cmd.Parameters.Add("@OrderType", SqlDbType.VarChar, 100).Value = OrderTypeCmb.Text.Trim
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar, 100).Value = BranchCmb.Text.Trim
                    cmd.Parameters.Add("@Location", SqlDbType.VarChar, 100).Value = LocationCmb.Text.Trim
                    cmd.Parameters.Add("@Idendifier", SqlDbType.VarChar, 100).Value = IdendifierTXT.Text.Trim
                    cmd.Parameters.Add("@PriceList", SqlDbType.VarChar, 100).Value = PriceListCmb.Text.Trim
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Refresh grid
            KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

            ' Clears the identifier and returns focus to it so several dine-in sections can be
            ' entered one after another without retyping the shared fields.
            IdendifierTXT.Text = ""
            IdendifierTXT.Focus()

        Catch ex As Exception
            ' Any failure, whether in connecting, inserting or refilling, ends up here. The input
            ' fields are left as they were so the user can retry.
            MessageBox.Show("Error : " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns to the hidden-header selection tab. The grid is hidden so rows loaded for one order
    ''' type aren't left on view while a different type is being chosen.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        TabControl1.SelectedTab = SelectonTab 'Back Button from 'DINE IN' to 'SELECTION'
        KOT_OrderSectionHeadDataGridView.Visible = False 'Hide KOT Order section data grid view for switching order types.
    End Sub

    ''' <summary>
    ''' Same flow as the dine-in add, but the Idendifier column takes the employee chosen in
    ''' EmployeeCombo, and the price list comes from the delivery tab's own combo.
    ''' </summary>
    Private Sub AddbtnDelivery2_Click(sender As Object, e As EventArgs) Handles AddbtnDelivery2.Click
        ' VALIDATION - Order Type required
        If OrderTypeCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Order Type.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OrderTypeCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Branch required
        If BranchCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Branch.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            BranchCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Location required
        If LocationCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Location.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            LocationCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Employee/Idendifier required
        If EmployeeCombo.Text.Trim = "" Then
            MessageBox.Show("Please enter Employee.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EmployeeCombo.Focus() : Exit Sub
        End If

        ' VALIDATION - Price List required
        If PriceListDeliveryCMB.Text.Trim = "" Then
            MessageBox.Show("Please select Price List.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            PriceListDeliveryCMB.Focus() : Exit Sub
        End If

        Try
            ' Insert new record into KOT_OrderSectionHead
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()
                Dim sql As String = "INSERT INTO KOT_OrderSectionHead (OrderType, Branch, Location, Idendifier, PriceList) VALUES (@OrderType, @Branch, @Location, @Idendifier, @PriceList)"
                Using cmd As New SqlCommand(sql, con)
                    cmd.Parameters.Add("@OrderType", SqlDbType.VarChar, 100).Value = OrderTypeCmb.Text.Trim
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar, 100).Value = BranchCmb.Text.Trim
                    cmd.Parameters.Add("@Location", SqlDbType.VarChar, 100).Value = LocationCmb.Text.Trim
                    ' For delivery, the employee name is what fills the Idendifier column, so one
                    ' section row is created per employee.
                    cmd.Parameters.Add("@Idendifier", SqlDbType.VarChar, 100).Value = EmployeeCombo.Text.Trim
                    cmd.Parameters.Add("@PriceList", SqlDbType.VarChar, 100).Value = PriceListDeliveryCMB.Text.Trim
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Refresh grid
            KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

            ' The employee is not cleared, only refocused, so the user can pick another employee
            ' and add again.
            EmployeeCombo.Focus()

        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        TabControl1.SelectedTab = SelectonTab 'Back Button from 'DELIVERY' to 'SELECTION'
        KOT_OrderSectionHeadDataGridView.Visible = False 'Hide KOT Order section data grid view for switching order types.
    End Sub

    ''' <summary>
    ''' Same flow again, but the Idendifier column takes the platform from PlatformCmb and the price
    ''' list comes from the platform tab's combo.
    ''' </summary>
    Private Sub AddPlatformBtn2_Click(sender As Object, e As EventArgs) Handles AddPlatformBtn2.Click
        ' VALIDATION - Order Type required
        If OrderTypeCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Order Type.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OrderTypeCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Branch required
        If BranchCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Branch.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            BranchCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Location required
        If LocationCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Location.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            LocationCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Platform required
        If PlatformCmb.Text.Trim = "" Then
            MessageBox.Show("Please enter Platform.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            PlatformCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Price List required
        If PricelistPlatformCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Price List.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            PricelistPlatformCmb.Focus() : Exit Sub
        End If

        Try
            ' Insert new record into KOT_OrderSectionHead
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()
                Dim sql As String = "INSERT INTO KOT_OrderSectionHead (OrderType, Branch, Location, Idendifier, PriceList) VALUES (@OrderType, @Branch, @Location, @Idendifier, @PriceList)"
                Using cmd As New SqlCommand(sql, con)
                    cmd.Parameters.Add("@OrderType", SqlDbType.VarChar, 100).Value = OrderTypeCmb.Text.Trim
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar, 100).Value = BranchCmb.Text.Trim
                    cmd.Parameters.Add("@Location", SqlDbType.VarChar, 100).Value = LocationCmb.Text.Trim
                    ' For platforms, the platform name fills the Idendifier column, giving one
                    ' section row per platform for this branch and location.
                    cmd.Parameters.Add("@Idendifier", SqlDbType.VarChar, 100).Value = PlatformCmb.Text.Trim
                    cmd.Parameters.Add("@PriceList", SqlDbType.VarChar, 100).Value = PricelistPlatformCmb.Text.Trim
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Refresh grid
            KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

            PlatformCmb.Focus()

        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        TabControl1.SelectedTab = SelectonTab  'Back Button from 'PLATFORMS' to 'SELECTION'
        KOT_OrderSectionHeadDataGridView.Visible = False 'Hide KOT Order section data grid view for switching order types.
    End Sub

    ''' <summary>
    ''' Adds the single takeaway section. Unlike the other types, the grid row count is checked
    ''' first: any row already loaded for this order type, branch and location blocks a second
    ''' insert. This holds only if the grid was last filled for the current combination, as NextBtn
    ''' and the refills do.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' VALIDATION - Check if DataGridView already has a row
        If KOT_OrderSectionHeadDataGridView.RowCount <> 0 Then
            MsgBox("TAKEAWAY is already enabled. No further action is required.", vbInformation, "Information")
            Exit Sub
        End If

        ' VALIDATION - Order Type required
        If OrderTypeCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Order Type.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OrderTypeCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Branch required
        If BranchCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Branch.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            BranchCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Location required
        If LocationCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Location.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            LocationCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Price List required
        If TakeawaypricelistCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Price List.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TakeawaypricelistCmb.Focus() : Exit Sub
        End If

        Try
            ' Insert new record into KOT_OrderSectionHead
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()
                Dim sql As String = "INSERT INTO KOT_OrderSectionHead (OrderType, Branch, Location, Idendifier, PriceList) VALUES (@OrderType, @Branch, @Location, @Idendifier, @PriceList)"
                Using cmd As New SqlCommand(sql, con)
                    cmd.Parameters.Add("@OrderType", SqlDbType.VarChar, 100).Value = OrderTypeCmb.Text.Trim
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar, 100).Value = BranchCmb.Text.Trim
                    cmd.Parameters.Add("@Location", SqlDbType.VarChar, 100).Value = LocationCmb.Text.Trim
                    ' Takeaway has no per-entry identifier, so the fixed text "Default" is stored,
                    ' matching the locked "Default" location set for non-dine-in types.
                    cmd.Parameters.Add("@Idendifier", SqlDbType.VarChar, 100).Value = "Default"
                    cmd.Parameters.Add("@PriceList", SqlDbType.VarChar, 100).Value = TakeawaypricelistCmb.Text.Trim
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Refresh grid
            KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

            TakeawaypricelistCmb.Focus()

        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        TabControl1.SelectedTab = SelectonTab  'Back Button from 'TAKEAWAY' to 'SELECTION'
        KOT_OrderSectionHeadDataGridView.Visible = False 'Hide KOT Order section data grid view for switching order types.
    End Sub

    ''' <summary>
    ''' Works like the takeaway add: at most one drive-through section is inserted per order type,
    ''' branch and location, judged by the grid rows currently loaded, and it is stored with
    ''' identifier "Default".
    ''' </summary>
    Private Sub AddDrivthroughBtn2_Click(sender As Object, e As EventArgs) Handles AddDrivthroughBtn2.Click
        ' VALIDATION - Check if DataGridView already has a row
        If KOT_OrderSectionHeadDataGridView.RowCount <> 0 Then
            MsgBox("DRIVE THROUGH is already enabled. No further action is required.", vbInformation, "Information")
            Exit Sub
        End If

        ' VALIDATION - Order Type required
        If OrderTypeCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Order Type.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OrderTypeCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Branch required
        If BranchCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Branch.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            BranchCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Location required
        If LocationCmb.Text.Trim = "" Then
            MessageBox.Show("Please select Location.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            LocationCmb.Focus() : Exit Sub
        End If

        ' VALIDATION - Price List required
        If DrivethroughPricelist.Text.Trim = "" Then
            MessageBox.Show("Please select Price List.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            DrivethroughPricelist.Focus() : Exit Sub
        End If

        Try
            ' Insert new record into KOT_OrderSectionHead
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()
                Dim sql As String = "INSERT INTO KOT_OrderSectionHead (OrderType, Branch, Location, Idendifier, PriceList) VALUES (@OrderType, @Branch, @Location, @Idendifier, @PriceList)"
                Using cmd As New SqlCommand(sql, con)
                    cmd.Parameters.Add("@OrderType", SqlDbType.VarChar, 100).Value = OrderTypeCmb.Text.Trim
                    cmd.Parameters.Add("@Branch", SqlDbType.VarChar, 100).Value = BranchCmb.Text.Trim
                    cmd.Parameters.Add("@Location", SqlDbType.VarChar, 100).Value = LocationCmb.Text.Trim
                    ' A fixed identifier is used because drive-through, like takeaway, has a
                    ' single section per branch and location.
                    cmd.Parameters.Add("@Idendifier", SqlDbType.VarChar, 100).Value = "Default"
                    cmd.Parameters.Add("@PriceList", SqlDbType.VarChar, 100).Value = DrivethroughPricelist.Text.Trim
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Refresh grid
            KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

            DrivethroughPricelist.Focus()

        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Back link for the drive-through tab. It behaves like the other back links: it returns to the
    ''' selection tab and hides the grid.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        TabControl1.SelectedTab = SelectonTab  'Back Button from 'DRIVE THROUGH' to 'SELECTION'
        KOT_OrderSectionHeadDataGridView.Visible = False 'Hide KOT Order section data grid view for switching order types.
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row from the database, not just from the grid. Nothing happens if
    ''' there is no current row or if the user answers No.
    ''' </summary>
    Private Sub DeleteLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DeleteLink.LinkClicked
        ' Delete function (for selected row)
        If KOT_OrderSectionHeadDataGridView.CurrentRow Is Nothing Then Exit Sub

        ' Confirmation
        If MsgBox("Are you sure you want to delete this record?", vbYesNo + vbQuestion) = vbNo Then Exit Sub

        ' Here the Try sits inside the Using, so the connection is still disposed when an error is
        ' caught and reported.
        Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            Try
                con.Open()
                Using cmd As New SqlCommand("DELETE FROM KOT_OrderSectionHead WHERE SN=@SN", con)
                    ' The key comes from the hidden first column (SN) of the current row.
                    ' AddWithValue infers the parameter type from that cell's value.
                    cmd.Parameters.AddWithValue("@SN", KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value)
                    cmd.ExecuteNonQuery()
                End Using

                ' Refresh grid
                KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Refills using the combos as they are now. If the user changed the order type,
                ' branch or location since the last Next, the grid shows that new combination
                ' rather than the one the deleted row belonged to.
                KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(DordaFenDBDataSet.KOT_OrderSectionHead, OrderTypeCmb.Text, BranchCmb.Text, LocationCmb.Text)

            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
            End Try
        End Using
    End Sub

End Class
