Imports System
Imports System.Runtime.Serialization

Imports BaseClasses
Imports BaseClasses.Data
Imports System.Data.SqlClient

Imports MSDS.Data

Namespace Business

''' <summary>
''' The MaterialSafetyDataSheetIngredientTable class represents the MaterialSafetyDataSheetIngredient table.
'''
''' </summary>
<Serializable()> _
Public Class MaterialSafetyDataSheetIngredientTable
	Inherits BaseMaterialSafetyDataSheetIngredientTable
	Implements ISerializable, ISingleton

	' Prevent instantiation from outside of this class.
	Private Sub New()
		MyBase.New()
	End Sub

    ''' <summary>
    ''' Built once, when the type is first used. Every shared method in the base class goes through
    ''' this instance.
    ''' </summary>
    Public Shared ReadOnly Instance As MaterialSafetyDataSheetIngredientTable = New MaterialSafetyDataSheetIngredientTable()

    ' Special serialization used to serialize the singleton instance to point to the common instance...
    Private Sub ISerializable_GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
		' Only the helper type is written, so no table state is serialized.
		info.SetType(GetType(MaterialSafetyDataSheetIngredientTable_SerializationHelper))
	End Sub

    <Serializable()> _
	Private Class MaterialSafetyDataSheetIngredientTable_SerializationHelper
		Implements IObjectReference
		
		Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
			' On deserialization the helper is swapped for the live singleton, so deserialized
			' copies never form a second instance.
			Return Instance
		End Function

		
	End Class

End Class
End Namespace
