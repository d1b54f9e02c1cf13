' Gives typed, read-only access to the controls of an edit form for one
' MaterialSafetyDataSheetIngredient record: a dialog icon and title, a product-number drop-down,
' text boxes and check boxes for the ingredient fields, and each field's label Literal and
' validator controls. Every property passes a fixed ID string to
' BaseClasses.Utils.MiscUtils.FindControlRecursively, starting from this control, and narrows the
' result with CType, which Option Strict On requires. Nothing is cached, so every read repeats the
' search. GetRecord narrows the base class's GetRecordData result to the ingredient record type,
' and Page narrows the hosting page to BaseClasses.Web.UI.BasePage. The constructor runs
' AddSpecialEventHookUps once for each new instance.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports MSDS.UI
Imports MSDS.Business
Imports MSDS.Data

 
Namespace UI.Controls.EditMaterialSafetyDataSheetIngredientPage

  '''This class contains that definitions of the Base Record Control for the MaterialSafetyDataSheetIngredient table.
  '''<remarks></remarks>
  <PersistChildren(True) _
   , ToolboxData("<{0}:MaterialSafetyDataSheetIngredientRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientRecordControl>") _
   , System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  Public Class MaterialSafetyDataSheetIngredientRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Runs when ASP.NET creates the control, whether from markup or from code. At that moment the
    ''' control has no Page and no parsed children yet, so work started here cannot reach the
    ''' controls that the properties below look up.
    ''' </summary>
    Public Sub New()
        ' Called once for each new instance, so whatever AddSpecialEventHookUps sets up is done
        ' exactly once per control. Calling it again from elsewhere would repeat that set-up.
        AddSpecialEventHookUps()
    End Sub

    #Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' Public and parameterless, so other code can call it too, though the constructor already
    ''' does. With an empty body, construction currently attaches nothing.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

    #End Region

    '''<summary>Gets MaterialSafetyDataSheetIngredientDialogIcon control.</summary>
    Public ReadOnly Property MaterialSafetyDataSheetIngredientDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' The type is fully qualified because both System.Web.UI.WebControls and
            ' BaseClasses.Web.UI.WebControls are imported and both define Image, which would make
            ' the short name ambiguous. If the lookup yields Nothing, CType passes Nothing
            ' through, and the problem appears only when a caller dereferences the result.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    '''<summary>Gets MaterialSafetyDataSheetIngredientDialogTitle control.</summary>
    Public ReadOnly Property MaterialSafetyDataSheetIngredientDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The ID string is the only link to the markup control. Renaming the control there
            ' without changing this string breaks the lookup at run time, not the build, because
            ' the compiler cannot check the string.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets ProductNumberLabel control.</summary>
    Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Each input on the form has a label Literal like this one, and its properties follow
            ' it in a fixed order: label, input, then the input's validators. A new field needs
            ' the same set of properties with matching IDs.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets ProductNumber control.</summary>
    Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' This is the only drop-down on the form. Its group has required, field-value,
            ' record-custom and custom validators plus a hyperlink, but no max-length validator,
            ' unlike the text-box fields.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    '''<summary>Gets ProductNumberRequiredFieldValidator control.</summary>
    Public ReadOnly Property ProductNumberRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' If the control found under this ID has a different type, CType throws
            ' InvalidCastException rather than returning Nothing. Changing a validator's type in
            ' markup therefore needs the same change to this return type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets ProductNumberFieldValueValidator control.</summary>
    Public ReadOnly Property ProductNumberFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Each read walks the control tree again. Code that uses several of these properties
            ' repeatedly should keep the result in a local variable instead of reading the
            ' property each time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets ProductNumberRecordControlCustomValidator control.</summary>
    Public ReadOnly Property ProductNumberRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each field has two custom validator properties: this RecordControlCustomValidator
            ' and a plain CustomValidator further down. They are separate controls with separate
            ' IDs, and each return type must match its own markup type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets ProductNumberCustomValidator control.</summary>
    Public ReadOnly Property ProductNumberCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The name is fully qualified because System.Web.UI.WebControls, which is also
            ' imported, has its own CustomValidator. The short name would be ambiguous.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets ProductNumberFvLlsHyperLink control.</summary>
    Public ReadOnly Property ProductNumberFvLlsHyperLink() As MSDS.UI.Controls.EditMaterialSafetyDataSheetIngredientPage.FvLlsHyperLink
        Get
            ' The return type is FvLlsHyperLink from this control's own namespace, not a
            ' BaseClasses type, so the markup must place that class under this ID for the cast to
            ' succeed.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFvLlsHyperLink"), MSDS.UI.Controls.EditMaterialSafetyDataSheetIngredientPage.FvLlsHyperLink)
        End Get
    End Property

    '''<summary>Gets IngredientCASNoLabel control.</summary>
    Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' From this field onward, each text field has seven properties: label Literal,
            ' FieldValueTextBox, then required, max-length, field-value, record-custom and custom
            ' validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets IngredientCASNo control.</summary>
    Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Returns the FieldValueTextBox. The fully qualified BaseClasses name keeps it apart
            ' from the System.Web.UI.WebControls text-box types brought in by the imports.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets IngredientCASNoRequiredFieldValidator control.</summary>
    Public ReadOnly Property IngredientCASNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' RequiredFieldValidator exists in both imported WebControls namespaces, so the
            ' BaseClasses prefix here decides which type the cast checks against.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets IngredientCASNoTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property IngredientCASNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator type is specific to text boxes, which is why the drop-down
            ' and check-box fields have no property of this kind.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets IngredientCASNoFieldValueValidator control.</summary>
    Public ReadOnly Property IngredientCASNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Looked up under its own ID like every other control, so the search cost is the same
            ' as for the input it validates.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets IngredientCASNoRecordControlCustomValidator control.</summary>
    Public ReadOnly Property IngredientCASNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Casting to the record-level custom validator type fails with InvalidCastException if
            ' the markup holds a plain CustomValidator under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientCASNoCustomValidator control.</summary>
    Public ReadOnly Property IngredientCASNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the last of the seven properties for the CAS number field. The next group
            ' repeats the same shape for the ingredient name.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientNameLabel control.</summary>
    Public ReadOnly Property IngredientNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The search starts at this record control, not the page. A control with the same ID
            ' outside this control's subtree is not reached from this starting point.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets IngredientName control.</summary>
    Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Returns the FieldValueTextBox for the ingredient name. The property is read-only, so
            ' callers change the box's own properties rather than replacing the control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets IngredientNameRequiredFieldValidator control.</summary>
    Public ReadOnly Property IngredientNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Like every property here, it may return Nothing before the child controls exist, for
            ' example while the constructor is still running.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets IngredientNameTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property IngredientNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator for the name field. Its ID follows the same
            ' field-name-plus-type pattern as the other groups.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets IngredientNameFieldValueValidator control.</summary>
    Public ReadOnly Property IngredientNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for the name box. Renaming the field means updating the
            ' seven ID strings in its group together.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets IngredientNameRecordControlCustomValidator control.</summary>
    Public ReadOnly Property IngredientNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for the name field. It is a separate control from
            ' the plain CustomValidator that follows.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientNameCustomValidator control.</summary>
    Public ReadOnly Property IngredientNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This closes the name group. The percent group that follows uses the same
            ' seven-property shape and the same ID pattern.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientPercentLabel control.</summary>
    Public ReadOnly Property IngredientPercentLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for the percent field. It is a BaseClasses Literal, not the
            ' System.Web.UI.WebControls Literal that the imports also make visible.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets IngredientPercent control.</summary>
    Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The percent value arrives as a FieldValueTextBox like the plain-text fields, so this
            ' property applies no numeric typing. It only returns the control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercent"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets IngredientPercentRequiredFieldValidator control.</summary>
    Public ReadOnly Property IngredientPercentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The required validator for the percent box. Its ID is the field name followed by the
            ' validator type name.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets IngredientPercentTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property IngredientPercentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator for the percent box, looked up with a separate tree search
            ' each time the property is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets IngredientPercentFieldValueValidator control.</summary>
    Public ReadOnly Property IngredientPercentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for the percent box. A type mismatch with the markup makes
            ' CType throw on every read, not just the first.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets IngredientPercentRecordControlCustomValidator control.</summary>
    Public ReadOnly Property IngredientPercentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for the percent field, distinct from the plain
            ' custom validator on the next property.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientPercentCustomValidator control.</summary>
    Public ReadOnly Property IngredientPercentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This ends the percent group. The OSHAPEL group follows with the same seven
            ' properties.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets OSHAPELLabel control.</summary>
    Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for the OSHAPEL field. The odd field name is used exactly as it appears in
            ' the markup ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets OSHAPEL control.</summary>
    Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The OSHAPEL input is a FieldValueTextBox, so it carries the full text-field set of
            ' validators below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPEL"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets OSHAPELRequiredFieldValidator control.</summary>
    Public ReadOnly Property OSHAPELRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The required validator for OSHAPEL. Like the other lookups, it returns whatever
            ' control the helper finds under this exact ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets OSHAPELTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property OSHAPELTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator for OSHAPEL, the fourth property in its group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets OSHAPELFieldValueValidator control.</summary>
    Public ReadOnly Property OSHAPELFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for OSHAPEL. If more than one control in the subtree
            ' shares this ID, the helper alone decides which one is returned.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets OSHAPELRecordControlCustomValidator control.</summary>
    Public ReadOnly Property OSHAPELRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for OSHAPEL, the sixth of its seven properties.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets OSHAPELCustomValidator control.</summary>
    Public ReadOnly Property OSHAPELCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The plain custom validator for OSHAPEL, the last property in that group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets ACGIHTLVLabel control.</summary>
    Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for ACGIHTLV. This group repeats the text-field pattern without any change
            ' in types.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets ACGIHTLV control.</summary>
    Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Returns the ACGIHTLV FieldValueTextBox.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLV"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets ACGIHTLVRequiredFieldValidator control.</summary>
    Public ReadOnly Property ACGIHTLVRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The required validator for ACGIHTLV. Every text field has one, but the two check-box
            ' fields further down do not.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets ACGIHTLVTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property ACGIHTLVTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator for ACGIHTLV.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets ACGIHTLVFieldValueValidator control.</summary>
    Public ReadOnly Property ACGIHTLVFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for ACGIHTLV.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets ACGIHTLVRecordControlCustomValidator control.</summary>
    Public ReadOnly Property ACGIHTLVRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for ACGIHTLV.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets ACGIHTLVCustomValidator control.</summary>
    Public ReadOnly Property ACGIHTLVCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The plain custom validator for ACGIHTLV, which closes that group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientDimLabel control.</summary>
    Public ReadOnly Property IngredientDimLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for IngredientDim, the start of the last text-field group before the first
            ' check box.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets IngredientDim control.</summary>
    Public ReadOnly Property IngredientDim() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Returns the IngredientDim FieldValueTextBox.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDim"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets IngredientDimRequiredFieldValidator control.</summary>
    Public ReadOnly Property IngredientDimRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The required validator for IngredientDim.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets IngredientDimTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property IngredientDimTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator for IngredientDim.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets IngredientDimFieldValueValidator control.</summary>
    Public ReadOnly Property IngredientDimFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for IngredientDim.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets IngredientDimRecordControlCustomValidator control.</summary>
    Public ReadOnly Property IngredientDimRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for IngredientDim.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets IngredientDimCustomValidator control.</summary>
    Public ReadOnly Property IngredientDimCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The plain custom validator for IngredientDim. Seven text fields of seven properties
            ' each make up 49 of this class's 68 lookup properties.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets Sara313Label control.</summary>
    Public ReadOnly Property Sara313Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for Sara313. Check-box fields have five properties: label, check box,
            ' field-value, record-custom and custom validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets Sara313 control.</summary>
    Public ReadOnly Property Sara313() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            ' Returns a FieldValueCheckBox rather than a text box, so the group has neither a
            ' required validator nor a max-length validator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property

    '''<summary>Gets Sara313FieldValueValidator control.</summary>
    Public ReadOnly Property Sara313FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for the Sara313 check box.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets Sara313RecordControlCustomValidator control.</summary>
    Public ReadOnly Property Sara313RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for Sara313.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets Sara313CustomValidator control.</summary>
    Public ReadOnly Property Sara313CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The plain custom validator for Sara313, the fifth and last property of that group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets ExposureLimitsLabel control.</summary>
    Public ReadOnly Property ExposureLimitsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for ExposureLimits, a text field placed between the two check-box fields
            ' and given the full seven-property set.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets ExposureLimits control.</summary>
    Public ReadOnly Property ExposureLimits() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Returns the ExposureLimits FieldValueTextBox.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimits"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    '''<summary>Gets ExposureLimitsRequiredFieldValidator control.</summary>
    Public ReadOnly Property ExposureLimitsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The required validator for ExposureLimits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    '''<summary>Gets ExposureLimitsTextBoxMaxLengthValidator control.</summary>
    Public ReadOnly Property ExposureLimitsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator for ExposureLimits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    '''<summary>Gets ExposureLimitsFieldValueValidator control.</summary>
    Public ReadOnly Property ExposureLimitsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for ExposureLimits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets ExposureLimitsRecordControlCustomValidator control.</summary>
    Public ReadOnly Property ExposureLimitsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for ExposureLimits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets ExposureLimitsCustomValidator control.</summary>
    Public ReadOnly Property ExposureLimitsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The plain custom validator for ExposureLimits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>Gets OzoneDepletingChemicalLabel control.</summary>
    Public ReadOnly Property OzoneDepletingChemicalLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The label for OzoneDepletingChemical, the second check-box field, which has the same
            ' five-property shape as Sara313.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>Gets OzoneDepletingChemical control.</summary>
    Public ReadOnly Property OzoneDepletingChemical() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            ' Returns a FieldValueCheckBox, so only field-value and custom validators follow.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemical"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property

    '''<summary>Gets OzoneDepletingChemicalFieldValueValidator control.</summary>
    Public ReadOnly Property OzoneDepletingChemicalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The field-value validator for OzoneDepletingChemical.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    '''<summary>Gets OzoneDepletingChemicalRecordControlCustomValidator control.</summary>
    Public ReadOnly Property OzoneDepletingChemicalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for OzoneDepletingChemical.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    '''<summary>Gets OzoneDepletingChemicalCustomValidator control.</summary>
    Public ReadOnly Property OzoneDepletingChemicalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The last lookup property. Counting 2 dialog controls, 7 for the product number, 49
            ' for the text fields and 10 for the check boxes gives 68, so code that reads them all
            ' performs 68 separate tree searches.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    #Region "Helper Properties"
    
    ''' <summary>
    ''' Shadows hides any inherited GetRecord only when the call goes through this class's type. A
    ''' call through a base-class reference reaches the inherited member instead.
    ''' </summary>
    Public Shadows Function GetRecord(readWrite As Boolean) As MaterialSafetyDataSheetIngredientRecord
      ' Passes readWrite straight to GetRecordData and narrows the result. Nothing passes through
      ' unchanged, while a record of another type makes CType throw InvalidCastException.
      Return CType(GetRecordData(readWrite),MaterialSafetyDataSheetIngredientRecord)
    End Function
    
    ''' <summary>
    ''' Shadows the inherited Page so that callers get a BaseClasses.Web.UI.BasePage without casting
    ''' it themselves. A call through a base-class reference still gets the untyped page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        ' Before the control joins a page, MyBase.Page is Nothing and so is the result. A hosting
        ' page not derived from BasePage makes this cast throw InvalidCastException.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

    #End Region
    
 End Class

End Namespace
