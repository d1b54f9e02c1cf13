#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports System.ComponentModel

Imports MSDS.Business
Imports MSDS.Data
Imports MSDS.UI

Imports MSDS.UI.Controls.EditMaterialSafetyDataSheetPage

#End Region

  
Namespace UI.Controls.EditMaterialSafetyDataSheetPage

''' <summary>
'''  This class provides the base functionality for the "MaterialSafetyDataSheetRecordControl" control.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetRecordControl runat=server></{0}:MaterialSafetyDataSheetRecordControl>")> _
Public Class MaterialSafetyDataSheetRecordControl
    Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Constructing the control also calls AddSpecialEventHookUps, so any handlers added there
        ''' are in place before the page runs its life cycle for this control.
        ''' </summary>
        Public Sub New()
            ' AddSpecialEventHookUps has an empty body, so at present constructing this control
            ' does nothing beyond the BaseApplicationRecordControl constructor that runs here
            ' first.
            MyBase.New()
            ' This runs inside the constructor. When ASP.NET builds a control from markup, the
            ' constructor runs before the control is added to the page tree and before its child
            ' controls are parsed in. Code placed in AddSpecialEventHookUps therefore cannot use
            ' Page, the record or any of the child controls that the properties below look up.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <remarks>Do not modify this method.</remarks>
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

  
#Region "Public Properties"
  
  ''' <summary>
  ''' Every property in this region looks the control up by its ID string each time it is read;
  ''' nothing is cached. Code that uses the same control several times in one method should keep the
  ''' result in a local variable rather than walk the control tree on each access.
  ''' </summary>
  Public ReadOnly Property MaterialSafetyDataSheetDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' CType turns a Nothing lookup result into Nothing. If the control found under this ID has a
      ' different type, CType throws InvalidCastException instead. Option Strict On requires this
      ' explicit cast on every lookup, because the finder returns a general control reference.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  ''' <summary>
  ''' The title literal is looked up the same way as the field controls, so renaming its ID in the
  ''' markup also means changing the string here.
  ''' </summary>
  Public ReadOnly Property MaterialSafetyDataSheetDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' If the lookup finds no title literal, this returns Nothing. Code that sets the dialog
      ' title text must test the result first, or the NullReferenceException is raised at that
      ' point of use rather than here.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Each text field in this control follows the same set of controls: a label literal, the input
  ''' control, and then a required-field, a max-length, a field-value, a record-control-custom and a
  ''' custom validator. Every property depends on its string matching the markup ID exactly.
  ''' Renaming a control in only one of the two places means the lookup no longer finds it.
  ''' </summary>
  Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The ID string equals the property name letter for letter, as it does for every lookup in
      ' this region. Renaming only the property therefore keeps the lookup working, but it breaks
      ' any caller that uses the old name.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This is the editable product number box. Its five validators follow immediately below it in
  ''' this file.
  ''' </summary>
  Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Callers receive either a FieldValueTextBox or Nothing. A control of an unrelated class
      ' registered under ProductNumber makes this line throw. A subclass of FieldValueTextBox
      ' passes, because CType accepts derived types.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' This and the other validator properties only expose the validator control to code. What each
  ''' one checks is set where the validator is declared, not here.
  ''' </summary>
  Public ReadOnly Property ProductNumberRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The validator returned is the same object the page holds in its control tree, not a copy.
      ' Settings changed through this reference act directly on the validator the page uses.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' The max-length validator has its own ID per field. A field whose markup drops this validator
  ''' still compiles, and the lookup simply finds nothing for this property.
  ''' </summary>
  Public ReadOnly Property ProductNumberTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' This search is independent of the one for ProductNumber, so this validator can be absent
      ' from the markup while the text box is present. Only this property then yields Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the product number group. This validator kind also
  ''' appears in the two check box groups further down, which have no required-field or max-length
  ''' validator.
  ''' </summary>
  Public ReadOnly Property ProductNumberFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' A caller that reads this property twice gets two separate searches. Both return the same
      ' control as long as the tree has not changed between the reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Two custom validators exist per field, each with its own type: RecordControlCustomValidator
  ''' and CustomValidator. Casting one ID to the other type throws, so the type named here must stay
  ''' in step with the markup.
  ''' </summary>
  Public ReadOnly Property ProductNumberRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup and the one for ProductNumberCustomValidator are separate searches. Either
      ' validator can be present, missing or moved in the markup without affecting the other
      ' property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the product number group. That group totals
  ''' seven controls: the label, the input and five validators, each fetched by its own lookup.
  ''' </summary>
  Public ReadOnly Property ProductNumberCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' If the markup drops only this validator, only this property yields Nothing. The other six
      ' product number properties keep working, because none of them depends on this one.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the product name group. Its structure mirrors the product number group directly
  ''' above.
  ''' </summary>
  Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A control under this ID whose class is neither Literal nor derived from it breaks only
      ' this property. ProductName and its validators are looked up separately and are not
      ' affected.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The product name input is a FieldValueTextBox, like most inputs in this control. The cast
  ''' fails if the markup declares a different control class under this ID.
  ''' </summary>
  Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Product name's label and validators carry longer IDs that begin with this same string, so
      ' the lookup relies on the exact full ID to return the text box rather than one of them.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the product name group. ReadOnly stops callers from
  ''' replacing the validator, but members of the returned instance can still be changed.
  ''' </summary>
  Public ReadOnly Property ProductNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' With no backing field, each read reflects the control tree at that moment. A validator
      ' added or removed while the page runs is seen on the next read of this property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the product name group. Properties of this type exist only
  ''' for groups whose input is a FieldValueTextBox, which is why CategoryID and the two check box
  ''' groups lack one.
  ''' </summary>
  Public ReadOnly Property ProductNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast target must agree with the class declared for this ID. A mismatch is not caught
      ' when the code compiles; it surfaces as an exception on the first read.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the product name group, in the same position in the group
  ''' as its product number counterpart.
  ''' </summary>
  Public ReadOnly Property ProductNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' If this returns Nothing, a caller that reads a member of the result without testing it
      ' fails there. The property itself raises nothing for a missing control.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the product name group. It is typed separately
  ''' from the plain CustomValidator exposed right after it.
  ''' </summary>
  Public ReadOnly Property ProductNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' The string differs from ProductNameCustomValidator only by the RecordControl infix. Both
      ' IDs must stay distinct in the markup so that each lookup reaches its own validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the last of the five product name validators. With it, the group again totals seven
  ''' controls, matching the product number group.
  ''' </summary>
  Public ReadOnly Property ProductNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' Like the other lookups, this one runs on every read. A loop that touches this validator on
      ' many iterations repeats the search each time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the category group. Unlike the text fields, it has no max-length validator,
  ''' because its input is a drop-down.
  ''' </summary>
  Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing category label only makes this property Nothing. The drop-down and its
      ' validators are found by separate lookups and keep working.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' CategoryID is a FieldValueDropDown, not a text box. Code that reads or sets its value must use
  ''' the drop-down type returned here, not the text box type used by the neighbouring fields.
  ''' </summary>
  Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      ' The cast succeeds for FieldValueDropDown or a subclass of it. If a FieldValueTextBox were
      ' declared under CategoryID, this line would throw InvalidCastException.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
  End Property

  ''' <summary>
  ''' A required-field validator is still present for the drop-down, so an empty selection is
  ''' subject to that validator even though no length check exists.
  ''' </summary>
  Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' This validator's ID begins with the same CategoryID string as the drop-down. The lookup
      ' uses the full string, so the longer ID is what keeps the two apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator for the category drop-down. It is the third control of the
  ''' category group, because no max-length validator sits between it and the required-field
  ''' validator.
  ''' </summary>
  Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Returns Nothing when the markup has no validator with this ID. Callers that configure it
      ' need a Nothing test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator for the category drop-down. The category group has
  ''' eight controls: a label, the drop-down, four validators and the trailing FvLlsHyperLink.
  ''' </summary>
  Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This is an independent search, like its neighbours. Removing this validator from the
      ' markup affects no other category property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator of the category group. It precedes the FvLlsHyperLink, the
  ''' one control in that group with no counterpart in the text field groups.
  ''' </summary>
  Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The result is either a CustomValidator or Nothing. A RecordControlCustomValidator placed
      ' under this ID passes the cast only if that class derives from CustomValidator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' FvLlsHyperLink is named without a namespace. It resolves through the Imports at the top of the
  ''' file, so removing an import changes which type, if any, this cast refers to. It sits only next
  ''' to the category drop-down.
  ''' </summary>
  Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
    Get
      ' If this lookup finds nothing, CType yields Nothing for FvLlsHyperLink just as it does for
      ' the library types above. Callers must test for it in the same way.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' This starts the MSDS date group. The date is held in a text box with a max-length validator,
  ''' the same pattern as the plain text fields.
  ''' </summary>
  Public ReadOnly Property DateofMSDSLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The date label is found independently of the date input, so a missing label affects only
      ' this property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' DateofMSDS is a FieldValueTextBox, so its value reaches code as text. Any conversion to a date
  ''' happens outside this property.
  ''' </summary>
  Public ReadOnly Property DateofMSDS() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The ID DateofMSDS is also the prefix of six longer IDs in this group, including
      ' DateofMSDSFvDsHyperLink. Only the exact string returns the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDS"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the MSDS date group, the first of its five validators.
  ''' </summary>
  Public ReadOnly Property DateofMSDSRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The validator object comes back by reference. Disabling or reconfiguring it through this
      ' property acts on the validator instance that the page tree holds.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the MSDS date. This group uses the same validator set as
  ''' the plain text groups, even though its value is a date.
  ''' </summary>
  Public ReadOnly Property DateofMSDSTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Yields Nothing if the markup omits this validator. A caller that reads its settings
      ' without checking then fails at that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the MSDS date group.
  ''' </summary>
  Public ReadOnly Property DateofMSDSFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search. Two reads in a row return the same validator as long as
      ' the tree is unchanged between them.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the MSDS date group.
  ''' </summary>
  Public ReadOnly Property DateofMSDSRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' The lookup is separate from that of DateofMSDSCustomValidator, so each custom validator
      ' can be present or absent on its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator of the MSDS date group, which comes just before the
  ''' FvDsHyperLink that closes the group.
  ''' </summary>
  Public ReadOnly Property DateofMSDSCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' With this property, the MSDS date group has seven members before the hyperlink: the label,
      ' the text box and five validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' FvDsHyperLink is also named without a namespace and is resolved through the Imports. It
  ''' appears only beside the two date fields: this one and TechnicalReviewDate.
  ''' </summary>
  Public ReadOnly Property DateofMSDSFvDsHyperLink() As FvDsHyperLink
    Get
      ' If the hyperlink is missing, CType yields Nothing. If a control of another class holds
      ' this ID, the cast throws InvalidCastException, the same as for the library types.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSFvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' This starts the technical review date group. Its controls mirror the MSDS date group,
  ''' including a FvDsHyperLink at the end.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The technical review date label is looked up on its own. Its absence leaves the other
      ' technical review properties working.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This is a text box like DateofMSDS. Both date fields share one control layout, so a change to
  ''' one is usually needed in the other.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string TechnicalReviewDate selects the text box. The group's validators and
      ' hyperlink use longer IDs built on this same prefix.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the technical review date, mirroring
  ''' DateofMSDSRequiredFieldValidator.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing when no control holds this ID. Callers must test before changing the
      ' validator's members.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the technical review date text box.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Each read performs a fresh search, so this property reflects any change made to the
      ' control tree earlier in the request.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the technical review date.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' A class mismatch under this ID shows up as an exception when the property is read, not
      ' when the code is built.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the technical review date.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup does not depend on the DateofMSDS group. The two date groups are searched
      ' completely independently, even though their layouts match.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator of the technical review date, the last validator before its
  ''' FvDsHyperLink.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' Like the other lookups, a missing control gives Nothing here rather than an exception.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This is the second FvDsHyperLink. Its ID differs from the first only by the field-name prefix,
  ''' so both IDs must stay unique within the control tree for each lookup to reach the intended
  ''' link.
  ''' </summary>
  Public ReadOnly Property TechnicalReviewDateFvDsHyperLink() As FvDsHyperLink
    Get
      ' Returns Nothing or an FvDsHyperLink. A control of any other class under this ID makes the
      ' cast throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateFvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' This starts the submitter group: a label, a text box and the five validators in the usual
  ''' order.
  ''' </summary>
  Public ReadOnly Property SubmitterLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The submitter label is found on its own, so a missing label breaks nothing else in this
      ' group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the submitter input as a FieldValueTextBox. The property has no setter, so callers can
  ''' change the box's contents but cannot replace the box itself.
  ''' </summary>
  Public ReadOnly Property Submitter() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact ID Submitter selects the text box. Every other ID in this group starts with the
      ' same word and is longer.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Submitter"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the submitter group.
  ''' </summary>
  Public ReadOnly Property SubmitterRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The returned reference is the validator in the live control tree. Changes made through it
      ' apply to that instance directly.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the submitter text box.
  ''' </summary>
  Public ReadOnly Property SubmitterTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Yields Nothing when the markup lacks this validator, so any caller that adjusts it needs a
      ' Nothing check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the submitter group.
  ''' </summary>
  Public ReadOnly Property SubmitterFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Two reads in one method mean two searches. Both return the same validator unless the tree
      ' changes between them.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the submitter group.
  ''' </summary>
  Public ReadOnly Property SubmitterRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This is separate from the lookup for SubmitterCustomValidator. The markup can hold either
      ' one, both or neither without affecting the other property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the seven-control submitter group.
  ''' </summary>
  Public ReadOnly Property SubmitterCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of a different class under this ID throws here on read. A missing one returns
      ' Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the trade name and chemical synonyms group, which uses the standard text field
  ''' layout.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonymsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing trade and chemical synonyms label only makes this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the synonyms input as a FieldValueTextBox. This is read-only access to the control,
  ''' not to its text.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonyms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string TradeChemicalSynonyms selects the text box. The label and validator IDs
      ' extend this prefix.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonyms"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the synonyms group.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonymsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent from the markup, only this property returns Nothing. The text
      ' box remains reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the synonyms text box.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonymsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts TextBoxMaxLengthValidator or a class derived from it. Anything else under
      ' this ID throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the synonyms group.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonymsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' The result is not stored. A later read searches again and reflects any change to the tree
      ' made in between.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the synonyms group.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonymsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control holds this ID. Callers must test before using it.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the synonyms group.
  ''' </summary>
  Public ReadOnly Property TradeChemicalSynonymsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone. Removing the validator from the markup does not affect the other
      ' six synonyms properties.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the formula group. Formula text is held in an ordinary FieldValueTextBox with the
  ''' usual five validators.
  ''' </summary>
  Public ReadOnly Property FormulaLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing formula label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the formula input. Its type is FieldValueTextBox like its neighbours, so the formula
  ''' text is reached through a text box control.
  ''' </summary>
  Public ReadOnly Property Formula() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string Formula is also the prefix of every other ID in this group. Only the full
      ' string returns the text box rather than a validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Formula"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the formula group.
  ''' </summary>
  Public ReadOnly Property FormulaRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The validator comes back by reference. Settings changed through it act on the instance the
      ' page validates with.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the formula text box.
  ''' </summary>
  Public ReadOnly Property FormulaTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Yields Nothing if the markup does not declare this validator. A caller that reads its
      ' members without a test then fails.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the formula group.
  ''' </summary>
  Public ReadOnly Property FormulaFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read runs a new search. The result stays the same between reads as long as the tree
      ' is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the formula group.
  ''' </summary>
  Public ReadOnly Property FormulaRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This is independent of FormulaCustomValidator's lookup, so either validator can change in
      ' the markup on its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the seven-control formula group.
  ''' </summary>
  Public ReadOnly Property FormulaCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A class mismatch under this ID surfaces on read as an InvalidCastException, not when the
      ' code compiles.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the RTECS group. The ID prefix is used as it stands, and every ID below must begin
  ''' with exactly the same capitals.
  ''' </summary>
  Public ReadOnly Property RTECSLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing RTECS label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the RTECS input as a FieldValueTextBox. The property's name and its ID string are
  ''' identical, as throughout this region.
  ''' </summary>
  Public ReadOnly Property RTECS() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' RTECS is also the prefix of the six longer IDs in this group. The lookup relies on the
      ' exact full string to return the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECS"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the RTECS group.
  ''' </summary>
  Public ReadOnly Property RTECSRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing when the ID is missing, so callers must test the result before changing
      ' the validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the RTECS text box.
  ''' </summary>
  Public ReadOnly Property RTECSTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this validator type or a subclass of it. A control of another class under
      ' this ID throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the RTECS group.
  ''' </summary>
  Public ReadOnly Property RTECSFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Reading this property again searches again. No earlier result is reused.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the RTECS group.
  ''' </summary>
  Public ReadOnly Property RTECSRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is separate from RTECSCustomValidator's, so each can be found or missing on
      ' its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the RTECS group.
  ''' </summary>
  Public ReadOnly Property RTECSCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The returned reference is the live validator. Changes made through it are not undone when
      ' the property is read again.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the CAS number group. It is stored as text, with a max-length validator like the
  ''' other identifiers.
  ''' </summary>
  Public ReadOnly Property CASNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing CAS number label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the CAS number input as a FieldValueTextBox, the same control type as the other
  ''' identifier fields in this control.
  ''' </summary>
  Public ReadOnly Property CASNumber() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string CASNumber selects the text box. The label and validators carry longer IDs
      ' with this prefix.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumber"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the CAS number group.
  ''' </summary>
  Public ReadOnly Property CASNumberRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If the markup lacks this validator, this returns Nothing and the rest of the group stays
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the CAS number text box.
  ''' </summary>
  Public ReadOnly Property CASNumberTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A mismatch between this cast type and the markup class for this ID shows up only at run
      ' time, on first read.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the CAS number group.
  ''' </summary>
  Public ReadOnly Property CASNumberFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' The lookup runs on each read. Repeated reads return the same validator while the tree is
      ' unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the CAS number group.
  ''' </summary>
  Public ReadOnly Property CASNumberRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the CAS number group.
  ''' </summary>
  Public ReadOnly Property CASNumberCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property, so removing the validator affects only this
      ' member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the Health, Flammability and Reactivity fields. All three are text boxes, not
  ''' drop-downs or numeric controls, so any range they follow comes only from their validators.
  ''' </summary>
  Public ReadOnly Property HealthLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing health label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the health rating input. It is a FieldValueTextBox, so any value limit depends on the
  ''' validators in this group, not on the control type.
  ''' </summary>
  Public ReadOnly Property Health() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Health is also the prefix of the group's six longer IDs. Only the exact string returns the
      ' text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Health"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the health group.
  ''' </summary>
  Public ReadOnly Property HealthRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree. Changing it through this property
      ' changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the health text box.
  ''' </summary>
  Public ReadOnly Property HealthTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that uses it without a test
      ' then fails at that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the health group.
  ''' </summary>
  Public ReadOnly Property HealthFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the health group.
  ''' </summary>
  Public ReadOnly Property HealthRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from HealthCustomValidator's, so the two validators can change
      ' independently in the markup.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the health group.
  ''' </summary>
  Public ReadOnly Property HealthCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A class mismatch here throws on read. A missing control returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the flammability group, which has the same layout as the health group above.
  ''' </summary>
  Public ReadOnly Property FlammabilityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing flammability label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the flammability rating input as a FieldValueTextBox, in the same form as Health and
  ''' Reactivity.
  ''' </summary>
  Public ReadOnly Property Flammability() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string Flammability selects the text box. Its label and validators use longer
      ' IDs that begin with it.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Flammability"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the flammability group.
  ''' </summary>
  Public ReadOnly Property FlammabilityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is missing, only this property returns Nothing. The other flammability
      ' controls stay reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the flammability text box.
  ''' </summary>
  Public ReadOnly Property FlammabilityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass of it. A control of another class under this
      ' ID throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the flammability group.
  ''' </summary>
  Public ReadOnly Property FlammabilityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Reading this again runs a new search and reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the flammability group.
  ''' </summary>
  Public ReadOnly Property FlammabilityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check before touching the validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the flammability group.
  ''' </summary>
  Public ReadOnly Property FlammabilityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The returned validator is the live instance, so changes through it apply to the control
      ' the page holds.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the reactivity group, which closes the three hazard rating fields.
  ''' </summary>
  Public ReadOnly Property ReactivityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing reactivity label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the reactivity rating input as a FieldValueTextBox, the last of the three rating text
  ''' boxes.
  ''' </summary>
  Public ReadOnly Property Reactivity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Reactivity is the prefix of this group's six longer IDs. The lookup depends on the exact
      ' full string.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reactivity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the reactivity group.
  ''' </summary>
  Public ReadOnly Property ReactivityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' This returns Nothing when the markup lacks the validator. Callers must test the result.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the reactivity text box.
  ''' </summary>
  Public ReadOnly Property ReactivityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read, not when the code compiles.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the reactivity group.
  ''' </summary>
  Public ReadOnly Property ReactivityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup. The result is stable only while the control tree is
      ' unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the reactivity group.
  ''' </summary>
  Public ReadOnly Property ReactivityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is independent of ReactivityCustomValidator's. Either validator can be removed
      ' without affecting the other.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the reactivity group.
  ''' </summary>
  Public ReadOnly Property ReactivityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' Returns Nothing for a missing control and throws for a control of another class.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the manufacturer block: name, address, country and two telephone numbers, each
  ''' with the standard validator set.
  ''' </summary>
  Public ReadOnly Property ManufacturerNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing manufacturer name label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the manufacturer name input, the first of the five text boxes in the manufacturer
  ''' block.
  ''' </summary>
  Public ReadOnly Property ManufacturerName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' ManufacturerName does not match ManufacturerNameLabel or ManufacturerAddress. The lookup
      ' uses the whole string, so the shared prefix causes no mix-up.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the manufacturer name group.
  ''' </summary>
  Public ReadOnly Property ManufacturerNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the manufacturer name text box.
  ''' </summary>
  Public ReadOnly Property ManufacturerNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. Callers must test before reading its
      ' members.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the manufacturer name group.
  ''' </summary>
  Public ReadOnly Property ManufacturerNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search. Two reads agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the manufacturer name group.
  ''' </summary>
  Public ReadOnly Property ManufacturerNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from ManufacturerNameCustomValidator's, so either can be absent on
      ' its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the manufacturer name group.
  ''' </summary>
  Public ReadOnly Property ManufacturerNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the manufacturer address group. It is a single text box, not a set of separate
  ''' address parts.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing manufacturer address label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the manufacturer address input. The whole address sits in this one FieldValueTextBox,
  ''' so any splitting into parts happens outside this control.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddress() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string ManufacturerAddress selects the text box rather than one of its longer
      ' validator IDs.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddress"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the manufacturer address group.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is missing, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the manufacturer address text box.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this validator type or a subclass of it. Other classes under this ID
      ' throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the manufacturer address group.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the tree as it stands.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the manufacturer address group.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control holds this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the manufacturer address group.
  ''' </summary>
  Public ReadOnly Property ManufacturerAddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This search depends on no other member, so a missing validator affects only this property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the manufacturer country group. It is free text, not a drop-down.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing manufacturer country label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the manufacturer country input. It is a FieldValueTextBox, so the country is typed
  ''' text rather than a list choice.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountry() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' ManufacturerCountry prefixes the six longer IDs in this group. Only the exact string
      ' returns the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountry"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the manufacturer country group.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator the page holds, not a copy.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the manufacturer country text box.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that uses it without a test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the manufacturer country group.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the manufacturer country group.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This is independent of the lookup for ManufacturerCountryCustomValidator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the manufacturer country group.
  ''' </summary>
  Public ReadOnly Property ManufacturerCountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A class mismatch for this ID throws on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the general information telephone group. The number is plain text, with a
  ''' max-length validator.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing general information telephone label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the general information telephone input as a FieldValueTextBox. The number is held as
  ''' text, so any format rule comes from the validators.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string GeneralInfoTelephone selects the text box rather than its validators,
      ' whose IDs extend it.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the general information telephone group.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing when the ID is missing. Callers must test before changing the validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the general information telephone text box.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the general information telephone group.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads run repeated searches, and they return the same control while the tree is
      ' unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the general information telephone group.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from GeneralInfoTelephoneCustomValidator's, so the two can change
      ' independently.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the general information telephone group.
  ''' </summary>
  Public ReadOnly Property GeneralInfoTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes made through it apply to the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the emergency telephone group, which uses the same layout as the general
  ''' information telephone.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing emergency telephone label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the emergency telephone input as a FieldValueTextBox. This is a separate control from
  ''' GeneralInfoTelephone, with its own validators.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' EmergencyTelephone prefixes the six longer IDs in this group. The lookup relies on the
      ' exact full string.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the emergency telephone group.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If the markup lacks this validator, this returns Nothing and the rest of the group is
      ' unaffected.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the emergency telephone text box.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch under this ID surfaces only when the property is read.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the emergency telephone group.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No cached value exists, so a read after a tree change sees the change.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the emergency telephone group.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the emergency telephone group.
  ''' </summary>
  Public ReadOnly Property EmergencyTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so removing the validator affects no other member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the CAGE group. The ID is all capitals and must match the markup exactly.
  ''' </summary>
  Public ReadOnly Property CAGELabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing CAGE label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGELabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the CAGE input as a FieldValueTextBox with the standard five validators.
  ''' </summary>
  Public ReadOnly Property CAGE() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' CAGE is the prefix of every other ID in its group. Only the exact four-letter string
      ' returns the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGE"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the CAGE group.
  ''' </summary>
  Public ReadOnly Property CAGERequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it here changes it for the
      ' page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGERequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the CAGE text box.
  ''' </summary>
  Public ReadOnly Property CAGETextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is missing. A caller that skips the test then fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGETextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the CAGE group.
  ''' </summary>
  Public ReadOnly Property CAGEFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Two reads agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGEFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the CAGE group.
  ''' </summary>
  Public ReadOnly Property CAGERecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of CAGECustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGERecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the CAGE group.
  ''' </summary>
  Public ReadOnly Property CAGECustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class here throws on read. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGECustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the preparer block: name, address and telephone. It mirrors the contractor block
  ''' further down.
  ''' </summary>
  Public ReadOnly Property PreparerNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing preparer name label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the preparer name input, the first of the three text boxes in the preparer block.
  ''' </summary>
  Public ReadOnly Property PreparerName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' PreparerName does not select PreparerNameLabel or PreparerAddress. The whole ID string
      ' must match.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the preparer name group.
  ''' </summary>
  Public ReadOnly Property PreparerNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if the markup has no such validator. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the preparer name text box.
  ''' </summary>
  Public ReadOnly Property PreparerNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the preparer name group.
  ''' </summary>
  Public ReadOnly Property PreparerNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search. No earlier result is reused.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the preparer name group.
  ''' </summary>
  Public ReadOnly Property PreparerNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from PreparerNameCustomValidator's, so each can be present or
      ' absent on its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the preparer name group.
  ''' </summary>
  Public ReadOnly Property PreparerNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the preparer address group, which is a single text box.
  ''' </summary>
  Public ReadOnly Property PreparerAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing preparer address label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the preparer address input. The whole address is one FieldValueTextBox, the same as
  ''' ManufacturerAddress.
  ''' </summary>
  Public ReadOnly Property PreparerAddress() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string PreparerAddress selects the text box. The group's validators extend this
      ' prefix.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddress"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the preparer address group.
  ''' </summary>
  Public ReadOnly Property PreparerAddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is missing, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the preparer address text box.
  ''' </summary>
  Public ReadOnly Property PreparerAddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID throws when read, not at build time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the preparer address group.
  ''' </summary>
  Public ReadOnly Property PreparerAddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and reflects the tree at that moment.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the preparer address group.
  ''' </summary>
  Public ReadOnly Property PreparerAddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the preparer address group.
  ''' </summary>
  Public ReadOnly Property PreparerAddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in the group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the preparer telephone group, which is text with a max-length validator.
  ''' </summary>
  Public ReadOnly Property PreparerTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing preparer telephone label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the preparer telephone input as a FieldValueTextBox, the last text box of the preparer
  ''' block.
  ''' </summary>
  Public ReadOnly Property PreparerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' PreparerTelephone prefixes the six longer IDs in its group. Only the exact string returns
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the preparer telephone group.
  ''' </summary>
  Public ReadOnly Property PreparerTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it act on that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the preparer telephone text box.
  ''' </summary>
  Public ReadOnly Property PreparerTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the preparer telephone group.
  ''' </summary>
  Public ReadOnly Property PreparerTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the preparer telephone group.
  ''' </summary>
  Public ReadOnly Property PreparerTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of PreparerTelephoneCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the preparer telephone group and the preparer
  ''' block.
  ''' </summary>
  Public ReadOnly Property PreparerTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one gives Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the contractor block. Its three groups match the preparer block control for
  ''' control.
  ''' </summary>
  Public ReadOnly Property ContractorNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing contractor name label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the contractor name input, the first of the three contractor text boxes that mirror
  ''' the preparer block.
  ''' </summary>
  Public ReadOnly Property ContractorName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' ContractorName does not select ContractorNameLabel or ContractorAddress. The whole string
      ' must match.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the contractor name group.
  ''' </summary>
  Public ReadOnly Property ContractorNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is absent. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the contractor name text box.
  ''' </summary>
  Public ReadOnly Property ContractorNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the contractor name group.
  ''' </summary>
  Public ReadOnly Property ContractorNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the contractor name group.
  ''' </summary>
  Public ReadOnly Property ContractorNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from ContractorNameCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the contractor name group.
  ''' </summary>
  Public ReadOnly Property ContractorNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it apply to the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the contractor address group.
  ''' </summary>
  Public ReadOnly Property ContractorAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing contractor address label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the contractor address input as a single FieldValueTextBox, like PreparerAddress.
  ''' </summary>
  Public ReadOnly Property ContractorAddress() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string ContractorAddress selects the text box rather than its longer validator
      ' IDs.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddress"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the contractor address group.
  ''' </summary>
  Public ReadOnly Property ContractorAddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is missing, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the contractor address text box.
  ''' </summary>
  Public ReadOnly Property ContractorAddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces when read, not when compiled.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the contractor address group.
  ''' </summary>
  Public ReadOnly Property ContractorAddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is stored, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the contractor address group.
  ''' </summary>
  Public ReadOnly Property ContractorAddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the contractor address group.
  ''' </summary>
  Public ReadOnly Property ContractorAddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so removing the validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the contractor telephone group.
  ''' </summary>
  Public ReadOnly Property ContractorTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing contractor telephone label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the contractor telephone input as a FieldValueTextBox, closing the contractor block.
  ''' </summary>
  Public ReadOnly Property ContractorTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' ContractorTelephone prefixes the six longer IDs in this group. The exact string is what
      ' selects the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the contractor telephone group.
  ''' </summary>
  Public ReadOnly Property ContractorTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the contractor telephone text box.
  ''' </summary>
  Public ReadOnly Property ContractorTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the contractor telephone group.
  ''' </summary>
  Public ReadOnly Property ContractorTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Two reads agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the contractor telephone group.
  ''' </summary>
  Public ReadOnly Property ContractorTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of ContractorTelephoneCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the contractor telephone group.
  ''' </summary>
  Public ReadOnly Property ContractorTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class here throws on read. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the composition group. The ID string is spelled exactly as the markup ID, and the
  ''' property name uses the same spelling. Changing the spelling in only one place means the lookup
  ''' no longer finds the control.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredientsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The label ID carries the same spelling as the rest of this group. A missing label makes
      ' only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the composition input as a FieldValueTextBox. Callers must use the property name
  ''' exactly as spelled here.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredients() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' CompositonInfoOnIngredients prefixes the six longer IDs in this group. Only the exact
      ' string returns the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredients"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the composition group, under the same spelling.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredientsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is absent. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the composition text box.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredientsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the composition group.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredientsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search, and no earlier result is reused.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the composition group.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredientsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from CompositonInfoOnIngredientsCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the composition group.
  ''' </summary>
  Public ReadOnly Property CompositonInfoOnIngredientsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the hazards identification group. It is a long-text field with the standard five
  ''' validators.
  ''' </summary>
  Public ReadOnly Property HazardsIdentificationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing hazards identification label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the hazards identification input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property HazardsIdentification() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string HazardsIdentification selects the text box rather than one of its
      ' validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentification"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the hazards identification group.
  ''' </summary>
  Public ReadOnly Property HazardsIdentificationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is missing, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the hazards identification text box.
  ''' </summary>
  Public ReadOnly Property HazardsIdentificationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the hazards identification group.
  ''' </summary>
  Public ReadOnly Property HazardsIdentificationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and sees the tree as it stands.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the hazards identification group.
  ''' </summary>
  Public ReadOnly Property HazardsIdentificationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the hazards identification group.
  ''' </summary>
  Public ReadOnly Property HazardsIdentificationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in its group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the first aid measures group.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasuresLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing first aid measures label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the first aid measures input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasures() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' FirstAidMeasures prefixes the six longer IDs of its group. The exact string selects the
      ' text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasures"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the first aid measures group.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasuresRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the first aid measures text box.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasuresTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the first aid measures group.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasuresFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the first aid measures group.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasuresRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of FirstAidMeasuresCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the first aid measures group.
  ''' </summary>
  Public ReadOnly Property FirstAidMeasuresCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the fire fighting block: measure, procedure, extinguisher type and explosion
  ''' hazards, each a separate text field.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasureLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing fire fighting measure label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the fire fighting measure input, the first of the four fire-related text boxes.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' FireFightingMeasure and FireFightingProcedure share the prefix FireFighting. The full
      ' string is what keeps their lookups apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the fire fighting measure group.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other controls in the group remain
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the fire fighting measure text box.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the fire fighting measure group.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the fire fighting measure group.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from FireFightingMeasureCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the fire fighting measure group.
  ''' </summary>
  Public ReadOnly Property FireFightingMeasureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the fire fighting procedure group. It has its own ID prefix, distinct from
  ''' FireFightingMeasure above.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedureLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing fire fighting procedure label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the fire fighting procedure input as a FieldValueTextBox, separate from
  ''' FireFightingMeasure.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string FireFightingProcedure selects this text box and not the measure text box
      ' above it.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the fire fighting procedure group.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the fire fighting procedure text box.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the fire fighting procedure group.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the fire fighting procedure group.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the fire fighting procedure group.
  ''' </summary>
  Public ReadOnly Property FireFightingProcedureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the fire extinguisher type group. It is free text, not a list selection.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing fire extinguisher type label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the fire extinguisher type input as a FieldValueTextBox, not a list control.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' FireExtinguisherType prefixes the six longer IDs in this group. The exact string selects
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the fire extinguisher type group.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the fire extinguisher type text box.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the fire extinguisher type group.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the fire extinguisher type group.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of FireExtinguisherTypeCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the fire extinguisher type group.
  ''' </summary>
  Public ReadOnly Property FireExtinguisherTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class here throws on read. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the fire and explosion hazards group.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazardsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing fire and explosion hazards label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the fire and explosion hazards input, the last of the four fire-related text boxes.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazards() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string FireExplosionHazards selects the text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazards"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the fire and explosion hazards group.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazardsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the fire and explosion hazards text box.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazardsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the fire and explosion hazards group.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazardsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the fire and explosion hazards group.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazardsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from FireExplosionHazardsCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the fire and explosion hazards group.
  ''' </summary>
  Public ReadOnly Property FireExplosionHazardsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the accidental release measure group.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasureLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing accidental release measure label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the accidental release measure input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' AccidentalReleaseMeasure prefixes the six longer IDs of its group. The exact string
      ' selects the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the accidental release measure group.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the accidental release measure text box.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID throws on read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the accidental release measure group.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and sees the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the accidental release measure group.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the accidental release measure group.
  ''' </summary>
  Public ReadOnly Property AccidentalReleaseMeasureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in its group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the handling and storage group. The lower-case "and" in the ID is part of the name
  ''' the lookup matches.
  ''' </summary>
  Public ReadOnly Property HandlingandStorageLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing handling and storage label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the handling and storage input as a FieldValueTextBox. The property name keeps the
  ''' same lower-case "and" as the ID.
  ''' </summary>
  Public ReadOnly Property HandlingandStorage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' HandlingandStorage prefixes the six longer IDs of its group. The exact string selects the
      ' text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the handling and storage group.
  ''' </summary>
  Public ReadOnly Property HandlingandStorageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the handling and storage text box.
  ''' </summary>
  Public ReadOnly Property HandlingandStorageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the handling and storage group.
  ''' </summary>
  Public ReadOnly Property HandlingandStorageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the handling and storage group.
  ''' </summary>
  Public ReadOnly Property HandlingandStorageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of HandlingandStorageCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the handling and storage group.
  ''' </summary>
  Public ReadOnly Property HandlingandStorageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the exposure controls and protection block. Respiratory, ventilation, hand, eye
  ''' and other protective equipment follow.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing exposure controls label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the general exposure controls and protection input, which comes before the more
  ''' specific protection groups.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string ExposureControlsProtection selects the text box rather than its
      ' validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtection"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the exposure controls group.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other controls in the group stay
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the exposure controls text box.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the exposure controls group.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the exposure controls group.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from ExposureControlsProtectionCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the exposure controls group.
  ''' </summary>
  Public ReadOnly Property ExposureControlsProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the respiratory protection group.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing respiratory protection label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the respiratory protection input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' RespiratoryProtection prefixes the six longer IDs of its group. The exact string selects
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtection"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the respiratory protection group.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the respiratory protection text box.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the respiratory protection group.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the respiratory protection group.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the respiratory protection group.
  ''' </summary>
  Public ReadOnly Property RespiratoryProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the ventilation group. It is a text box, followed by two check box fields for the
  ''' ventilation kinds.
  ''' </summary>
  Public ReadOnly Property VentilationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing ventilation label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the ventilation text box. The two check box properties further down are separate
  ''' controls and are not reached through this one.
  ''' </summary>
  Public ReadOnly Property Ventilation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Ventilation is also the prefix of VentilationMechanical and VentilationLocalExhaust. Only
      ' the exact string selects this text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Ventilation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the ventilation text box, a validator the two
  ''' ventilation check boxes do not have.
  ''' </summary>
  Public ReadOnly Property VentilationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is absent. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the ventilation text box.
  ''' </summary>
  Public ReadOnly Property VentilationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the ventilation text box group.
  ''' </summary>
  Public ReadOnly Property VentilationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the ventilation text box group.
  ''' </summary>
  Public ReadOnly Property VentilationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from VentilationCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the seven-control ventilation text box group.
  ''' </summary>
  Public ReadOnly Property VentilationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the mechanical ventilation group. It has only a label, the check box, and three
  ''' validators: field-value, record-control-custom and custom. There are no required-field or
  ''' max-length validators.
  ''' </summary>
  Public ReadOnly Property VentilationMechanicalLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing label makes only this property return Nothing. The mechanical ventilation group
      ' has five controls in all, against seven for a text field group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanicalLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' VentilationMechanical is a FieldValueCheckBox. Code reading it must use the check box type
  ''' returned here; casting it to a text box throws.
  ''' </summary>
  Public ReadOnly Property VentilationMechanical() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
    Get
      ' A FieldValueCheckBox or a subclass passes this cast. A FieldValueTextBox under this ID
      ' would throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanical"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
    End Get
  End Property

  ''' <summary>
  ''' Because no required-field or max-length validator exists for this check box, the field-value
  ''' validator is the first validator in its group.
  ''' </summary>
  Public ReadOnly Property VentilationMechanicalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Returns Nothing if the markup lacks this validator. Callers must test before use.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanicalFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the mechanical ventilation check box.
  ''' </summary>
  Public ReadOnly Property VentilationMechanicalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from VentilationMechanicalCustomValidator's, so either can be
      ' absent on its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanicalRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the five-control mechanical ventilation group.
  ''' </summary>
  Public ReadOnly Property VentilationMechanicalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class here throws on read. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanicalCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the local exhaust ventilation group. It has the same three-validator check box
  ''' layout as mechanical ventilation.
  ''' </summary>
  Public ReadOnly Property VentilationLocalExhaustLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing local exhaust label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This is the second check box in the control. The two ventilation flags are the only inputs
  ''' here that are not text boxes or the category drop-down.
  ''' </summary>
  Public ReadOnly Property VentilationLocalExhaust() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
    Get
      ' A FieldValueCheckBox or subclass passes this cast. Any other control class under this ID
      ' throws when the property is read.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaust"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the local exhaust check box. As with mechanical
  ''' ventilation, no required-field or max-length validator comes before it.
  ''' </summary>
  Public ReadOnly Property VentilationLocalExhaustFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Returns Nothing if this validator is absent. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the local exhaust check box.
  ''' </summary>
  Public ReadOnly Property VentilationLocalExhaustRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Each read repeats the search. Two reads agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the five-control local exhaust group.
  ''' </summary>
  Public ReadOnly Property VentilationLocalExhaustCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the hand protection group, which returns to the standard text field layout.
  ''' </summary>
  Public ReadOnly Property HandProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing hand protection label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the hand protection input as a FieldValueTextBox, back to the seven-control text
  ''' layout.
  ''' </summary>
  Public ReadOnly Property HandProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' HandProtection prefixes the six longer IDs in its group. The exact string selects the text
      ' box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtection"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the hand protection group.
  ''' </summary>
  Public ReadOnly Property HandProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the hand protection text box.
  ''' </summary>
  Public ReadOnly Property HandProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the hand protection group.
  ''' </summary>
  Public ReadOnly Property HandProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the hand protection group.
  ''' </summary>
  Public ReadOnly Property HandProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of HandProtectionCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the hand protection group.
  ''' </summary>
  Public ReadOnly Property HandProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the eye protection group.
  ''' </summary>
  Public ReadOnly Property EyeProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing eye protection label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the eye protection input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property EyeProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string EyeProtection selects the text box rather than one of its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtection"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the eye protection group.
  ''' </summary>
  Public ReadOnly Property EyeProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the eye protection text box.
  ''' </summary>
  Public ReadOnly Property EyeProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the eye protection group.
  ''' </summary>
  Public ReadOnly Property EyeProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the eye protection group.
  ''' </summary>
  Public ReadOnly Property EyeProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from EyeProtectionCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the eye protection group.
  ''' </summary>
  Public ReadOnly Property EyeProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the other protective equipment group.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipmentLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing other protective equipment label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the other protective equipment input, the last text box of the protection block.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' OtherProtectiveEquipment prefixes the six longer IDs of its group. The exact string
      ' selects the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipment"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the other protective equipment group.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the other protective equipment text box.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the other protective equipment group.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the other protective equipment group.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the other protective equipment group.
  ''' </summary>
  Public ReadOnly Property OtherProtectiveEquipmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the physical and chemical properties block. The general properties text comes
  ''' first, then one group per measured property.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalPropertiesLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing physical and chemical properties label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the general physical and chemical properties input. The individual measured properties
  ''' that follow each have their own text box.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalProperties() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string PhysicalChemicalProperties selects the text box rather than its
      ' validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalProperties"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the physical and chemical properties group.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalPropertiesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the physical and chemical properties text box.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalPropertiesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the physical and chemical properties group.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalPropertiesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the physical and chemical properties group.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalPropertiesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of PhysicalChemicalPropertiesCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the physical and chemical properties group.
  ''' </summary>
  Public ReadOnly Property PhysicalChemicalPropertiesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the melting point group. The value is held as text, not as a number, so units and
  ''' ranges are not enforced by this property's type.
  ''' </summary>
  Public ReadOnly Property MeltingPointLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing melting point label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the melting point input. As a FieldValueTextBox it can hold a figure together with its
  ''' unit, for example a number followed by a degree sign.
  ''' </summary>
  Public ReadOnly Property MeltingPoint() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' MeltingPoint prefixes the six longer IDs in its group. The exact string selects the text
      ' box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPoint"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the melting point group.
  ''' </summary>
  Public ReadOnly Property MeltingPointRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other melting point controls stay
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the melting point text box.
  ''' </summary>
  Public ReadOnly Property MeltingPointTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the melting point group.
  ''' </summary>
  Public ReadOnly Property MeltingPointFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the melting point group.
  ''' </summary>
  Public ReadOnly Property MeltingPointRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from MeltingPointCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the melting point group.
  ''' </summary>
  Public ReadOnly Property MeltingPointCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the boiling point group, which is held as text like the melting point.
  ''' </summary>
  Public ReadOnly Property BoilingPointLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing boiling point label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the boiling point input as a FieldValueTextBox, separate from MeltingPoint.
  ''' </summary>
  Public ReadOnly Property BoilingPoint() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string BoilingPoint selects the text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPoint"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the boiling point group.
  ''' </summary>
  Public ReadOnly Property BoilingPointRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the boiling point text box.
  ''' </summary>
  Public ReadOnly Property BoilingPointTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the boiling point group.
  ''' </summary>
  Public ReadOnly Property BoilingPointFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the boiling point group.
  ''' </summary>
  Public ReadOnly Property BoilingPointRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the boiling point group.
  ''' </summary>
  Public ReadOnly Property BoilingPointCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the vapor pressure group.
  ''' </summary>
  Public ReadOnly Property VaporPressureLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing vapor pressure label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the vapor pressure input. It shares the Vapor prefix with VaporDensity but is a
  ''' separate control.
  ''' </summary>
  Public ReadOnly Property VaporPressure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' VaporPressure and VaporDensity begin alike. The full ID string is what keeps their lookups
      ' apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the vapor pressure group.
  ''' </summary>
  Public ReadOnly Property VaporPressureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the vapor pressure text box.
  ''' </summary>
  Public ReadOnly Property VaporPressureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the vapor pressure group.
  ''' </summary>
  Public ReadOnly Property VaporPressureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the vapor pressure group.
  ''' </summary>
  Public ReadOnly Property VaporPressureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of VaporPressureCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the vapor pressure group.
  ''' </summary>
  Public ReadOnly Property VaporPressureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the vapor density group.
  ''' </summary>
  Public ReadOnly Property VaporDensityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing vapor density label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the vapor density input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property VaporDensity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string VaporDensity selects this text box and not VaporPressure or a validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the vapor density group.
  ''' </summary>
  Public ReadOnly Property VaporDensityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the vapor density text box.
  ''' </summary>
  Public ReadOnly Property VaporDensityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the vapor density group.
  ''' </summary>
  Public ReadOnly Property VaporDensityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the vapor density group.
  ''' </summary>
  Public ReadOnly Property VaporDensityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from VaporDensityCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the vapor density group.
  ''' </summary>
  Public ReadOnly Property VaporDensityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the solubility in water group.
  ''' </summary>
  Public ReadOnly Property SolubilityInWaterLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing solubility label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the solubility in water input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property SolubilityInWater() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' SolubilityInWater prefixes the six longer IDs of its group. The exact string selects the
      ' text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWater"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the solubility group.
  ''' </summary>
  Public ReadOnly Property SolubilityInWaterRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the solubility text box.
  ''' </summary>
  Public ReadOnly Property SolubilityInWaterTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID throws on read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the solubility group.
  ''' </summary>
  Public ReadOnly Property SolubilityInWaterFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and sees the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the solubility group.
  ''' </summary>
  Public ReadOnly Property SolubilityInWaterRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the solubility group.
  ''' </summary>
  Public ReadOnly Property SolubilityInWaterCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in its group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the appearance and odor group.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdorLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing appearance and odor label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the appearance and odor input. Both qualities share this single FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string AppearanceAndOdor selects the text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdor"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the appearance and odor group.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the appearance and odor text box.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the appearance and odor group.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the appearance and odor group.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of AppearanceAndOdorCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the appearance and odor group.
  ''' </summary>
  Public ReadOnly Property AppearanceAndOdorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the flash point group. It is text, and it is separate from the autoignition
  ''' temperature below.
  ''' </summary>
  Public ReadOnly Property FlashPointLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing flash point label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the flash point input as a FieldValueTextBox. It is separate from
  ''' AutoIgnitionTemperature, and neither is checked against the other here.
  ''' </summary>
  Public ReadOnly Property FlashPoint() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' FlashPoint prefixes the six longer IDs of its group. The exact string selects the text
      ' box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPoint"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the flash point group.
  ''' </summary>
  Public ReadOnly Property FlashPointRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other flash point controls stay
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the flash point text box.
  ''' </summary>
  Public ReadOnly Property FlashPointTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the flash point group.
  ''' </summary>
  Public ReadOnly Property FlashPointFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the flash point group.
  ''' </summary>
  Public ReadOnly Property FlashPointRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from FlashPointCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the flash point group.
  ''' </summary>
  Public ReadOnly Property FlashPointCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the specific gravity group, which is held as text.
  ''' </summary>
  Public ReadOnly Property SpecificGravityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing specific gravity label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the specific gravity input. As text, a value such as 1.2 reaches code as the
  ''' characters typed, not as a number.
  ''' </summary>
  Public ReadOnly Property SpecificGravity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string SpecificGravity selects the text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravity"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the specific gravity group.
  ''' </summary>
  Public ReadOnly Property SpecificGravityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the specific gravity text box.
  ''' </summary>
  Public ReadOnly Property SpecificGravityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the specific gravity group.
  ''' </summary>
  Public ReadOnly Property SpecificGravityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the specific gravity group.
  ''' </summary>
  Public ReadOnly Property SpecificGravityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the specific gravity group.
  ''' </summary>
  Public ReadOnly Property SpecificGravityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the percent volatile by volume group. It is a text box, so the value is not
  ''' limited to the range 0 to 100 by its type.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolumeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing percent volatile label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the percent volatile by volume input. A value such as 120 is not stopped by the
  ''' control type; any limit must come from a validator.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolume() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' PercentVolatileByVolume prefixes the six longer IDs in its group. The exact string selects
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolume"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the percent volatile group.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolumeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the percent volatile text box.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolumeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the percent volatile group.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolumeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the percent volatile group.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolumeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of PercentVolatileByVolumeCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the percent volatile group.
  ''' </summary>
  Public ReadOnly Property PercentVolatileByVolumeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the evaporation rate group. It is paired with the evaporation standard group that
  ''' follows.
  ''' </summary>
  Public ReadOnly Property EvaporationRateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing evaporation rate label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the evaporation rate input as a FieldValueTextBox. It shares the Evaporation prefix
  ''' with EvaporationStandard.
  ''' </summary>
  Public ReadOnly Property EvaporationRate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' EvaporationRate and EvaporationStandard begin alike. The full ID string is what keeps
      ' their lookups apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the evaporation rate group.
  ''' </summary>
  Public ReadOnly Property EvaporationRateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the evaporation rate text box.
  ''' </summary>
  Public ReadOnly Property EvaporationRateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the evaporation rate group.
  ''' </summary>
  Public ReadOnly Property EvaporationRateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the evaporation rate group.
  ''' </summary>
  Public ReadOnly Property EvaporationRateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from EvaporationRateCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the evaporation rate group.
  ''' </summary>
  Public ReadOnly Property EvaporationRateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the evaporation standard group.
  ''' </summary>
  Public ReadOnly Property EvaporationStandardLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing evaporation standard label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the evaporation standard input as a FieldValueTextBox. Nothing here ties its value to
  ''' EvaporationRate.
  ''' </summary>
  Public ReadOnly Property EvaporationStandard() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string EvaporationStandard selects this text box rather than EvaporationRate or
      ' a validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandard"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the evaporation standard group.
  ''' </summary>
  Public ReadOnly Property EvaporationStandardRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the evaporation standard text box.
  ''' </summary>
  Public ReadOnly Property EvaporationStandardTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID throws on read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the evaporation standard group.
  ''' </summary>
  Public ReadOnly Property EvaporationStandardFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and sees the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the evaporation standard group.
  ''' </summary>
  Public ReadOnly Property EvaporationStandardRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the evaporation standard group.
  ''' </summary>
  Public ReadOnly Property EvaporationStandardCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in its group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the autoignition temperature group.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperatureLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing autoignition temperature label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the autoignition temperature input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperature() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' AutoIgnitionTemperature prefixes the six longer IDs of its group. The exact string selects
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperature"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the autoignition temperature group.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperatureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the autoignition temperature text box.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperatureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the autoignition temperature group.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperatureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the autoignition temperature group.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperatureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of AutoIgnitionTemperatureCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the autoignition temperature group.
  ''' </summary>
  Public ReadOnly Property AutoIgnitionTemperatureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the lower flammability limit group. The ID is matched exactly as written,
  ''' including "Iin", so the markup ID must carry the same spelling.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAirLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing label under this spelling makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the lower limit input as a FieldValueTextBox. Callers must use the property name with
  ''' the same spelling as the ID.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAir() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' LowerFlammLimitIinAir and UpperFlammLimitIinAir differ only in their first word. The full
      ' string keeps the two lookups apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAir"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the lower limit group.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAirRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other lower limit controls stay
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the lower limit text box.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAirTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the lower limit group.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAirFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the lower limit group.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAirRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from LowerFlammLimitIinAirCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the lower limit group.
  ''' </summary>
  Public ReadOnly Property LowerFlammLimitIinAirCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the upper flammability limit group, which uses the same spelling pattern as the
  ''' lower limit.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAirLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing upper limit label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the upper limit input as a FieldValueTextBox. No code here compares it with the lower
  ''' limit, so an upper value below the lower one is not rejected by these properties.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAir() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string UpperFlammLimitIinAir selects this text box and not its lower limit
      ' counterpart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAir"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the upper limit group.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAirRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the upper limit text box.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAirTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the upper limit group.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAirFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the upper limit group.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAirRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the upper limit group.
  ''' </summary>
  Public ReadOnly Property UpperFlammLimitIinAirCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the stability and reactivity block: a general data field, then stability,
  ''' materials to avoid, decomposition products and polymerization.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityDataLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing stability and reactivity data label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the general stability and reactivity input, which comes before the four more specific
  ''' text boxes of this block.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityData() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string StabilityReactivityData selects this text box. The shorter ID Stability
      ' belongs to a different text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityData"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the stability and reactivity data group.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityDataRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the stability and reactivity data text box.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityDataTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the stability and reactivity data group.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityDataFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the stability and reactivity data group.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityDataRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of StabilityReactivityDataCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the stability and reactivity data group.
  ''' </summary>
  Public ReadOnly Property StabilityReactivityDataCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the stability group. Its ID prefix "Stability" also begins
  ''' StabilityReactivityData, so only the full ID string tells the two groups apart.
  ''' </summary>
  Public ReadOnly Property StabilityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing stability label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the stability input as a FieldValueTextBox, separate from StabilityReactivityData.
  ''' </summary>
  Public ReadOnly Property Stability() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string Stability must match this ID alone. IDs such as StabilityLabel and
      ' StabilityReactivityData start the same way but are longer.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Stability"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the stability group.
  ''' </summary>
  Public ReadOnly Property StabilityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the stability text box.
  ''' </summary>
  Public ReadOnly Property StabilityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the stability group.
  ''' </summary>
  Public ReadOnly Property StabilityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the stability group.
  ''' </summary>
  Public ReadOnly Property StabilityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from StabilityCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the stability group.
  ''' </summary>
  Public ReadOnly Property StabilityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the materials to avoid group.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoidLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing materials to avoid label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the materials to avoid input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoid() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' MaterialsToAvoid prefixes the six longer IDs in its group. The exact string selects the
      ' text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoid"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the materials to avoid group.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoidRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the materials to avoid text box.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoidTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID throws on read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the materials to avoid group.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoidFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and sees the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the materials to avoid group.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoidRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the materials to avoid group.
  ''' </summary>
  Public ReadOnly Property MaterialsToAvoidCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in its group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the hazardous decomposition products group.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProductsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing decomposition products label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the hazardous decomposition products input. It shares the Hazardous prefix with
  ''' HazardousPolymerization.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProducts() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' HazardousDecompositionProducts and HazardousPolymerization begin alike. The full string
      ' keeps their lookups apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProducts"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the decomposition products group.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProductsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the decomposition products text box.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProductsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the decomposition products group.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProductsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the decomposition products group.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProductsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of HazardousDecompositionProductsCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the decomposition products group.
  ''' </summary>
  Public ReadOnly Property HazardousDecompositionProductsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the hazardous polymerization group.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerizationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing polymerization label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the hazardous polymerization input as a FieldValueTextBox, so the answer is typed text
  ''' rather than a yes-or-no control.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerization() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string HazardousPolymerization selects this text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerization"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the polymerization group.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerizationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other polymerization controls stay
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the polymerization text box.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerizationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the polymerization group.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerizationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the polymerization group.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerizationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from HazardousPolymerizationCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the polymerization group.
  ''' </summary>
  Public ReadOnly Property HazardousPolymerizationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the toxicological information group.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing toxicological information label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the toxicological information input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' ToxicologicalInformation prefixes the six longer IDs of its group. The exact string
      ' selects the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the toxicological information group.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the toxicological information text box.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the toxicological information group.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the toxicological information group.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the toxicological information group.
  ''' </summary>
  Public ReadOnly Property ToxicologicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the condition to avoid group. It sits after the toxicology field in this file,
  ''' apart from the stability block above.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoidLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing condition to avoid label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the condition to avoid input. Its place in this file has no effect on the lookup,
  ''' which depends only on the ID string.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoid() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string ConditionToAvoid selects the text box. MaterialsToAvoid ends the same way
      ' but is a different ID.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoid"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the condition to avoid group.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoidRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the condition to avoid text box.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoidTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the condition to avoid group.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoidFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the condition to avoid group.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoidRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of ConditionToAvoidCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the condition to avoid group.
  ''' </summary>
  Public ReadOnly Property ConditionToAvoidCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the ecological information group.
  ''' </summary>
  Public ReadOnly Property EcologicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing ecological information label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the ecological information input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property EcologicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string EcologicalInformation selects the text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the ecological information group.
  ''' </summary>
  Public ReadOnly Property EcologicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The rest of the group stays reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the ecological information text box.
  ''' </summary>
  Public ReadOnly Property EcologicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast accepts this type or a subclass. Other classes under this ID throw.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the ecological information group.
  ''' </summary>
  Public ReadOnly Property EcologicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the ecological information group.
  ''' </summary>
  Public ReadOnly Property EcologicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from EcologicalInformationCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the ecological information group.
  ''' </summary>
  Public ReadOnly Property EcologicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so changes through it act on the page's instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the disposal considerations group.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderationsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing disposal considerations label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the disposal considerations input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' DisposalConsiderations prefixes the six longer IDs in its group. The exact string selects
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the disposal considerations group.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the disposal considerations text box.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID throws on read, not at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the disposal considerations group.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read searches again and sees the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the disposal considerations group.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing for a missing ID, so callers must check first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the disposal considerations group.
  ''' </summary>
  Public ReadOnly Property DisposalConsiderationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup depends on no other property in its group.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the transport information group.
  ''' </summary>
  Public ReadOnly Property TransportInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing transport information label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the transport information input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property TransportInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string TransportInformation selects the text box rather than its validators.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the transport information group.
  ''' </summary>
  Public ReadOnly Property TransportInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the validator in the tree, so changes through it apply to that
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the transport information text box.
  ''' </summary>
  Public ReadOnly Property TransportInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the validator is absent. A caller that skips the test fails at that
      ' point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the transport information group.
  ''' </summary>
  Public ReadOnly Property TransportInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read performs its own lookup, and nothing is stored between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the transport information group.
  ''' </summary>
  Public ReadOnly Property TransportInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of TransportInformationCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the transport information group.
  ''' </summary>
  Public ReadOnly Property TransportInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the regulatory information group.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing regulatory information label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the regulatory information input as a FieldValueTextBox.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' RegulatoryInformation prefixes the six longer IDs of its group. The exact string selects
      ' the text box.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the regulatory information group.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Returns Nothing if this validator is missing. The other regulatory controls stay
      ' reachable.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the regulatory information text box.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The cast passes for this type or a subclass. A control of another class here throws.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the regulatory information group.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Repeated reads repeat the search and agree while the tree is unchanged.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the regulatory information group.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This lookup is separate from RegulatoryInformationCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the regulatory information group.
  ''' </summary>
  Public ReadOnly Property RegulatoryInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The validator comes back by reference, so settings changed through it stay on the page's
      ' instance.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the other information group.
  ''' </summary>
  Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A missing other information label makes only this property return Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the other information input as a FieldValueTextBox. It is distinct from
  ''' OtherProtectiveEquipment despite the shared first word.
  ''' </summary>
  Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' OtherInformation and OtherProtectiveEquipment begin alike. The full ID string keeps their
      ' lookups apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the other information group.
  ''' </summary>
  Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' If this validator is absent, only this property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the other information text box.
  ''' </summary>
  Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' A class mismatch for this ID surfaces on read rather than at compile time.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the other information group.
  ''' </summary>
  Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' No result is cached, so each read reflects the current tree.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the other information group.
  ''' </summary>
  Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Returns Nothing when no control carries this ID. Callers must test first.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the other information group.
  ''' </summary>
  Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' This lookup stands alone, so a missing validator affects only this member.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This starts the HAZCOM label information group, which is the last field group in this control.
  ''' Its ID begins with all capitals, and the lookup matches it exactly.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' This ID ends in Label after a name that already contains Label, so HAZCOMLabelInformation
      ' and HAZCOMLabelInformationLabel are different controls. Only the full string tells them
      ' apart.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the HAZCOM label information input as a FieldValueTextBox. Despite the word in its
  ''' name, this is the text box, not the Literal above it.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The exact string HAZCOMLabelInformation selects the text box. Its caption's ID is longer
      ' by the trailing Label.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the required-field validator of the HAZCOM label information group.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The reference returned is the live validator, so reconfiguring it changes it for the page.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the max-length validator of the HAZCOM label information text box.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Returns Nothing if the markup omits this validator. A caller that skips the test fails at
      ' that point.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the field-value validator of the HAZCOM label information group.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' Each read repeats the search. Nothing is kept between reads.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the record-control custom validator of the HAZCOM label information group.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' This search is independent of HAZCOMLabelInformationCustomValidator's.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' Exposes the plain custom validator that closes the HAZCOM group and, with it, the list of
  ''' field properties.
  ''' </summary>
  Public ReadOnly Property HAZCOMLabelInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' A control of another class under this ID throws here. A missing one returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property



