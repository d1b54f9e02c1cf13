' A table control that hands out typed references to its own child controls, such as the title
' icon and literal, the paging control and the column header labels, each found by ID anywhere
' beneath it whenever its property is read. It also returns the row controls it holds as typed
' objects. A selection passes through three steps: the inherited GetSelectedRecordComponent
' supplies the selected row, GetSelectedRecordControl casts it to this table's row type, and
' GetSelectedRecord asks that row for its business record.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports MSDS.Business

#End Region

Namespace UI.Controls.ShowMaterialSafetyDataSheetPage
#Region "MaterialSafetyDataSheetIngredientTableControl _"

''' <summary>
''' The MaterialSafetyDataSheetIngredientTableControl is used for displaying records from the 
''' MaterialSafetyDataSheetIngredient table. Each record in the list is shown by a
''' <see cref="MaterialSafetyDataSheetIngredientTableControlRecordControl" /> control.
''' </summary>
''' <remarks>
''' This user control can be used anywhere on that page. It provides properties 
'''  that make it convenient to use from within the .aspx page.
''' These properties are "object oriented" in that they use 
'''  database terminology without spilling knowledge of the database structure
''' to the aspx page.
'''</remarks>

  <PersistChildren(True), ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaterialSafetyDataSheetIngredientTableControl
    Inherits BaseApplicationTableControl

#Region "Tracing"

#End Region


#Region "Page"

#Region "Standard Header"

  ''' <summary>
  ''' Runs the hook-up routine during construction, so any handlers it registers are attached before
  ''' the control joins the page lifecycle.
  ''' </summary>
  Public Sub New()
    AddSpecialEventHookUps()
  End Sub

#End Region


#End Region

#Region "Register Calendar Scripts"

#End Region

#Region "Methods to set hook up event handlers"

  ''' <summary>
  ''' Called only from the constructor, so anything registered here is attached once per instance.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  
  
  
  End Sub

#End Region

#Region "Properties"

#Region "MaterialSafetyDataSheetIngredientTableControlTitle Property"


  Public ReadOnly Property MaterialSafetyDataSheetIngredientTableIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' The search runs again on every read, with no caching. CType throws InvalidCastException if
      ' a control with this ID exists but is not an Image.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  Public ReadOnly Property MaterialSafetyDataSheetIngredientTableTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property
#End Region

#Region "Panel Controls"

  Public ReadOnly Property MaterialSafetyDataSheetIngredientTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
    Get
      ' The total-items display is typed as a PagingControl, so the control carrying this ID in
      ' the markup must be of that type for the cast to succeed.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
    End Get
  End Property
#End Region

#Region "Sort Controls"
   Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property
   Public ReadOnly Property IngredientNameLabel1() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel1"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property
   Public ReadOnly Property IngredientPercentLabel1() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel1"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property
   Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property
   Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property
#End Region

#End Region

#Region "Helper Functions"

  ''' <summary>
  ''' The readWrite flag is passed unchanged to the row's GetRecord. When no row is selected, the
  ''' result is Nothing rather than an exception.
  ''' </summary>
  Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetIngredientRecord

    Dim recCtl As MaterialSafetyDataSheetIngredientTableControlRecordControl = GetSelectedRecordControl()
    If recCtl Is Nothing Then
      Return Nothing
    End If
    Return recCtl.GetRecord(readWrite)

  End Function

  Public Overloads Function GetSelectedRecordControl() As MaterialSafetyDataSheetIngredientTableControlRecordControl
  
    Dim selected As IRecordComponent = GetSelectedRecordComponent()
  
    If selected Is Nothing Then
      Return Nothing
    End If
    
    ' Throws InvalidCastException if the selected component is a record control of a different
    ' type.
    Return CType(selected, MaterialSafetyDataSheetIngredientTableControlRecordControl)
    
  End Function

  Public Function GetRecordControls() As MaterialSafetyDataSheetIngredientTableControlRecordControl()
  
    ' Collects the child record components found under this table, which normally are one per
    ' displayed row.
    Dim components As IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
    ' VB array bounds are upper indices, so three components give list(2), which has slots 0 to 2.
    ' Zero components give list(-1), an empty array, and the loop is skipped.
    Dim list(components.Length - 1) As MaterialSafetyDataSheetIngredientTableControlRecordControl
    For i As Integer = 0 To components.Length - 1
      ' Every child record component must be this row type, or the cast throws.
      list(i) = CType(components(i), MaterialSafetyDataSheetIngredientTableControlRecordControl)
    Next
    Return list
    
  End Function

  ''' <summary>
  ''' Shadows the inherited Page to return BasePage. Throws InvalidCastException if the hosting page
  ''' does not derive from BasePage, and returns Nothing before the control is added to a page.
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
