' A dialog that edits the page size, print dimensions and template name for whichever of three
' print screens is open: InvoiceFrm, InvoiceQPFrm or JournalPrintFrm. On load it lists the
' template files for that kind of document and copies in the screen's current values. On save it
' checks that every field is filled, writes the values back, sets the screen's page-size option to
' "Enable", starts its preview timer and closes. MoveLbl serves as a drag handle for moving the
' dialog.
Imports System.IO
Public Class INVPrintSettingsFrm
    ''' <summary>
    ''' True only between a MouseDown and MouseUp on MoveLbl; mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner for that drag.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab point under the cursor: with Left=100 and a press at X=130,
            ' mousex=30, so moving the cursor to X=200 sets Left=170.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True  'Sets drag to true
        mousex = Cursor.Position.X - Left  'Sets mousex
        mousey = Cursor.Position.Y - Top  'sets mousey
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub INVPrintSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If InvoiceFrm.Visible Then
            ComboBox2.Items.Clear()
            ' The folder is resolved against the current working directory, not the executable's
            ' folder, and GetFiles throws if it does not exist.
            Dim path As String = Environment.CurrentDirectory + "\Templates\Invoices"

            Dim list() As String = IO.Directory.GetFiles(path)
            For Each file As String In list
                ' Only names without extensions are listed, so two files that differ only by
                ' extension appear as duplicate entries.
                ComboBox2.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
            Next

            ' Starts the dialog from the invoice screen's current settings so saving unchanged
            ' values writes the same values back.
            PageSizeTemplateComboBox.Text = InvoiceFrm.PageSizeTemplateComboBox.Text
            PrintWidthTextBox.Text = InvoiceFrm.PrintWidthTextBox.Text
            PrintHeightTextBox.Text = InvoiceFrm.PrintHeightTextBox.Text
            ComboBox2.Text = InvoiceFrm.ComboBox2.Text
        End If

        If InvoiceQPFrm.Visible Then
            ComboBox2.Items.Clear()
            Dim path As String = Environment.CurrentDirectory + "\Templates\Invoices"

            Dim list() As String = IO.Directory.GetFiles(path)
            For Each file As String In list
                ComboBox2.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
            Next

            PageSizeTemplateComboBox.Text = InvoiceQPFrm.PageSizeTemplateComboBox.Text
            PrintWidthTextBox.Text = InvoiceQPFrm.PrintWidthTextBox.Text
            PrintHeightTextBox.Text = InvoiceQPFrm.PrintHeightTextBox.Text
            ComboBox2.Text = InvoiceQPFrm.ComboBox2.Text
        End If

        ' When an invoice screen is visible too, this block runs last and its values win.
        If JournalPrintFrm.Visible Then
            ComboBox2.Items.Clear()
            ' Journal printing lists voucher templates instead of invoice templates.
            Dim path As String = Environment.CurrentDirectory + "\Templates\Vouchers"

            Dim list() As String = IO.Directory.GetFiles(path)
            For Each file As String In list
                ComboBox2.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
            Next

            PageSizeTemplateComboBox.Text = JournalPrintFrm.PageSizeTemplateComboBox.Text
            PrintWidthTextBox.Text = JournalPrintFrm.PrintWidthTextBox.Text
            PrintHeightTextBox.Text = JournalPrintFrm.PrintHeightTextBox.Text
            ComboBox2.Text = JournalPrintFrm.ComboBox2.Text
        End If

    End Sub

    Private Sub savebttn_Click(sender As Object, e As EventArgs) Handles savebttn.Click
        ' Any blank field blocks saving; width and height are not checked to be numbers.
        If PageSizeTemplateComboBox.Text = "" Or PrintWidthTextBox.Text = "" Or PrintHeightTextBox.Text = "" Or ComboBox2.Text = "" Then
            MsgBox("Please fill completely")
        Else
            ' Me.Close does not leave this handler, so if more than one print screen is visible,
            ' each one receives the same values.
            If InvoiceFrm.Visible Then
                InvoiceFrm.PrintPageSizeComboBox.Text = "Enable"
                InvoiceFrm.PageSizeTemplateComboBox.Text = PageSizeTemplateComboBox.Text
                InvoiceFrm.PrintWidthTextBox.Text = PrintWidthTextBox.Text
                InvoiceFrm.PrintHeightTextBox.Text = PrintHeightTextBox.Text
                InvoiceFrm.ComboBox2.Text = ComboBox2.Text
                ' The preview timer is started only after all the fields above have been set.
                InvoiceFrm.previewtimer.Enabled = True
                Me.Close()
            End If
            If InvoiceQPFrm.Visible Then
                InvoiceQPFrm.PrintPageSizeComboBox.Text = "Enable"
                InvoiceQPFrm.PageSizeTemplateComboBox.Text = PageSizeTemplateComboBox.Text
                InvoiceQPFrm.PrintWidthTextBox.Text = PrintWidthTextBox.Text
                InvoiceQPFrm.PrintHeightTextBox.Text = PrintHeightTextBox.Text
                InvoiceQPFrm.ComboBox2.Text = ComboBox2.Text
                InvoiceQPFrm.previewtimer.Enabled = True
                Me.Close()
            End If

            If JournalPrintFrm.Visible Then
                JournalPrintFrm.PrintPageSizeComboBox.Text = "Enable"
                JournalPrintFrm.PageSizeTemplateComboBox.Text = PageSizeTemplateComboBox.Text
                JournalPrintFrm.PrintWidthTextBox.Text = PrintWidthTextBox.Text
                JournalPrintFrm.PrintHeightTextBox.Text = PrintHeightTextBox.Text
                JournalPrintFrm.ComboBox2.Text = ComboBox2.Text
                JournalPrintFrm.previewtimer.Enabled = True
                Me.Close()
            End If
        End If
    End Sub

    Private Sub PageSizeTemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PageSizeTemplateComboBox.SelectedIndexChanged
        ' Values are in inches; A5 is given as 8.27 wide by 5.83 high, which is landscape. Any
        ' other name leaves the boxes unchanged for manual entry.
        If PageSizeTemplateComboBox.Text = "A4" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "11.69"
        End If
        If PageSizeTemplateComboBox.Text = "Letter" Then
            PrintWidthTextBox.Text = "8.5"
            PrintHeightTextBox.Text = "11"
        End If
        If PageSizeTemplateComboBox.Text = "A5" Then
            PrintWidthTextBox.Text = "8.27"
            PrintHeightTextBox.Text = "5.83"
        End If
        If PageSizeTemplateComboBox.Text = "ThermalRoll" Then
            PrintWidthTextBox.Text = "3"
            PrintHeightTextBox.Text = "11"
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing anything back to the calling screen.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
