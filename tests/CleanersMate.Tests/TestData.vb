Imports System.IO

' The tests share one process: the program's DataDirectory and its forms are process-wide.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh copy of the template database in a temporary DataDirectory, as the program's startup
''' sets it, removed again when the test ends.
''' </summary>
Public Class TestData
    Implements IDisposable

    Public ReadOnly Folder As String

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "cleanersmate-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "Data"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "cleanersmate.mdb"), DatabaseFile)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    Public ReadOnly Property DatabaseFile As String
        Get
            Return Path.Combine(Folder, "Data", "cleanersmate.mdb")
        End Get
    End Property

    ''' <summary>Puts rows or settings in place with SQLite's own SQL.</summary>
    Public Sub Run(ByVal sql As String)
        Using cnn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DatabaseFile)
            cnn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
