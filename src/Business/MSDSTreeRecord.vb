Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Utils
Imports System.Web
Imports System.Web.UI

Imports MSDS.Business

Namespace Business
#Region "MSDSTreeRecord "

''' <summary>
''' The MSDSTreeRecord class is an instance of the MSDSTree record and
''' it's associated fields.
'''</summary>

  <Serializable()> _
Public Class MSDSTreeRecord
  Inherits BaseMSDSTreeRecord

#Region "Object Initialization"

  ''' <summary>
  ''' The class adds no members, so every field and behavior comes from BaseMSDSTreeRecord. This
  ''' parameterless constructor allows creation without arguments.
  ''' </summary>
  Public Sub New()
  End Sub

#End Region

#Region "Public Properties"

#End Region

#Region "Public Events"

#End Region

#Region "Public Methods"
#End Region

#Region "Private Methods"

#End Region

#Region "Class Level Methods"

#End Region
End Class

#End Region

End Namespace
