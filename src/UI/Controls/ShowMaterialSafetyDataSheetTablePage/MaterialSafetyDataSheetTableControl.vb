' Table control for the data sheet list page, giving typed access to its title, search, filter,
' sort, button and paging controls and to its rows. Each property finds its control by ID on every
' read and casts it, so nothing is cached. Selection flows one way: GetSelectedRecord asks
' GetSelectedRecordControl, which casts the base GetSelectedRecordComponent result to the row
' control type. That row's GetRecord then supplies the typed record. GetRecordControls returns
' every child record component cast to the same row type.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils

Namespace UI.Controls.ShowMaterialSafetyDataSheetTablePage

''' <summary>
''' These attributes let the designer persist child controls as markup and let the toolbox emit a
''' runat=server tag named after this class.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetTableControl runat=server></{0}:MaterialSafetyDataSheetTableControl>")> _
Public Class MaterialSafetyDataSheetTableControl
		Inherits BaseApplicationTableControl
	
    ''' <summary>
    ''' Calls the hook-up routine while the control is being constructed, before it has any parent
    ''' or data.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
      
    ''' <summary>
    ''' Has no statements, so construction attaches nothing. It runs once from the constructor and
    ''' again on any explicit public call.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
                
    End Sub
	
    ''' <summary>
    ''' Every lookup property follows this shape: a recursive search from this control for the
    ''' literal ID, then CType to the declared type. A control of the wrong type throws
    ''' InvalidCastException, and a lookup that yields Nothing passes through as Nothing.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property 
	
    Public ReadOnly Property MaterialSafetyDataSheetTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
	
    ''' <summary>
    ''' Declared as PagingControl despite the TotalItems name, so the control carrying this ID in
    ''' markup must be a PagingControl or the cast fails.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property 
	
    Public ReadOnly Property MaterialSafetyDataSheetSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property 
	
    ''' <summary>
    ''' Cast to the IThemeButton interface rather than a concrete class, so any implementing control
    ''' may carry this ID. The same holds for the New and Export buttons below.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetSearchButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetSearchButton"), IThemeButton)
        End Get
    End Property 
      
     
    ''' <summary>
    ''' This is the plain Literal caption beside the product name filter. The sortable column header
    ''' for the same field is the separate ProductNameLabel1 control below.
    ''' </summary>
    Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
	
    ''' <summary>
    ''' Each filtered field has both a FieldValueFilterControl and a DropDownList under distinct
    ''' IDs, so changing one ID in markup breaks only its own property.
    ''' </summary>
    Public ReadOnly Property ProductNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property 
	
    Public ReadOnly Property ProductNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property 
	
    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property 
	
    Public ReadOnly Property CategoryIDFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property 
	
    Public ReadOnly Property CategoryIDFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property 
	
    Public ReadOnly Property MaterialSafetyDataSheetNewButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetNewButton"), IThemeButton)
        End Get
    End Property 
	
    Public ReadOnly Property MaterialSafetyDataSheetExportButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetExportButton"), IThemeButton)
        End Get
    End Property 
		
    ''' <summary>
    ''' Typed to the IPagination interface, so whichever control implements it under this ID is
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property MaterialSafetyDataSheetPagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetPagination"), IPagination)
        End Get
    End Property 
      
    ''' <summary>
    ''' From here the properties are FieldSortControl column headers, one per row field. This ID
    ''' also names a Literal on the ingredient record control, but each search starts from its own
    ''' control.
    ''' </summary>
    Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    ''' <summary>
    ''' The 1 suffix keeps this sort header's ID distinct from the ProductNameLabel caption.
    ''' CategoryIDLabel1 pairs with CategoryIDLabel the same way.
    ''' </summary>
    Public ReadOnly Property ProductNameLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property CategoryIDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property DateofMSDSLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property TradeChemicalSynonymsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property FormulaLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property RTECSLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property CASNumberLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property HealthLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property FlammabilityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property ReactivityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property StabilityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property ManufacturerNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property EmergencyTelephoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    Public ReadOnly Property CAGELabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGELabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property 
	
    'Returns a MSDS.Business.MaterialSafetyDataSheetRecord object filled in with data 
    'from the selected row of the ShowMaterialSafetyDataSheetTable table.
    Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetRecord 
   
        ' Delegates selection to GetSelectedRecordControl and the record fetch to that row's own
        ' GetRecord, passing readWrite through unchanged.
        Dim recCtl As MaterialSafetyDataSheetTableControlRecordControl = Me.GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        End If
        ' The row's GetRecord may itself return Nothing when the row has no record, so callers
        ' must check the result in both cases.
        Return recCtl.GetRecord(readWrite)
    End Function
    
    Public Function GetSelectedRecordControl() As MaterialSafetyDataSheetTableControlRecordControl
    
        Dim recControl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If recControl Is Nothing Then
            Return Nothing
        End If
        
        ' DirectCast throws InvalidCastException if the selected component is any other record
        ' control type.
        Return DirectCast(recControl, MaterialSafetyDataSheetTableControlRecordControl)

    End Function
     
    
    Public Function GetRecordControls() As MaterialSafetyDataSheetTableControlRecordControl()
    
        ' Gathers the child record components beneath this table. The helper decides their order,
        ' and this method keeps it.
        Dim recCtls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB array bounds are upper indices, hence Length - 1. Three components give recList(2),
        ' with slots 0 to 2. Zero components give recList(-1), an empty array, so an empty table
        ' returns a zero-length array rather than Nothing.
        Dim recList(recCtls.Length - 1) As MaterialSafetyDataSheetTableControlRecordControl
        For i As Integer = 0 To recCtls.Length - 1
            ' A child component that is not this row type makes DirectCast throw, so the whole
            ' call fails instead of skipping that component.
            recList(i) = DirectCast(recCtls(i), MaterialSafetyDataSheetTableControlRecordControl)
        Next

        Return recList
    End Function

    
	''' <summary>
	''' Shadows the base Page to expose the hosting page as BasePage. A host page of another type
	''' makes the DirectCast throw, and a control not on a page gets Nothing.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage) 
		End Get
	
	End Property 
End Class
End Namespace
