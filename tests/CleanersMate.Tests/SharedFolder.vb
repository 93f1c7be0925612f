Imports System.IO

''' <summary>
''' The program's shared folder (CommonApplicationData\CleanersMate, /usr/share/CleanersMate on
''' Mono), set aside while a test works in it and put back as it was when the test ends.
''' </summary>
Public Class SharedFolder
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "CleanersMate")
    Private ReadOnly _setAside As String = Folder & ".before-test"

    Public Sub New()
        If Directory.Exists(Folder) Then Directory.Move(Folder, _setAside)
        Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
        If Directory.Exists(_setAside) Then Directory.Move(_setAside, Folder)
    End Sub
End Class
