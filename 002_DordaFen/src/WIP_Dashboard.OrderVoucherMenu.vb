' Handles the dashboard's voucher menu. Each of the ten click handlers opens the shared
' MainTransaction2 form for a different voucher kind, and they differ only in the heading text
' they write. Every handler first checks the main frame's tender and shift fields, and when that
' check matches it shows ZReportPOS modally instead of opening a voucher. Otherwise it refuses
' while MainTransaction2 is already visible. It then shows the voucher either as an MDI child
' sized from MdiMainFrm or as a maximized window, depending on MdiMainFrm.Uinterface. After
' showing, it copies the heading and this dashboard's WIPLabel text into the voucher and enables
' Timer1, so any change to that sequence has to be made in all ten handlers alike.
Namespace Global.DordaFen
Partial Public Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens MainTransaction2 as a Purchase Return voucher. The nine handlers below repeat this
    ''' body with only the heading string changed, so the notes here apply to them as well.
    ''' </summary>
    Private Sub PurchaseReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        ' ZReportPOS is shown only when tendering is "Allow", ShiftTXT is empty and ZReportPOS is
        ' not already visible. For example, "Allow" with an empty ShiftTXT and a hidden ZReportPOS
        ' takes this branch. VB's And does not short-circuit, so all three values are read on
        ' every click.
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ' ShowDialog blocks until ZReportPOS closes, and nothing after it runs in this
            ' handler. The voucher is therefore not opened, and the user must click the menu item
            ' again.
            ZReportPOS.ShowDialog()

        Else
            ' All ten handlers use this one MainTransaction2 form, so a second voucher cannot open
            ' while one is showing, even of a different kind. The early exit leaves the cursor,
            ' the window size and Timer1 untouched.
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If


            ' An empty Uinterface is handled the same as "DordaFen ERP": the voucher opens inside
            ' the main frame at a fixed margin. Any other value gives a maximized window instead.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                ' The wait cursor is set on the dashboard, not on the voucher, and it is restored
                ' only after both labels are written.
                Me.Cursor = Cursors.WaitCursor
                ' As an MDI child, the voucher stays inside MdiMainFrm's client area rather than
                ' becoming a separate top-level window.
                MainTransaction2.MdiParent = MdiMainFrm
                ' The size is taken from the main frame's outer size. A 1366 by 768 frame gives a
                ' voucher of 1291 by 643.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                ' StartPosition is set before Show because it is read when the form is first
                ' shown.
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                ' Show is modeless and returns at once. On the first show, MainTransaction2's Load
                ' runs inside this call, before the heading and project reference below are
                ' written, so code in Load sees their earlier values.
                MainTransaction2.Show()
                ' This heading string is the only value that differs from one handler to the next.
                MainTransaction2.TittleHead.Text = "Purchase Return"
                ' The voucher receives the same project reference text that this dashboard's
                ' WIPLabel currently shows.
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                ' Timer1 belongs to this dashboard and is enabled only after the voucher has been
                ' shown and labeled.
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                ' This branch sets neither MdiParent nor size, so the voucher keeps whatever
                ' MdiParent it already had. WindowState is set before Show, so the window opens
                ' maximized rather than resizing afterwards.
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow as the Purchase Return handler, with the heading "Sales Order".
    ''' </summary>
    Private Sub SalesOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesOrderToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else


            ' This check comes after the ZReportPOS gate, so ZReportPOS is still shown when the
            ' gate matches, even while a voucher is open.
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                ' A 1920 by 1080 frame gives a voucher of 1845 by 955, a 75 by 125 margin around
                ' it.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Order"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                ' A voucher already open as an MDI child from the other branch keeps that parent
                ' when it is maximized here.
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Order"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Quotation".
    ''' </summary>
    Private Sub QuotationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotationToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            ' Any Uinterface value other than exactly "DordaFen ERP" or empty, such as "DordaFen
            ' ERP " with a trailing space, takes the maximized branch.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The heading is written after Show, so the form briefly appears with the heading
                ' left from its last use.
                MainTransaction2.TittleHead.Text = "Quotation"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Purchase Order".
    ''' </summary>
    Private Sub PurchaseOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                ' Width and height are recomputed on every open, so a voucher opened after the
                ' main frame is resized takes the new size.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Order"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Order"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Receipt Note".
    ''' </summary>
    Private Sub ReceiptNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptNoteToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                ' Timer1 is enabled only on the paths that actually show the voucher, so a blocked
                ' open never starts it.
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Delivery Note".
    ''' </summary>
    Private Sub DeliveryNoteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeliveryNoteToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            If MainTransaction2.Visible = True Then
                ' The message appears whenever the voucher is visible, in either window mode,
                ' because only the Visible flag is tested.
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Proforma Invoice".
    ''' </summary>
    Private Sub ProformaInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProformaInvoiceToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Proforma Invoice"
                ' If WIPLabel is empty, the voucher's ProjectRefLbl is cleared, replacing any
                ' value left from an earlier open.
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Proforma Invoice"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Production".
    ''' </summary>
    Private Sub ProductionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductionToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Production"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Production"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Job Card".
    ''' </summary>
    Private Sub JobCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobCardToolStripMenuItem.Click

        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else
            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                ' The cursor change is bracketed around Show, so a slow first load of
                ' MainTransaction2 shows the wait cursor on the dashboard.
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow with the heading "Stock Transfer", the last of the ten voucher kinds.
    ''' </summary>
    Private Sub StockTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferToolStripMenuItem.Click
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()

        Else

            If MainTransaction2.Visible = True Then
                MsgBox("Please Close The Opened Voucher.")
                Exit Sub
            End If

            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Transfer"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            Else
                Me.Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                ' Show comes before the heading and project reference here too, so both branches
                ' write the labels in the same order.
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Transfer"
                MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text
                Me.Cursor = Cursors.Default
                Timer1.Enabled = True
            End If
        End If
    End Sub

End Class
End Namespace
