Option Strict On
Option Explicit On


Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="MSDSTreeTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="MSDSTreeTable"></see> class.
''' </remarks>
''' <seealso cref="MSDSTreeTable"></seealso>
<Serializable()> _
Public Class BaseMSDSTreeTable
    Inherits PrimaryKeyTable

#Region "Schema Singleton"
    ''' <summary>
    ''' VB runs this field initializer after the base constructor and before the rest of New. The
    ''' string is therefore ready when Initialize reads it.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = MSDSTreeDefinition.GetXMLString()
#End Region

#Region "Constructors"
    ''' <summary>
    ''' The constructor calls Initialize, so an override runs before the constructor body of a
    ''' subclass has run. An override must not depend on fields set there.
    ''' </summary>
    Protected Sub New()
        Me.Initialize()
    End Sub

    Protected Overridable Sub Initialize()

        Dim schema As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

        ' Create an instance of TableDefinition
        Me.TableDefinition = New TableDefinition()
        ' The name takes the form type, then assembly. For example, "MSDS.Business.MSDSTreeTable,
        ' App_Code" must match where the class is compiled, or resolving the type by name fails.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "MSDS.Business.MSDSTreeTable")
        schema.InitializeTableDefinition(Me.TableDefinition)


        ' Now setup the ConnectionName
        Me.ConnectionName = schema.GetConnectionName()

        ' Same form as the table class name. Records are created from this name, so it must name a
        ' class that the GetRecord methods can cast to MSDSTreeRecord.
        RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "MSDS.Business.MSDSTreeRecord")

        ApplicationName = "App_Code"

        DataAdapter = New MSDS.Data.MSDSTreeSqlTable()

        ' The adapter gets the connection name only after it has been read from the schema.
        ' Swapping these two steps would leave the adapter with no connection name.
        CType(DataAdapter, MSDS.Data.MSDSTreeSqlTable).ConnectionName = Me.ConnectionName
        ' The table definition shares the adapter's metadata, so the adapter must exist before
        ' this line runs.
        TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData

    End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's ID0 field.
    ''' </summary>
    Public ReadOnly Property ID0Column() As BaseClasses.Data.NumberColumn
        Get
            ' Columns are taken by position: 0 is ID0, 1 is PARENT_ID and 2 is CATEGORY.
            ' Reordering the schema changes which field each property returns, or makes the cast
            ' fail.
            Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's ID0 field.
    ''' </summary>
    Public Shared ReadOnly Property ID0Name() As String
        Get
            ' Reading this shared property goes through Instance. The first access therefore runs
            ' the whole table initialization.
            Return CType(MSDSTreeTable.Instance.TableDefinition.ColumnList(0), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property



    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's PARENT_ID field.
    ''' </summary>
    Public ReadOnly Property PARENT_IDColumn() As BaseClasses.Data.NumberColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's PARENT_ID field.
    ''' </summary>
    Public Shared ReadOnly Property PARENT_IDName() As String
        Get
            Return CType(MSDSTreeTable.Instance.TableDefinition.ColumnList(1), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property



    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's CATEGORY field.
    ''' </summary>
    Public ReadOnly Property CategoryColumn() As BaseClasses.Data.StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
        End Get
    End Property

    ''' <summary>
    ''' This is a convenience property that provides direct access to the value of the record's CATEGORY field.
    ''' </summary>
    Public Shared ReadOnly Property CategoryName() As String
        Get
            Return CType(MSDSTreeTable.Instance.TableDefinition.ColumnList(2), BaseClasses.Data.BaseColumn).UniqueName
        End Get
    End Property

#End Region

#Region "GetRecord"

    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As MSDSTreeRecord

        Return CType(Me.GetRecordData(id, bMutable), MSDSTreeRecord)

    End Function

    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As MSDSTreeRecord

        Return CType(Me.GetRecordData(id, bMutable), MSDSTreeRecord)

    End Function


#End Region

#Region "Convenience methods to create a New record."
    ''' <summary>
    ''' All three values are passed as strings and set through each column. Create runs only after
    ''' every field is set, and the returned key identifies the new record.
    ''' </summary>
    Public Function NewRecord(ByVal ID0Value As String, ByVal PARENT_IDValue As String, ByVal CategoryValue As String) As KeyValue

        Dim r As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

        r.SetString(ID0Value, Me.ID0Column)
        r.SetString(PARENT_IDValue, Me.PARENT_IDColumn)
        r.SetString(CategoryValue, Me.CategoryColumn)

        r.Create()
        Return r.GetID()

    End Function
#End Region

#Region "GetRecords"

    ''' <summary>
    ''' Gets an array of <see cref="MSDSTreeRecord"/> objects matching the specified 'Where' clause.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <returns>The array of objects, or a zero length array if no matching records are found.</returns>
    ''' <remarks>All records are returned.</remarks>
    ''' <seealso cref="GetRecordCount(String)"/>
    ''' <seealso cref="GetDataTable(String)"/>
    ''' 
    Public Shared Function GetRecords(ByVal where As String) As MSDSTreeRecord()
        ' MIN_PAGE_NUMBER with MAX_BATCH_SIZE means the first page at the largest batch size,
        ' which is the whole result set.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets an array of <see cref="MSDSTreeRecord"/> objects matching the specified 'Where' clause, in the given sort order.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <param name="orderBy">The sort order specification, or null (Nothing) for the default sort order.</param>
    ''' <returns>The array of objects, or a zero length array if no matching records are found.</returns>
    ''' <remarks>All records are returned.</remarks>
    ''' <seealso cref="GetDataTable(String, SqlBuilderSortOrder)"/>
    ''' 
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MSDSTreeRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets an array of <see cref="MSDSTreeRecord"/> objects matching the specified 'Where' clause, in the given sort order.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <param name="orderBy">The sort order specification, or null (Nothing) for the default sort order.</param>
    ''' <param name="pageIndex">The page of results to return, or <see cref="BaseTable.MIN_PAGE_NUMBER"/> for the first page.</param>
    ''' <param name="pageSize">The maximum number of results to return, or <see cref="BaseTable.MAX_BATCH_SIZE"/> for all available.</param>
    ''' <returns>The array of objects, or a zero length array if no matching records are found.</returns>
    ''' <seealso cref="GetDataTable(String, SqlBuilderSortOrder, Integer, Integer)"/>
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As MSDSTreeRecord()

        Dim whereFilter As SqlFilter = Nothing
        ' A where that is Nothing, empty or all spaces adds no filter, so every record is
        ' returned.
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        Dim recList As ArrayList = MSDSTreeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' The typed ToArray gives an MSDSTreeRecord array. An empty list gives a zero-length
        ' array, not Nothing.
        Return CType(recList.ToArray(GetType(MSDSTreeRecord)), MSDSTreeRecord())
    End Function


#End Region

#Region "GetRecordCount"

    ''' <summary>
    ''' Gets the number of <see cref="MSDSTreeRecord"/> objects matching the specified 'Where' clause. This method executes much faster than <c>GetRecords(...)</c>.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <returns>The number of matching records.</returns>
    ''' <seealso cref="GetRecords(String)"/>
    ''' <seealso cref="GetDataTable(String)"/>
    Public Shared Function GetRecordCount(ByVal where As String) As Long

        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' Counting uses the same filter rule as GetRecords, so for the same where the count
        ' matches the number of records GetRecords returns unpaged.
        Return MSDSTreeTable.Instance.GetRecordListCount(whereFilter, Nothing)
    End Function

#End Region


#Region "GetRecord"

    ''' <summary>
    ''' Gets the first <see cref="MSDSTreeRecord"/> object matching the specified 'Where' clause, or null (Nothing) if no record matches.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <returns>The object, or null (Nothing) if no match is found.</returns>
    ''' <seealso cref="GetRecords(String)"/>
    ''' <seealso cref="GetDataTable(String, SqlBuilderSortOrder)"/>
    Public Shared Function GetRecord(ByVal where As String) As MSDSTreeRecord

        ' A typed variable is passed instead of a bare Nothing. A bare Nothing also converts to
        ' Boolean, so the call could match GetRecord(String, Boolean).
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)

    End Function

    ''' <summary>
    ''' Gets the first <see cref="MSDSTreeRecord"/> object matching the specified 'Where' clause in the given sort order, or null (Nothing) if no record matches.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <param name="orderBy">The sort order specification, or null (Nothing) for the default sort order.</param>
    ''' <returns>The object, or null (Nothing) if no match is found.</returns>
    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MSDSTreeRecord

        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        ' Only the first page, with the smallest batch size, is requested. The result is the first
        ' match in orderBy order, not a check that the match is unique.
        Dim recList As ArrayList = MSDSTreeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim record As MSDSTreeRecord = Nothing
        ' If no record matches, the method returns Nothing and raises no error.
        If recList.Count > 0 Then
            record = CType(recList(0), MSDSTreeRecord)
        End If
        Return record

    End Function
