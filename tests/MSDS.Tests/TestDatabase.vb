Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>A fresh database from the shipped schema, in a folder of the test run's own, for the business classes to use.</summary>
Public Module TestDatabase
    Private _ready As Boolean

    Public Function RepoFile(ByVal relative As String) As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(dir.FullName, relative))
            dir = dir.Parent
        End While
        Return Path.Combine(dir.FullName, relative)
    End Function

    Public Sub EnsureCreated()
        SyncLock GetType(TestDatabase)
            If _ready Then Return
            Dim folder As String = Path.Combine(Path.GetTempPath(), "msds-tests-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(folder)
            AppDomain.CurrentDomain.SetData("DataDirectory", folder)
            Using conn As New SqliteConnection("Data Source=" & Path.Combine(folder, "tests.db")), cmd As SqliteCommand = conn.CreateCommand()
                conn.Open()
                cmd.CommandText = File.ReadAllText(RepoFile("src/App_Data/schema.sql"))
                cmd.ExecuteNonQuery()
            End Using
            _ready = True
        End SyncLock
    End Sub
End Module
