' SQL Server adapter pair for the data sheet table. Only the base class offers a connection-name
' constructor, because VB constructors are not inherited.
Imports BaseClasses

Namespace Data

	Public Class BaseMaterialSafetyDataSheetSqlTable
		Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
	
		Public Sub New() 
			MyBase.New()
		End Sub 
        
		Public Sub New(ByVal connectionName As String) 
			MyBase.New(connectionName)
		End Sub 
	
	End Class

	Public Class MaterialSafetyDataSheetSqlTable
		Inherits BaseMaterialSafetyDataSheetSqlTable
	
		Public Sub New() 
		    MyBase.New()
	    End Sub 
		
	End Class
	
End Namespace
