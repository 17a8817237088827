' The company as a new one holds it: the schema's first branch "Main Branch" with its company row,
' account groups, default ledgers and voucher settings; the program's own first-start update
' (UpdateDB -> Update2Frm) writes the default data and user admin/admin with his permissions; the
' first login's Basic Settings is then filled in through its screen. Done once per database; tests
' add their own rows besides.
Public Module TestData
    Public Const Branch As String = "Main Branch"
    Public Const User As String = "admin"

    Private seeded As Boolean

    Public Sub EnsureCompany()
        If seeded Then Return
        seeded = True
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand("SELECT DBVer FROM DBverTBL", con)
                If Not "1265".Equals(cmd.ExecuteScalar()) Then RunUpdate()
            End Using
            ' The print mode a user picks in the vouchers' options, so that a save opens no preview.
            Run(con, "UPDATE VoucherSettingTBL SET PrintMode = 'Save Without Print' WHERE VoucherBranch = @b")
            Using cmd As New SqlCommand("SELECT CompBasicSettings FROM CompanyTBL WHERE ComBranch = @b", con)
                cmd.Parameters.AddWithValue("@b", Branch)
                If IsDBNull(cmd.ExecuteScalar()) Then RunBasicSettings()
            End Using
        End Using
    End Sub

    ' Administration > Update DB as at a first start: Update DB hands on to Update2Frm, which writes
    ' the default data and the version, then restarts the program (set aside here, see FirstStartTests).
    Private Sub RunUpdate()
        CatchMessages()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        forms.Form1.DTConText.Text = ConnectionString
        WithoutRestart(Sub()
                           forms.UpdateDB.Show()
                           Pump(1)
                           forms.UpdateDB.Button1.PerformClick()
                           Pump(300, Function() Errors.Any())
                           forms.Update2Frm.Close()
                           forms.UpdateDB.Close()
                       End Sub)
    End Sub

    ' The first login opens Basic Settings in the main window (its company row has none yet): the
    ' company's name, tax type and decimals are typed in and Finish saves them (its restart set
    ' aside); the main window is then made anew, as the restart would.
    Private Sub RunBasicSettings()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim main = MainWindow.Open()
        Dim wizard = forms.BasicSettings
        ' The classic home opened the Sales voucher over it and hid the main window.
        For Each voucher In Application.OpenForms.OfType(Of MainTransaction2)().ToList()
            voucher.Close()
        Next
        main.Show()
        Pump(3, Function() wizard.Visible)
        Type(wizard.ComNameTextBox, "Test Company")
        Type(wizard.ComTaxTypeComboBox, "VAT")
        wizard.Button5.PerformClick()
        wizard.Button9.PerformClick()
        wizard.CmbDesimal.Text = "000"
        WithoutRestart(Sub() Record.Exception(Sub() wizard.ViewReport.PerformClick()))
        wizard.Close()
        forms.MdiMainFrm = Nothing
    End Sub

    Private Sub Run(con As SqlConnection, sql As String)
        Using cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@b", Branch)
            cmd.Parameters.AddWithValue("@u", User)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
