' Opens voucher-entry forms from the main window's menu items. Each sales, purchase, quotation,
' note and job-card handler reuses one MainTransaction2 form and only changes its title text.
' Before opening, it first enforces a tender/shift gate and then a one-open-voucher rule. The
' first check can send the user to ZReportPOS instead of opening anything. The window layout
' depends on the Uinterface text and on whether MenuStrip1 is visible. The Journal and Contra
' handlers share Journalfrm3 in the same way, but skip the gate and the layout choice.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports QRCoder
Imports System.Net.Mail


Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    ''' <summary>
    ''' Opens the shared MainTransaction2 as a Sales Return voucher. The tender/shift gate runs
    ''' before the open-voucher check. So when CompolsoryTenderTxt is "Allow" and ShiftTXT is empty,
    ''' the user is sent to ZReportPOS even if a voucher is already open.
    ''' </summary>
    Private Sub SalesReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReturnToolStripMenuItem.Click
        ' VB's And does not short-circuit, so all three reads happen on every click. The
        ' ZReportPOS.Visible test keeps ShowDialog from being called on a form that is already on
        ' screen, which WinForms rejects.
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ' ShowDialog blocks until ZReportPOS closes, and Exit Sub then returns without opening
            ' the voucher. The user has to click the menu item again afterwards.
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' All voucher kinds in these handlers share the one MainTransaction2 form. A visible form
        ' therefore blocks opening any other kind too, not just another Sales Return.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        ' "DordaFen ERP" or an empty value selects a sized MDI child, and any other value opens
        ' the form maximized.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            ' With the menu strip shown, the child is sized from the whole frame rather than the
            ' MDI client area. Example: a 1366 x 768 frame gives a 1291 x 643 child, centred.
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Return"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                ' CollapseSidebarForTransaction is called before the client size is read below, so
                ' the size taken is the one after that call.
                CollapseSidebarForTransaction()
                ' Single throws unless Controls holds exactly one MdiClient, which is what a form
                ' with IsMdiContainer set provides.
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                ' These three panels are hidden only on this path. The menu-strip and maximized
                ' paths leave their visibility as it already is.
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                ' The size comes from the MdiClient's ClientSize, not the frame, so together with
                ' the (0, 0) location below the child covers the MDI area exactly.
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                ' Manual is what makes the Location below apply. Under CenterScreen the form would
                ' be placed by centring instead.
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Return"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            ' This path assigns no MdiParent, so the form keeps whatever parent earlier code gave
            ' it. It is maximized instead of sized.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            ' The title is written after Show on every path. It is the only value in this handler
            ' that differs between voucher kinds.
            MainTransaction2.TittleHead.Text = "Sales Return"

            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Sales Return handler, with the title "Local Purchase". The guards and the
    ''' three layout paths are repeated line for line in every MainTransaction2 handler, so a layout
    ''' change has to be made in each of them.
    ''' </summary>
    Private Sub LocalPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LocalPurchaseToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' Shares the same MainTransaction2 form, so an open Sales Return, Quotation or any other
        ' kind blocks this one as well.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                ' Same frame-relative sizing: 75 pixels narrower and 125 pixels shorter than the
                ' main window.
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Local Purchase"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                ' Fills the MDI client area after the sidebar call above, matching the Sales
                ' Return path.
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Local Purchase"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            ' Maximized without an MdiParent assignment, as in the other handlers.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Local Purchase"

            Me.Cursor = Cursors.Default

        End If

    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as a Purchase Return voucher through the same gate, open-voucher
    ''' check and layout choice.
    ''' </summary>
    Private Sub PurchaseReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' Reuse rule again: one MainTransaction2 means one open voucher of any of these kinds at a
        ' time.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                ' Single requires exactly one MdiClient among the frame's controls, as in the
                ' other sidebar paths.
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            ' The title is set after Show, so it is written last, after the form is already on
            ' screen.
            MainTransaction2.TittleHead.Text = "Purchase Return"

            Me.Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Empty handler: clicking this item opens nothing and runs no guard.
    ''' </summary>
    Private Sub ReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens Journalfrm3 as a Journal voucher. It has no tender/shift gate and no layout choice, so
    ''' the form is shown at whatever size and position it already has.
    ''' </summary>
    Private Sub JournalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalToolStripMenuItem.Click

        ' Journal and Contra share Journalfrm3, so either one being visible blocks the other.
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        ' TransaMade is not set here, so it keeps whatever value Journalfrm3 currently holds.
        Journalfrm3.TittleHead.Text = "Journal"

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Contra opens the same Journalfrm3 form as Journal, with a different title and a TransaMade
    ''' value.
    ''' </summary>
    Private Sub ContraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContraToolStripMenuItem.Click

        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = Me
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Contra"
        ' TransaMade is the field besides the title that sets Contra apart from Journal. Like the
        ' title, it is written after Show.
        Journalfrm3.TransaMade.Text = "ContraCash"
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Empty handler: clicking this item does nothing.
    ''' </summary>
    Private Sub OpeningBalanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningBalanceToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as a Quotation through the same gate, single-voucher check and
    ''' Uinterface/MenuStrip1 layout choice as the other MainTransaction2 handlers.
    ''' </summary>
    Private Sub QuotationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotationToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                ' Frame-relative sizing for the menu-strip layout; a 1024 x 768 frame gives a 949
                ' x 643 child.
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                ' Throws unless there is exactly one MdiClient, as on the other sidebar paths.
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Quotation"

            Me.Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as a Delivery Note. Only the title differs from the other handlers in
    ''' this file.
    ''' </summary>
    Private Sub DeliveryNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliveryNoteToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' A visible MainTransaction2 of any kind stops this handler before any layout change.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                ' The client size is read after the sidebar call, so the child covers the area
                ' that remains.
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Delivery Note"

            Me.Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as a Receipt Note with the same guards and layout paths.
    ''' </summary>
    Private Sub ReceiptNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        ' An empty Uinterface is treated like "DordaFen ERP", so both get the MDI-child layouts.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            ' Any other Uinterface value maximizes the form without assigning an MdiParent.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Receipt Note"

            Me.Cursor = Cursors.Default

        End If
    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as a Job Card with the same gate, open-voucher check and layout
    ''' paths.
    ''' </summary>
    Private Sub JobCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobCardToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        ' The same Uinterface test picks between the MDI-child layouts and the maximized form.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            If MenuStrip1.Visible Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"

                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim client As MdiClient = Controls.OfType(Of MdiClient)().Single()
                ' Set the transaction window size to fill the MDI client area
                MainTransaction2.MdiParent = Me
                ' Panels are hidden only in the sidebar layout; the other two paths leave them as
                ' they are.
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = client.ClientSize.Width
                MainTransaction2.Height = client.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"

                Me.Cursor = Cursors.Default
            End If
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            ' The title is set last and is the only value that marks this form as a Job Card.
            MainTransaction2.TittleHead.Text = "Job Card"

            Me.Cursor = Cursors.Default

        End If
    End Sub
End Class
End Namespace
