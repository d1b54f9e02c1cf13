' Record control for a single ingredient row, giving typed access to its child display controls
' and to its bound record. Every property searches the control tree by ID on each read and casts
' the match to the declared type. Nothing is cached, so the markup IDs must match these strings
' exactly. GetRecord hands the base GetRecordData result to callers as an ingredient record, and
' Page exposes the hosting page as the framework base page type.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils

Namespace UI.Controls.ShowMaterialSafetyDataSheetIngredientPage

''' <summary>
''' These attributes make the designer persist child controls as markup and make the toolbox emit a
''' runat=server tag named after this class.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetIngredientRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientRecordControl>")> _
Public Class MaterialSafetyDataSheetIngredientRecordControl
		Inherits BaseApplicationRecordControl
	
    ''' <summary>
    ''' Runs the hook-up routine during construction, before the control has a parent page or any
    ''' record.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Has no statements, so construction attaches nothing. Anything added here runs once per
    ''' instance from the constructor, and again on each explicit call because the method is public.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
              
    End Sub
    
	''' <summary>
	''' Each property below repeats one pattern: a recursive search from this control for the
	''' literal ID, then CType to the declared type. A control of another type under that ID throws
	''' InvalidCastException, and a lookup that yields Nothing comes back as Nothing, so callers
	''' should check before use.
	''' </summary>
	Public ReadOnly Property MaterialSafetyDataSheetIngredientDialogIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	
	End Property 
	
	Public ReadOnly Property MaterialSafetyDataSheetIngredientDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	
	End Property 
	
    ''' <summary>
    ''' From here the properties come in pairs per field: a Literal caption and a FieldValueLiteral
    ''' value. The two IDs differ only by the Label suffix, for example ProductNumberLabel and
    ''' ProductNumber.
    ''' </summary>
    Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property IngredientNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property IngredientPercentLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercent"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPEL"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLV"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property IngredientDimLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property IngredientDim() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDim"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property Sara313Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property Sara313() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    ''' <summary>
    ''' ExposureLimits is its own lookup, separate from the OSHAPEL and ACGIHTLV pairs above, so
    ''' renaming one of these IDs in markup breaks only its own property.
    ''' </summary>
    Public ReadOnly Property ExposureLimitsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property ExposureLimits() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimits"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    Public ReadOnly Property OzoneDepletingChemicalLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
		
    Public ReadOnly Property OzoneDepletingChemical() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemical"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property 
      
    
        
    'Returns a MSDS.Business.MaterialSafetyDataSheetIngredientRecord object filled in with data 
    'from the current database record.
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetIngredientRecord
    
        ' This method shadows rather than overrides the base GetRecord, so the typed version runs
        ' only when called through a reference of this class. The readWrite flag goes to
        ' GetRecordData unchanged.
        Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' When there is no current record, the method returns Nothing instead of throwing, so
        ' callers must handle a missing record.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' DirectCast performs no conversion. If the base returns an IRecord of any other class,
        ' this line throws InvalidCastException rather than returning Nothing.
        Return DirectCast(rec, MSDS.Business.MaterialSafetyDataSheetIngredientRecord)
        
    End Function
    
    
	''' <summary>
	''' Shadows the base Page so that code in this control gets the BasePage type without casting at
	''' each use.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' A hosting page not derived from BasePage makes this DirectCast throw. A control not
			' yet placed on a page yields Nothing.
			Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage) 
		End Get
	
	End Property
End Class
End Namespace
