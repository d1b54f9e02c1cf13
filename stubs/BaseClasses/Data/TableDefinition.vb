' Stands in for the original BaseClasses framework, which no package registry serves: a table's
' definition, filled from the XML string that each generated Definition class holds.
Imports System.Globalization
Imports System.Xml

Namespace Data

    Public Class TableDefinition
        Public Property TableName As String
        Public Property TableClassName As String
        Public Property AdapterMetaData As Object
        Public ReadOnly Property ColumnList As New ColumnList()

        Public Function GetPrimaryKeyColumns() As BaseColumn()
            Return ColumnList.Where(Function(c) c.IsPrimaryKey).ToArray()
        End Function
    End Class

    ''' <summary>Reads a definition XML: its columns (name, type, length, key, required, foreign key), table and connection name.</summary>
    Public Class XmlTableDefinition
        Private ReadOnly _doc As New XmlDocument()

        Public Sub New(ByVal xml As String)
            _doc.LoadXml(xml)
        End Sub

        Public Function GetConnectionName() As String
            Return Text(_doc.DocumentElement, "ConnectionName")
        End Function

        Public Sub InitializeTableDefinition(ByVal definition As TableDefinition)
            definition.TableName = Text(_doc.DocumentElement, "TableName")
            definition.ColumnList.Clear()
            For Each node As XmlElement In _doc.SelectNodes("/XMLDefinition/ColumnDefinition/Column")
                Dim col As BaseColumn
                Select Case Text(node, "columnType").ToLowerInvariant()
                    Case "number" : col = New NumberColumn()
                    Case "date" : col = New DateColumn()
                    Case "boolean" : col = New BooleanColumn()
                    Case "clob" : col = New ClobColumn()
                    Case Else : col = New StringColumn()
                End Select
                col.Name = Text(node, "columnName")
                col.InternalName = node.GetAttribute("InternalName")
                col.UIName = Text(node, "columnUIName")
                col.DBType = Text(node, "columnDBType")
                col.IsPrimaryKey = Text(node, "columnPK") = "Y"
                col.IsRequired = Text(node, "columnRequired") = "Y"
                col.ColumnIndex = definition.ColumnList.Count
                Dim len As Double
                If TypeOf col Is StringColumn AndAlso Double.TryParse(Text(node, "columnLengthSet"), NumberStyles.Float, CultureInfo.InvariantCulture, len) Then col.Length = CInt(len)
                Dim fk As XmlElement = CType(node.SelectSingleNode("foreignKey"), XmlElement)
                If fk IsNot Nothing Then
                    col.ForeignKey = New ForeignKey() With {.Name = Text(fk, "columnFKName"), .TableClassName = Text(fk, "columnFKTable"),
                        .ColumnName = Text(fk, "columnFKColumn"), .DisplayColumnName = Text(fk, "columnFKColumnDisplay")}
                End If
                definition.ColumnList.Add(col)
            Next
        End Sub

        Private Shared Function Text(ByVal parent As XmlNode, ByVal name As String) As String
            Dim n As XmlNode = parent.SelectSingleNode(name)
            Return If(n Is Nothing, "", n.InnerText)
        End Function
    End Class

    ''' <summary>The key of a record: one value per key column, in definition order.</summary>
    <Serializable()> Public Class KeyValue
        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _values As New List(Of String)

        Public Sub AddElement(ByVal columnName As String, ByVal value As String)
            _names.Add(columnName)
            _values.Add(value)
        End Sub

        Public ReadOnly Property ColumnNames As IList(Of String)
            Get
                Return _names
            End Get
        End Property

        Public ReadOnly Property Values As IList(Of String)
            Get
                Return _values
            End Get
        End Property

        ''' <summary>The text form pages carry in a URL: the value itself for one column; "Column=value" pairs joined by '&amp;', each escaped, for several.</summary>
        Public Overrides Function ToString() As String
            If _values.Count = 1 Then Return _values(0)
            Return String.Join("&", _names.Select(Function(n, i) Uri.EscapeDataString(n) & "=" & Uri.EscapeDataString(If(_values(i), ""))))
        End Function

        ''' <summary>Reads the text form of a key of the given table; a key of several columns must name each of them.</summary>
        Public Shared Function Parse(ByVal definition As TableDefinition, ByVal text As String) As KeyValue
            Dim cols As BaseColumn() = definition.GetPrimaryKeyColumns()
            Dim key As New KeyValue()
            If cols.Length = 1 Then
                key.AddElement(cols(0).Name, text)
                Return key
            End If
            Dim pairs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each part As String In If(text, "").Split("&"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 Then pairs(Uri.UnescapeDataString(part.Substring(0, eq))) = Uri.UnescapeDataString(part.Substring(eq + 1))
            Next
            For Each c As BaseColumn In cols
                If Not pairs.ContainsKey(c.Name) Then Throw New ArgumentException(String.Format("The key '{0}' does not name {1}.", text, c.Name))
                key.AddElement(c.Name, pairs(c.Name))
            Next
            Return key
        End Function
    End Class

    ''' <summary>A where text. Text given by a caller is used as it is; the framework's own filters carry their values as parameters.</summary>
    Public Class SqlFilter
        Public Property Text As String
        Public ReadOnly Property Parameters As New Dictionary(Of String, Object)

        Private Shared _next As Integer

        Public Sub New(ByVal where As String)
            Text = where
        End Sub

        ''' <summary>Adds a value as a parameter of a new name, and returns that name for the where text.</summary>
        Public Function AddParameter(ByVal value As Object) As String
            Dim name As String = "@p" & System.Threading.Interlocked.Increment(_next).ToString(CultureInfo.InvariantCulture)
            Parameters(name) = value
            Return name
        End Function

        ''' <summary>Both filters at once; either may be Nothing.</summary>
        Public Shared Function [And](ByVal a As SqlFilter, ByVal b As SqlFilter) As SqlFilter
            If a Is Nothing Then Return b
            If b Is Nothing Then Return a
            Dim f As New SqlFilter("(" & a.Text & ") AND (" & b.Text & ")")
            For Each p In a.Parameters.Concat(b.Parameters)
                f.Parameters(p.Key) = p.Value
            Next
            Return f
        End Function
    End Class

    ''' <summary>An order by columns of the definition, each ascending or descending.</summary>
    <Serializable()> Public Class SqlBuilderSortOrder
        Public ReadOnly Property Items As New List(Of KeyValuePair(Of String, Boolean))

        Public Sub Add(ByVal column As BaseColumn, ByVal ascending As Boolean)
            Items.Add(New KeyValuePair(Of String, Boolean)(column.Name, ascending))
        End Sub
    End Class

End Namespace
