' Gives a table of MaterialSafetyDataSheetIngredient records typed access to its child controls,
' its rows and its host page. Each helper property searches the control tree by ID on every read
' and casts the match to the type the markup is expected to use, so nothing is cached and a
' renamed or retyped control shows up only when the property is read. Selection flows from the
' base class's GetSelectedRecordComponent, through GetSelectedRecordControl, to GetSelectedRecord,
' which asks that row for its record. GetRecordControls turns every child record component into
' this table's row type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Collections.Generic
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports MSDS.Business

#End Region

Namespace UI.Controls.ShowMaterialSafetyDataSheetIngredientTablePage

#Region "Section 1: MaterialSafetyDataSheetIngredientTableControl"

    '
    ' This class, MaterialSafetyDataSheetIngredientTableControl, provides the UI functionality for a table
    ' of MaterialSafetyDataSheetIngredient records.
    '
#Region "Class MaterialSafetyDataSheetIngredientTableControl"

    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), PersistChildren(True), ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControl>")> _
    Public Class MaterialSafetyDataSheetIngredientTableControl
        Inherits BaseApplicationTableControl

#Region "Default Constructor"

        ''' <summary>
        ''' Construction runs the hook-up method once per instance, before the control belongs to
        ''' any page, so handlers added there are attached before any page event fires.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Helper Properties"

        ''' <summary>
        ''' Every helper property below follows one pattern: a fresh recursive search by the quoted
        ''' ID, then CType to the expected type. If the search yields Nothing the property returns
        ''' Nothing, and a control of another type under that ID makes CType throw
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' The cast is to the IThemeButton interface, so any control type implementing it is
        ''' accepted under this ID.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientSearchButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' The Literal here and the FieldSortControl at ProductNumberLabel1 are separate controls
        ''' with distinct IDs; swapping the IDs would make both casts throw.
        ''' </summary>
        Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The filter control and the drop-down list of the next property are found under separate
        ''' IDs, so each is looked up on its own and either may be Nothing independently.
        ''' </summary>
        Public ReadOnly Property ProductNumberFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property ProductNumberFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property IngredientNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property IngredientNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property IngredientNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientNewButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientNewButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientEditButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientEditButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientDeleteButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDeleteButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property MaterialSafetyDataSheetIngredientExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Cast to the IPagination interface rather than a concrete class, so any control
        ''' implementing it can serve under this ID.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' This and the properties that follow are typed as FieldSortControl, unlike the Literal
        ''' labels above, so their IDs must name sortable column headers or the cast fails.
        ''' </summary>
        Public ReadOnly Property ProductNumberLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property IngredientNameLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property IngredientDimLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property Sara313Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ExposureLimitsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OzoneDepletingChemicalLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Returns Nothing when no row is selected; otherwise readWrite is passed unchanged to the
        ''' selected row's GetRecord, which decides what kind of record comes back.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As MaterialSafetyDataSheetIngredientRecord

            Dim recCtl As MaterialSafetyDataSheetIngredientTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCtl Is Nothing Then
                Return Nothing
            End If
            Return recCtl.GetRecord(readWrite)

        End Function

        ''' <summary>
        ''' Relies on the base class to choose the selected component, then narrows it to this
        ''' table's row type.
        ''' </summary>
        Public Function GetSelectedRecordControl() As MaterialSafetyDataSheetIngredientTableControlRecordControl

            Dim selected As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If selected Is Nothing Then
                Return Nothing
            End If

            ' A selected component that is some other IRecordComponent type makes this cast throw
            ' InvalidCastException rather than return Nothing.
            Return CType(selected, MaterialSafetyDataSheetIngredientTableControlRecordControl)

        End Function

        ''' <summary>
        ''' Shadows hides the base method by name, so callers holding a reference of this type get
        ''' typed rows, while calls through a base-class reference still reach the base version.
        ''' </summary>
        Public Shadows Function GetRecordControls() As MaterialSafetyDataSheetIngredientTableControlRecordControl()

            Dim list() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1, so the array has exactly one slot per component:
            ' three components give indices 0 to 2, and zero components give a bound of -1, an
            ' empty array, and a loop that runs no times.
            Dim recordList(list.Length - 1) As MaterialSafetyDataSheetIngredientTableControlRecordControl
            For i As Integer = 0 To list.Length - 1
                ' Each component is cast one by one, so a single child of another type makes the
                ' whole call throw instead of returning a partial array.
                recordList(i) = CType(list(i), MaterialSafetyDataSheetIngredientTableControlRecordControl)
            Next
            Return recordList

        End Function

#End Region

#Region "Properties"

        ''' <summary>
        ''' Shadows the standard Page property with a BasePage-typed one; it is Nothing while the
        ''' control is not on a page, and a host page that is not a BasePage makes the cast throw.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

#End Region

End Namespace
