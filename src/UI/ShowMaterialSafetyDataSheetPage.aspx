<%@ Page Language="C#" Inherits="MSDS.UI.ShowMaterialSafetyDataSheetPage" %>
<%@ Register TagPrefix="MSDS" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="Sheet" Namespace="MSDS.UI.Controls.ShowMaterialSafetyDataSheetPage" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Material Safety Data Sheet</title><link rel="stylesheet" href="Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<MSDS:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sheet:MaterialSafetyDataSheetRecordControl ID="MaterialSafetyDataSheetRecordControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetTable">
  <h1><BaseClasses:Image ID="MaterialSafetyDataSheetDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetDialogTitle" runat="server" Text="Material Safety Data Sheet" /></h1>
  <h2><BaseClasses:Literal ID="Literal" runat="server" Text="Identification" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ProductNumberLabel" runat="server" Text="Product Number" /></th><td><BaseClasses:FieldValueLiteral ID="ProductNumber" runat="server" DataField="ProductNumber" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ProductNameLabel" runat="server" Text="Product Name" /></th><td><BaseClasses:FieldValueLiteral ID="ProductName" runat="server" DataField="ProductName" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category" /></th><td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" DataField="CategoryID" /></td></tr>
    <tr><th><BaseClasses:Literal ID="DateofMSDSLabel" runat="server" Text="Date of MSDS" /></th><td><BaseClasses:FieldValueLiteral ID="DateofMSDS" runat="server" DataField="DateofMSDS" /></td></tr>
    <tr><th><BaseClasses:Literal ID="TechnicalReviewDateLabel" runat="server" Text="Technical Review Date" /></th><td><BaseClasses:FieldValueLiteral ID="TechnicalReviewDate" runat="server" DataField="TechnicalReviewDate" /></td></tr>
    <tr><th><BaseClasses:Literal ID="SubmitterLabel" runat="server" Text="Submitter" /></th><td><BaseClasses:FieldValueLiteral ID="Submitter" runat="server" DataField="Submitter" /></td></tr>
    <tr><th><BaseClasses:Literal ID="TradeChemicalSynonymsLabel" runat="server" Text="Trade Chemical Synonyms" /></th><td><BaseClasses:FieldValueLiteral ID="TradeChemicalSynonyms" runat="server" DataField="TradeChemicalSynonyms" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FormulaLabel" runat="server" Text="Formula" /></th><td><BaseClasses:FieldValueLiteral ID="Formula" runat="server" DataField="Formula" /></td></tr>
    <tr><th><BaseClasses:Literal ID="RTECSLabel" runat="server" Text="RTECS" /></th><td><BaseClasses:FieldValueLiteral ID="RTECS" runat="server" DataField="RTECS" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CASNumberLabel" runat="server" Text="CAS Number" /></th><td><BaseClasses:FieldValueLiteral ID="CASNumber" runat="server" DataField="CASNumber" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HealthLabel" runat="server" Text="Health" /></th><td><BaseClasses:FieldValueLiteral ID="Health" runat="server" DataField="Health" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FlammabilityLabel" runat="server" Text="Flammability" /></th><td><BaseClasses:FieldValueLiteral ID="Flammability" runat="server" DataField="Flammability" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ReactivityLabel" runat="server" Text="Reactivity" /></th><td><BaseClasses:FieldValueLiteral ID="Reactivity" runat="server" DataField="Reactivity" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal1" runat="server" Text="Manufacturer" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ManufacturerNameLabel" runat="server" Text="Manufacturer Name" /></th><td><BaseClasses:FieldValueLiteral ID="ManufacturerName" runat="server" DataField="ManufacturerName" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ManufacturerAddressLabel" runat="server" Text="Manufacturer Address" /></th><td><BaseClasses:FieldValueLiteral ID="ManufacturerAddress" runat="server" DataField="ManufacturerAddress" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ManufacturerCountryLabel" runat="server" Text="Manufacturer Country" /></th><td><BaseClasses:FieldValueLiteral ID="ManufacturerCountry" runat="server" DataField="ManufacturerCountry" /></td></tr>
    <tr><th><BaseClasses:Literal ID="GeneralInfoTelephoneLabel" runat="server" Text="General Info Telephone" /></th><td><BaseClasses:FieldValueLiteral ID="GeneralInfoTelephone" runat="server" DataField="GeneralInfoTelephone" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EmergencyTelephoneLabel" runat="server" Text="Emergency Telephone" /></th><td><BaseClasses:FieldValueLiteral ID="EmergencyTelephone" runat="server" DataField="EmergencyTelephone" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CAGELabel" runat="server" Text="CAGE" /></th><td><BaseClasses:FieldValueLiteral ID="CAGE" runat="server" DataField="CAGE" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal2" runat="server" Text="Preparer" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="PreparerNameLabel" runat="server" Text="Preparer Name" /></th><td><BaseClasses:FieldValueLiteral ID="PreparerName" runat="server" DataField="PreparerName" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PreparerAddressLabel" runat="server" Text="Preparer Address" /></th><td><BaseClasses:FieldValueLiteral ID="PreparerAddress" runat="server" DataField="PreparerAddress" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PreparerTelephoneLabel" runat="server" Text="Preparer Telephone" /></th><td><BaseClasses:FieldValueLiteral ID="PreparerTelephone" runat="server" DataField="PreparerTelephone" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal3" runat="server" Text="Contractor" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ContractorNameLabel" runat="server" Text="Contractor Name" /></th><td><BaseClasses:FieldValueLiteral ID="ContractorName" runat="server" DataField="ContractorName" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ContractorAddressLabel" runat="server" Text="Contractor Address" /></th><td><BaseClasses:FieldValueLiteral ID="ContractorAddress" runat="server" DataField="ContractorAddress" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ContractorTelephoneLabel" runat="server" Text="Contractor Telephone" /></th><td><BaseClasses:FieldValueLiteral ID="ContractorTelephone" runat="server" DataField="ContractorTelephone" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal4" runat="server" Text="Composition and Information on Ingredients" /></h2>
  <Sheet:MaterialSafetyDataSheetIngredientTableControl ID="MaterialSafetyDataSheetIngredientTableControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
    <h3><BaseClasses:Image ID="MaterialSafetyDataSheetIngredientTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetIngredientTableTitle" runat="server" Text="Ingredients" /></h3>
    <p><BaseClasses:PagingControl ID="MaterialSafetyDataSheetIngredientTotalItems" runat="server" /> <BaseClasses:Label ID="MaterialSafetyDataSheetIngredientTotalItemsLabel" runat="server" Text="items" /></p>
    <table class="list">
      <tr>
        <th><BaseClasses:Literal ID="IngredientCASNoLabel" runat="server" Text="Ingredient CAS Number" /></th>
        <th><BaseClasses:Literal ID="IngredientNameLabel1" runat="server" Text="Ingredient Name" /></th>
        <th><BaseClasses:Literal ID="IngredientPercentLabel1" runat="server" Text="Ingredient Percent" /></th>
        <th><BaseClasses:Literal ID="OSHAPELLabel" runat="server" Text="OSHA PEL" /></th>
        <th><BaseClasses:Literal ID="ACGIHTLVLabel" runat="server" Text="ACGIH TLV" /></th>
      </tr>
      <BaseClasses:RecordRepeater ID="MaterialSafetyDataSheetIngredientTableControlRecordRepeater0" runat="server">
        <ItemTemplate>
          <Sheet:MaterialSafetyDataSheetIngredientTableControlRecordControl ID="MaterialSafetyDataSheetIngredientTableControlRow" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
            <tr>
              <td><BaseClasses:FieldValueLiteral ID="IngredientCASNo" runat="server" DataField="IngredientCASNo" /></td>
              <td><BaseClasses:FieldValueLiteral ID="IngredientName" runat="server" DataField="IngredientName" /></td>
              <td><BaseClasses:FieldValueLiteral ID="IngredientPercent" runat="server" DataField="IngredientPercent" /></td>
              <td><BaseClasses:FieldValueLiteral ID="OSHAPEL" runat="server" DataField="OSHAPEL" /></td>
              <td><BaseClasses:FieldValueLiteral ID="ACGIHTLV" runat="server" DataField="ACGIHTLV" /></td>
            </tr>
          </Sheet:MaterialSafetyDataSheetIngredientTableControlRecordControl>
        </ItemTemplate>
      </BaseClasses:RecordRepeater>
    </table>
  </Sheet:MaterialSafetyDataSheetIngredientTableControl>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="CompositonInfoOnIngredientsLabel" runat="server" Text="Composition Information on Ingredients" /></th><td><BaseClasses:FieldValueTextBox ID="CompositonInfoOnIngredients" runat="server" DataField="CompositonInfoOnIngredients" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="CompositonInfoOnIngredientsRequiredFieldValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="CompositonInfoOnIngredientsTextBoxMaxLengthValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" Text="*" /><BaseClasses:FieldValueValidator ID="CompositonInfoOnIngredientsFieldValueValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" Text="*" /><BaseClasses:RecordControlCustomValidator ID="CompositonInfoOnIngredientsRecordControlCustomValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" Text="*" /><BaseClasses:CustomValidator ID="CompositonInfoOnIngredientsCustomValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal5" runat="server" Text="Hazards Identification" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="HazardsIdentificationLabel" runat="server" Text="Hazards Identification" /></th><td><BaseClasses:FieldValueTextBox ID="HazardsIdentification" runat="server" DataField="HazardsIdentification" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="HazardsIdentificationRequiredFieldValidator" runat="server" ControlToValidate="HazardsIdentification" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="HazardsIdentificationTextBoxMaxLengthValidator" runat="server" ControlToValidate="HazardsIdentification" Text="*" /><BaseClasses:FieldValueValidator ID="HazardsIdentificationFieldValueValidator" runat="server" ControlToValidate="HazardsIdentification" Text="*" /><BaseClasses:RecordControlCustomValidator ID="HazardsIdentificationRecordControlCustomValidator" runat="server" ControlToValidate="HazardsIdentification" Text="*" /><BaseClasses:CustomValidator ID="HazardsIdentificationCustomValidator" runat="server" ControlToValidate="HazardsIdentification" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal6" runat="server" Text="First Aid Measures" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="FirstAidMeasuresLabel" runat="server" Text="First Aid Measures" /></th><td><BaseClasses:FieldValueTextBox ID="FirstAidMeasures" runat="server" DataField="FirstAidMeasures" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="FirstAidMeasuresRequiredFieldValidator" runat="server" ControlToValidate="FirstAidMeasures" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="FirstAidMeasuresTextBoxMaxLengthValidator" runat="server" ControlToValidate="FirstAidMeasures" Text="*" /><BaseClasses:FieldValueValidator ID="FirstAidMeasuresFieldValueValidator" runat="server" ControlToValidate="FirstAidMeasures" Text="*" /><BaseClasses:RecordControlCustomValidator ID="FirstAidMeasuresRecordControlCustomValidator" runat="server" ControlToValidate="FirstAidMeasures" Text="*" /><BaseClasses:CustomValidator ID="FirstAidMeasuresCustomValidator" runat="server" ControlToValidate="FirstAidMeasures" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal7" runat="server" Text="Fire Fighting Measures" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="FireFightingMeasureLabel" runat="server" Text="Fire Fighting Measure" /></th><td><BaseClasses:FieldValueTextBox ID="FireFightingMeasure" runat="server" DataField="FireFightingMeasure" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="FireFightingMeasureRequiredFieldValidator" runat="server" ControlToValidate="FireFightingMeasure" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="FireFightingMeasureTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireFightingMeasure" Text="*" /><BaseClasses:FieldValueValidator ID="FireFightingMeasureFieldValueValidator" runat="server" ControlToValidate="FireFightingMeasure" Text="*" /><BaseClasses:RecordControlCustomValidator ID="FireFightingMeasureRecordControlCustomValidator" runat="server" ControlToValidate="FireFightingMeasure" Text="*" /><BaseClasses:CustomValidator ID="FireFightingMeasureCustomValidator" runat="server" ControlToValidate="FireFightingMeasure" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireFightingProcedureLabel" runat="server" Text="Fire Fighting Procedure" /></th><td><BaseClasses:FieldValueTextBox ID="FireFightingProcedure" runat="server" DataField="FireFightingProcedure" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="FireFightingProcedureRequiredFieldValidator" runat="server" ControlToValidate="FireFightingProcedure" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="FireFightingProcedureTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireFightingProcedure" Text="*" /><BaseClasses:FieldValueValidator ID="FireFightingProcedureFieldValueValidator" runat="server" ControlToValidate="FireFightingProcedure" Text="*" /><BaseClasses:RecordControlCustomValidator ID="FireFightingProcedureRecordControlCustomValidator" runat="server" ControlToValidate="FireFightingProcedure" Text="*" /><BaseClasses:CustomValidator ID="FireFightingProcedureCustomValidator" runat="server" ControlToValidate="FireFightingProcedure" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireExtinguisherTypeLabel" runat="server" Text="Fire Extinguisher Type" /></th><td><BaseClasses:FieldValueTextBox ID="FireExtinguisherType" runat="server" DataField="FireExtinguisherType" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="FireExtinguisherTypeRequiredFieldValidator" runat="server" ControlToValidate="FireExtinguisherType" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="FireExtinguisherTypeTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireExtinguisherType" Text="*" /><BaseClasses:FieldValueValidator ID="FireExtinguisherTypeFieldValueValidator" runat="server" ControlToValidate="FireExtinguisherType" Text="*" /><BaseClasses:RecordControlCustomValidator ID="FireExtinguisherTypeRecordControlCustomValidator" runat="server" ControlToValidate="FireExtinguisherType" Text="*" /><BaseClasses:CustomValidator ID="FireExtinguisherTypeCustomValidator" runat="server" ControlToValidate="FireExtinguisherType" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireExplosionHazardsLabel" runat="server" Text="Fire Explosion Hazards" /></th><td><BaseClasses:FieldValueTextBox ID="FireExplosionHazards" runat="server" DataField="FireExplosionHazards" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="FireExplosionHazardsRequiredFieldValidator" runat="server" ControlToValidate="FireExplosionHazards" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="FireExplosionHazardsTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireExplosionHazards" Text="*" /><BaseClasses:FieldValueValidator ID="FireExplosionHazardsFieldValueValidator" runat="server" ControlToValidate="FireExplosionHazards" Text="*" /><BaseClasses:RecordControlCustomValidator ID="FireExplosionHazardsRecordControlCustomValidator" runat="server" ControlToValidate="FireExplosionHazards" Text="*" /><BaseClasses:CustomValidator ID="FireExplosionHazardsCustomValidator" runat="server" ControlToValidate="FireExplosionHazards" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal8" runat="server" Text="Accidental Release Measures" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="AccidentalReleaseMeasureLabel" runat="server" Text="Accidental Release Measure" /></th><td><BaseClasses:FieldValueTextBox ID="AccidentalReleaseMeasure" runat="server" DataField="AccidentalReleaseMeasure" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="AccidentalReleaseMeasureRequiredFieldValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="AccidentalReleaseMeasureTextBoxMaxLengthValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" Text="*" /><BaseClasses:FieldValueValidator ID="AccidentalReleaseMeasureFieldValueValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" Text="*" /><BaseClasses:RecordControlCustomValidator ID="AccidentalReleaseMeasureRecordControlCustomValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" Text="*" /><BaseClasses:CustomValidator ID="AccidentalReleaseMeasureCustomValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal9" runat="server" Text="Handling and Storage" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="HandlingandStorageLabel" runat="server" Text="Handling and Storage" /></th><td><BaseClasses:FieldValueTextBox ID="HandlingandStorage" runat="server" DataField="HandlingandStorage" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="HandlingandStorageRequiredFieldValidator" runat="server" ControlToValidate="HandlingandStorage" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="HandlingandStorageTextBoxMaxLengthValidator" runat="server" ControlToValidate="HandlingandStorage" Text="*" /><BaseClasses:FieldValueValidator ID="HandlingandStorageFieldValueValidator" runat="server" ControlToValidate="HandlingandStorage" Text="*" /><BaseClasses:RecordControlCustomValidator ID="HandlingandStorageRecordControlCustomValidator" runat="server" ControlToValidate="HandlingandStorage" Text="*" /><BaseClasses:CustomValidator ID="HandlingandStorageCustomValidator" runat="server" ControlToValidate="HandlingandStorage" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal10" runat="server" Text="Exposure Controls and Personal Protection" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ExposureControlsProtectionLabel" runat="server" Text="Exposure Controls Protection" /></th><td><BaseClasses:FieldValueTextBox ID="ExposureControlsProtection" runat="server" DataField="ExposureControlsProtection" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="ExposureControlsProtectionRequiredFieldValidator" runat="server" ControlToValidate="ExposureControlsProtection" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="ExposureControlsProtectionTextBoxMaxLengthValidator" runat="server" ControlToValidate="ExposureControlsProtection" Text="*" /><BaseClasses:FieldValueValidator ID="ExposureControlsProtectionFieldValueValidator" runat="server" ControlToValidate="ExposureControlsProtection" Text="*" /><BaseClasses:RecordControlCustomValidator ID="ExposureControlsProtectionRecordControlCustomValidator" runat="server" ControlToValidate="ExposureControlsProtection" Text="*" /><BaseClasses:CustomValidator ID="ExposureControlsProtectionCustomValidator" runat="server" ControlToValidate="ExposureControlsProtection" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="RespiratoryProtectionLabel" runat="server" Text="Respiratory Protection" /></th><td><BaseClasses:FieldValueLiteral ID="RespiratoryProtection" runat="server" DataField="RespiratoryProtection" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VentilationLabel" runat="server" Text="Ventilation" /></th><td><BaseClasses:FieldValueLiteral ID="Ventilation" runat="server" DataField="Ventilation" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VentilationMechanicalLabel" runat="server" Text="Ventilation Mechanical" /></th><td><BaseClasses:FieldValueLiteral ID="VentilationMechanical" runat="server" DataField="VentilationMechanical" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VentilationLocalExhaustLabel" runat="server" Text="Ventilation Local Exhaust" /></th><td><BaseClasses:FieldValueLiteral ID="VentilationLocalExhaust" runat="server" DataField="VentilationLocalExhaust" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HandProtectionLabel" runat="server" Text="Hand Protection" /></th><td><BaseClasses:FieldValueLiteral ID="HandProtection" runat="server" DataField="HandProtection" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EyeProtectionLabel" runat="server" Text="Eye Protection" /></th><td><BaseClasses:FieldValueLiteral ID="EyeProtection" runat="server" DataField="EyeProtection" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OtherProtectiveEquipmentLabel" runat="server" Text="Other Protective Equipment" /></th><td><BaseClasses:FieldValueTextBox ID="OtherProtectiveEquipment" runat="server" DataField="OtherProtectiveEquipment" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="OtherProtectiveEquipmentRequiredFieldValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="OtherProtectiveEquipmentTextBoxMaxLengthValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" Text="*" /><BaseClasses:FieldValueValidator ID="OtherProtectiveEquipmentFieldValueValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" Text="*" /><BaseClasses:RecordControlCustomValidator ID="OtherProtectiveEquipmentRecordControlCustomValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" Text="*" /><BaseClasses:CustomValidator ID="OtherProtectiveEquipmentCustomValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal11" runat="server" Text="Physical and Chemical Properties" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="PhysicalChemicalPropertiesLabel" runat="server" Text="Physical Chemical Properties" /></th><td><BaseClasses:FieldValueTextBox ID="PhysicalChemicalProperties" runat="server" DataField="PhysicalChemicalProperties" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="PhysicalChemicalPropertiesRequiredFieldValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="PhysicalChemicalPropertiesTextBoxMaxLengthValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" Text="*" /><BaseClasses:FieldValueValidator ID="PhysicalChemicalPropertiesFieldValueValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" Text="*" /><BaseClasses:RecordControlCustomValidator ID="PhysicalChemicalPropertiesRecordControlCustomValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" Text="*" /><BaseClasses:CustomValidator ID="PhysicalChemicalPropertiesCustomValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="MeltingPointLabel" runat="server" Text="Melting Point" /></th><td><BaseClasses:FieldValueLiteral ID="MeltingPoint" runat="server" DataField="MeltingPoint" /></td></tr>
    <tr><th><BaseClasses:Literal ID="BoilingPointLabel" runat="server" Text="Boiling Point" /></th><td><BaseClasses:FieldValueLiteral ID="BoilingPoint" runat="server" DataField="BoilingPoint" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VaporPressureLabel" runat="server" Text="Vapor Pressure" /></th><td><BaseClasses:FieldValueLiteral ID="VaporPressure" runat="server" DataField="VaporPressure" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VaporDensityLabel" runat="server" Text="Vapor Density" /></th><td><BaseClasses:FieldValueLiteral ID="VaporDensity" runat="server" DataField="VaporDensity" /></td></tr>
    <tr><th><BaseClasses:Literal ID="SolubilityInWaterLabel" runat="server" Text="Solubility In Water" /></th><td><BaseClasses:FieldValueLiteral ID="SolubilityInWater" runat="server" DataField="SolubilityInWater" /></td></tr>
    <tr><th><BaseClasses:Literal ID="AppearanceAndOdorLabel" runat="server" Text="Appearance And Odor" /></th><td><BaseClasses:FieldValueLiteral ID="AppearanceAndOdor" runat="server" DataField="AppearanceAndOdor" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FlashPointLabel" runat="server" Text="Flash Point" /></th><td><BaseClasses:FieldValueLiteral ID="FlashPoint" runat="server" DataField="FlashPoint" /></td></tr>
    <tr><th><BaseClasses:Literal ID="SpecificGravityLabel" runat="server" Text="Specific Gravity" /></th><td><BaseClasses:FieldValueLiteral ID="SpecificGravity" runat="server" DataField="SpecificGravity" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PercentVolatileByVolumeLabel" runat="server" Text="Percent Volatile By Volume" /></th><td><BaseClasses:FieldValueLiteral ID="PercentVolatileByVolume" runat="server" DataField="PercentVolatileByVolume" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EvaporationRateLabel" runat="server" Text="Evaporation Rate" /></th><td><BaseClasses:FieldValueLiteral ID="EvaporationRate" runat="server" DataField="EvaporationRate" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EvaporationStandardLabel" runat="server" Text="Evaporation Standard" /></th><td><BaseClasses:FieldValueLiteral ID="EvaporationStandard" runat="server" DataField="EvaporationStandard" /></td></tr>
    <tr><th><BaseClasses:Literal ID="AutoIgnitionTemperatureLabel" runat="server" Text="Auto Ignition Temperature" /></th><td><BaseClasses:FieldValueLiteral ID="AutoIgnitionTemperature" runat="server" DataField="AutoIgnitionTemperature" /></td></tr>
    <tr><th><BaseClasses:Literal ID="LowerFlammLimitIinAirLabel" runat="server" Text="Lower Flammability Limit in Air" /></th><td><BaseClasses:FieldValueLiteral ID="LowerFlammLimitIinAir" runat="server" DataField="LowerFlammLimitIinAir" /></td></tr>
    <tr><th><BaseClasses:Literal ID="UpperFlammLimitIinAirLabel" runat="server" Text="Upper Flammability Limit in Air" /></th><td><BaseClasses:FieldValueLiteral ID="UpperFlammLimitIinAir" runat="server" DataField="UpperFlammLimitIinAir" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal12" runat="server" Text="Stability and Reactivity" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="StabilityReactivityDataLabel" runat="server" Text="Stability Reactivity Data" /></th><td><BaseClasses:FieldValueTextBox ID="StabilityReactivityData" runat="server" DataField="StabilityReactivityData" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="StabilityReactivityDataRequiredFieldValidator" runat="server" ControlToValidate="StabilityReactivityData" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="StabilityReactivityDataTextBoxMaxLengthValidator" runat="server" ControlToValidate="StabilityReactivityData" Text="*" /><BaseClasses:FieldValueValidator ID="StabilityReactivityDataFieldValueValidator" runat="server" ControlToValidate="StabilityReactivityData" Text="*" /><BaseClasses:RecordControlCustomValidator ID="StabilityReactivityDataRecordControlCustomValidator" runat="server" ControlToValidate="StabilityReactivityData" Text="*" /><BaseClasses:CustomValidator ID="StabilityReactivityDataCustomValidator" runat="server" ControlToValidate="StabilityReactivityData" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="StabilityLabel" runat="server" Text="Stability" /></th><td><BaseClasses:FieldValueLiteral ID="Stability" runat="server" DataField="Stability" /></td></tr>
    <tr><th><BaseClasses:Literal ID="MaterialsToAvoidLabel" runat="server" Text="Materials To Avoid" /></th><td><BaseClasses:FieldValueLiteral ID="MaterialsToAvoid" runat="server" DataField="MaterialsToAvoid" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HazardousDecompositionProductsLabel" runat="server" Text="Hazardous Decomposition Products" /></th><td><BaseClasses:FieldValueLiteral ID="HazardousDecompositionProducts" runat="server" DataField="HazardousDecompositionProducts" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HazardousPolymerizationLabel" runat="server" Text="Hazardous Polymerization" /></th><td><BaseClasses:FieldValueLiteral ID="HazardousPolymerization" runat="server" DataField="HazardousPolymerization" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal13" runat="server" Text="Toxicological Information" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ToxicologicalInformationLabel" runat="server" Text="Toxicological Information" /></th><td><BaseClasses:FieldValueTextBox ID="ToxicologicalInformation" runat="server" DataField="ToxicologicalInformation" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="ToxicologicalInformationRequiredFieldValidator" runat="server" ControlToValidate="ToxicologicalInformation" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="ToxicologicalInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="ToxicologicalInformation" Text="*" /><BaseClasses:FieldValueValidator ID="ToxicologicalInformationFieldValueValidator" runat="server" ControlToValidate="ToxicologicalInformation" Text="*" /><BaseClasses:RecordControlCustomValidator ID="ToxicologicalInformationRecordControlCustomValidator" runat="server" ControlToValidate="ToxicologicalInformation" Text="*" /><BaseClasses:CustomValidator ID="ToxicologicalInformationCustomValidator" runat="server" ControlToValidate="ToxicologicalInformation" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ConditionToAvoidLabel" runat="server" Text="Condition To Avoid" /></th><td><BaseClasses:FieldValueLiteral ID="ConditionToAvoid" runat="server" DataField="ConditionToAvoid" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal14" runat="server" Text="Ecological Information" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="EcologicalInformationLabel" runat="server" Text="Ecological Information" /></th><td><BaseClasses:FieldValueTextBox ID="EcologicalInformation" runat="server" DataField="EcologicalInformation" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="EcologicalInformationRequiredFieldValidator" runat="server" ControlToValidate="EcologicalInformation" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="EcologicalInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="EcologicalInformation" Text="*" /><BaseClasses:FieldValueValidator ID="EcologicalInformationFieldValueValidator" runat="server" ControlToValidate="EcologicalInformation" Text="*" /><BaseClasses:RecordControlCustomValidator ID="EcologicalInformationRecordControlCustomValidator" runat="server" ControlToValidate="EcologicalInformation" Text="*" /><BaseClasses:CustomValidator ID="EcologicalInformationCustomValidator" runat="server" ControlToValidate="EcologicalInformation" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal15" runat="server" Text="Disposal Considerations" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="DisposalConsiderationsLabel" runat="server" Text="Disposal Considerations" /></th><td><BaseClasses:FieldValueTextBox ID="DisposalConsiderations" runat="server" DataField="DisposalConsiderations" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="DisposalConsiderationsRequiredFieldValidator" runat="server" ControlToValidate="DisposalConsiderations" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="DisposalConsiderationsTextBoxMaxLengthValidator" runat="server" ControlToValidate="DisposalConsiderations" Text="*" /><BaseClasses:FieldValueValidator ID="DisposalConsiderationsFieldValueValidator" runat="server" ControlToValidate="DisposalConsiderations" Text="*" /><BaseClasses:RecordControlCustomValidator ID="DisposalConsiderationsRecordControlCustomValidator" runat="server" ControlToValidate="DisposalConsiderations" Text="*" /><BaseClasses:CustomValidator ID="DisposalConsiderationsCustomValidator" runat="server" ControlToValidate="DisposalConsiderations" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal16" runat="server" Text="Transport Information" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="TransportInformationLabel" runat="server" Text="Transport Information" /></th><td><BaseClasses:FieldValueTextBox ID="TransportInformation" runat="server" DataField="TransportInformation" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="TransportInformationRequiredFieldValidator" runat="server" ControlToValidate="TransportInformation" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="TransportInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="TransportInformation" Text="*" /><BaseClasses:FieldValueValidator ID="TransportInformationFieldValueValidator" runat="server" ControlToValidate="TransportInformation" Text="*" /><BaseClasses:RecordControlCustomValidator ID="TransportInformationRecordControlCustomValidator" runat="server" ControlToValidate="TransportInformation" Text="*" /><BaseClasses:CustomValidator ID="TransportInformationCustomValidator" runat="server" ControlToValidate="TransportInformation" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal17" runat="server" Text="Regulatory Information" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="RegulatoryInformationLabel" runat="server" Text="Regulatory Information" /></th><td><BaseClasses:FieldValueTextBox ID="RegulatoryInformation" runat="server" DataField="RegulatoryInformation" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="RegulatoryInformationRequiredFieldValidator" runat="server" ControlToValidate="RegulatoryInformation" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="RegulatoryInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="RegulatoryInformation" Text="*" /><BaseClasses:FieldValueValidator ID="RegulatoryInformationFieldValueValidator" runat="server" ControlToValidate="RegulatoryInformation" Text="*" /><BaseClasses:RecordControlCustomValidator ID="RegulatoryInformationRecordControlCustomValidator" runat="server" ControlToValidate="RegulatoryInformation" Text="*" /><BaseClasses:CustomValidator ID="RegulatoryInformationCustomValidator" runat="server" ControlToValidate="RegulatoryInformation" Text="*" /></td></tr>
  </table>
  <h2><BaseClasses:Literal ID="Literal18" runat="server" Text="Other Information" /></h2>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="OtherInformationLabel" runat="server" Text="Other Information" /></th><td><BaseClasses:FieldValueTextBox ID="OtherInformation" runat="server" DataField="OtherInformation" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="OtherInformationRequiredFieldValidator" runat="server" ControlToValidate="OtherInformation" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="OtherInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="OtherInformation" Text="*" /><BaseClasses:FieldValueValidator ID="OtherInformationFieldValueValidator" runat="server" ControlToValidate="OtherInformation" Text="*" /><BaseClasses:RecordControlCustomValidator ID="OtherInformationRecordControlCustomValidator" runat="server" ControlToValidate="OtherInformation" Text="*" /><BaseClasses:CustomValidator ID="OtherInformationCustomValidator" runat="server" ControlToValidate="OtherInformation" Text="*" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HAZCOMLabelInformationLabel" runat="server" Text="HAZCOM Label Information" /></th><td><BaseClasses:FieldValueTextBox ID="HAZCOMLabelInformation" runat="server" DataField="HAZCOMLabelInformation" TextMode="MultiLine" ReadOnly="true" Rows="3" Columns="80" />
      <BaseClasses:RequiredFieldValidator ID="HAZCOMLabelInformationRequiredFieldValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" Text="*" /><BaseClasses:TextBoxMaxLengthValidator ID="HAZCOMLabelInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" Text="*" /><BaseClasses:FieldValueValidator ID="HAZCOMLabelInformationFieldValueValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" Text="*" /><BaseClasses:RecordControlCustomValidator ID="HAZCOMLabelInformationRecordControlCustomValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" Text="*" /><BaseClasses:CustomValidator ID="HAZCOMLabelInformationCustomValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" Text="*" /></td></tr>
  </table>
  <p class="buttons"><MSDS:ThemeButton ID="OKButton" runat="server" Text="OK" CommandName="Back" CommandArgument="ShowMaterialSafetyDataSheetTablePage.aspx" CausesValidation="false" /></p>
</Sheet:MaterialSafetyDataSheetRecordControl>
<MSDS:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
