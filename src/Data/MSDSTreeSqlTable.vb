' Declares a SQL Server adapter pair: a base class that passes either constructor, with or without
' a connection name, to DynamicSQLServerAdapter, and an empty subclass of it.
Imports System

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data.ConnectionProviders

Namespace Data
	
Public Class BaseMSDSTreeSqlTable 
	Inherits DynamicSQLServerAdapter
	
	Public Sub New()
		MyBase.New()
	End Sub
	
	Public Sub New(ByVal connectionName As String)
		MyBase.New(connectionName)
	End Sub
	
End Class
' ********************************************************************************
Public Class MSDSTreeSqlTable 
	Inherits BaseMSDSTreeSqlTable

End Class
End Namespace
