Imports System
Imports System.Data
Imports System.Collections

Imports BaseClasses
Imports BaseClasses.Data
Imports System.Data.SqlClient

Imports MSDS.Data

Namespace Business

''' <summary>
''' The generated superclass for the <see cref="MaterialSafetyDataSheetIngredientTable"></see> class.
'''
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="MaterialSafetyDataSheetIngredientTable"></see> class.
''' </remarks>
''' <seealso cref="MaterialSafetyDataSheetIngredientTable"></seealso>
''' <seealso cref="MaterialSafetyDataSheetIngredientRecord"></seealso>
<Serializable()> _
Public Class BaseMaterialSafetyDataSheetIngredientTable
    Inherits PrimaryKeyTable

    ''' <summary>
    ''' Field initializers run right after MyBase.New, so this string is already set when Initialize
    ''' parses it in the constructor.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = MaterialSafetyDataSheetIngredientDefinition.GetXMLString()

#Region "Class Constructor"
    
    ''' <summary>
    ''' The default constructor.
    ''' </summary>
    Protected Sub New()
        MyBase.New()
        ' Runs after MyBase.New and after the field initializers; an override of Initialize is
        ' also called from here, before any subclass constructor body.
        Initialize()
    End Sub

#End Region

#Region "Initialization"
    ''' <summary>
    ''' The order matters: the definition is filled from XML before ConnectionName is read from it,
    ''' and the adapter is built only after ConnectionName exists so it can be handed over.
    ''' </summary>
    Protected Overridable Sub Initialize()
        
        Dim definition As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New TableDefinition()
        ' Class names are qualified with the "App_Code" assembly, so renaming either class or its
        ' namespace requires changing these strings too.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "MSDS.Business.MaterialSafetyDataSheetIngredientTable")
        definition.InitializeTableDefinition(Me.TableDefinition)

        Me.ConnectionName = definition.GetConnectionName()
        
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "MSDS.Business.MaterialSafetyDataSheetIngredientRecord")


        Me.ApplicationName = "App_Code"
    
        Me.DataAdapter = New MSDS.Data.MaterialSafetyDataSheetIngredientSqlTable()
        ' The cast throws InvalidCastException if the adapter does not derive from
        ' MicrosoftDynamicSQLAdapter.
        CType(Me.DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
        ' Copied last so the definition carries the metadata of the adapter just configured.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    
    End Sub		
#End Region

#Region "Table Data Properties"

    ''' <summary>
    ''' Every column accessor relies on the ColumnList order from the XML definition: 0
    ''' ProductNumber through 9 OzoneDepletingChemical. Reordering the definition shifts all
    ''' indexes, and a mismatched column type makes the CType throw.
    ''' </summary>
    Public ReadOnly Property ProductNumberColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(0), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the ProductNumber column.
    ''' </summary>
    Public Shared ReadOnly Property ProductNumberName() As String
        Get
            ' The shared name accessors read from the singleton Instance rather than Me, so they
            ' work without an instance but create Instance on first use.
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(0), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property IngredientCASNoColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the IngredientCASNo column.
    ''' </summary>
    Public Shared ReadOnly Property IngredientCASNoName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(1), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property IngredientNameColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(2), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the IngredientName column.
    ''' </summary>
    Public Shared ReadOnly Property IngredientNameName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(2), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property IngredientPercentColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(3), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the IngredientPercent column.
    ''' </summary>
    Public Shared ReadOnly Property IngredientPercentName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(3), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property OSHAPELColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(4), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the OSHAPEL column.
    ''' </summary>
    Public Shared ReadOnly Property OSHAPELName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(4), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property ACGIHTLVColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(5), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the ACGIHTLV column.
    ''' </summary>
    Public Shared ReadOnly Property ACGIHTLVName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(5), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property IngredientDimColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(6), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the IngredientDim column.
    ''' </summary>
    Public Shared ReadOnly Property IngredientDimName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(6), BaseColumn).UniqueName
        End Get
    End Property

        
    ''' <summary>
    ''' Index 7 and index 9 are BooleanColumn; all the other columns are StringColumn.
    ''' </summary>
    Public ReadOnly Property Sara313Column() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(7), BooleanColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the Sara313 column.
    ''' </summary>
    Public Shared ReadOnly Property Sara313Name() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(7), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property ExposureLimitsColumn() As StringColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(8), StringColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the ExposureLimits column.
    ''' </summary>
    Public Shared ReadOnly Property ExposureLimitsName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(8), BaseColumn).UniqueName
        End Get
    End Property

        
    Public ReadOnly Property OzoneDepletingChemicalColumn() As BooleanColumn
        Get
            Return CType(Me.TableDefinition.ColumnList(9), BooleanColumn)
        End Get
    End Property


    ''' <summary>
    ''' Returns the unique name for the OzoneDepletingChemical column.
    ''' </summary>
    Public Shared ReadOnly Property OzoneDepletingChemicalName() As String
        Get
            Return CType(MaterialSafetyDataSheetIngredientTable.Instance.TableDefinition.ColumnList(9), BaseColumn).UniqueName
        End Get
    End Property

        
