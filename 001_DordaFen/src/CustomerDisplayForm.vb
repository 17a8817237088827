' Mirrors the sales lines being entered on MainTransaction2 onto a customer-facing screen, and
' shows a slideshow when no sale is in progress. On load, when MainTransaction2's line choice is
' "Screen 1" or "Screen 2", the form points its table adapter at the connection string held on
' MdiMainFrm. It also loads an optional logo, lists the files in a slideshow folder beside the
' executable and starts the timers. On each tick, Timer1 rebuilds the local grid from
' MainTransaction2's grid and picks which panel to show, while Timer2 steps through the listed
' images.
Imports System.IO

Public Class CustomerDisplayForm
    ''' <summary>
    ''' Validate commits the cell being edited and EndEdit pushes it into the data set before
    ''' UpdateAll writes the changed tables, so the last edit is not lost.
    ''' </summary>
    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub CustomerDisplayForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Alph As String
        BillingPnl.Dock = DockStyle.Fill

        ' The decimal setting text from MdiMainFrm is used as a .NET format string for column 3;
        ' for example, "N2" would show 12.5 as 12.50.
        Alph = MdiMainFrm.ComDesimalPlsTextBox.Text
        TransactionsTBLDataGridView.Columns(3).DefaultCellStyle.Format = Alph

        ' The rest of the load, including starting both timers, runs only when a second-screen
        ' option is selected.
        If MainTransaction2.LineCombo.Text = "Screen 1" Or MainTransaction2.LineCombo.Text = "Screen 2" Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text


            Dim logoPath As String
            ' Any failure while reading the logo is swallowed, so the display still opens without
            ' it.
            Try
                logoPath = Path.Combine(Application.StartupPath, "SecondScreenLogo.jpg")
                If File.Exists(logoPath) Then
                    PictureBox1.Image = Image.FromFile(logoPath)
                    PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
                End If
            Catch
            End Try

            Dim slideFolder As String = Path.Combine(Application.StartupPath, "Second_Display_SlideShow")
            ' The folder is created on first run so that GetFiles below has a directory to read.
            If Not Directory.Exists(slideFolder) Then
                Directory.CreateDirectory(slideFolder)
            End If

            ListBox1.Items.Clear()
            For Each slideFile As String In Directory.GetFiles(slideFolder)
                ListBox1.Items.Add(Path.GetFileName(slideFile))
            Next

            ' The slideshow timer starts only when at least one file exists. Because index 0 is
            ' preselected, the first tick moves to index 1, or stays on 0 when there is a single
            ' file.
            If ListBox1.Items.Count > 0 Then
                ListBox1.SelectedIndex = 0
                Timer2.Start()
            End If

            Timer1.Start()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If (MainTransaction2.LineCombo.Text = "Screen 1" Or MainTransaction2.LineCombo.Text = "Screen 2") And MainTransaction2.Visible = True Then

            ' Lines are mirrored only when the main grid has rows, the current voucher row's
            ' column 1 is "Sales", and Alter is unchecked.
            If MainTransaction2.TransactionsTBLDataGridView.RowCount <> "0" And MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" And MainTransaction2.Alter.Checked = False Then

                SlideShowPNL.Visible = False
                BillingPnl.Visible = True
                BillingPnl.Dock = DockStyle.Fill

                With MainTransaction2.TransactionsTBLDataGridView
                    Dim i As Integer
                    With TransactionsTBLBindingSource
                        With TransactionsTBLDataGridView
                            ' Rows are removed from the end backwards so that each removal does
                            ' not shift indexes not yet visited. The new-row placeholder cannot be
                            ' removed, so it is skipped.
                            For i = .Rows.Count - 1 To 0 Step -1
                                If Not .Rows(i).IsNewRow Then .Rows.RemoveAt(i)
                            Next
                        End With
                    End With

                    Dim cnt As Integer = .RowCount - 1

                    ' Loop through the rows and display values.
                    For i = 0 To cnt
                        With .Rows(i)
                            If Not .IsNewRow Then
                                ' AddNew makes the added row current, so CurrentRow below receives
                                ' source columns 14, 15, 28 and 49 as local columns 0 to 3.
                                Me.TransactionsTBLBindingSource.AddNew()
                                With TransactionsTBLDataGridView.CurrentRow

                                    .Cells(0).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value
                                    .Cells(1).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(15).Value

                                    .Cells(2).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(28).Value

                                    .Cells(3).Value = MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(49).Value

                                End With


                            End If
                        End With
                    Next
                End With

            End If

            ' For an empty sale, the slideshow is shown if any images were found, otherwise the
            ' empty billing panel is shown, and the local grid is cleared either way.
            If MainTransaction2.TransactionsTBLDataGridView.RowCount = "0" Then
                If ListBox1.Items.Count > 0 Then
                    BillingPnl.Visible = False
                    SlideShowPNL.Dock = DockStyle.Fill
                    SlideShowPNL.Visible = True
                Else
                    SlideShowPNL.Visible = False
                    BillingPnl.Visible = True
                    BillingPnl.Dock = DockStyle.Fill
                End If

                With TransactionsTBLDataGridView
                    Dim i As Integer
                    For i = .Rows.Count - 1 To 0 Step -1
                        If Not .Rows(i).IsNewRow Then .Rows.RemoveAt(i)
                    Next
                End With
            End If

            ' The total is refreshed on every tick while the screen option applies and
            ' MainTransaction2 is visible.
            Label1.Text = "Total : " + MainTransaction2.BillAmountNet.Text


        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If (MainTransaction2.LineCombo.Text = "Screen 1" Or MainTransaction2.LineCombo.Text = "Screen 2") And MainTransaction2.Visible = True Then

            If ListBox1.Items.Count = 0 Then Exit Sub

            ' The index wraps to the first image after the last one; with 3 files it runs 1, 2, 0,
            ' 1.
            If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
                ListBox1.SelectedIndex += 1
            Else
                ListBox1.SelectedIndex = 0
            End If

            Dim selectedImage As String = ListBox1.SelectedItem.ToString()
            Dim imagePath As String = Path.Combine(Application.StartupPath, "Second_Display_SlideShow", selectedImage)

            If File.Exists(imagePath) Then
                ' The previous image is disposed only after the new one is assigned, which
                ' releases the file lock and memory that Image.FromFile holds.
                Dim oldImage As Image = SlideShowPic.Image
                SlideShowPic.Image = Image.FromFile(imagePath)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If

        End If


    End Sub

    Private Sub CustomerDisplayForm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Timer1.Stop()

    End Sub

    Private Sub SlideShowPic_Click(sender As Object, e As EventArgs) Handles SlideShowPic.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
