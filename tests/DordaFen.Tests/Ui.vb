' Drives the program's windows from a test: pumps the message loop, and answers the program's
' message boxes (modal on Mono too) by closing them, keeping their texts for the test to check.
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    ' Exceptions thrown by the program's handlers while the loop runs (Mono raises a timer tick's
    ' exception out of DoEvents; the program's own message loop would report it and go on).
    Public ReadOnly Errors As New List(Of Exception)
    Private WithEvents catcher As Timer

    ' Starts answering message boxes; each box is closed with its default button.
    Public Sub CatchMessages()
        Messages.Clear()
        Errors.Clear()
        If catcher Is Nothing Then catcher = New Timer() With {.Interval = 50}
        catcher.Start()
    End Sub

    Private Sub catcher_Tick(sender As Object, e As EventArgs) Handles catcher.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(CStr(field.GetValue(box)))
            box.Close()
        Next
    End Sub

    ' Answers the program's questions with Yes while in use, as a user does (a box without Yes is
    ' closed); the catcher, which closes boxes with their default button, is paused meanwhile.
    Public Function AnswerYes() As IDisposable
        catcher.Stop()
        Dim t As New Timer() With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                   Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                   Dim yes = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                   If yes IsNot Nothing Then yes.PerformClick() Else box.Close()
                               Next
                           End Sub
        AddHandler t.Disposed, Sub() catcher.Start()
        t.Start()
        Return t
    End Function
    ' Types into a control as a user does and leaves the field: the text goes into the control and its
    ' bindings write it to the data source (on Mono, ContainerControl.Validate does not do it for them).
    Public Sub Type(box As Control, text As String)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    ' Runs the message loop for the given time, or until the condition holds.
    Public Function Pump(seconds As Double, Optional until As Func(Of Boolean) = Nothing) As Boolean
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < stopAt
            Try
                Application.DoEvents()
            Catch ex As Exception
                Errors.Add(ex)
            End Try
            If until IsNot Nothing AndAlso until() Then Return True
            Threading.Thread.Sleep(10)
        End While
        Return until IsNot Nothing AndAlso until()
    End Function
End Module
