Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The database the tests use: the site's own (src/App_Data/MSDS.db), so that rows a test adds
''' through the business classes are the ones the started site shows. It is created from the
''' shipped schema where it is missing. Each run's rows carry a key prefix of their own.
''' </summary>
Public Module TestDatabase
    Private _ready As Boolean

    ''' <summary>A prefix for the keys of this run's rows, so that runs never collide.</summary>
    Public ReadOnly Run As String = (DateTime.UtcNow.Ticks Mod 1000000000L).ToString("x")

    ''' <summary>Stores a sheet with the given key, name, category and formula.</summary>
    Public Sub AddSheet(ByVal number As String, ByVal name As String, Optional ByVal category As Integer = 1, Optional ByVal formula As String = Nothing)
        Dim r As MSDS.Business.MaterialSafetyDataSheetRecord = CType(MSDS.Business.MaterialSafetyDataSheetTable.Instance.CreateRecord(), MSDS.Business.MaterialSafetyDataSheetRecord)
        r.ProductNumber = number
        r.ProductName = name
        r.CategoryID = category
        r.Formula = formula
        r.Save()
    End Sub

    Public Function RepoFile(ByVal relative As String) As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not Directory.Exists(Path.Combine(dir.FullName, "src", "App_Data"))
            dir = dir.Parent
        End While
        Return Path.Combine(dir.FullName, relative)
    End Function

    Public Sub EnsureCreated()
        SyncLock GetType(TestDatabase)
            If _ready Then Return
            Dim folder As String = RepoFile("src/App_Data")
            AppDomain.CurrentDomain.SetData("DataDirectory", folder)
            If Not File.Exists(Path.Combine(folder, "MSDS.db")) Then
                Using conn As New SqliteConnection("Data Source=" & Path.Combine(folder, "MSDS.db")), cmd As SqliteCommand = conn.CreateCommand()
                    conn.Open()
                    cmd.CommandText = File.ReadAllText(Path.Combine(folder, "schema.sql"))
                    cmd.ExecuteNonQuery()
                End Using
            End If
            _ready = True
        End SyncLock
    End Sub
End Module
