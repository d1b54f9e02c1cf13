' Stands in for the original BaseClasses framework, which no package registry serves: the
' application class that the site's MSDS.Global inherits, and the interfaces that the
' business and page classes share.

''' <summary>
''' The HttpApplication that the site's Global class inherits. Every response names its charset,
''' the responseEncoding of the configuration's globalization (Mono's ASP.NET leaves it out of the
''' Content-Type header unless the charset is set).
''' </summary>
Public Class [Global]
    Inherits System.Web.HttpApplication

    Public Overrides Sub Init()
        MyBase.Init()
        AddHandler BeginRequest, Sub() Response.Charset = Response.ContentEncoding.WebName
    End Sub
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
