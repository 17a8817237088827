' The application settings screen and the database updater, driven from the main window.
Public Class SettingsFormsTests

    Private Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' The first start also opens the classic home, which hides the main window; it is shown again.
    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        If Not main.Visible Then main = MainWindow.Open()
        Return main
    End Function

    ' Settings > Application Settings: the weighing scale status changed on its tab is saved into
    ' the company row (the restart that follows fails here: its exe is set aside).
    <Fact>
    Public Sub ApplicationSettingsSavesTheWeighingScaleStatus()
        Dim main = OpenMain()
        main.ApplicationSettingsToolStripMenuItem.PerformClick()
        Dim frm = Global.DordaFen.My.MyProject.Forms.ApplicationSettingsFrm
        Pump(2, Function() frm.Visible AndAlso frm.CompanyTBLBindingSource.Current IsNot Nothing)
        Dim id = CType(frm.CompanyTBLBindingSource.Current, DataRowView)("ComID")
        Dim old = Scalar("SELECT WeighingScaleStatus FROM CompanyTBL WHERE ComID = @p0", id)
        Dim value = If(CStr(If(TypeOf old Is DBNull, "", old)) = "Enable", "Disable", "Enable")
        Try
            frm.TabControl1.SelectedTab = frm.TabPage5
            Pump(0.3)
            Type(frm.WeighingScaleStatusComboBox, value)
            Dim ex As Exception = Nothing
            WithoutRestart(Sub() ex = Record.Exception(Sub() frm.SaveScale.PerformClick()))
            Assert.IsType(Of ComponentModel.Win32Exception)(ex)
            Assert.Contains("Saved, Please Re-Open DordaFen", Messages)
            Assert.Equal(value, Scalar("SELECT WeighingScaleStatus FROM CompanyTBL WHERE ComID = @p0", id))
        Finally
            Scalar("UPDATE CompanyTBL SET WeighingScaleStatus = @p0 WHERE ComID = @p1", old, id)
            frm.Close()
        End Try
    End Sub

    ' Settings > Application Settings leaves the user's own short date format (a Windows setting
    ' every program reads) as the user set it.
    <Fact>
    Public Sub ApplicationSettingsKeepsTheUsersShortDateFormat()
        Const key = "HKEY_CURRENT_USER\Control Panel\International"
        Dim main = OpenMain()
        Dim old = Microsoft.Win32.Registry.GetValue(key, "sShortDate", Nothing)
        Microsoft.Win32.Registry.SetValue(key, "sShortDate", "yyyy-MM-dd")
        Dim frm = Global.DordaFen.My.MyProject.Forms.ApplicationSettingsFrm
        Try
            main.ApplicationSettingsToolStripMenuItem.PerformClick()
            Pump(2, Function() frm.Visible)
            Assert.Equal("yyyy-MM-dd", Microsoft.Win32.Registry.GetValue(key, "sShortDate", Nothing))
        Finally
            If old IsNot Nothing Then Microsoft.Win32.Registry.SetValue(key, "sShortDate", old)
            frm.Close()
        End Try
    End Sub

    ' Settings > Application Settings on an install without its settings files (AutoBackup.dll,
    ' AppInterface.dll, ASCheck.dll, EditableCost.dll): the General and Stock tabs open, each
    ' missing file leaving its box as it is.
    <Fact>
    Public Sub ApplicationSettingsTabsOpenWithoutTheirSettingsFiles()
        KeepingSettingsFiles(Sub()
                                 Dim main = OpenMain()
                                 main.ApplicationSettingsToolStripMenuItem.PerformClick()
                                 Dim frm = Global.DordaFen.My.MyProject.Forms.ApplicationSettingsFrm
                                 Pump(2, Function() frm.Visible)
                                 Dim dir = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
                                 IO.File.Delete(IO.Path.Combine(dir, "AutoBackup.dll"))
                                 IO.File.Delete(IO.Path.Combine(dir, "AppInterface.dll"))
                                 IO.File.Delete(IO.Path.Combine(dir, "ASCheck.dll"))
                                 IO.File.Delete(IO.Path.Combine(dir, "EditableCost.dll"))
                                 Try
                                     Assert.Null(Record.Exception(Sub()
                                                                      frm.TabControl1.SelectedTab = frm.TabPage3
                                                                      Pump(0.3)
                                                                      frm.TabControl1.SelectedTab = frm.TabPage4
                                                                      Pump(0.3)
                                                                  End Sub))
                                     Assert.DoesNotContain(Errors, Function(x) x.StackTrace.Contains("ApplicationSettingsFrm"))
                                 Finally
                                     frm.Close()
                                 End Try
                             End Sub)
    End Sub

    ' Administration > Update DB on a database whose version row is older: the update runs, hands on
    ' to the updater (Update2Frm), whose steps add only the default rows missing and then store this
    ' program's version (the restart that follows fails here: its exe is set aside).
    <Fact>
    Public Sub UpdateDbRunsTheUpdaterOnAnOlderDatabase()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim old As New List(Of Object)
        For Each c In {"DBVer", "DBLastUpd", "DBUpdStatus", "UpdatingNumber"}
            old.Add(Scalar("SELECT TOP 1 " & c & " FROM DBverTBL ORDER BY DBVid"))
        Next
        Scalar("UPDATE DBverTBL SET DBVer = '1200', DBLastUpd = '700', DBUpdStatus = 'Updated'")
        Try
            Dim main = OpenMain()
            main.UpdateDBToolStripMenuItem.PerformClick()
            Pump(1)
            WithoutRestart(Sub()
                               forms.UpdateDB.Button1.PerformClick()
                               Assert.True(Pump(120, Function() CStr(Scalar("SELECT TOP 1 DBLastUpd FROM DBverTBL ORDER BY DBVid")) = "789"))
                               Pump(300, Function() Errors.Any())
                           End Sub)
            Assert.Equal("1265", Scalar("SELECT TOP 1 DBVer FROM DBverTBL ORDER BY DBVid"))
            Assert.Equal("Updated", Scalar("SELECT TOP 1 DBUpdStatus FROM DBverTBL ORDER BY DBVid"))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM DataEntryUpd WHERE UpdName = 'TransactionUpdV2'")))
        Finally
            If Application.OpenForms.OfType(Of Update2Frm)().Any() Then forms.Update2Frm.Close()
            If Application.OpenForms.OfType(Of UpdateDB)().Any() Then forms.UpdateDB.Close()
            Scalar("UPDATE DBverTBL SET DBVer = @p0, DBLastUpd = @p1, DBUpdStatus = @p2, UpdatingNumber = @p3", old.ToArray())
        End Try
    End Sub

    ' Settings > Application Settings, the General tab's Save where the auto backup and item list
    ' settings files can't be written (a folder of each name stands in its place): both are
    ' skipped and the company row is still saved.
    <Fact>
    Public Sub ApplicationSettingsSavesWhenItsSettingsFilesCannotBeWritten()
        KeepingSettingsFiles(Sub()
                                 Dim main = OpenMain()
                                 main.ApplicationSettingsToolStripMenuItem.PerformClick()
                                 Dim frm = Global.DordaFen.My.MyProject.Forms.ApplicationSettingsFrm
                                 Pump(2, Function() frm.Visible)
                                 Dim id = CType(frm.CompanyTBLBindingSource.Current, DataRowView)("ComID")
                                 Dim before = Scalar("SELECT ComDesimalPls FROM CompanyTBL WHERE ComID = @p0", id)
                                 Dim dir = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
                                 Dim folders = {"AutoBackup.dll", "ManageItemList.dll"}.Select(Function(f) IO.Path.Combine(dir, f)).ToArray()
                                 Try
                                     frm.CmbDesimal.SelectedItem = "00"
                                     frm.TabControl1.SelectedTab = frm.TabPage3
                                     Pump(0.3)
                                     For Each f In folders
                                         IO.File.Delete(f)
                                         IO.Directory.CreateDirectory(f)
                                     Next
                                     WithoutRestart(Sub() Record.Exception(Sub() frm.Button19.PerformClick()))
                                     Assert.Equal("n2", Scalar("SELECT ComDesimalPls FROM CompanyTBL WHERE ComID = @p0", id))
                                 Finally
                                     For Each f In folders.Where(Function(x) IO.Directory.Exists(x))
                                         IO.Directory.Delete(f)
                                     Next
                                     Scalar("UPDATE CompanyTBL SET ComDesimalPls = @p0 WHERE ComID = @p1", before, id)
                                     frm.Close()
                                 End Try
                             End Sub)
    End Sub
End Class
