''' <summary>
''' Answers the open and save dialogs that the program shows while a test runs with the file names
''' given, one a dialog, in turn (Mono's file dialog: its file name box, then Open or Save).
''' </summary>
Public Class FileDialogs
    Implements IDisposable

    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly _names As Queue(Of String)
    Private _seen As Form
    Public ReadOnly Titles As New List(Of String)

    Public Sub New(ByVal ParamArray names() As String)
        _names = New Queue(Of String)(names)
        ' Mono's dialogs open in the folder they last used (~/.mono/mwf_config); in one since removed, such
        ' as an earlier run's, they save nothing. They open in the first file's folder instead.
        Dim config As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig")
        If config IsNot Nothing AndAlso IO.Path.IsPathRooted(names(0)) Then config.GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", IO.Path.GetDirectoryName(names(0))})
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim ok As Button = dialog.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open" OrElse b.Text = "Save")
            If Not dialog.Visible OrElse ok Is Nothing OrElse _names.Count = 0 Then Continue For
            ' A dialog is answered once it has stood a tick, when it is ready for its file name.
            If dialog IsNot _seen Then
                _seen = dialog
                Continue For
            End If
            _seen = Nothing
            Titles.Add(dialog.Text)
            dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = _names.Dequeue()
            ' With a folder selected in its list, the dialog would open that folder instead.
            For Each list As ListView In dialog.Controls.OfType(Of ListView)()
                list.SelectedItems.Clear()
            Next
            ok.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
