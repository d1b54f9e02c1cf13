' Two web controls for editing the ingredient rows of a material safety data sheet. The row
' control exposes a text box and five validators for each of five fields. The table control
' exposes the header icon, title, paging control, add/edit/delete/save buttons and column labels,
' and returns its rows as strongly typed record controls and records. No accessor caches anything:
' each one searches the live control tree by ID on every read and casts the result. So the markup
' must define matching IDs and types, and the controls must already exist in the tree when they
' are read.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web.UI

Imports MSDS.Business
Imports MSDS.UI

#End Region

  
Namespace UI.Controls.EditMaterialSafetyDataSheetPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' Standard designer attributes: ToolboxData supplies the tag template, where {0} is replaced by
''' the registered tag prefix; PersistChildren(True) keeps nested markup as child controls; the
''' Designer attribute attaches the read/write control designer.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaterialSafetyDataSheetIngredientTableControlRecordControl
        Inherits BaseApplicationRecordControl
        ''' <summary>
        ''' The constructor runs the hook-up method, but it is empty, so creating a row attaches no
        ''' extra handlers.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty hook; any handlers added here are wired once per instance, because the constructor
        ''' is its only caller in this class.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub


#Region "Property Accessors"

        ''' <summary>
        ''' The search is rooted at Me, so each row finds its own copy even though every row uses
        ''' the same ID. If the search yields Nothing, CType passes Nothing through. A control of
        ''' another type raises InvalidCastException. Each read searches again, so keep a local
        ''' reference when using it more than once.
        ''' </summary>
        Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the first of five validators paired with the CAS number box. Each is found by
        ''' its literal ID, so renaming an ID in the markup without changing the string here makes
        ''' the property stop finding that control.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The maximum length is not set here; this property only locates the validator so code can
        ''' read or adjust it at run time.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Found by ID and cast like the text box; a control with this ID but another validator
        ''' type fails the cast.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-level custom validator; it is a different type from the plain custom validator
        ''' below, so the two IDs must not be swapped in markup.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Plain custom validator for the CAS number field, found by its own ID.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Ingredient name box, resolved the same way; the five validators that follow repeat the
        ''' CAS number pattern with "IngredientName" as the ID prefix.
        ''' </summary>
        Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property IngredientNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Percentage box; like the others it is typed as a text box, so any numeric check is left
        ''' to its validators rather than to this accessor.
        ''' </summary>
        Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercent"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' OSHAPEL box with its five validators, all located by literal ID within this row.
        ''' </summary>
        Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPEL"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property OSHAPELRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPELRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPELTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPELFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPELRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPELCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' ACGIHTLV box, the last of the five fields; its validator set matches the others one for
        ''' one.
        ''' </summary>
        Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLV"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLVRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLVTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLVFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLVRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLVCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


#End Region

#Region "Methods to get strongly typed Record"

        ''' <summary>
        ''' Shadows hides the base member only for callers holding this derived type; a call through
        ''' a base-typed reference reaches the base version instead. readWrite is passed straight to
        ''' GetRecordData, and the result is cast, so data of another record type raises
        ''' InvalidCastException.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As MaterialSafetyDataSheetIngredientRecord
            Return CType(Me.GetRecordData(readWrite), MaterialSafetyDataSheetIngredientRecord)
        End Function

#End Region

#Region "Strongly Typed Accessor to parent control group."

        ''' <summary>
        ''' Casts the hosting page to BasePage. This is Nothing while the control is not on a page,
        ''' and it fails with InvalidCastException on a page that does not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
#End Region

    End Class


#End Region

#Region "Section 2: Do not modify this section."

''' <summary>
''' Same designer attributes as the row control, with a tag template naming the table control.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaterialSafetyDataSheetIngredientTableControl
        Inherits BaseApplicationTableControl
        ''' <summary>
        ''' As with the row control, construction only calls an empty hook.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty hook, reached only from the constructor shown here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' Header icon for the table, found anywhere beneath this control by ID.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' Title literal; setting its text at run time depends on this lookup finding a Literal
        ''' with exactly this ID.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Paging control that, by its ID, shows the item total; found the same way as the other
        ''' header controls.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The buttons are typed as the IThemeButton interface, so any control implementing it may
        ''' carry this ID; the cast fails for a control that does not.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientAddButton() As IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientAddButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Edit button, resolved the same way as the add button.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientEditButton() As IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientEditButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Delete button, resolved the same way as the add button.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientDeleteButton() As IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDeleteButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Save button, resolved the same way as the add button.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientSaveButton() As IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientSaveButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Column header label for the CAS number column; header labels sit on the table control,
        ''' not on the rows.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The ID carries a "1" suffix, so the string must match the markup exactly, suffix
        ''' included.
        ''' </summary>
        Public ReadOnly Property IngredientNameLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientNameLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Also suffixed with "1"; dropping the suffix here would stop the lookup from finding the
        ''' label.
        ''' </summary>
        Public ReadOnly Property IngredientPercentLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Header label for the OSHAPEL column.
        ''' </summary>
        Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Header label for the ACGIHTLV column, the last column label.
        ''' </summary>
        Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


#Region "Methods to get strongly typed Record"

        ''' <summary>
        ''' The Nothing check returns Nothing when no row is selected, instead of throwing
        ''' NullReferenceException on the GetRecord call; callers must still test the result.
        ''' </summary>
        Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As MaterialSafetyDataSheetIngredientRecord
            Dim recControl As MaterialSafetyDataSheetIngredientTableControlRecordControl = Me.GetSelectedRecordControl()
            If recControl Is Nothing Then Return Nothing
            Return recControl.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' Casts the base selection to the row type; Nothing stays Nothing, while a selected
        ''' component of another type raises InvalidCastException.
        ''' </summary>
        Public Shadows Function GetSelectedRecordControl() As MaterialSafetyDataSheetIngredientTableControlRecordControl

            Return CType(Me.GetSelectedRecordComponent(), MaterialSafetyDataSheetIngredientTableControlRecordControl)

        End Function

        ''' <summary>
        ''' Returns an empty array rather than Nothing when there are no rows, so callers can loop
        ''' without a null test. Every child record component must be a row control of this type, or
        ''' the cast inside the loop throws.
        ''' </summary>
        Public Shadows Function GetRecordControls() As MaterialSafetyDataSheetIngredientTableControlRecordControl()
            ' Declaring an upper bound of -1 creates a zero-length array.
            Dim recControls(-1) As MaterialSafetyDataSheetIngredientTableControlRecordControl
            Dim controls() As IRecordComponent = MiscUtils.GetChildRecordComponents(Me)
            Dim i As Integer
            For i = 0 To controls.Length - 1
                ' Grows the array by one element per row while keeping earlier entries; with three
                ' components it passes through lengths 1, 2 and 3, so its final length equals
                ' controls.Length.
                ReDim Preserve recControls(i)
                recControls(i) = CType(controls(i), MaterialSafetyDataSheetIngredientTableControlRecordControl)
            Next i
            Return recControls
        End Function

        ''' <summary>
        ''' Same strongly typed page accessor as on the row control, with the same Nothing and cast
        ''' behaviour.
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
