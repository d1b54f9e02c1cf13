#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports MSDS.Business

#End Region


Namespace UI.Controls.ShowMaterialSafetyDataSheetPage

#Region "MaterialSafetyDataSheetIngredientTableControlRecordControl _"

''' <summary>
''' Renders and manages the controls in a single record in the 
''' MaterialSafetyDataSheetIngredient Table.
''' </summary>
''' <remarks>
''' This user control can be used anywhere on that page to display an 
''' entire record from the MaterialSafetyDataSheetIngredient table. It exposes properties and 
''' events that make it convenient to use from within the .aspx page.
''' 
''' The properties and events that it exposes are "object oriented" in 
''' that they use database terminology without spilling knowledge of 
'''  database terminology to the aspx page.
''' </remarks>
  
<ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), PersistChildren(True)> _
Public Class MaterialSafetyDataSheetIngredientTableControlRecordControl
    Inherits BaseApplicationRecordControl

#Region "Tracing"
#End Region

#Region "Previous Event Handler"


#End Region

#Region "Page"

#Region "Standard Header"

  ''' <summary>
  ''' Runs from the constructor, so anything added to AddSpecialEventHookUps runs before the control
  ''' is placed on a page. It must not rely on Page or on child controls.
  ''' </summary>
  Public Sub New()
    AddSpecialEventHookUps()
  End Sub

#End Region


#End Region

#Region "Event Handler Delegate; Save, Args Routines"

#End Region

#Region "Methods to set hook up event handlers"

  Public Sub AddSpecialEventHookUps()
  
  
  
  End Sub

#End Region

#Region "Event Handlers"
#End Region

#Region "Properties"

  Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' Each read searches the child tree by ID, so the string must match the control ID in the
      ' markup. A missing control gives Nothing, and a control of another type makes CType throw.
      ' The same holds for the field properties below.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercent"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPEL"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLV"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetIngredientRecord

    ' readWrite is passed on unchanged. When no record data is available, the method returns
    ' Nothing instead of throwing.
    Dim record As IRecord = GetRecordData(readWrite)

    If record Is Nothing Then
      Return Nothing
    End If

    ' DirectCast throws InvalidCastException if the bound record is of any other type. Only a
    ' missing record comes back as Nothing.
    Return DirectCast(record, MSDS.Business.MaterialSafetyDataSheetIngredientRecord)

  End Function

  ''' <summary>
  ''' Shadows Page with the BasePage type. CType throws if the hosting page does not derive from
  ''' BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class
#End Region

End Namespace
