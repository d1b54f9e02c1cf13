' Stands in for the original BaseClasses framework, which no package registry serves: the
' application class that the site's MSDS.Global inherits, and the interfaces that the
' business and page classes share.

''' <summary>The HttpApplication that the site's Global class inherits.</summary>
Public Class [Global]
    Inherits System.Web.HttpApplication
End Class

''' <summary>Marks a table class that lives as one shared Instance.</summary>
Public Interface ISingleton
End Interface

''' <summary>One row of a table, as the pages and the list selector read it.</summary>
Public Interface IRecord
    ReadOnly Property TableAccess() As Data.BaseTable
    Function GetValue(ByVal col As Data.BaseColumn) As Data.ColumnValue
    Function GetString(ByVal col As Data.BaseColumn) As String
End Interface
