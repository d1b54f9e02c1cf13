Imports System
Imports System.Runtime.Serialization

Imports BaseClasses
Imports BaseClasses.Data

Namespace Business
	
  '
	' The MaterialSafetyDataSheetRecord object represents a record from the MaterialSafetyDataSheetTable table. 
	' This is where you can add any additional logic that you need your MaterialSafetyDataSheet object to provide.
	'

  <Serializable()> _
  Public Class MaterialSafetyDataSheetRecord
        Inherits BaseMaterialSafetyDataSheetRecord
	
		
  End Class
  
    '
	' The MaterialSafetyDataSheetTable object represents the MaterialSafetyDataSheet table in the underlying database and
	' provides methods to query and update that table. This is where you can add additional logic specific to this table in the
	' underlying database.
	' 

  <Serializable()> _
  Public Class MaterialSafetyDataSheetTable
        Inherits BaseMaterialSafetyDataSheetTable
        Implements ISerializable, ISingleton

		#Region "ISerializable"

    ''' <summary>
    ''' Deserializing a table yields the helper type set here, never a second table object.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			info.SetType(GetType(MaterialSafetyDataSheetTable_SerializationHelper))
		End Sub
		#End Region
		#Region "Private Constructor"
	

    ''' <summary>
    ''' Private so that Instance stays the only table object in the application domain.
    ''' </summary>
    Private Sub New()
			MyBase.New()
		End Sub
		#End Region
		#Region "Singleton"
	
    Public Shared ReadOnly Instance As New MaterialSafetyDataSheetTable()
		#End Region

		#Region "Serialization Helper"

    <Serializable()> _
    Private Class MaterialSafetyDataSheetTable_SerializationHelper
        Implements IObjectReference

        ''' <summary>
        ''' Swaps the deserialized helper for the existing Instance, so serialized references
        ''' resolve to the same singleton.
        ''' </summary>
        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return MaterialSafetyDataSheetTable.Instance
        End Function
    End Class
		#End Region
  End Class
  
End Namespace