#End Region

#Region "GetDataTable"

    ''' <summary>
    '''   Gets a database independent data structure containing <see cref="MSDSTreeRecord"/> information.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <returns>A populated DataTable instance.</returns>
    ''' <remarks>All records are returned.</remarks>
    ''' <seealso cref="GetRecords(String)"/>
    ''' <seealso cref="GetRecordCount(String)"/> 
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        Dim recordList As MSDSTreeRecord() = MSDSTreeTable.GetRecords(where)
        ' Every matching record is loaded as an object before the DataTable is built. Memory use
        ' therefore grows with the number of matching rows.
        Return MSDSTreeTable.Instance.CreateDataTable(recordList, Nothing)
    End Function

    ''' <summary>
    '''   Gets a database independent data structure containing <see cref="MSDSTreeRecord"/> information.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <param name="orderBy">The sort order specification, or null (Nothing) for the default sort order.</param>
    ''' <returns>A populated DataTable instance.</returns>
    ''' <remarks>All records are returned.</remarks>
    ''' <seealso cref="GetRecords(String, SqlBuilderSortOrder)"/>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Dim recordList As MSDSTreeRecord() = MSDSTreeTable.GetRecords(where, orderBy)
        Return MSDSTreeTable.Instance.CreateDataTable(recordList, Nothing)
    End Function

    ''' <summary>
    '''   Gets a database independent data structure containing <see cref="MSDSTreeRecord"/> information.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <param name="orderBy">The sort order specification, or null (Nothing) for the default sort order.</param>
    ''' <param name="pageIndex">The page of results to return, or <see cref="BaseTable.MIN_PAGE_NUMBER"/> for the first page.</param>
    ''' <param name="pageSize">The maximum number of results to return, or <see cref="BaseTable.MAX_BATCH_SIZE"/> for all available.</param>
    ''' <returns>A populated DataTable instance.</returns>
    ''' <seealso cref="GetRecords(String, SqlBuilderSortOrder, Integer, Integer)"/>
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Dim recordList As MSDSTreeRecord() = MSDSTreeTable.GetRecords(where, orderBy, pageIndex, pageSize)
        Return MSDSTreeTable.Instance.CreateDataTable(recordList, Nothing)
    End Function

