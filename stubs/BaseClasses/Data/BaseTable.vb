' Stands in for the original BaseClasses framework, which no package registry serves: the table
' classes that the generated business tables inherit. They read and write through their
' DataAdapter, which runs the SQL.
Imports System.Globalization
Imports System.Reflection
Imports System.Text

Namespace Data

    <Serializable()> Public MustInherit Class BaseTable
        Public Const MIN_PAGE_NUMBER As Integer = 0
        Public Const MIN_BATCH_SIZE As Integer = 1
        Public Const MAX_BATCH_SIZE As Integer = Integer.MaxValue

        Public Property TableDefinition As TableDefinition
        Public Property ConnectionName As String
        Public Property RecordClassName As String
        Public Property ApplicationName As String
        Public Property DataAdapter As SqlProvider.MicrosoftDynamicSQLAdapter

        ''' <summary>Finds a type by its name. A name qualified with an assembly that is not loaded (such as App_Code, where a web site compiler once put these classes) is looked up by its type name in the loaded assemblies.</summary>
        Public Shared Function ResolveType(ByVal typeName As String) As Type
            Dim t As Type = Type.GetType(typeName, False, True)
            If t IsNot Nothing Then Return t
            Dim bare As String = typeName.Split(","c)(0).Trim()
            For Each a As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                t = a.GetType(bare, False, True)
                If t IsNot Nothing Then Return t
            Next
            Throw New TypeLoadException(String.Format("No class named '{0}' is loaded.", typeName))
        End Function

        ''' <summary>The table of a class name: its shared Instance where it is a singleton, else a new one.</summary>
        Public Shared Function CreateInstance(ByVal typeName As String) As BaseTable
            Dim t As Type = ResolveType(typeName)
            Dim f As FieldInfo = t.GetField("Instance", BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy)
            If f IsNot Nothing Then Return CType(f.GetValue(Nothing), BaseTable)
            Return CType(Activator.CreateInstance(t, True), BaseTable)
        End Function

        Public Overridable Function GetRecordList(ByVal filter As SqlFilter, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ArrayList
            Dim list As New ArrayList()
            For Each row As Object() In DataAdapter.SelectRows(TableDefinition, filter, orderBy, pageIndex, pageSize)
                list.Add(LoadRecord(row, False))
            Next
            Return list
        End Function

        Public Overridable Function GetRecordListCount(ByVal filter As SqlFilter, ByVal orderBy As SqlBuilderSortOrder) As Long
            Return DataAdapter.CountRows(TableDefinition, filter)
        End Function

        Public Overridable Sub DeleteRecordList(ByVal filter As SqlFilter)
            DataAdapter.DeleteRows(TableDefinition, filter)
        End Sub

        Public Function CreateRecord() As PrimaryKeyRecord
            Dim r As PrimaryKeyRecord = CType(Activator.CreateInstance(ResolveType(RecordClassName), True), PrimaryKeyRecord)
            r.IsReadOnly = False
            Return r
        End Function

        Friend Function LoadRecord(ByVal row As Object(), ByVal mutable As Boolean) As PrimaryKeyRecord
            Dim r As PrimaryKeyRecord = CreateRecord()
            r.Load(row, mutable)
            Return r
        End Function

        ''' <summary>A DataTable of the given records, with the given columns or all of them.</summary>
        Public Function CreateDataTable(ByVal records As IRecord(), ByVal columns As BaseColumn()) As DataTable
            If columns Is Nothing Then columns = TableDefinition.ColumnList.ToArray()
            Dim dt As New DataTable(TableDefinition.TableName)
            For Each c As BaseColumn In columns
                dt.Columns.Add(c.Name, GetType(Object))
            Next
            For Each r As IRecord In records
                dt.Rows.Add(columns.Select(Function(c) If(r.GetValue(c).Value, DBNull.Value)).ToArray())
            Next
            Return dt
        End Function

        ''' <summary>The rows the filter selects as CSV text: a header row of column names, then one line a row.</summary>
        Public Function ExportRecordData(ByVal filter As SqlFilter) As String
            Dim cols As ColumnList = TableDefinition.ColumnList
            Dim sb As New StringBuilder()
            sb.Append(String.Join(",", cols.Select(Function(c) Csv(c.Name)))).Append(vbCrLf)
            For Each r As PrimaryKeyRecord In GetRecordList(filter, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
                sb.Append(String.Join(",", cols.Select(Function(c) Csv(c.ToDisplayString(r.GetValue(c)))))).Append(vbCrLf)
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Csv(ByVal text As String) As String
            If text.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return text
            Return """" & text.Replace("""", """""") & """"
        End Function
    End Class

    <Serializable()> Public Class PrimaryKeyTable
        Inherits BaseTable

        ''' <summary>The record of a key in its text form (see KeyValue.ToString), or Nothing where no row has it.</summary>
        Public Function GetRecordData(ByVal id As String, ByVal bMutable As Boolean) As IRecord
            Return GetRecordData(KeyValue.Parse(TableDefinition, id), bMutable)
        End Function

        Public Function GetRecordData(ByVal id As KeyValue, ByVal bMutable As Boolean) As IRecord
            Dim rows As List(Of Object()) = DataAdapter.SelectRows(TableDefinition, DataAdapter.KeyFilter(TableDefinition, id), Nothing, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
            If rows.Count = 0 Then Return Nothing
            Return LoadRecord(rows(0), bMutable)
        End Function
    End Class

End Namespace
