Imports System.Reflection

' Shows a dialog modally, as the example program does, runs the test's steps once it is on screen and
' answers each message box with the next of the given buttons, keeping the boxes' texts.
Friend Class FormDriver
    Public ReadOnly Messages As New List(Of String)
    Public ClosedItself As Boolean
    Private ReadOnly answers As Queue(Of String)
    Private testCloses As Boolean

    Public Sub New(ParamArray answers As String())
        Me.answers = New Queue(Of String)(answers)
    End Sub

    Public Sub Show(ByVal form As Form, Optional ByVal steps As Action = Nothing)
        Dim started As Date = Now
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   AnswerMessageBoxes()
                                   ' A dialog that waits for input the test never gives is closed, so a fault fails rather than hangs.
                                   If (Now - started).TotalSeconds > 20 Then testCloses = True : form.Close()
                               End Sub
        AddHandler form.FormClosing, Sub() ClosedItself = ClosedItself OrElse Not testCloses
        AddHandler form.Shown, Sub()
                                   steps?.Invoke()
                                   If Not ClosedItself Then testCloses = True : form.Close()
                               End Sub
        timer.Start()
        Try
            form.ShowDialog()
        Finally
            timer.Dispose()
        End Try
    End Sub

    Private Sub AnswerMessageBoxes()
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            ' Mono's message box keeps its text in this field.
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            Dim answer As String = If(answers.Count > 0, answers.Dequeue(), "OK")
            Dim button As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer)
            If button Is Nothing Then box.Close() Else button.PerformClick()
        Next
    End Sub
End Class