#End Region

#Region "DeleteRecords"

    ''' <summary>
    '''   Deletes the records that match the specified 'Where' clause.  CAUTION:  This method ** PERMANENTLY **
    '''	 removes the record data from the database; it performs a SQL DELETE, not a "logical" delete.
    ''' </summary>
    ''' <param name="where">The 'Where' clause identifying records to be deleted; nothing is deleted if it is null (Nothing) or empty.</param>
    ''' <remarks>No Record objects are instantiated, so delete hooks are not called.</remarks>
    Public Shared Sub DeleteRecords(ByVal where As String)

        ' DeleteRecords treats the same blank input the opposite way from the read methods: it
        ' deletes nothing. Without this guard, the filter would be empty and could match the whole
        ' table.
        If where Is Nothing OrElse where.Trim() = "" Then Return
        Dim whereFilter As New SqlFilter(where)

        MSDSTreeTable.Instance.DeleteRecordList(whereFilter)

    End Sub

#End Region

#Region "Export"

    ''' <summary>
    ''' Return table data that matches the specified 'Where' clause in the requested format.
    ''' </summary>
    ''' <param name="where">The 'Where' clause for the SELECT statement executed in this query, or null (Nothing) for no where clause.</param>
    ''' <returns>A serialized version of the table data, in the table's export format.</returns>
    ''' <seealso cref="GetRecords(String)"/>
    ''' 
    Public Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        ' Export applies the same blank-where rule as the read methods: a blank where exports all
        ' records.
        Return MSDSTreeTable.Instance.ExportRecordData(whereFilter)
    End Function

#End Region
End Class


''' <summary>
''' The generated class for the MSDSTree business object.
''' </summary>
<Serializable()> _
Public Class MSDSTreeTable
    Inherits BaseMSDSTreeTable : Implements System.Runtime.Serialization.ISerializable, ISingleton

    ''' <summary>
    ''' Serialization writes no table state. It records only the helper type, so deserializing
    ''' yields that helper and never a second copy of the table.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        info.SetType(GetType(MSDSTreeTable.MSDSTreeTable_SerializationHelper))
    End Sub

    ''' <summary>
    ''' The only caller is the Instance field initializer. Any other instance would carry its own
    ''' TableDefinition and adapter, separate from the one the shared methods use.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' An Initialized instance of the  object.
    ''' </summary>
    Public Shared ReadOnly Instance As MSDSTreeTable = New MSDSTreeTable()

    <Serializable()> Private Class MSDSTreeTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference
        ''' <summary>
        ''' Deserialization resolves to the shared Instance. Every deserialized reference therefore
        ''' points at the one live table, whose definition and adapter were built by the
        ''' constructor.
        ''' </summary>
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return MSDSTreeTable.Instance
        End Function
    End Class

End Class

End Namespace