#End Region

#Region "Convenience methods to get/set values of fields"

#End Region

#Region "Convenience methods to create a new record"

    ''' <summary>
    ''' Creates a new <see cref="MaterialSafetyDataSheetIngredientRecord"></see> record and saves the record to the database.
    ''' </summary>
    ''' <param name="ProductNumberValue"></param>
    ''' <param name="IngredientCASNoValue"></param>
    ''' <param name="IngredientNameValue"></param>
    ''' <param name="IngredientPercentValue"></param>
    ''' <param name="OSHAPELValue"></param>
    ''' <param name="ACGIHTLVValue"></param>
    ''' <param name="IngredientDimValue"></param>
    ''' <param name="Sara313Value"></param>
    ''' <param name="ExposureLimitsValue"></param>
    ''' <param name="OzoneDepletingChemicalValue"></param>
    Public Overridable Function NewRecord(ByVal ProductNumberValue As String, ByVal IngredientCASNoValue As String, ByVal IngredientNameValue As String, ByVal IngredientPercentValue As String, ByVal OSHAPELValue As String, ByVal ACGIHTLVValue As String, ByVal IngredientDimValue As String, ByVal Sara313Value As String, ByVal ExposureLimitsValue As String, ByVal OzoneDepletingChemicalValue As String) As KeyValue
        
        ' Every value goes through SetString as text, including the two BooleanColumn flags
        ' Sara313 and OzoneDepletingChemical.
        Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)
        
        newRec.SetString(ProductNumberValue, Me.ProductNumberColumn)
        newRec.SetString(IngredientCASNoValue, Me.IngredientCASNoColumn)
        newRec.SetString(IngredientNameValue, Me.IngredientNameColumn)
        newRec.SetString(IngredientPercentValue, Me.IngredientPercentColumn)
        newRec.SetString(OSHAPELValue, Me.OSHAPELColumn)
        newRec.SetString(ACGIHTLVValue, Me.ACGIHTLVColumn)
        newRec.SetString(IngredientDimValue, Me.IngredientDimColumn)
        newRec.SetString(Sara313Value, Me.Sara313Column)
        newRec.SetString(ExposureLimitsValue, Me.ExposureLimitsColumn)
        newRec.SetString(OzoneDepletingChemicalValue, Me.OzoneDepletingChemicalColumn)
        newRec.Create()
        ' GetID is read after Create, so the returned KeyValue belongs to the stored record.
        Return newRec.GetID()
        
    End Function

#End Region

#Region "Convenience methods to get field names"

#End Region

#Region "Shared convenience methods to Get(One/All) Record(s)"
    '
    ' These Get methods are just shared convenience versions of the Get methods
    ' found in the Table class.
    '
    
    ''' <summary>
    ''' Gets a record from the Database given its ID.
    ''' </summary>
    ''' <param name="id"></param>
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As MaterialSafetyDataSheetIngredientRecord
        Return CType(Me.GetRecordData(id, bMutable), MaterialSafetyDataSheetIngredientRecord)
    End Function

    ''' <summary>
    ''' Gets a record from the Database given its ID.
    ''' </summary>
    ''' <param name="id"></param>
    Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As MaterialSafetyDataSheetIngredientRecord
        Return CType(Me.GetRecordData(id, bMutable), MaterialSafetyDataSheetIngredientRecord)
    End Function

    ''' <summary>
    ''' Gets a collection of records from the database given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    Public Overloads Shared Function GetRecords(ByVal where As String) As MaterialSafetyDataSheetIngredientRecord()
        ' Asks for the first page with a page size of MAX_BATCH_SIZE; callers wanting more rows
        ' must use the paged overload.
        Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
		
    ''' <summary>
    ''' Gets a collection of records from the database given a WHERE clause and an ORDER BY clause.
    ''' </summary>
    ''' <param name="where"></param>
    ''' <param name="orderBy"></param>
    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MaterialSafetyDataSheetIngredientRecord()
        Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function

    ''' <summary>
    ''' Gets a collection of records from the database given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    ''' <param name="orderBy"></param>
    ''' <param name="pageIndex"></param>
    ''' <param name="pageSize"></param>
    Public Overloads Shared Function GetRecords(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As MaterialSafetyDataSheetIngredientRecord()
        
        ' A Nothing, empty or whitespace-only clause is passed on as a Nothing filter rather than
        ' as an empty SqlFilter.
        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        
        Dim recList As ArrayList = MaterialSafetyDataSheetIngredientTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Type.GetType with a bare type name searches only the executing assembly and mscorlib, so
        ' the record class must be in the same assembly as this one.
        Return CType(recList.ToArray(Type.GetType("MSDS.Business.MaterialSafetyDataSheetIngredientRecord")), MaterialSafetyDataSheetIngredientRecord())

    End Function

    ''' <summary>
    ''' Gets the number of records in the database given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    Public Overloads Shared Function GetRecordCount(ByVal where As String) As Long
        
        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
            
        ' No sort order is passed because it cannot change a count.
        Return MaterialSafetyDataSheetIngredientTable.Instance.GetRecordListCount(whereFilter,Nothing)
    
    End Function
		
    ''' <summary>
    ''' Gets a single record from the database given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    Public Overloads Shared Function GetRecord(ByVal where As String) As MaterialSafetyDataSheetIngredientRecord
        ' The typed local picks the (String, SqlBuilderSortOrder) overload; a bare Nothing would
        ' be ambiguous with GetRecord(String, Boolean).
        Dim orderBy As SqlBuilderSortOrder = Nothing
        Return GetRecord(where, orderBy)
    End Function

    ''' <summary>
    ''' Gets a single record from the database given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    ''' <param name="orderBy"></param>
    Public Overloads Shared Function GetRecord(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As MaterialSafetyDataSheetIngredientRecord

        Dim whereFilter As SqlFilter = Nothing
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If
        
        ' Fetches only MIN_BATCH_SIZE rows of the first page. It returns the first row, or Nothing
        ' when no row matches; with several matches, orderBy decides which one is returned.
        Dim recList As ArrayList = MaterialSafetyDataSheetIngredientTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim rec As MaterialSafetyDataSheetIngredientRecord = Nothing	
        If recList.Count > 0 Then 
            rec = CType(recList(0), MaterialSafetyDataSheetIngredientRecord)
        End If

        Return rec
        
    End Function
        
    ''' <summary>
    ''' Creates a data table with the specified records from the database for a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    Public Overloads Shared Function GetDataTable(ByVal where As String) As DataTable
        
        Dim recs As MaterialSafetyDataSheetIngredientRecord() = GetRecords(where)
        ' Goes through GetRecords, so the same MAX_BATCH_SIZE page applies to the table.
        Return MaterialSafetyDataSheetIngredientTable.Instance.CreateDataTable(recs, Nothing)
        
    End Function

    ''' <summary>
    ''' Creates a data table with the specified records from the database for a WHERE/ORDER BY clause.
    ''' </summary>
    ''' <param name="where"></param>
    ''' <param name="orderBy"></param>
    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        
        Dim recs As MaterialSafetyDataSheetIngredientRecord() = GetRecords(where, orderBy)
        Return MaterialSafetyDataSheetIngredientTable.Instance.CreateDataTable(recs, Nothing)
        
    End Function

    ''' <summary>
    ''' Creates a data table with the specified records from the database for a WHERE/ORDER BY clause.
    ''' </summary>
    ''' <param name="where"></param>
    ''' <param name="orderBy"></param>
    ''' <param name="pageIndex"></param>
    ''' <param name="pageSize"></param>
    Public Overloads Shared Function GetDataTable(ByVal where As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        
        Dim recs As MaterialSafetyDataSheetIngredientRecord() = GetRecords(where, orderBy, pageIndex, pageSize)
        Return MaterialSafetyDataSheetIngredientTable.Instance.CreateDataTable(recs, Nothing)
        
    End Function
		
    ''' <summary>
    ''' Deletes a set of records from the Database, given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    Public Overloads Shared Sub DeleteRecords(ByVal where As String)

        If where Is Nothing OrElse where.Trim() = ""  Then
            ' Do not allow accidently deleting all the records.
            Return
        End If 
  
        ' Reaching this point means where holds non-blank text; unlike the other shared methods, a
        ' blank clause here returns without calling the table.
        Dim whereFilter As SqlFilter = New SqlFilter(where)
        
        MaterialSafetyDataSheetIngredientTable.Instance.DeleteRecordList(whereFilter)
        
    End Sub		

    ''' <summary>
    ''' Exports the specified records from the database given a WHERE clause.
    ''' </summary>
    ''' <param name="where"></param>
    Public Overloads Shared Function Export(ByVal where As String) As String
        
        Dim whereFilter As SqlFilter = Nothing
        ' A blank clause is not rejected here; it is passed on as a Nothing filter, the same as in
        ' GetRecords.
        If Not where Is Nothing AndAlso where.Trim() <> "" Then
            whereFilter = New SqlFilter(where)
        End If

        Return MaterialSafetyDataSheetIngredientTable.Instance.ExportRecordData(whereFilter)
        
    End Function
#End Region

	
End Class

End Namespace
