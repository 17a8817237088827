' Sets up the transaction form when it loads and drives an on-screen number pad. Load points each
' table adapter shown and a set of SqlConnections at the main frame's connection string, fills the
' reference tables, and reads two settings files from the application folder. It then builds the
' keypad and hooks focus tracking. Focus handlers record the last TextBox or ComboBox entered in
' ActiveControlBox, and keypad buttons edit that control's text at its caret, so CreateNumberPad
' and AddHandlerToInputs must both run before the pad is usable.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Win32
Partial Public Class MainTransaction2
  Inherits System.Windows.Forms.Form

  '//Force Trigger 아래
  Public Sub AddClick()
    ' Passing Nothing for sender and event args runs the AddBtn, LoadBtn and RoundMinBtn handlers
    ' as if clicked, but with no sender to inspect; these public wrappers let code outside the
    ' form trigger them.
    AddBtn_Click(Nothing, Nothing) 'call the AddBtn click event
  End Sub
  Public Sub LoadClick()
    LoadBtn_Click(Nothing, Nothing) 'call the LoadBtn click event
  End Sub
  Public Sub RoundClick()
    RoundMinBtn_Click(Nothing, Nothing) 'call the RoundMinBtn click event
  End Sub
  '//끝
  Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click
    ' Validate commits the focused control's pending value, then EndEdit pushes the current row
    ' into the dataset; in this order an edit still in progress reaches UpdateAll, which writes
    ' every changed table the manager covers.
    Me.Validate()
    Me.VoucherSettingTBLBindingSource.EndEdit()
    Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
  End Sub

  ''' <summary>
  ''' All reference tables are loaded here, and nine SqlConnections are opened (closed again in Closed).
  ''' CategoryColor runs only after the category grid has been filled, filtered and sorted.
  ''' </summary>
  Private Sub MainTransaction2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.TopMost = False
    TouchPanel1.BringToFront()
    TouchPanel1.Dock = DockStyle.Fill
    ' Columns are addressed by designer position, so adding or removing a grid column shifts these
    ' indexes; they move the listed columns to display slots 18 through 26 in that order.
    TransactionsTBLDataGridView.Columns(10).DisplayIndex = 18 ' Tax Category
    TransactionsTBLDataGridView.Columns(27).DisplayIndex = 19 ' Code
    TransactionsTBLDataGridView.Columns(28).DisplayIndex = 20 ' Product Name
    TransactionsTBLDataGridView.Columns(24).DisplayIndex = 21 ' Net Amount
    TransactionsTBLDataGridView.Columns(25).DisplayIndex = 22 ' Total Amount
    TransactionsTBLDataGridView.Columns(114).DisplayIndex = 23 ' Avg Price
    TransactionsTBLDataGridView.Columns(111).DisplayIndex = 24 ' Discount %
    TransactionsTBLDataGridView.Columns(112).DisplayIndex = 25 ' Discount Amount
    TransactionsTBLDataGridView.Columns(20).DisplayIndex = 26 ' Total Tax

    ' The picker takes the login date only when the main frame's selector reads "Login Date";
    ' otherwise it keeps its own value.
    If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
      DatePicMain.Value = MdiMainFrm.TransactionsDate.Value
    End If
    ' Writes the current Windows user's short date format as dd/MM/yyyy; the setting lives in the
    ' user profile, not in this form.
    Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

    ' Every adapter is repointed at the main frame's connection string before its Fill, so all
    ' tables come from the database chosen there.
    BarcodeImageTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)

    CurrencyHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    Me.CurrencyHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CurrencyHead)

    TaxCategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    TaxCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.TaxCategoryHead)

    VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL)

    BranchHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl)

    StockLocationHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    StockLocationHeadTableAdapter.Fill(DordaFenDBDataSet.StockLocationHead)

    UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    UnitConvertionHeadTableAdapter.Fill(DordaFenDBDataSet.UnitConvertionHead)

    'Login user detail
    UsrPrmissTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    UsrPrmissTableAdapter.Fill(DordaFenDBDataSet.UsrPrmiss)
    ItemHeadSettingsTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    ItemHeadSettingsTableAdapter.Fill(DordaFenDBDataSet.ItemHeadSettings)

    'Category
    CategoryHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    CategoryHeadTableAdapter.Fill(DordaFenDBDataSet.CategoryHead)
    ' Only categories whose IsEnable text is exactly 'Enable' stay visible, then the grid is
    ' sorted ascending on its second column.
    CategoryHeadBindingSource.Filter = "IsEnable ='Enable'"
    CategoryHeadDataGridView.Sort(CategoryHeadDataGridView.Columns(1), ListSortDirection.Ascending)

    'CashOrBank online
    LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    ' Fills only the ledgers the query returns for the value "CashOrBank" rather than the whole
    ' ledger table.
    LedgerHeadTblTableAdapter.FillByLedAccountSpecific(DordaFenDBDataSet.LedgerHeadTbl, "CashOrBank")

    'Color Randomly 	- Open after the DataGridView Finishing
    CategoryColor()

    'con5 Online
    con5.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    ' SqlConnection refuses a ConnectionString change while open, so an open connection is closed
    ' first; each connection below repeats this pattern and ends open for later use.
    If con5.State = ConnectionState.Open Then
      con5.Close()
    End If
    con5.Open()
    'con7 Online
    con7.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If con7.State = ConnectionState.Open Then
      con7.Close()
    End If
    con7.Open()
    'avgcon Online
    avgcon.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If avgcon.State = ConnectionState.Open Then
      avgcon.Close()
    End If
    avgcon.Open()

    conbv.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If conbv.State = ConnectionState.Open Then
      conbv.Close()
    End If
    conbv.Open()
    'con18 Online
    con18.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If con18.State = ConnectionState.Open Then
      con18.Close()
    End If
    con18.Open()

    '19
    con19.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If con19.State = ConnectionState.Open Then
      con19.Close()
    End If
    con19.Open()

    '20
    con20.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If con20.State = ConnectionState.Open Then
      con20.Close()
    End If
    con20.Open()

    '21
    con21.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If con21.State = ConnectionState.Open Then
      con21.Close()
    End If
    con21.Open()
    'assignraw
    conassignraw.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
    If conassignraw.State = ConnectionState.Open Then
      conassignraw.Close()
    End If
    conassignraw.Open()

    Dim dirpath As String
    dirpath = My.Application.Info.DirectoryPath
    ' If the settings file is missing or unreadable, control jumps to L0 and HeavyItemListTxt
    ' keeps whatever text it had; only the file's first line is used.
    On Error GoTo L0
    Dim fileName = dirpath & "\ManageItemList.dll"
    Dim objReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
    Dim sLine As String = ""
    sLine = objReader.ReadLine()
    HeavyItemListTxt.Text = sLine
    objReader.Close()
