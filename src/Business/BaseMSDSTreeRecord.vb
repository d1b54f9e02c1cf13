Imports System
Imports System.Data
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Client
Imports BaseClasses.Utils

Imports MSDS.Business
Imports MSDS.Data


Namespace Business

  '/ <summary>
'/ The BaseMSDSTreeRecord type implements the base record of the 'MSDSTree' table.
'/ </summary>
Public Class BaseMSDSTreeRecord 
  Inherits PrimaryKeyRecord
    
      ''' <summary>
      ''' Both constructors bind the record to the shared MSDSTree table object, whose column
      ''' definitions every accessor below relies on.
      ''' </summary>
      Protected Sub New() 
      MyBase.New(TableUtils)
    End Sub
    
        ''' <summary>
        ''' Builds this record from another record while keeping this table's metadata.
        ''' </summary>
        Protected Sub New(ByVal record As PrimaryKeyRecord) 
      MyBase.New(record, TableUtils)
      
    End Sub
    
  
  
' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Retrieve a typesafe object encapsulating the value stored in the record's ID0Column column. 


    Public Function GetID0Value() As ColumnValue
        Return MyBase.GetValue(TableUtils.ID0Column)
     End Function
    


' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Retrieve the value stored in the record's ID0Column column. 
' This function should not be used when a null value could be returned.
' Use GetID0Value instead.

  Public Function GetID0FieldValue() As Integer  
    Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
  End Function
  
  
' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's ID0Column column to the specified Integer value.

  Public Sub SetID0FieldValue(val As ColumnValue) 
    MyBase.SetValue(val, TableUtils.ID0Column)    
  End Sub
  
  
' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's ID0Column column to the specified value.
' Value must be an Integer or a String that can be parsed into a Integer

  Public Sub SetID0FieldValue(val As String)
    MyBase.SetString(val, TableUtils.ID0Column)        
  End Sub


' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's ID0Column column to the specified Double value.

  Public Sub SetID0FieldValue(val As Double)
    ' The column is int in MSDSTreeDefinition, and the Double is passed on unrounded. Any
    ' fractional part is handled by the framework, not here.
    MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
  End Sub


' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's ID0Column column to the specified Decimal value.

  Public Sub SetID0FieldValue(val As Decimal)
    MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
  End Sub


' GetID0Value and SetID0FieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's ID0Column column to the specified Long value.

  Public Sub SetID0FieldValue(val As Long)
    ' There is no range check here, so a Long outside the Integer range is left to the framework
    ' or the database to reject.
    MyBase.SetValue(New ColumnValue(val), TableUtils.ID0Column)
  End Sub


    
  
  
' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Retrieve a typesafe object encapsulating the value stored in the record's PARENT_IDColumn column. 


    Public Function GetPARENT_IDValue() As ColumnValue
        Return MyBase.GetValue(TableUtils.PARENT_IDColumn)
     End Function
    


' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Retrieve the value stored in the record's PARENT_IDColumn column. 
' This function should not be used when a null value could be returned.
' Use GetPARENT_IDValue instead.

  Public Function GetPARENT_IDFieldValue() As Integer  
    ' PARENT_ID is optional and nullable in the table definition, so null is an ordinary value for
    ' this column.
    Return MyBase.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
  End Function
  
  
' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's PARENT_IDColumn column to the specified Integer value.

  Public Sub SetPARENT_IDFieldValue(val As ColumnValue) 
    MyBase.SetValue(val, TableUtils.PARENT_IDColumn)    
  End Sub
  
  
' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's PARENT_IDColumn column to the specified value.
' Value must be an Integer or a String that can be parsed into a Integer

  Public Sub SetPARENT_IDFieldValue(val As String)
    MyBase.SetString(val, TableUtils.PARENT_IDColumn)        
  End Sub


' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's PARENT_IDColumn column to the specified Double value.

  Public Sub SetPARENT_IDFieldValue(val As Double)
    ' This writes the same int column as the other PARENT_ID setters, and no fractional part is
    ' removed here.
    MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
  End Sub


' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's PARENT_IDColumn column to the specified Decimal value.

  Public Sub SetPARENT_IDFieldValue(val As Decimal)
    MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
  End Sub


' GetPARENT_IDValue and SetPARENT_IDFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's PARENT_IDColumn column to the specified Long value.

  Public Sub SetPARENT_IDFieldValue(val As Long)
    MyBase.SetValue(New ColumnValue(val), TableUtils.PARENT_IDColumn)
  End Sub


    
  
  
' GetCategoryValue and SetCategoryFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Retrieve a typesafe object encapsulating the value stored in the record's CategoryColumn column. 


    Public Function GetCategoryValue() As ColumnValue
        Return MyBase.GetValue(TableUtils.CategoryColumn)
     End Function
    


' GetCategoryValue and SetCategoryFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Retrieve the value stored in the record's CategoryColumn column. 
' This function should not be used when a null value could be returned.
' Use GetCategoryValue instead.

  Public Function GetCategoryFieldValue() As String  
    ' Category is optional and nullable in the table definition, so null is an ordinary value for
    ' this column.
    Return MyBase.GetValue(TableUtils.CategoryColumn).ToString()
  End Function
  
  
' GetCategoryValue and SetCategoryFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's CategoryColumn column to the specified value.

  Public Sub SetCategoryFieldValue(val As ColumnValue) 
    MyBase.SetValue(val, TableUtils.CategoryColumn)    
  End Sub
  
  
' GetCategoryValue and SetCategoryFieldValue are convenience methods that enable you to 
' get/set the values of the corresponding record's column.
' Set the record's CategoryColumn column to the specified String value.

  Public Sub SetCategoryFieldValue(val As String)
        ' The length is not checked here, although the column holds at most 150 characters.
    MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryColumn)       
  End Sub


    
  
  
    ''' <summary>
    ''' Reading this property when the column is null carries the same restriction as
    ''' GetID0FieldValue.
    ''' </summary>
    Public Property [ID0] As Integer
        Get
            Return MyBase.GetValue(TableUtils.ID0Column).ToInt32()
        End Get
        Set
            MyBase.SetValue(New ColumnValue(Value), TableUtils.ID0Column)
        End Set
    End Property

    
  
    ''' <summary>
    ''' Reading this property when PARENT_ID is null carries the same restriction as
    ''' GetPARENT_IDFieldValue, so check GetPARENT_IDValue first.
    ''' </summary>
    Public Property [PARENT_ID] As Integer
        Get
            Return MyBase.GetValue(TableUtils.PARENT_IDColumn).ToInt32()
        End Get
        Set
            MyBase.SetValue(New ColumnValue(Value), TableUtils.PARENT_IDColumn)
        End Set
    End Property

    
  
    ''' <summary>
    ''' Reading a null Category carries the same restriction as GetCategoryFieldValue, and setting
    ''' it skips the length check just like the String setter.
    ''' </summary>
    Public Property [Category] As String
        Get
            Return MyBase.GetValue(TableUtils.CategoryColumn).ToString()
        End Get
        Set
            MyBase.SetValue(New ColumnValue(Value), TableUtils.CategoryColumn)
        End Set
    End Property

    

  ''' <summary>
  ''' All records share this one table object. Shared field initialization sets it before any
  ''' constructor passes it to the base class.
  ''' </summary>
  Public Shared ReadOnly TableUtils As MSDSTreeTable = MSDSTreeTable.Instance

End Class

End Namespace
