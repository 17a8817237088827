' Keeps a cash-count grid in step as quantities are typed. Each quantity box's TextChanged handler
' multiplies its row's currency value by the count and writes the row total. It then resums all
' thirteen row totals into Total and copies that sum into either the opening or the closing cash
' box. Every figure is formatted with the specifier typed into ComDesimalPlsTextBox on MdiMainFrm,
' which is read again on each call. Commas are stripped after formatting because the sums are
' rebuilt with Val, which stops at the first comma.
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports System.Drawing.Drawing2D
Partial Public Class ZReportPOS
    Inherits System.Windows.Forms.Form

#Region "Qty"
    ''' <summary>
    ''' Runs on every change to Qty03, including each keystroke and any assignment from code. Val
    ''' reads the leading number and yields 0 for empty or non-numeric text, so clearing the box
    ''' sets the row total to zero without raising an error.
    ''' </summary>
    Private Sub Qty03_TextChanged(sender As Object, e As EventArgs) Handles Qty03.TextChanged
        ' Example: Currency03 holding 50 and Qty03 holding 3 gives 150, which the implicit
        ' Double-to-String conversion writes as "150".
        Total03.Text = Val(Currency03.Text) * (Val(Qty03.Text))
        ' The format item is built from the user-chosen specifier text, so "N2" gives "{0:N2}". A
        ' specifier that Double formatting rejects, or one containing a brace, makes String.Format
        ' throw inside this handler.
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' CDbl turns the text just written back into a Double so the specifier is applied. A
        ' String argument would not be affected by a numeric format.
        Total03.Text = String.Format(strNum, CDbl(Total03.Text))
        ' Grouping separators are removed so later Val calls read the full amount. With "N2", 1500
        ' formats as "1,500.00" and Val of that is 1, but after the replace it is 1500.
        Total03.Text = Total03.Text.Replace(",", "")

        ' The grand total is recomputed from all thirteen row boxes rather than adjusted by a
        ' difference. It therefore includes the row just written above, which is why the row total
        ' must be updated first.
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)

        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Reformatting through CDbl restores the decimals the plain sum drops. For example, 150 +
        ' 20.5 written as "170.5" becomes "170.50" under "N2".
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        ' Opening takes precedence. The count goes to the opening cash box whenever its label
        ' shows anything other than "Save", and to the closing box only when the opening label
        ' reads "Save" and the closing one does not. If both read "Save", neither box changes and
        ' only Total is updated.
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ' Val drops the trailing zeros that formatting added, so "170.50" becomes "170.5"
            ' here, and the next two lines format it again.
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ' Same copy-then-reformat sequence as the opening branch, applied to the closing cash
            ' box.
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 04 follows the same sequence as row 03. Each row handler is a separate copy, so a change
    ''' to the formatting or to the target-box rule has to be repeated in every one of them.
    ''' </summary>
    Private Sub Qty04_TextChanged(sender As Object, e As EventArgs) Handles Qty04.TextChanged
        Total04.Text = Val(Currency04.Text) * (Val(Qty04.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total04.Text = String.Format(strNum, CDbl(Total04.Text))
        Total04.Text = Total04.Text.Replace(",", "")
        ' Summing every row here, not just row 04, keeps Total correct whatever order the
        ' quantities were edited in.
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 05 handler. An entry such as "2 notes" still counts as 2, because Val stops at the first
    ''' character it cannot read.
    ''' </summary>
    Private Sub Qty05_TextChanged(sender As Object, e As EventArgs) Handles Qty05.TextChanged
        ' A count like "-1" passes through Val as a negative number, so the row total and Total
        ' can go below zero.
        Total05.Text = Val(Currency05.Text) * (Val(Qty05.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total05.Text = String.Format(strNum, CDbl(Total05.Text))
        Total05.Text = Total05.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 06 handler; its input is treated the same way as the rows above.
    ''' </summary>
    Private Sub Qty06_TextChanged(sender As Object, e As EventArgs) Handles Qty06.TextChanged
        ' A decimal count is not rounded, and Val accepts only a period as the decimal point:
        ' "2.5" times a Currency06 of 10 gives 25.
        Total06.Text = Val(Currency06.Text) * (Val(Qty06.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total06.Text = String.Format(strNum, CDbl(Total06.Text))
        Total06.Text = Total06.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 07 handler. Because Total is rebuilt from the row text boxes, a row left empty
    ''' contributes 0 through Val rather than stopping the sum.
    ''' </summary>
    Private Sub Qty07_TextChanged(sender As Object, e As EventArgs) Handles Qty07.TextChanged
        Total07.Text = Val(Currency07.Text) * (Val(Qty07.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total07.Text = String.Format(strNum, CDbl(Total07.Text))
        Total07.Text = Total07.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 08 handler. Total08 is written before the grand-total line reads it, so the sum reflects
    ''' this keystroke.
    ''' </summary>
    Private Sub Qty08_TextChanged(sender As Object, e As EventArgs) Handles Qty08.TextChanged
        Total08.Text = Val(Currency08.Text) * (Val(Qty08.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' If Currency08 holds 0.5 and Qty08 holds 7, the product 3.5 is written as "3.5" and then
        ' formatted, reading "3.50" under "N2".
        Total08.Text = String.Format(strNum, CDbl(Total08.Text))
        Total08.Text = Total08.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 09 handler. Every keystroke redoes the full recomputation of Total and, through the
    ''' label test, replaces whatever text the selected opening or closing cash box held.
    ''' </summary>
    Private Sub Qty09_TextChanged(sender As Object, e As EventArgs) Handles Qty09.TextChanged
        Total09.Text = Val(Currency09.Text) * (Val(Qty09.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total09.Text = String.Format(strNum, CDbl(Total09.Text))
        Total09.Text = Total09.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 10 handler. The specifier is read fresh on each call, so a change to
    ''' ComDesimalPlsTextBox reformats a row only when that row's quantity changes again.
    ''' </summary>
    Private Sub Qty10_TextChanged(sender As Object, e As EventArgs) Handles Qty10.TextChanged
        Total10.Text = Val(Currency10.Text) * (Val(Qty10.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total10.Text = String.Format(strNum, CDbl(Total10.Text))
        Total10.Text = Total10.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
    ''' <summary>
    ''' Row 11 handler. Total01, Total02, Total12 and Total13 are summed here but written by no
    ''' handler in this region, so the sum takes their current text as it stands.
    ''' </summary>
    Private Sub Qty11_TextChanged(sender As Object, e As EventArgs) Handles Qty11.TextChanged
        ' With Currency11 at 0.25 and Qty11 at 40, the product is 10, written as "10" and then
        ' formatted, for example "10.00" under "N2".
        Total11.Text = Val(Currency11.Text) * (Val(Qty11.Text))
        Dim strNum As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total11.Text = String.Format(strNum, CDbl(Total11.Text))
        Total11.Text = Total11.Text.Replace(",", "")
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) +
        Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)
        Dim strNT As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Total.Text = String.Format(strNT, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")
        ' Only one cash box is updated per change, chosen by the same label test as in the other
        ' rows.
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)
            Dim strZO As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZOpeningCashTextBox.Text = String.Format(strZO, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")
        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)
            Dim strZC As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            ZClosingCashTextBox.Text = String.Format(strZC, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")
        End If
    End Sub
#End Region

End Class
