''' <summary>
''' Answers each message box that the program shows while a test runs, with its first button, and
''' keeps their captions and texts, so that a test can follow a job past its messages.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Private ReadOnly timer As New Timer With {.Interval = 50}
    Public ReadOnly Shown As New List(Of String)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name <> "MessageBoxForm" OrElse Not box.Visible Then Continue For
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Shown.Add(box.Text & ": " & CStr(text?.GetValue(box)))
            Dim buttons = CType(box.GetType().GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(box), Button())
            If buttons IsNot Nothing AndAlso buttons.Length > 0 AndAlso buttons(0) IsNot Nothing Then buttons(0).PerformClick() Else box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
