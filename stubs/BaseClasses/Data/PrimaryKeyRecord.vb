' Stands in for the original BaseClasses framework, which no package registry serves: the record
' class that the generated business records inherit.

Namespace Data

    Public Interface IPrimaryKeyRecord
        Inherits IRecord
        Sub SetValue(ByVal value As ColumnValue, ByVal col As BaseColumn)
        Sub SetString(ByVal text As String, ByVal col As BaseColumn)
        Sub Create()
        Sub Save()
        Sub Delete()
        Function GetID() As KeyValue
    End Interface

    ''' <summary>One row of a table with a primary key: its values by column, whether it is stored yet, and whether it was read for change.</summary>
    <Serializable()> Public Class PrimaryKeyRecord
        Implements IPrimaryKeyRecord

        Private ReadOnly _table As BaseTable
        Private ReadOnly _values As Object()
        Private _storedKey As KeyValue

        Public Property IsReadOnly As Boolean = True

        Protected Sub New(ByVal table As BaseTable)
            _table = table
            ReDim _values(table.TableDefinition.ColumnList.Count - 1)
        End Sub

        Protected Sub New(ByVal record As PrimaryKeyRecord, ByVal table As BaseTable)
            Me.New(table)
            Array.Copy(record._values, _values, _values.Length)
            _storedKey = record._storedKey
            IsReadOnly = record.IsReadOnly
        End Sub

        ''' <summary>True until the record has been stored in the database.</summary>
        Public ReadOnly Property IsNewRecord As Boolean
            Get
                Return _storedKey Is Nothing
            End Get
        End Property

        Public ReadOnly Property TableAccess As BaseTable Implements IRecord.TableAccess
            Get
                Return _table
            End Get
        End Property

        Friend Sub Load(ByVal row As Object(), ByVal mutable As Boolean)
            For i As Integer = 0 To _values.Length - 1
                _values(i) = _table.TableDefinition.ColumnList(i).FromDatabase(row(i))
            Next
            _storedKey = GetID()
            IsReadOnly = Not mutable
        End Sub

        Public Function GetValue(ByVal col As BaseColumn) As ColumnValue Implements IRecord.GetValue
            Return New ColumnValue(_values(col.ColumnIndex), True)
        End Function

        Public Function GetString(ByVal col As BaseColumn) As String Implements IRecord.GetString
            Return GetValue(col).ToString()
        End Function

        Public Sub SetValue(ByVal value As ColumnValue, ByVal col As BaseColumn) Implements IPrimaryKeyRecord.SetValue
            _values(col.ColumnIndex) = If(value Is Nothing, Nothing, value.Value)
        End Sub

        ''' <summary>Sets a column from text, read by the column's type; empty text is no value. Throws FormatException where the text is not of that type.</summary>
        Public Sub SetString(ByVal text As String, ByVal col As BaseColumn) Implements IPrimaryKeyRecord.SetString
            _values(col.ColumnIndex) = col.Parse(text)
        End Sub

        Public Function GetID() As KeyValue Implements IPrimaryKeyRecord.GetID
            Dim key As New KeyValue()
            For Each c As BaseColumn In _table.TableDefinition.GetPrimaryKeyColumns()
                key.AddElement(c.Name, GetString(c))
            Next
            Return key
        End Function

        ''' <summary>Stores the new record. Throws InvalidOperationException where a record with its key is stored already.</summary>
        Public Sub Create() Implements IPrimaryKeyRecord.Create
            Dim key As KeyValue = GetID()
            If _table.DataAdapter.CountRows(_table.TableDefinition, _table.DataAdapter.KeyFilter(_table.TableDefinition, key)) > 0 Then
                Throw New InvalidOperationException(KeyTakenMessage(key))
            End If
            _table.DataAdapter.InsertRow(_table.TableDefinition, _values)
            _storedKey = key
        End Sub

        ''' <summary>Stores a new record, or writes the changes of one read for change.</summary>
        Public Sub Save() Implements IPrimaryKeyRecord.Save
            If IsNewRecord Then
                Create()
                Return
            End If
            If IsReadOnly Then Throw New InvalidOperationException("The record was read for display and cannot be saved.")
            Dim key As KeyValue = GetID()
            If key.ToString() <> _storedKey.ToString() AndAlso _table.DataAdapter.CountRows(_table.TableDefinition, _table.DataAdapter.KeyFilter(_table.TableDefinition, key)) > 0 Then
                Throw New InvalidOperationException(KeyTakenMessage(key))
            End If
            _table.DataAdapter.UpdateRow(_table.TableDefinition, _values, _table.DataAdapter.KeyFilter(_table.TableDefinition, _storedKey))
            _storedKey = key
        End Sub

        ''' <summary>Says that a stored record has the key already, naming its columns as the user knows them.</summary>
        Private Function KeyTakenMessage(ByVal key As KeyValue) As String
            Dim parts = key.ColumnNames.Select(Function(n, i) String.Format("{0} '{1}'", _table.TableDefinition.ColumnList.GetByAnyName(n).UIName, key.Values(i)))
            Return String.Format("A record with {0} already exists in {1}.", String.Join(" and ", parts), _table.TableDefinition.TableName)
        End Function

        Public Sub Delete() Implements IPrimaryKeyRecord.Delete
            If IsNewRecord Then Return
            _table.DataAdapter.DeleteRows(_table.TableDefinition, _table.DataAdapter.KeyFilter(_table.TableDefinition, _storedKey))
            _storedKey = Nothing
        End Sub
    End Class

End Namespace
