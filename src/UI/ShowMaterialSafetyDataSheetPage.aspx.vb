' Declares the typed control fields for a page laid out as a material safety data sheet. The
' groups are heading controls, label and value pairs for identification, manufacturer, preparer
' and contractor details, an ingredient table with paging, twenty multi-line text boxes each
' backed by five validators, property and protection values, an OK button and a footer. The class
' has no loading, binding or event code of its own. It inherits from BaseApplicationPage and
' exposes these fields to derived classes. Its only executable path is the constructor calling
' AddSpecialEventHookUps, whose body is empty, so constructing the page adds nothing beyond what
' the base class does.
Imports BaseClasses.Web.UI.WebControls
Imports MSDS.Business
Namespace UI
	
  ''' <summary>
  ''' Request handling, lifecycle overrides and any data loading come from BaseApplicationPage, not
  ''' from this class. Every field below is Protected and starts as Nothing. ASP.NET sets a field
  ''' once it builds a control whose ID equals the field name. Renaming a field without renaming the
  ''' control leaves the field Nothing, and any code that uses it then fails with a
  ''' NullReferenceException.
  ''' </summary>
  Public Class ShowMaterialSafetyDataSheetPage
      Inherits BaseApplicationPage

    ''' <summary>
    ''' Typed as the framework's HtmlHead so code can reach the head element directly once the
    ''' control tree has been built; before that, as during New, it is Nothing.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' ScrollCoordinates and PageSettings use control types from BaseClasses.Web.UI.WebControls,
    ''' and this class only holds references to them. What they store or render is decided by those
    ''' types and the base page, so any change to them goes through their own members.
    ''' </summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' Header image and title literal for the record section, declared apart from the label and
    ''' value pairs that follow them.
    ''' </summary>
    Protected MaterialSafetyDataSheetDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected MaterialSafetyDataSheetDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Literal and the numbered Literal1 through Literal18 each sit directly before a new group of
    ''' fields, from the product block here to the Literal18 block that opens OtherInformation. Keep
    ''' that placement when adding a group so the field list stays aligned with its sections.
    ''' </summary>
    Protected Literal As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Label and value convention used throughout: a Literal with the Label suffix is declared
    ''' immediately before the FieldValueLiteral sharing its stem, as ProductNumberLabel before
    ''' ProductNumber. These value controls have no validator fields, unlike the FieldValueTextBox
    ''' fields further down.
    ''' </summary>
    Protected ProductNumberLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductNumber As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ProductNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' The two date values use the same FieldValueLiteral type as the text values. No date parsing
    ''' or formatting happens in this class, so a change to how dates appear belongs with that
    ''' control type or the base page.
    ''' </summary>
    Protected DateofMSDSLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DateofMSDS As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected TechnicalReviewDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected TechnicalReviewDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected SubmitterLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Submitter As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected TradeChemicalSynonymsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected TradeChemicalSynonyms As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected FormulaLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Formula As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected RTECSLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RTECS As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected CASNumberLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CASNumber As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected HealthLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Health As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected FlammabilityLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Flammability As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ReactivityLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Reactivity As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal1 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Manufacturer block, opened by Literal1: six label and value pairs from ManufacturerName
    ''' through CAGE, all FieldValueLiteral, so none of these fields carries its own validation.
    ''' </summary>
    Protected ManufacturerNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ManufacturerName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ManufacturerAddressLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ManufacturerAddress As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ManufacturerCountryLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ManufacturerCountry As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected GeneralInfoTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected GeneralInfoTelephone As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected EmergencyTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EmergencyTelephone As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected CAGELabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CAGE As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal2 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Preparer block, opened by Literal2, with name, address and telephone pairs. The contractor
    ''' block after Literal3 repeats the same three stems with the Contractor prefix.
    ''' </summary>
    Protected PreparerNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PreparerName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected PreparerAddressLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PreparerAddress As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected PreparerTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PreparerTelephone As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal3 As BaseClasses.Web.UI.WebControls.Literal
    Protected ContractorNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ContractorName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ContractorAddressLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ContractorAddress As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ContractorTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ContractorTelephone As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal4 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Ingredient table section, opened by Literal4. It runs from the icon and title, through a
    ''' PagingControl with its item-count label and five column header literals, to the
    ''' RecordRepeater and finally the table control itself. The table control is typed from the
    ''' MSDS.UI.Controls.ShowMaterialSafetyDataSheetPage namespace.
    ''' </summary>
    Protected MaterialSafetyDataSheetIngredientTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected MaterialSafetyDataSheetIngredientTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' The TotalItems field is typed as a PagingControl, while the label beside it is a Label
    ''' rather than a Literal; code reaching either must use these types.
    ''' </summary>
    Protected MaterialSafetyDataSheetIngredientTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected MaterialSafetyDataSheetIngredientTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    ''' <summary>
    ''' IngredientNameLabel1 and IngredientPercentLabel1 carry a 1 suffix that is part of their IDs,
    ''' so code must use those exact names.
    ''' </summary>
    Protected IngredientCASNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected IngredientNameLabel1 As BaseClasses.Web.UI.WebControls.Literal
    Protected IngredientPercentLabel1 As BaseClasses.Web.UI.WebControls.Literal
    Protected OSHAPELLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ACGIHTLVLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' The repeater field name ends in 0. ASP.NET matches fields to controls by exact ID, so code
    ''' must use MaterialSafetyDataSheetIngredientTableControlRecordRepeater0 exactly as written.
    ''' </summary>
    Protected MaterialSafetyDataSheetIngredientTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected MaterialSafetyDataSheetIngredientTableControl As MSDS.UI.Controls.ShowMaterialSafetyDataSheetPage.MaterialSafetyDataSheetIngredientTableControl
    ''' <summary>
    ''' First of the multi-line blocks. Each FieldValueTextBox is followed by five validator fields
    ''' in a fixed order: RequiredFieldValidator, TextBoxMaxLengthValidator, FieldValueValidator,
    ''' RecordControlCustomValidator and CustomValidator, each named as the text box name plus the
    ''' validator kind. Twenty text boxes give 20 × 5 = 100 validator fields, and adding a text box
    ''' the same way adds five more. Removing a validator field only drops the reference, not the
    ''' control it pointed to.
    ''' </summary>
    Protected CompositonInfoOnIngredientsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CompositonInfoOnIngredients As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected CompositonInfoOnIngredientsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected CompositonInfoOnIngredientsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected CompositonInfoOnIngredientsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected CompositonInfoOnIngredientsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected CompositonInfoOnIngredientsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' Literal5 opens a block of one text box and its five validators. The same single-text-box
    ''' shape reappears after Literal6, Literal8, Literal9, Literal14, Literal15, Literal16 and
    ''' Literal17.
    ''' </summary>
    Protected Literal5 As BaseClasses.Web.UI.WebControls.Literal
    Protected HazardsIdentificationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected HazardsIdentification As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected HazardsIdentificationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected HazardsIdentificationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected HazardsIdentificationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected HazardsIdentificationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected HazardsIdentificationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal6 As BaseClasses.Web.UI.WebControls.Literal
    Protected FirstAidMeasuresLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected FirstAidMeasures As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected FirstAidMeasuresRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected FirstAidMeasuresTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected FirstAidMeasuresFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected FirstAidMeasuresRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected FirstAidMeasuresCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' Literal7 opens the only block with four consecutive text boxes: FireFightingMeasure,
    ''' FireFightingProcedure, FireExtinguisherType and FireExplosionHazards. Each has its own five
    ''' validators, so this block accounts for 20 of the 100 validator fields.
    ''' </summary>
    Protected Literal7 As BaseClasses.Web.UI.WebControls.Literal
    Protected FireFightingMeasureLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected FireFightingMeasure As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected FireFightingMeasureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected FireFightingMeasureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected FireFightingMeasureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected FireFightingMeasureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected FireFightingMeasureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected FireFightingProcedureLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected FireFightingProcedure As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected FireFightingProcedureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected FireFightingProcedureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected FireFightingProcedureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected FireFightingProcedureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected FireFightingProcedureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected FireExtinguisherTypeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected FireExtinguisherType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected FireExtinguisherTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected FireExtinguisherTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected FireExtinguisherTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected FireExtinguisherTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected FireExtinguisherTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected FireExplosionHazardsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected FireExplosionHazards As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected FireExplosionHazardsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected FireExplosionHazardsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected FireExplosionHazardsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected FireExplosionHazardsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected FireExplosionHazardsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal8 As BaseClasses.Web.UI.WebControls.Literal
    Protected AccidentalReleaseMeasureLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected AccidentalReleaseMeasure As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected AccidentalReleaseMeasureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected AccidentalReleaseMeasureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected AccidentalReleaseMeasureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected AccidentalReleaseMeasureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected AccidentalReleaseMeasureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal9 As BaseClasses.Web.UI.WebControls.Literal
    Protected HandlingandStorageLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected HandlingandStorage As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected HandlingandStorageRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected HandlingandStorageTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected HandlingandStorageFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected HandlingandStorageRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected HandlingandStorageCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal10 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Literal10 opens a mixed block with one validated text box, then six label and value literal
    ''' pairs from RespiratoryProtection to EyeProtection, then OtherProtectiveEquipment as a second
    ''' validated text box. A field's type, not its position in the block, tells whether validator
    ''' fields exist for it.
    ''' </summary>
    Protected ExposureControlsProtectionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ExposureControlsProtection As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ExposureControlsProtectionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ExposureControlsProtectionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ExposureControlsProtectionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ExposureControlsProtectionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ExposureControlsProtectionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected RespiratoryProtectionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RespiratoryProtection As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected VentilationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Ventilation As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected VentilationMechanicalLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected VentilationMechanical As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected VentilationLocalExhaustLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected VentilationLocalExhaust As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected HandProtectionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected HandProtection As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected EyeProtectionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EyeProtection As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected OtherProtectiveEquipmentLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected OtherProtectiveEquipment As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected OtherProtectiveEquipmentRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected OtherProtectiveEquipmentTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected OtherProtectiveEquipmentFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected OtherProtectiveEquipmentRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected OtherProtectiveEquipmentCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal11 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Literal11 opens the largest value block: one validated text box followed by fourteen label
    ''' and value literal pairs, MeltingPoint through UpperFlammLimitIinAir. The property values are
    ''' literals, so none of them has validator fields.
    ''' </summary>
    Protected PhysicalChemicalPropertiesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PhysicalChemicalProperties As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected PhysicalChemicalPropertiesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected PhysicalChemicalPropertiesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected PhysicalChemicalPropertiesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected PhysicalChemicalPropertiesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected PhysicalChemicalPropertiesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected MeltingPointLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected MeltingPoint As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected BoilingPointLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected BoilingPoint As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected VaporPressureLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected VaporPressure As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected VaporDensityLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected VaporDensity As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected SolubilityInWaterLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected SolubilityInWater As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected AppearanceAndOdorLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected AppearanceAndOdor As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected FlashPointLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected FlashPoint As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected SpecificGravityLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected SpecificGravity As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected PercentVolatileByVolumeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PercentVolatileByVolume As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected EvaporationRateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EvaporationRate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected EvaporationStandardLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EvaporationStandard As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected AutoIgnitionTemperatureLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected AutoIgnitionTemperature As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected LowerFlammLimitIinAirLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected LowerFlammLimitIinAir As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected UpperFlammLimitIinAirLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected UpperFlammLimitIinAir As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal12 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Literal12 opens a block of one validated text box followed by four literal pairs, from
    ''' Stability to HazardousPolymerization.
    ''' </summary>
    Protected StabilityReactivityDataLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected StabilityReactivityData As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected StabilityReactivityDataRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected StabilityReactivityDataTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected StabilityReactivityDataFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected StabilityReactivityDataRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected StabilityReactivityDataCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected StabilityLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Stability As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected MaterialsToAvoidLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected MaterialsToAvoid As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected HazardousDecompositionProductsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected HazardousDecompositionProducts As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected HazardousPolymerizationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected HazardousPolymerization As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal13 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Literal13 opens this block. Its one literal pair, ConditionToAvoid, follows the text box and
    ''' its five validators, so it belongs here and not to the stability block above.
    ''' </summary>
    Protected ToxicologicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ToxicologicalInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ToxicologicalInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ToxicologicalInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ToxicologicalInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ToxicologicalInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ToxicologicalInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ConditionToAvoidLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ConditionToAvoid As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected Literal14 As BaseClasses.Web.UI.WebControls.Literal
    Protected EcologicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EcologicalInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected EcologicalInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected EcologicalInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected EcologicalInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected EcologicalInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected EcologicalInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal15 As BaseClasses.Web.UI.WebControls.Literal
    Protected DisposalConsiderationsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DisposalConsiderations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected DisposalConsiderationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected DisposalConsiderationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected DisposalConsiderationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected DisposalConsiderationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected DisposalConsiderationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal16 As BaseClasses.Web.UI.WebControls.Literal
    Protected TransportInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected TransportInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected TransportInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected TransportInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected TransportInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected TransportInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected TransportInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected Literal17 As BaseClasses.Web.UI.WebControls.Literal
    Protected RegulatoryInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RegulatoryInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected RegulatoryInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected RegulatoryInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected RegulatoryInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected RegulatoryInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected RegulatoryInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' Literal18 opens the last block, holding two validated text boxes, OtherInformation and
    ''' HAZCOMLabelInformation, which are the final ten fields in the validator count.
    ''' </summary>
    Protected Literal18 As BaseClasses.Web.UI.WebControls.Literal
    Protected OtherInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected OtherInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected OtherInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected OtherInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected OtherInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected OtherInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected OtherInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected HAZCOMLabelInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected HAZCOMLabelInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected HAZCOMLabelInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected HAZCOMLabelInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected HAZCOMLabelInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected HAZCOMLabelInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected HAZCOMLabelInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' Typed from the same MSDS.UI.Controls.ShowMaterialSafetyDataSheetPage namespace as the
    ''' ingredient table control. Like the other fields it only references a control; this class
    ''' neither creates it nor loads its record.
    ''' </summary>
    Protected MaterialSafetyDataSheetRecordControl As MSDS.UI.Controls.ShowMaterialSafetyDataSheetPage.MaterialSafetyDataSheetRecordControl
    ''' <summary>
    ''' ThemeButton and Footer are written without a namespace. VB resolves them through the
    ''' enclosing UI namespace or the imported BaseClasses.Web.UI.WebControls and MSDS.Business
    ''' namespaces, so moving this class to another namespace can break that lookup.
    ''' </summary>
    Protected OKButton As ThemeButton
    Protected PageFooter As Footer
    ''' <summary>
    ''' A single library ValidationSummary, separate from the per-field validators; the 1 suffix is
    ''' part of its ID.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Form1 and Body1 use the framework's own HtmlForm and HtmlGenericControl types rather than
    ''' BaseClasses controls.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

	''' <summary>
	''' Runs before ASP.NET builds the control tree, so every field above is still Nothing here.
	''' Anything AddSpecialEventHookUps does must not read those fields, or it throws a
	''' NullReferenceException on every request.
	''' </summary>
	Public Sub New()
		AddSpecialEventHookUps()
	End Sub

	''' <summary>
	''' Empty, so the call from New has no effect. Code placed here runs once per page instance
	''' during construction. Handlers that need a control field must be attached later in the
	''' lifecycle, once ASP.NET has assigned that field.
	''' </summary>
	Public Sub AddSpecialEventHookUps() 
	End Sub
	
	End Class
	
End Namespace
