' Win32 structures for the EM_FORMATRANGE message, with which InvQuickPrintFrm and
' KOT_OrderTaking draw a RichTextBox onto a printer page (rectangles in twips).

<Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)>
Friend Structure RECT
    Public Left As Integer
    Public Top As Integer
    Public Right As Integer
    Public Bottom As Integer
End Structure

<Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)>
Friend Structure CHARRANGE
    Public cpMin As Integer
    Public cpMax As Integer
End Structure

<Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)>
Friend Structure FORMATRANGE
    Public hdc As IntPtr
    Public hdcTarget As IntPtr
    Public rc As RECT
    Public rcPage As RECT
    Public chrg As CHARRANGE
End Structure