L0:
    ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
    ' When that line reads "Manage Heavy Item List" the item list is not loaded at startup;
    ' otherwise only items whose continuation value is "Continue" are filled, and unit conversions
    ' are filled again.
    If HeavyItemListTxt.Text <> "Manage Heavy Item List" Then
      ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
      ItemHeadTblTableAdapter.FillByItemContinuation(DordaFenDBDataSet.ItemHeadTbl, "Continue")

      UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
      UnitConvertionHeadTableAdapter.Fill(DordaFenDBDataSet.UnitConvertionHead)
    End If

    Dim ds As String
    ds = My.Application.Info.DirectoryPath
    On Error GoTo L1
    Dim fileName2 = ds & "\PrintTypes.dll"
    Dim objRead As System.IO.StreamReader
    objRead = My.Computer.FileSystem.OpenTextFileReader(fileName2)
    Dim sLine2 As String = ""
    sLine2 = objRead.ReadLine()
    ' Every branch copies the line into PrintTypeTxt; only the four known values also check a
    ' radio button, so an unknown or empty line leaves the radios as they were.
    Select Case sLine2
      Case "QuickPrint"
        PrintTypeTxt.Text = sLine2
        RadioQuickPrint.Checked = True
      Case "DirectPrint"
        PrintTypeTxt.Text = sLine2
        RadioDirectPrint.Checked = True
      Case "WithoutPrint"
        PrintTypeTxt.Text = sLine2
        RadioWithoutPrint.Checked = True
      Case "ShowPrintPreview"
        PrintTypeTxt.Text = sLine2
        RadioShowPrew.Checked = True
      Case Else
        PrintTypeTxt.Text = sLine2
    End Select
    objRead.Close()
