Imports System.IO

' The tests share one process: the program's DataDirectory and its forms are process-wide.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh copy of the template database in a temporary DataDirectory, as the program's startup
''' sets it, removed again when the test ends. The forms also read Data\regions.xml beside the
''' program, which under the test run is the test host: the copy the build puts beside the tests
''' stands there while the test runs.
''' </summary>
Public Class TestData
    Implements IDisposable

    Public ReadOnly Folder As String
    Private ReadOnly _regions As String = Path.Combine(Application.StartupPath, "Data", "regions.xml")
    Private ReadOnly _regionsAdded As Boolean = Not File.Exists(_regions)

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "cleanersmate-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "Data"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "cleanersmate.mdb"), DatabaseFile)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        If _regionsAdded Then
            Directory.CreateDirectory(Path.GetDirectoryName(_regions))
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "regions.xml"), _regions)
        End If
    End Sub

    Public ReadOnly Property DatabaseFile As String
        Get
            Return Path.Combine(Folder, "Data", "cleanersmate.mdb")
        End Get
    End Property

    ''' <summary>Puts rows, settings or an older schema in place with SQLite's own SQL (dates as stored: 'yyyy-MM-dd HH:mm:ss').</summary>
    Public Sub Run(ByVal sql As String)
        Using cnn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DatabaseFile)
            cnn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _regionsAdded Then File.Delete(_regions)
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