#End Region

#Region "Methods"

  ''' <summary>
  ''' GetRecord returns the record this control edits, typed as MaterialSafetyDataSheetRecord. When
  ''' no record is available it returns Nothing, so callers must check for Nothing before using
  ''' fields.
  ''' </summary>
  Public Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetRecord

    ' The base method returns the general IRecord interface. It is held here first so that it can
    ' be tested for Nothing before the cast.
    Dim record As BaseClasses.IRecord

    ' The readWrite flag is passed unchanged to GetRecordData. This method adds no behaviour of
    ' its own for read-only versus writable access.
    record = GetRecordData(readWrite)

    ' Returning early keeps Nothing as Nothing.
    If record Is Nothing Then
      ' The cast in the other branch would also turn Nothing into Nothing, so this branch does not
      ' change the result. It makes the no-record path explicit before the type check is reached.
      Return Nothing
    Else
      ' CType throws InvalidCastException if the record is some other IRecord implementation.
      ' Callers therefore receive either Nothing or a MaterialSafetyDataSheetRecord, never a
      ' record of another type.
      Return CType(record, MSDS.Business.MaterialSafetyDataSheetRecord)
    End If

  End Function

#End Region

#Region "Page Property"

  ''' <summary>
  ''' Shadows hides the base Page property instead of overriding it. Code that holds this control
  ''' through a base-class reference still gets the base property and its type. Only references
  ''' typed as this class see BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' The cast returns Nothing while the control has no page. It throws if the hosting page does
      ' not derive from BaseClasses.Web.UI.BasePage.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class

End Namespace
