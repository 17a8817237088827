' A Windows form partial class whose load handler points three table adapters at the main window's
' connection string, fills the typed dataset, and prepares the date pickers, search mode, an
' employee filter and the grid's column order before starting a timer. A custom title-bar drag
' moves the form. MouseDown records the pointer's offset in the drag, mousex and mousey fields,
' MouseMove applies that offset while drag is set, and MouseUp clears it and repaints.
Imports System
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports Microsoft.Reporting.WinForms
Imports System.Data.Common

Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSinSno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingGrandTotal As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingGroupLed2 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingUnderLed2 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingChqNo As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingProjectRef As DataGridViewTextBoxColumn
    Friend WithEvents LedTAXCatShortNo As DataGridViewTextBoxColumn
    Friend WithEvents LedSinEmployee As DataGridViewTextBoxColumn
    Friend WithEvents LedSinAct As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Though named like the text columns, this one is a check box column, so its cells show a
    ''' checked or unchecked state rather than text.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn159 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As DataGridViewTextBoxColumn
    Friend WithEvents SettledVoucher As DataGridViewTextBoxColumn
    Friend WithEvents SettledVoucherNo As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Paid, Partially and Delete are button columns, so every grid row shows a clickable button
    ''' under each of them.
    ''' </summary>
    Friend WithEvents Paid As DataGridViewButtonColumn
    Friend WithEvents Partially As DataGridViewButtonColumn
    Friend WithEvents Delete As DataGridViewButtonColumn

    Private Sub RecPayFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string is copied from the main window's text box before each Fill,
        ' because Fill opens the adapter's connection with whatever string it holds at that
        ' moment.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        LedgerHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        UsrPrmissTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)

        ' The dates are overwritten only when the main window's selector text is exactly "Login
        ' Date". Otherwise both pickers keep their default values.
        If MdiMainFrm.TrdtSelectTXT.Text = "Login Date" Then
            VCDate.Value = MdiMainFrm.TransactionsDate.Value
            PostingDate.Value = MdiMainFrm.TransactionsDate.Value
        End If
        ItemSearchModeComboBox.Text = "Search By Name"

        ' From here on, this binding source exposes only ledger rows whose LedLedgerType equals
        ' 'Employee'.
        LedgerHeadTblBindingSource2.Filter = "LedLedgerType = 'Employee'"

        ' Only the on-screen position changes. The column at Columns index 19 is shown at display
        ' position 6, but code that reads it by index still uses 19. A grid with fewer than 20
        ' columns makes this line throw.
        LedgerMainTBLDataGridView.Columns(19).DisplayIndex = 6
        Me.BackColor = Color.White
        ' Enabling the timer starts its Tick events once loading is complete.
        Timer1.Enabled = True
    End Sub
#Region "SHIFT FORM_MOUSE_MOVE"
    ''' <summary>
    ''' The code uses screen cursor coordinates, not e.Location. The title bar moves along with the
    ''' form, so coordinates relative to it would shift during the drag.
    ''' </summary>
    Private Sub TittleHead_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseMove
        ' The form moves only between MouseDown and MouseUp. Without this check, simply hovering
        ' over the title bar would move the form.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' This stores where the pointer grabbed the form. For example, with the cursor at X=500 and
    ''' Left=300, mousex becomes 200. If the cursor then moves to 650, MouseMove sets Left to 450,
    ''' so the grab point stays under the pointer.
    ''' </summary>
    Private Sub TittleHead_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Clearing drag stops further moves, and Refresh repaints the form at its final position.
    ''' </summary>
    Private Sub TittleHead_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
        Me.Refresh()
    End Sub
#End Region
End Class
