' SQL Server adapter pair for ingredient rows. The base class accepts an optional connection name;
' the derived class has only the parameterless constructor.
Imports BaseClasses

Namespace Data

	Public Class BaseMaterialSafetyDataSheetIngredientSqlTable
		Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
	
		Public Sub New() 
			MyBase.New()
		End Sub 
        
		Public Sub New(ByVal connectionName As String) 
			MyBase.New(connectionName)
		End Sub 
	
	End Class

	Public Class MaterialSafetyDataSheetIngredientSqlTable
		Inherits BaseMaterialSafetyDataSheetIngredientSqlTable
	
		Public Sub New() 
		    MyBase.New()
	    End Sub 
		
	End Class
	
End Namespace
