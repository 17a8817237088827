' Members of InvQuickPrintFrm that its code uses and that no file declares (types from their use), written in Visual Basic.
Partial Class InvQuickPrintFrm

    Friend WithEvents PrintBtn As System.Windows.Forms.Button
    Friend WithEvents PreviewBtn As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button

    ''' <summary>
    ''' Sends a window message to a control (user32); used with EM_FORMATRANGE to draw the
    ''' RichTextBox onto the printer page.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

End Class
