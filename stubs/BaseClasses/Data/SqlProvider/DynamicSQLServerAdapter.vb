' Stands in for the original BaseClasses framework, which no package registry serves, and for the
' SQL Server it talked to, which can't be had here: the adapter runs its SQL on SQLite through
' Mono.Data.Sqlite. The connection string is the one the configuration names ConnectionName;
' |DataDirectory| in it is the application's App_Data folder (or the AppDomain's DataDirectory).
Imports System.Configuration
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Data.SqlProvider

    <Serializable()> Public Class MicrosoftDynamicSQLAdapter
        Public Property ConnectionName As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            Me.ConnectionName = connectionName
        End Sub

        ''' <summary>What the table definition keeps of its adapter.</summary>
        Public ReadOnly Property AdapterMetaData As Object
            Get
                Return Me
            End Get
        End Property

        <ThreadStatic()> Private Shared _transactionDepth As Integer
        <ThreadStatic()> Private Shared _transaction As SqliteTransaction

        ''' <summary>Starts a transaction on this thread: the adapters' SQL runs in it until it is committed or rolled back.</summary>
        Public Shared Sub BeginTransaction()
            _transactionDepth = 1
        End Sub

        Public Shared Sub CommitTransaction()
            EndTransaction(Sub(t) t.Commit())
        End Sub

        Public Shared Sub RollbackTransaction()
            EndTransaction(Sub(t) t.Rollback())
        End Sub

        ''' <summary>Ends this thread's transaction (its connection, which Commit and Rollback let go of, is closed after).</summary>
        Private Shared Sub EndTransaction(ByVal finish As Action(Of SqliteTransaction))
            Dim t As SqliteTransaction = _transaction
            _transaction = Nothing
            _transactionDepth = 0
            If t Is Nothing Then Return
            Dim conn As SqliteConnection = t.Connection
            Try
                finish(t)
            Finally
                conn.Dispose()
            End Try
        End Sub

        ''' <summary>A command on an open connection: the transaction's, where one is running on this thread.</summary>
        Private Function NewCommand() As SqliteCommand
            If _transactionDepth > 0 Then
                If _transaction Is Nothing Then _transaction = OpenConnection().BeginTransaction()
                Dim cmd As SqliteCommand = _transaction.Connection.CreateCommand()
                cmd.Transaction = _transaction
                Return cmd
            End If
            Dim conn As SqliteConnection = OpenConnection()
            Dim c As SqliteCommand = conn.CreateCommand()
            AddHandler c.Disposed, Sub() conn.Dispose()
            Return c
        End Function

        Public Function OpenConnection() As SqliteConnection
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(ConnectionName)
            If setting Is Nothing Then Throw New ConfigurationErrorsException(String.Format("No connection string named '{0}' is configured.", ConnectionName))
            Dim dataDir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If dataDir Is Nothing Then dataDir = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data")
            Dim cs As String = setting.ConnectionString.Replace("|DataDirectory|", dataDir.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar)
            Dim conn As New SqliteConnection(cs)
            conn.Open()
            Return conn
        End Function

        Private Shared Function Quote(ByVal name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        Private Function Command(ByVal sql As String, ByVal filter As SqlFilter) As SqliteCommand
            Dim cmd As SqliteCommand = NewCommand()
            Dim where As String = If(filter Is Nothing OrElse String.IsNullOrWhiteSpace(filter.Text), "", " WHERE " & filter.Text)
            cmd.CommandText = sql.Replace("{where}", where)
            If filter IsNot Nothing Then
                For Each p In filter.Parameters
                    cmd.Parameters.Add(New SqliteParameter(p.Key, If(p.Value, DBNull.Value)))
                Next
            End If
            Return cmd
        End Function

        ''' <summary>A filter on the key columns, with the key's values as parameters.</summary>
        Public Function KeyFilter(ByVal def As TableDefinition, ByVal key As KeyValue) As SqlFilter
            Dim f As New SqlFilter("")
            Dim parts As New List(Of String)
            For i As Integer = 0 To key.ColumnNames.Count - 1
                Dim col As BaseColumn = def.ColumnList.GetByAnyName(key.ColumnNames(i))
                parts.Add(Quote(col.Name) & " = " & f.AddParameter(If(col.Parse(key.Values(i)), DBNull.Value)))
            Next
            f.Text = String.Join(" AND ", parts)
            Return f
        End Function

        Public Function SelectRows(ByVal def As TableDefinition, ByVal filter As SqlFilter, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As List(Of Object())
            Dim order As New List(Of String)
            If orderBy IsNot Nothing Then
                For Each item In orderBy.Items
                    order.Add(Quote(def.ColumnList.GetByAnyName(item.Key).Name) & If(item.Value, " ASC", " DESC"))
                Next
            End If
            order.AddRange(def.GetPrimaryKeyColumns().Select(Function(c) Quote(c.Name)))
            Dim sql As String = "SELECT " & String.Join(", ", def.ColumnList.Select(Function(c) Quote(c.Name))) & " FROM " & Quote(def.TableName) &
                "{where} ORDER BY " & String.Join(", ", order) & " LIMIT @limit OFFSET @offset"
            Dim rows As New List(Of Object())
            Using cmd As SqliteCommand = Command(sql, filter)
                cmd.Parameters.Add(New SqliteParameter("@limit", CLng(pageSize)))
                cmd.Parameters.Add(New SqliteParameter("@offset", CLng(pageIndex) * pageSize))
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        rows.Add(row)
                    End While
                End Using
            End Using
            Return rows
        End Function

        Public Function CountRows(ByVal def As TableDefinition, ByVal filter As SqlFilter) As Long
            Using cmd As SqliteCommand = Command("SELECT COUNT(*) FROM " & Quote(def.TableName) & "{where}", filter)
                Return Convert.ToInt64(cmd.ExecuteScalar(), CultureInfo.InvariantCulture)
            End Using
        End Function

        Public Function DeleteRows(ByVal def As TableDefinition, ByVal filter As SqlFilter) As Integer
            Using cmd As SqliteCommand = Command("DELETE FROM " & Quote(def.TableName) & "{where}", filter)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Sub InsertRow(ByVal def As TableDefinition, ByVal values As Object())
            Dim f As New SqlFilter("")
            Dim names As String = String.Join(", ", def.ColumnList.Select(Function(c) Quote(c.Name)))
            Dim params As String = String.Join(", ", values.Select(Function(v, i) f.AddParameter(If(def.ColumnList(i).ToDatabase(v), DBNull.Value))))
            Using cmd As SqliteCommand = Command("INSERT INTO " & Quote(def.TableName) & " (" & names & ") VALUES (" & params & ")", f)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub UpdateRow(ByVal def As TableDefinition, ByVal values As Object(), ByVal key As SqlFilter)
            Dim f As New SqlFilter("")
            Dim sets As String = String.Join(", ", def.ColumnList.Select(Function(c) Quote(c.Name) & " = " & f.AddParameter(If(c.ToDatabase(values(c.ColumnIndex)), DBNull.Value))))
            Using cmd As SqliteCommand = Command("UPDATE " & Quote(def.TableName) & " SET " & sets & "{where}", key)
                For Each p In f.Parameters
                    cmd.Parameters.Add(New SqliteParameter(p.Key, p.Value))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    ''' <summary>The adapter the generated Sql table classes inherit.</summary>
    <Serializable()> Public Class DynamicSQLServerAdapter
        Inherits MicrosoftDynamicSQLAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
    End Class

End Namespace
