' Reacts to edits of the paid amount by recomputing the balance, echoing the totals to a serial
' pole display and reformatting the balance with the company's decimal setting. The display layout
' follows LineCombo: two lines holding the total with the payment account, then paid and balance,
' each cut to 19 characters; otherwise one line of the net bill cut to 8 characters. Each change
' opens, writes to and closes its own serial port. The file also pops up the menu and opens the
' kitchen order print form.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Threading

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    Private Sub MOPPaidAmtTxt_TextChanged(sender As Object, e As EventArgs) Handles MOPPaidAmtTxt.TextChanged
        ' Val reads only the leading numeric part, and an empty box counts as 0; for example, a
        ' bill of 150 and a payment of 200 give -50.
        MOPBalAmtTxt.Text = Val(MOPBillAmtTxt.Text) - Val(MOPPaidAmtTxt.Text)
        If LineCombo.Text = "Two Lines" Then
            ' If the port cannot be created, control jumps to L2; if it cannot be opened or cleared,
            ' control jumps to L1, skipping both display lines but still closing the port.
            On Error GoTo L2
            Dim sp As New IO.Ports.SerialPort(PortCombo.Text, BndrateCombo.Text, IO.Ports.Parity.None, DataBitsCombo.Text, IO.Ports.StopBits.One)
            On Error GoTo L1
            sp.Open()
            ' Sends ASCII form feed (character 12) ahead of the new text.
            sp.Write(Convert.ToString(Chr(12)))
            ' If building or writing the first line fails, control resumes at L0, so the paid and
            ' balance line is still attempted.
            On Error GoTo L0
            Dim text As String = "Total :" & BillAmountNet.Text & " " & MOPCashAccCombo.Text
            Dim modlen As String = Len(text)
            ' Keeps at most 19 characters; for example, "Total :1250.00 Cash" is exactly 19 long
            ' and takes the else branch unchanged.
            If (Val(modlen) < 19) Then
                Dim LeftTopTwo As String
                LeftTopTwo = text.Substring(0, Val(modlen))
                sp.WriteLine(LeftTopTwo)
            Else
                Dim LeftTopTwo As String
                LeftTopTwo = text.Substring(0, 19)
                sp.WriteLine(LeftTopTwo)
            End If
L0:
            ' Clears the active error, so the next handler can take effect.
            On Error GoTo -1
            On Error GoTo L1
            Dim Rplaced As String = (MOPPaidAmtTxt.Text)
            Dim Bplaced As String = (MOPBalAmtTxt.Text)
            Dim Pbplaced As String = "P:" & Rplaced & " , B:" & Bplaced
            Dim modlen1 As String = Len(Pbplaced)
            If (Val(modlen1) < 19) Then
                Dim LeftTopTwo As String
                LeftTopTwo = Pbplaced.Substring(0, Val(modlen1))
                ' The leading carriage return returns to the start of the line before the second
                ' text.
                sp.WriteLine(vbCr & LeftTopTwo)
            Else
                Dim LeftTopTwo As String
                LeftTopTwo = Pbplaced.Substring(0, 19)
                sp.WriteLine(vbCr & LeftTopTwo)
            End If
L1:

            sp.Close()
            sp.Dispose()
            sp = Nothing
L2:
        Else
            ' An error creating the port jumps to L3; any later error jumps to L4, so the port is closed.
            On Error GoTo L3
            Dim sp As New IO.Ports.SerialPort(PortCombo.Text, BndrateCombo.Text, IO.Ports.Parity.None, DataBitsCombo.Text, IO.Ports.StopBits.One)
            On Error GoTo L4
            sp.Open()
            sp.Write(Convert.ToString(Chr(12)))
            Dim text As String = BillAmountNet.Text
            Dim modlen As String = Len(text)
            ' Single-line mode shows at most 8 characters of the net bill.
            If (Val(modlen) < 8) Then
                Dim LeftTopTwo As String
                LeftTopTwo = text.Substring(0, Val(modlen))
                sp.WriteLine(LeftTopTwo)
            Else
                Dim LeftTopTwo As String
                LeftTopTwo = text.Substring(0, 8)
                sp.WriteLine(LeftTopTwo)
            End If
L4:
            sp.Close()
            sp.Dispose()
            sp = Nothing
L3:
        End If
        ' Builds a format such as "{0:N2}" from the main form's setting; stripping commas
        ' afterwards turns 1234.5 into "1234.50", not "1,234.50".
        Dim CDF As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        MOPBalAmtTxt.Text = String.Format(CDF, CDbl(MOPBalAmtTxt.Text))
        MOPBalAmtTxt.Text = MOPBalAmtTxt.Text.Replace(",", String.Empty)

    End Sub
    Private Sub ImportingBtn_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub MenuBtn_Click(sender As Object, e As EventArgs) Handles MenuBtn.Click
        ' Opens the menu at the pointer's current screen position.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Function Multi_KOT() As String
        If MdiMainFrm.CompKOTTextBox.Text <> "KOT v2" Then
            If KOTChk.Checked = True Then
                ' Takes the voucher name from the third cell of the selected settings row.
                KOTPrint.VcNameTxt.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(2).Value
                KOTPrint.VoucherNumberTxt.Text = VcNoTxt.Text
                KOTPrint.Timer1.Enabled = True
                KOTPrint.PictureBox1.Visible = True
                KOTPrint.Show()
                KOTPrint.TopMost = True
            End If
        End If
    End Function
End Class