L1:
    ' The pad is built before handlers are attached; its buttons are neither TextBox nor ComboBox,
    ' so clicking them never replaces ActiveControlBox.
    CreateNumberPad()
    AddHandlerToInputs(Me)
    '//Payment
    If MdiMainFrm.PaymentFileTBLDataGridView.RowCount <> 0 Then
      If MdiMainFrm.PayMessageLBL.Text = "Notification" Then
        PaymentFillowupFrm.Show()
        PaymentFillowupFrm.TopMost = True
      End If
    End If
    Timer1.Enabled = True
  End Sub

  Private Sub AddHandlerToInputs(ByVal parent As Control)
    ' Recurses through containers so inputs nested in panels or tabs are hooked too; controls
    ' created after this call get no handlers, and calling it twice would attach each handler
    ' twice.
    For Each ctrl As Control In parent.Controls
      If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
        ' Both Enter and GotFocus feed the same handler, so the target is recorded however focus
        ' arrives.
        AddHandler ctrl.Enter, AddressOf Input_GotFocus
        AddHandler ctrl.GotFocus, AddressOf Input_GotFocus
      End If
      If ctrl.HasChildren Then AddHandlerToInputs(ctrl)
    Next
  End Sub

  Private Sub Input_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
    ActiveControlBox = TryCast(sender, Control)
  End Sub

  Private Sub CreateNumberPad()
    ' Clearing first lets the pad be rebuilt without stacking duplicate buttons.
    NumberPadPanel.Controls.Clear()

    Dim keyRows() As String = {"7 8 9", "4 5 6", "1 2 3", "0 ."}
    Dim panelWidth As Integer = NumberPadPanel.Width
    Dim panelHeight As Integer = 50
    Dim margin As Integer = 5

    Dim maxKeysPerRow As Integer = keyRows.Max(Function(row) row.Split(" "c).Length)
    ' Width fits the widest row plus a margin between and around keys. Example: a 200-pixel panel
    ' with three keys gives (200 - 4*5) \ 3 = 60, so keys sit at X 10, 75 and 140.
    Dim buttonWidth As Integer = (panelWidth - ((maxKeysPerRow + 1) * margin)) \ maxKeysPerRow

    Dim startY As Integer = 10

    ' Draw rows of keys
    For Each row In keyRows
      Dim startX As Integer = 10
      For Each keyText In row.Split(" "c)
        Dim btn As New Button()
        btn.Text = keyText
        btn.Width = buttonWidth
        btn.Height = panelHeight
        btn.Left = startX
        btn.Top = startY
        btn.FlatStyle = FlatStyle.Flat

        btn.BackColor = Me.BackColor
        btn.ForeColor = Color.Black
        btn.Font = New Font("Segoe UI", 16, FontStyle.Bold)

        AddHandler btn.Click, AddressOf KeyButton_Click
        NumberPadPanel.Controls.Add(btn)

        startX += btn.Width + margin
      Next
      ' Each row sits 55 pixels below the previous one: rows start at Y 10, 65, 120 and 175,
      ' leaving the special row at 230.
      startY += panelHeight + margin
    Next
    ' Draw special buttons (Clear, Backspace)

    Dim specialKeys As String() = {"Clear", "⌫"}
    Dim startXSpecial As Integer = 10

    For Each key In specialKeys
      Dim btn As New Button()
      btn.Text = key
      btn.Height = panelHeight
      ' Special keys are one and a half key widths; with 60-pixel keys, Clear is 90 wide at X 10
      ' and backspace sits at X 105.
      btn.Width = CInt(buttonWidth * 1.5)
      btn.Left = startXSpecial
      btn.Top = startY


      btn.FlatStyle = FlatStyle.Flat
      btn.BackColor = Me.BackColor
      btn.ForeColor = Color.Black
      btn.Font = New Font("Segoe UI", 16, FontStyle.Bold)

      AddHandler btn.Click, AddressOf KeyButton_Click
      NumberPadPanel.Controls.Add(btn)

      startXSpecial += btn.Width + margin
    Next

  End Sub
  Private Sub KeyButton_Click(ByVal sender As Object, ByVal e As EventArgs)
    Dim btn = DirectCast(sender, Button)
    ' Nothing happens until some input has gained focus; the button text selects the action, and
    ' digits and the decimal point are inserted.
    If ActiveControlBox Is Nothing Then Return

    Select Case btn.Text
      Case "Clear"
        If TypeOf ActiveControlBox Is TextBox Then CType(ActiveControlBox, TextBox).Clear()
        If TypeOf ActiveControlBox Is ComboBox Then CType(ActiveControlBox, ComboBox).Text = ""

      Case "⌫" ' Backspace
        PerformBackspaceOnActive()

      Case Else
        SendToActive(btn.Text)
    End Select
  End Sub

  Private Sub SendToActive(ByVal text As String)
    If TypeOf ActiveControlBox Is TextBox Then
      Dim tb = CType(ActiveControlBox, TextBox)
      ' The caret is read before Text is replaced, since assigning Text resets the selection.
      ' Example: "125" with "2" selected and 9 pressed gives "195" with the caret at 2.
      Dim idx = tb.SelectionStart
      If tb.SelectionLength > 0 Then
        tb.Text = tb.Text.Remove(idx, tb.SelectionLength).Insert(idx, text)
      Else
        tb.Text = tb.Text.Insert(idx, text)
      End If
      tb.SelectionStart = idx + text.Length

    ElseIf TypeOf ActiveControlBox Is ComboBox Then
      Dim cb = CType(ActiveControlBox, ComboBox)
      Dim idx As Integer = 0
      ' Reading the ComboBox caret is guarded; if it throws, text goes at the end, and a failed
      ' caret move afterwards is ignored.
      Try
        idx = cb.SelectionStart
      Catch
        idx = cb.Text.Length
      End Try

      If cb.SelectionLength > 0 Then
        cb.Text = cb.Text.Remove(idx, cb.SelectionLength).Insert(idx, text)
      Else
        cb.Text = cb.Text.Insert(idx, text)
      End If
      Try
        cb.SelectionStart = idx + text.Length
      Catch
      End Try
    End If
  End Sub

  Private Sub PerformBackspaceOnActive()
    If TypeOf ActiveControlBox Is TextBox Then
      Dim txt = CType(ActiveControlBox, TextBox)
      Dim idx = txt.SelectionStart
      ' A selection is deleted and the caret stays at its start; otherwise the character before
      ' the caret is removed. Example: "195" with the caret at 2 becomes "15" with the caret at 1;
      ' at caret 0 nothing changes.
      If txt.SelectionLength > 0 Then
        txt.Text = txt.Text.Remove(idx, txt.SelectionLength)
        txt.SelectionStart = idx
      ElseIf idx > 0 Then
        txt.Text = txt.Text.Remove(idx - 1, 1)
        txt.SelectionStart = idx - 1
      End If

    ElseIf TypeOf ActiveControlBox Is ComboBox Then
      Dim cb = CType(ActiveControlBox, ComboBox)
      Dim idx As Integer = 0
      Try
        idx = cb.SelectionStart
      Catch
        idx = cb.Text.Length
      End Try

      ' Same rules as for a TextBox, with the caret read and set under guards that fall back to
      ' the text end or ignore failure.
      If cb.SelectionLength > 0 Then
        cb.Text = cb.Text.Remove(idx, cb.SelectionLength)
      ElseIf idx > 0 Then
        cb.Text = cb.Text.Remove(idx - 1, 1)
        idx -= 1
      End If
      Try
        cb.SelectionStart = idx
      Catch
      End Try

    End If
  End Sub

  Public Function CategoryColor() As String
    ' Each row takes whatever BackColor ColorBtn_Click leaves on ColorBtn, with white text; the
    ' function sets no return value, so it returns Nothing.
    For i As Integer = 0 To CategoryHeadDataGridView.RowCount - 1
      ColorBtn_Click(Nothing, Nothing)
      CategoryHeadDataGridView.Rows(i).DefaultCellStyle.BackColor = ColorBtn.BackColor 'Give the row the random color
      CategoryHeadDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.White
    Next
  End Function

End Class
