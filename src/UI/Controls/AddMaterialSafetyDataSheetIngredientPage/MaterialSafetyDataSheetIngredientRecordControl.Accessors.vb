' Gives typed, read-only access to the child controls of an ingredient record control, plus a
' typed record getter and a typed page reference. Each property looks its control up by a fixed
' ID, starting from this control, and casts the result to the expected control type. Nothing is
' cached, so every read of a property repeats the lookup. The controls come in groups, one group
' per data field: a caption literal, the input control, and the validators attached to that input.
' The constructor lives in the other partial part of this class, and both parts inherit
' BaseApplicationRecordControl.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports MSDS.Business
Imports MSDS.UI

#End Region

Namespace UI.Controls.AddMaterialSafetyDataSheetIngredientPage


Partial Class MaterialSafetyDataSheetIngredientRecordControl
  Inherits BaseApplicationRecordControl
  
#Region "Helper Properties"
  
  ''' <summary>
  ''' The icon and the title below are not tied to any data field. Like every accessor here, the
  ''' lookup key is a string literal that must match the control's ID in the markup exactly, so a
  ''' rename on either side still compiles and fails only at run time.
  ''' </summary>
  Public ReadOnly Property MaterialSafetyDataSheetIngredientDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' Option Strict On forbids implicit narrowing, so each lookup result needs this explicit
      ' CType. If the lookup returns Nothing, CType passes Nothing through, and callers must check
      ' for it. A control of some other type found under this ID makes CType throw
      ' InvalidCastException.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  ''' <summary>
  ''' Each read runs the search again, so a method that touches the same control several times can
  ''' keep the result in a local instead.
  ''' </summary>
  Public ReadOnly Property MaterialSafetyDataSheetIngredientDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The ProductNumber group starts here: this caption literal, the drop-down, and its validators
  ''' and link, all fetched in the same way.
  ''' </summary>
  Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' ProductNumber is the only drop-down in the class. Seven other fields use FieldValueTextBox and
  ''' two use FieldValueCheckBox, so code that handles fields generically must allow for three input
  ''' types.
  ''' </summary>
  Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      ' If the markup ever puts a different control type under this ID, the failure shows up as an
      ' InvalidCastException on this line the next time the property is read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
  End Property

  ''' <summary>
  ''' RequiredFieldValidator accessors exist for the drop-down and all seven text boxes, but not for
  ''' the two check-box fields.
  ''' </summary>
  Public ReadOnly Property ProductNumberRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' A FieldValueValidator accessor exists for every one of the ten input fields, check boxes
  ''' included.
  ''' </summary>
  Public ReadOnly Property ProductNumberFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Every field has two custom-validator accessors: this RecordControlCustomValidator and the
  ''' plain CustomValidator below. They return different types, so one cannot stand in for the
  ''' other.
  ''' </summary>
  Public ReadOnly Property ProductNumberRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ProductNumberCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Only the ProductNumber group has a link control, and it has no max-length validator in its
  ''' place. FvLlsHyperLink is written unqualified and resolves through the file's Imports.
  ''' </summary>
  Public ReadOnly Property ProductNumberFvLlsHyperLink() As FvLlsHyperLink
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFvLlsHyperLink"), FvLlsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' The IngredientCASNo group starts here. From this field on, each text-box group has seven
  ''' accessors: label, text box, required, max-length, field-value, record-custom and custom
  ''' validator.
  ''' </summary>
  Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The text box gives back control state only; these accessors do no parsing or trimming of what
  ''' the user typed.
  ''' </summary>
  Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property IngredientCASNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' TextBoxMaxLengthValidator accessors appear only for the seven text-box fields. The drop-down
  ''' and the check boxes have none.
  ''' </summary>
  Public ReadOnly Property IngredientCASNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientCASNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' This validator and the CustomValidator below are looked up independently. If only one of them
  ''' exists in the markup, only that one property returns a control.
  ''' </summary>
  Public ReadOnly Property IngredientCASNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientCASNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The IngredientName group has the same seven-accessor shape as IngredientCASNo, with its own
  ''' IDs prefixed by the field name.
  ''' </summary>
  Public ReadOnly Property IngredientNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The ID prefix of each accessor ("IngredientName") must agree with the prefix of its
  ''' validators' IDs. Renaming a field therefore means changing every string in its group.
  ''' </summary>
  Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property IngredientNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The IngredientPercent group starts here. Its value is entered in a text box, not a numeric
  ''' control, so any range check would sit in the validators below, not in these accessors.
  ''' </summary>
  Public ReadOnly Property IngredientPercentLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercent"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' The required, max-length, field-value and custom checks for the percent field each come from a
  ''' separate lookup, in the same order as in the other text groups.
  ''' </summary>
  Public ReadOnly Property IngredientPercentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientPercentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientPercentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientPercentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientPercentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The OSHAPEL group starts here; it is a text field with the full seven-accessor pattern.
  ''' </summary>
  Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The ID and the property name are identical, "OSHAPEL", as stated in the code.
  ''' </summary>
  Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPEL"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property OSHAPELRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property OSHAPELTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property OSHAPELFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property OSHAPELRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property OSHAPELCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The ACGIHTLV group follows the same text-box pattern as OSHAPEL, with its own literal IDs.
  ''' </summary>
  Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLV"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLVRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLVTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLVFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLVRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ACGIHTLVCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The IngredientDim group starts here and is the last text group before the first check box.
  ''' </summary>
  Public ReadOnly Property IngredientDimLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' IngredientDim is looked up with the same search and cast as the other FieldValueTextBox
  ''' fields.
  ''' </summary>
  Public ReadOnly Property IngredientDim() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDim"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property IngredientDimRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientDimTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientDimFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientDimRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property IngredientDimCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientDimCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The Sara313 group starts here; it is the first check-box field.
  ''' </summary>
  Public ReadOnly Property Sara313Label() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313Label"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Sara313's group goes straight from the check box to its FieldValueValidator, with no
  ''' required-field or max-length accessor in between.
  ''' </summary>
  Public ReadOnly Property Sara313() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
    End Get
  End Property


  ''' <summary>
  ''' For a check box, the field-value and custom validators are the only validation controls this
  ''' class exposes.
  ''' </summary>
  Public ReadOnly Property Sara313FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property Sara313RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property Sara313CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Sara313CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The ExposureLimits group returns to the text-box pattern, with all seven accessors.
  ''' </summary>
  Public ReadOnly Property ExposureLimitsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property ExposureLimits() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimits"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ExposureLimitsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' ExposureLimits has its own max-length validator, looked up separately from the other fields'
  ''' ones.
  ''' </summary>
  Public ReadOnly Property ExposureLimitsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ExposureLimitsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ExposureLimitsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExposureLimitsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureLimitsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' The OzoneDepletingChemical group is the last group and mirrors Sara313: a label, a check box,
  ''' then three validators.
  ''' </summary>
  Public ReadOnly Property OzoneDepletingChemicalLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This check box is fetched the same way as Sara313, so the same Nothing and cast rules apply.
  ''' </summary>
  Public ReadOnly Property OzoneDepletingChemical() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemical"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
    End Get
  End Property


  Public ReadOnly Property OzoneDepletingChemicalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property OzoneDepletingChemicalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property OzoneDepletingChemicalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OzoneDepletingChemicalCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

#End Region

  
  ' Return the Business Object record
  Public Function GetRecord(ByVal readWrite As Boolean) As MaterialSafetyDataSheetIngredientRecord

    ' The readWrite flag is passed unchanged to the inherited GetRecordData. The result is cast to
    ' the ingredient record type: Nothing stays Nothing, and a record of any other type makes
    ' CType throw InvalidCastException.
    Return CType(Me.GetRecordData(readWrite), MaterialSafetyDataSheetIngredientRecord)
  End Function

  
#Region "Labels for Data Fields"
    ''' <summary>
    ''' Shadows hides the base Page only when the object is referenced as this class. Code holding a
    ''' base-class reference still gets the base property.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
            ' DirectCast requires the hosting page to be a BasePage or derive from it, or it
            ' throws InvalidCastException. If MyBase.Page is Nothing, Nothing is returned.
            Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


#End Region

End Class

#Region "Record Control Base Class"


#End Region
  
End Namespace
