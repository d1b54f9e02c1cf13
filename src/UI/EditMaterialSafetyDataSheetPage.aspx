<%@ Page Language="C#" Inherits="MSDS.UI.EditMaterialSafetyDataSheetPage" %>
<%@ Register TagPrefix="MSDS" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="UI" Namespace="MSDS.UI" Assembly="MSDS" %>
<%@ Register TagPrefix="Sheet" Namespace="MSDS.UI.Controls.EditMaterialSafetyDataSheetPage" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Edit Material Safety Data Sheet</title><link rel="stylesheet" href="Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<MSDS:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" CssClass="error" />
<Sheet:MaterialSafetyDataSheetRecordControl ID="MaterialSafetyDataSheetRecordControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetTable">
  <h1><BaseClasses:Image ID="MaterialSafetyDataSheetDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetDialogTitle" runat="server" Text="Edit Material Safety Data Sheet" /></h1>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ProductNumberLabel" runat="server" Text="Product Number" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ProductNumber" runat="server" DataField="ProductNumber" />
        <BaseClasses:RequiredFieldValidator ID="ProductNumberRequiredFieldValidator" runat="server" ControlToValidate="ProductNumber" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ProductNumberTextBoxMaxLengthValidator" runat="server" ControlToValidate="ProductNumber" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ProductNumberFieldValueValidator" runat="server" ControlToValidate="ProductNumber" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ProductNumberRecordControlCustomValidator" runat="server" ControlToValidate="ProductNumber" CssClass="error" />
        <BaseClasses:CustomValidator ID="ProductNumberCustomValidator" runat="server" ControlToValidate="ProductNumber" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ProductNameLabel" runat="server" Text="Product Name" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ProductName" runat="server" DataField="ProductName" />
        <BaseClasses:RequiredFieldValidator ID="ProductNameRequiredFieldValidator" runat="server" ControlToValidate="ProductName" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ProductNameTextBoxMaxLengthValidator" runat="server" ControlToValidate="ProductName" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ProductNameFieldValueValidator" runat="server" ControlToValidate="ProductName" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ProductNameRecordControlCustomValidator" runat="server" ControlToValidate="ProductName" CssClass="error" />
        <BaseClasses:CustomValidator ID="ProductNameCustomValidator" runat="server" ControlToValidate="ProductName" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category" /></th>
      <td><BaseClasses:FieldValueDropDown ID="CategoryID" runat="server" DataField="CategoryID" />
        <UI:FvLlsHyperLink ID="CategoryIDFvLlsHyperLink" runat="server" ControlToUpdate="CategoryID" Text="Select" />
        <BaseClasses:RequiredFieldValidator ID="CategoryIDRequiredFieldValidator" runat="server" ControlToValidate="CategoryID" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="CategoryIDFieldValueValidator" runat="server" ControlToValidate="CategoryID" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="CategoryIDRecordControlCustomValidator" runat="server" ControlToValidate="CategoryID" CssClass="error" />
        <BaseClasses:CustomValidator ID="CategoryIDCustomValidator" runat="server" ControlToValidate="CategoryID" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="DateofMSDSLabel" runat="server" Text="Date of MSDS" /></th>
      <td><BaseClasses:FieldValueTextBox ID="DateofMSDS" runat="server" DataField="DateofMSDS" />
        <UI:FvDsHyperLink ID="DateofMSDSFvDsHyperLink" runat="server" ControlToUpdate="DateofMSDS" Text="Pick a date" />
        <BaseClasses:RequiredFieldValidator ID="DateofMSDSRequiredFieldValidator" runat="server" ControlToValidate="DateofMSDS" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="DateofMSDSTextBoxMaxLengthValidator" runat="server" ControlToValidate="DateofMSDS" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="DateofMSDSFieldValueValidator" runat="server" ControlToValidate="DateofMSDS" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="DateofMSDSRecordControlCustomValidator" runat="server" ControlToValidate="DateofMSDS" CssClass="error" />
        <BaseClasses:CustomValidator ID="DateofMSDSCustomValidator" runat="server" ControlToValidate="DateofMSDS" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="TechnicalReviewDateLabel" runat="server" Text="Technical Review Date" /></th>
      <td><BaseClasses:FieldValueTextBox ID="TechnicalReviewDate" runat="server" DataField="TechnicalReviewDate" />
        <UI:FvDsHyperLink ID="TechnicalReviewDateFvDsHyperLink" runat="server" ControlToUpdate="TechnicalReviewDate" Text="Pick a date" />
        <BaseClasses:RequiredFieldValidator ID="TechnicalReviewDateRequiredFieldValidator" runat="server" ControlToValidate="TechnicalReviewDate" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="TechnicalReviewDateTextBoxMaxLengthValidator" runat="server" ControlToValidate="TechnicalReviewDate" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="TechnicalReviewDateFieldValueValidator" runat="server" ControlToValidate="TechnicalReviewDate" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="TechnicalReviewDateRecordControlCustomValidator" runat="server" ControlToValidate="TechnicalReviewDate" CssClass="error" />
        <BaseClasses:CustomValidator ID="TechnicalReviewDateCustomValidator" runat="server" ControlToValidate="TechnicalReviewDate" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="SubmitterLabel" runat="server" Text="Submitter" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Submitter" runat="server" DataField="Submitter" />
        <BaseClasses:RequiredFieldValidator ID="SubmitterRequiredFieldValidator" runat="server" ControlToValidate="Submitter" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="SubmitterTextBoxMaxLengthValidator" runat="server" ControlToValidate="Submitter" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="SubmitterFieldValueValidator" runat="server" ControlToValidate="Submitter" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="SubmitterRecordControlCustomValidator" runat="server" ControlToValidate="Submitter" CssClass="error" />
        <BaseClasses:CustomValidator ID="SubmitterCustomValidator" runat="server" ControlToValidate="Submitter" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="TradeChemicalSynonymsLabel" runat="server" Text="Trade Chemical Synonyms" /></th>
      <td><BaseClasses:FieldValueTextBox ID="TradeChemicalSynonyms" runat="server" DataField="TradeChemicalSynonyms" />
        <BaseClasses:RequiredFieldValidator ID="TradeChemicalSynonymsRequiredFieldValidator" runat="server" ControlToValidate="TradeChemicalSynonyms" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="TradeChemicalSynonymsTextBoxMaxLengthValidator" runat="server" ControlToValidate="TradeChemicalSynonyms" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="TradeChemicalSynonymsFieldValueValidator" runat="server" ControlToValidate="TradeChemicalSynonyms" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="TradeChemicalSynonymsRecordControlCustomValidator" runat="server" ControlToValidate="TradeChemicalSynonyms" CssClass="error" />
        <BaseClasses:CustomValidator ID="TradeChemicalSynonymsCustomValidator" runat="server" ControlToValidate="TradeChemicalSynonyms" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FormulaLabel" runat="server" Text="Formula" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Formula" runat="server" DataField="Formula" />
        <BaseClasses:RequiredFieldValidator ID="FormulaRequiredFieldValidator" runat="server" ControlToValidate="Formula" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FormulaTextBoxMaxLengthValidator" runat="server" ControlToValidate="Formula" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FormulaFieldValueValidator" runat="server" ControlToValidate="Formula" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FormulaRecordControlCustomValidator" runat="server" ControlToValidate="Formula" CssClass="error" />
        <BaseClasses:CustomValidator ID="FormulaCustomValidator" runat="server" ControlToValidate="Formula" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="RTECSLabel" runat="server" Text="RTECS" /></th>
      <td><BaseClasses:FieldValueTextBox ID="RTECS" runat="server" DataField="RTECS" />
        <BaseClasses:RequiredFieldValidator ID="RTECSRequiredFieldValidator" runat="server" ControlToValidate="RTECS" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="RTECSTextBoxMaxLengthValidator" runat="server" ControlToValidate="RTECS" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="RTECSFieldValueValidator" runat="server" ControlToValidate="RTECS" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="RTECSRecordControlCustomValidator" runat="server" ControlToValidate="RTECS" CssClass="error" />
        <BaseClasses:CustomValidator ID="RTECSCustomValidator" runat="server" ControlToValidate="RTECS" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CASNumberLabel" runat="server" Text="CAS Number" /></th>
      <td><BaseClasses:FieldValueTextBox ID="CASNumber" runat="server" DataField="CASNumber" />
        <BaseClasses:RequiredFieldValidator ID="CASNumberRequiredFieldValidator" runat="server" ControlToValidate="CASNumber" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="CASNumberTextBoxMaxLengthValidator" runat="server" ControlToValidate="CASNumber" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="CASNumberFieldValueValidator" runat="server" ControlToValidate="CASNumber" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="CASNumberRecordControlCustomValidator" runat="server" ControlToValidate="CASNumber" CssClass="error" />
        <BaseClasses:CustomValidator ID="CASNumberCustomValidator" runat="server" ControlToValidate="CASNumber" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HealthLabel" runat="server" Text="Health" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Health" runat="server" DataField="Health" />
        <BaseClasses:RequiredFieldValidator ID="HealthRequiredFieldValidator" runat="server" ControlToValidate="Health" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HealthTextBoxMaxLengthValidator" runat="server" ControlToValidate="Health" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HealthFieldValueValidator" runat="server" ControlToValidate="Health" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HealthRecordControlCustomValidator" runat="server" ControlToValidate="Health" CssClass="error" />
        <BaseClasses:CustomValidator ID="HealthCustomValidator" runat="server" ControlToValidate="Health" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FlammabilityLabel" runat="server" Text="Flammability" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Flammability" runat="server" DataField="Flammability" />
        <BaseClasses:RequiredFieldValidator ID="FlammabilityRequiredFieldValidator" runat="server" ControlToValidate="Flammability" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FlammabilityTextBoxMaxLengthValidator" runat="server" ControlToValidate="Flammability" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FlammabilityFieldValueValidator" runat="server" ControlToValidate="Flammability" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FlammabilityRecordControlCustomValidator" runat="server" ControlToValidate="Flammability" CssClass="error" />
        <BaseClasses:CustomValidator ID="FlammabilityCustomValidator" runat="server" ControlToValidate="Flammability" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ReactivityLabel" runat="server" Text="Reactivity" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Reactivity" runat="server" DataField="Reactivity" />
        <BaseClasses:RequiredFieldValidator ID="ReactivityRequiredFieldValidator" runat="server" ControlToValidate="Reactivity" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ReactivityTextBoxMaxLengthValidator" runat="server" ControlToValidate="Reactivity" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ReactivityFieldValueValidator" runat="server" ControlToValidate="Reactivity" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ReactivityRecordControlCustomValidator" runat="server" ControlToValidate="Reactivity" CssClass="error" />
        <BaseClasses:CustomValidator ID="ReactivityCustomValidator" runat="server" ControlToValidate="Reactivity" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ManufacturerNameLabel" runat="server" Text="Manufacturer Name" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ManufacturerName" runat="server" DataField="ManufacturerName" />
        <BaseClasses:RequiredFieldValidator ID="ManufacturerNameRequiredFieldValidator" runat="server" ControlToValidate="ManufacturerName" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ManufacturerNameTextBoxMaxLengthValidator" runat="server" ControlToValidate="ManufacturerName" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ManufacturerNameFieldValueValidator" runat="server" ControlToValidate="ManufacturerName" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ManufacturerNameRecordControlCustomValidator" runat="server" ControlToValidate="ManufacturerName" CssClass="error" />
        <BaseClasses:CustomValidator ID="ManufacturerNameCustomValidator" runat="server" ControlToValidate="ManufacturerName" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ManufacturerAddressLabel" runat="server" Text="Manufacturer Address" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ManufacturerAddress" runat="server" DataField="ManufacturerAddress" />
        <BaseClasses:RequiredFieldValidator ID="ManufacturerAddressRequiredFieldValidator" runat="server" ControlToValidate="ManufacturerAddress" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ManufacturerAddressTextBoxMaxLengthValidator" runat="server" ControlToValidate="ManufacturerAddress" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ManufacturerAddressFieldValueValidator" runat="server" ControlToValidate="ManufacturerAddress" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ManufacturerAddressRecordControlCustomValidator" runat="server" ControlToValidate="ManufacturerAddress" CssClass="error" />
        <BaseClasses:CustomValidator ID="ManufacturerAddressCustomValidator" runat="server" ControlToValidate="ManufacturerAddress" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ManufacturerCountryLabel" runat="server" Text="Manufacturer Country" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ManufacturerCountry" runat="server" DataField="ManufacturerCountry" />
        <BaseClasses:RequiredFieldValidator ID="ManufacturerCountryRequiredFieldValidator" runat="server" ControlToValidate="ManufacturerCountry" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ManufacturerCountryTextBoxMaxLengthValidator" runat="server" ControlToValidate="ManufacturerCountry" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ManufacturerCountryFieldValueValidator" runat="server" ControlToValidate="ManufacturerCountry" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ManufacturerCountryRecordControlCustomValidator" runat="server" ControlToValidate="ManufacturerCountry" CssClass="error" />
        <BaseClasses:CustomValidator ID="ManufacturerCountryCustomValidator" runat="server" ControlToValidate="ManufacturerCountry" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="GeneralInfoTelephoneLabel" runat="server" Text="General Info Telephone" /></th>
      <td><BaseClasses:FieldValueTextBox ID="GeneralInfoTelephone" runat="server" DataField="GeneralInfoTelephone" />
        <BaseClasses:RequiredFieldValidator ID="GeneralInfoTelephoneRequiredFieldValidator" runat="server" ControlToValidate="GeneralInfoTelephone" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="GeneralInfoTelephoneTextBoxMaxLengthValidator" runat="server" ControlToValidate="GeneralInfoTelephone" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="GeneralInfoTelephoneFieldValueValidator" runat="server" ControlToValidate="GeneralInfoTelephone" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="GeneralInfoTelephoneRecordControlCustomValidator" runat="server" ControlToValidate="GeneralInfoTelephone" CssClass="error" />
        <BaseClasses:CustomValidator ID="GeneralInfoTelephoneCustomValidator" runat="server" ControlToValidate="GeneralInfoTelephone" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EmergencyTelephoneLabel" runat="server" Text="Emergency Telephone" /></th>
      <td><BaseClasses:FieldValueTextBox ID="EmergencyTelephone" runat="server" DataField="EmergencyTelephone" />
        <BaseClasses:RequiredFieldValidator ID="EmergencyTelephoneRequiredFieldValidator" runat="server" ControlToValidate="EmergencyTelephone" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="EmergencyTelephoneTextBoxMaxLengthValidator" runat="server" ControlToValidate="EmergencyTelephone" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="EmergencyTelephoneFieldValueValidator" runat="server" ControlToValidate="EmergencyTelephone" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="EmergencyTelephoneRecordControlCustomValidator" runat="server" ControlToValidate="EmergencyTelephone" CssClass="error" />
        <BaseClasses:CustomValidator ID="EmergencyTelephoneCustomValidator" runat="server" ControlToValidate="EmergencyTelephone" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CAGELabel" runat="server" Text="CAGE" /></th>
      <td><BaseClasses:FieldValueTextBox ID="CAGE" runat="server" DataField="CAGE" />
        <BaseClasses:RequiredFieldValidator ID="CAGERequiredFieldValidator" runat="server" ControlToValidate="CAGE" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="CAGETextBoxMaxLengthValidator" runat="server" ControlToValidate="CAGE" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="CAGEFieldValueValidator" runat="server" ControlToValidate="CAGE" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="CAGERecordControlCustomValidator" runat="server" ControlToValidate="CAGE" CssClass="error" />
        <BaseClasses:CustomValidator ID="CAGECustomValidator" runat="server" ControlToValidate="CAGE" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PreparerNameLabel" runat="server" Text="Preparer Name" /></th>
      <td><BaseClasses:FieldValueTextBox ID="PreparerName" runat="server" DataField="PreparerName" />
        <BaseClasses:RequiredFieldValidator ID="PreparerNameRequiredFieldValidator" runat="server" ControlToValidate="PreparerName" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="PreparerNameTextBoxMaxLengthValidator" runat="server" ControlToValidate="PreparerName" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="PreparerNameFieldValueValidator" runat="server" ControlToValidate="PreparerName" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="PreparerNameRecordControlCustomValidator" runat="server" ControlToValidate="PreparerName" CssClass="error" />
        <BaseClasses:CustomValidator ID="PreparerNameCustomValidator" runat="server" ControlToValidate="PreparerName" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PreparerAddressLabel" runat="server" Text="Preparer Address" /></th>
      <td><BaseClasses:FieldValueTextBox ID="PreparerAddress" runat="server" DataField="PreparerAddress" />
        <BaseClasses:RequiredFieldValidator ID="PreparerAddressRequiredFieldValidator" runat="server" ControlToValidate="PreparerAddress" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="PreparerAddressTextBoxMaxLengthValidator" runat="server" ControlToValidate="PreparerAddress" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="PreparerAddressFieldValueValidator" runat="server" ControlToValidate="PreparerAddress" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="PreparerAddressRecordControlCustomValidator" runat="server" ControlToValidate="PreparerAddress" CssClass="error" />
        <BaseClasses:CustomValidator ID="PreparerAddressCustomValidator" runat="server" ControlToValidate="PreparerAddress" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PreparerTelephoneLabel" runat="server" Text="Preparer Telephone" /></th>
      <td><BaseClasses:FieldValueTextBox ID="PreparerTelephone" runat="server" DataField="PreparerTelephone" />
        <BaseClasses:RequiredFieldValidator ID="PreparerTelephoneRequiredFieldValidator" runat="server" ControlToValidate="PreparerTelephone" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="PreparerTelephoneTextBoxMaxLengthValidator" runat="server" ControlToValidate="PreparerTelephone" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="PreparerTelephoneFieldValueValidator" runat="server" ControlToValidate="PreparerTelephone" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="PreparerTelephoneRecordControlCustomValidator" runat="server" ControlToValidate="PreparerTelephone" CssClass="error" />
        <BaseClasses:CustomValidator ID="PreparerTelephoneCustomValidator" runat="server" ControlToValidate="PreparerTelephone" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ContractorNameLabel" runat="server" Text="Contractor Name" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ContractorName" runat="server" DataField="ContractorName" />
        <BaseClasses:RequiredFieldValidator ID="ContractorNameRequiredFieldValidator" runat="server" ControlToValidate="ContractorName" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ContractorNameTextBoxMaxLengthValidator" runat="server" ControlToValidate="ContractorName" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ContractorNameFieldValueValidator" runat="server" ControlToValidate="ContractorName" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ContractorNameRecordControlCustomValidator" runat="server" ControlToValidate="ContractorName" CssClass="error" />
        <BaseClasses:CustomValidator ID="ContractorNameCustomValidator" runat="server" ControlToValidate="ContractorName" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ContractorAddressLabel" runat="server" Text="Contractor Address" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ContractorAddress" runat="server" DataField="ContractorAddress" />
        <BaseClasses:RequiredFieldValidator ID="ContractorAddressRequiredFieldValidator" runat="server" ControlToValidate="ContractorAddress" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ContractorAddressTextBoxMaxLengthValidator" runat="server" ControlToValidate="ContractorAddress" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ContractorAddressFieldValueValidator" runat="server" ControlToValidate="ContractorAddress" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ContractorAddressRecordControlCustomValidator" runat="server" ControlToValidate="ContractorAddress" CssClass="error" />
        <BaseClasses:CustomValidator ID="ContractorAddressCustomValidator" runat="server" ControlToValidate="ContractorAddress" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ContractorTelephoneLabel" runat="server" Text="Contractor Telephone" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ContractorTelephone" runat="server" DataField="ContractorTelephone" />
        <BaseClasses:RequiredFieldValidator ID="ContractorTelephoneRequiredFieldValidator" runat="server" ControlToValidate="ContractorTelephone" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ContractorTelephoneTextBoxMaxLengthValidator" runat="server" ControlToValidate="ContractorTelephone" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ContractorTelephoneFieldValueValidator" runat="server" ControlToValidate="ContractorTelephone" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ContractorTelephoneRecordControlCustomValidator" runat="server" ControlToValidate="ContractorTelephone" CssClass="error" />
        <BaseClasses:CustomValidator ID="ContractorTelephoneCustomValidator" runat="server" ControlToValidate="ContractorTelephone" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="CompositonInfoOnIngredientsLabel" runat="server" Text="Compositon Info On Ingredients" /></th>
      <td><BaseClasses:FieldValueTextBox ID="CompositonInfoOnIngredients" runat="server" DataField="CompositonInfoOnIngredients" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="CompositonInfoOnIngredientsRequiredFieldValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="CompositonInfoOnIngredientsTextBoxMaxLengthValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="CompositonInfoOnIngredientsFieldValueValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="CompositonInfoOnIngredientsRecordControlCustomValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" CssClass="error" />
        <BaseClasses:CustomValidator ID="CompositonInfoOnIngredientsCustomValidator" runat="server" ControlToValidate="CompositonInfoOnIngredients" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HazardsIdentificationLabel" runat="server" Text="Hazards Identification" /></th>
      <td><BaseClasses:FieldValueTextBox ID="HazardsIdentification" runat="server" DataField="HazardsIdentification" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="HazardsIdentificationRequiredFieldValidator" runat="server" ControlToValidate="HazardsIdentification" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HazardsIdentificationTextBoxMaxLengthValidator" runat="server" ControlToValidate="HazardsIdentification" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HazardsIdentificationFieldValueValidator" runat="server" ControlToValidate="HazardsIdentification" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HazardsIdentificationRecordControlCustomValidator" runat="server" ControlToValidate="HazardsIdentification" CssClass="error" />
        <BaseClasses:CustomValidator ID="HazardsIdentificationCustomValidator" runat="server" ControlToValidate="HazardsIdentification" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FirstAidMeasuresLabel" runat="server" Text="First Aid Measures" /></th>
      <td><BaseClasses:FieldValueTextBox ID="FirstAidMeasures" runat="server" DataField="FirstAidMeasures" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="FirstAidMeasuresRequiredFieldValidator" runat="server" ControlToValidate="FirstAidMeasures" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FirstAidMeasuresTextBoxMaxLengthValidator" runat="server" ControlToValidate="FirstAidMeasures" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FirstAidMeasuresFieldValueValidator" runat="server" ControlToValidate="FirstAidMeasures" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FirstAidMeasuresRecordControlCustomValidator" runat="server" ControlToValidate="FirstAidMeasures" CssClass="error" />
        <BaseClasses:CustomValidator ID="FirstAidMeasuresCustomValidator" runat="server" ControlToValidate="FirstAidMeasures" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireFightingMeasureLabel" runat="server" Text="Fire Fighting Measure" /></th>
      <td><BaseClasses:FieldValueTextBox ID="FireFightingMeasure" runat="server" DataField="FireFightingMeasure" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="FireFightingMeasureRequiredFieldValidator" runat="server" ControlToValidate="FireFightingMeasure" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FireFightingMeasureTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireFightingMeasure" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FireFightingMeasureFieldValueValidator" runat="server" ControlToValidate="FireFightingMeasure" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FireFightingMeasureRecordControlCustomValidator" runat="server" ControlToValidate="FireFightingMeasure" CssClass="error" />
        <BaseClasses:CustomValidator ID="FireFightingMeasureCustomValidator" runat="server" ControlToValidate="FireFightingMeasure" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireFightingProcedureLabel" runat="server" Text="Fire Fighting Procedure" /></th>
      <td><BaseClasses:FieldValueTextBox ID="FireFightingProcedure" runat="server" DataField="FireFightingProcedure" />
        <BaseClasses:RequiredFieldValidator ID="FireFightingProcedureRequiredFieldValidator" runat="server" ControlToValidate="FireFightingProcedure" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FireFightingProcedureTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireFightingProcedure" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FireFightingProcedureFieldValueValidator" runat="server" ControlToValidate="FireFightingProcedure" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FireFightingProcedureRecordControlCustomValidator" runat="server" ControlToValidate="FireFightingProcedure" CssClass="error" />
        <BaseClasses:CustomValidator ID="FireFightingProcedureCustomValidator" runat="server" ControlToValidate="FireFightingProcedure" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireExtinguisherTypeLabel" runat="server" Text="Fire Extinguisher Type" /></th>
      <td><BaseClasses:FieldValueTextBox ID="FireExtinguisherType" runat="server" DataField="FireExtinguisherType" />
        <BaseClasses:RequiredFieldValidator ID="FireExtinguisherTypeRequiredFieldValidator" runat="server" ControlToValidate="FireExtinguisherType" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FireExtinguisherTypeTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireExtinguisherType" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FireExtinguisherTypeFieldValueValidator" runat="server" ControlToValidate="FireExtinguisherType" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FireExtinguisherTypeRecordControlCustomValidator" runat="server" ControlToValidate="FireExtinguisherType" CssClass="error" />
        <BaseClasses:CustomValidator ID="FireExtinguisherTypeCustomValidator" runat="server" ControlToValidate="FireExtinguisherType" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FireExplosionHazardsLabel" runat="server" Text="Fire Explosion Hazards" /></th>
      <td><BaseClasses:FieldValueTextBox ID="FireExplosionHazards" runat="server" DataField="FireExplosionHazards" />
        <BaseClasses:RequiredFieldValidator ID="FireExplosionHazardsRequiredFieldValidator" runat="server" ControlToValidate="FireExplosionHazards" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FireExplosionHazardsTextBoxMaxLengthValidator" runat="server" ControlToValidate="FireExplosionHazards" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FireExplosionHazardsFieldValueValidator" runat="server" ControlToValidate="FireExplosionHazards" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FireExplosionHazardsRecordControlCustomValidator" runat="server" ControlToValidate="FireExplosionHazards" CssClass="error" />
        <BaseClasses:CustomValidator ID="FireExplosionHazardsCustomValidator" runat="server" ControlToValidate="FireExplosionHazards" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="AccidentalReleaseMeasureLabel" runat="server" Text="Accidental Release Measure" /></th>
      <td><BaseClasses:FieldValueTextBox ID="AccidentalReleaseMeasure" runat="server" DataField="AccidentalReleaseMeasure" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="AccidentalReleaseMeasureRequiredFieldValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="AccidentalReleaseMeasureTextBoxMaxLengthValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="AccidentalReleaseMeasureFieldValueValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="AccidentalReleaseMeasureRecordControlCustomValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" CssClass="error" />
        <BaseClasses:CustomValidator ID="AccidentalReleaseMeasureCustomValidator" runat="server" ControlToValidate="AccidentalReleaseMeasure" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HandlingandStorageLabel" runat="server" Text="Handlingand Storage" /></th>
      <td><BaseClasses:FieldValueTextBox ID="HandlingandStorage" runat="server" DataField="HandlingandStorage" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="HandlingandStorageRequiredFieldValidator" runat="server" ControlToValidate="HandlingandStorage" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HandlingandStorageTextBoxMaxLengthValidator" runat="server" ControlToValidate="HandlingandStorage" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HandlingandStorageFieldValueValidator" runat="server" ControlToValidate="HandlingandStorage" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HandlingandStorageRecordControlCustomValidator" runat="server" ControlToValidate="HandlingandStorage" CssClass="error" />
        <BaseClasses:CustomValidator ID="HandlingandStorageCustomValidator" runat="server" ControlToValidate="HandlingandStorage" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ExposureControlsProtectionLabel" runat="server" Text="Exposure Controls Protection" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ExposureControlsProtection" runat="server" DataField="ExposureControlsProtection" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="ExposureControlsProtectionRequiredFieldValidator" runat="server" ControlToValidate="ExposureControlsProtection" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ExposureControlsProtectionTextBoxMaxLengthValidator" runat="server" ControlToValidate="ExposureControlsProtection" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ExposureControlsProtectionFieldValueValidator" runat="server" ControlToValidate="ExposureControlsProtection" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ExposureControlsProtectionRecordControlCustomValidator" runat="server" ControlToValidate="ExposureControlsProtection" CssClass="error" />
        <BaseClasses:CustomValidator ID="ExposureControlsProtectionCustomValidator" runat="server" ControlToValidate="ExposureControlsProtection" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="RespiratoryProtectionLabel" runat="server" Text="Respiratory Protection" /></th>
      <td><BaseClasses:FieldValueTextBox ID="RespiratoryProtection" runat="server" DataField="RespiratoryProtection" />
        <BaseClasses:RequiredFieldValidator ID="RespiratoryProtectionRequiredFieldValidator" runat="server" ControlToValidate="RespiratoryProtection" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="RespiratoryProtectionTextBoxMaxLengthValidator" runat="server" ControlToValidate="RespiratoryProtection" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="RespiratoryProtectionFieldValueValidator" runat="server" ControlToValidate="RespiratoryProtection" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="RespiratoryProtectionRecordControlCustomValidator" runat="server" ControlToValidate="RespiratoryProtection" CssClass="error" />
        <BaseClasses:CustomValidator ID="RespiratoryProtectionCustomValidator" runat="server" ControlToValidate="RespiratoryProtection" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VentilationLabel" runat="server" Text="Ventilation" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Ventilation" runat="server" DataField="Ventilation" />
        <BaseClasses:RequiredFieldValidator ID="VentilationRequiredFieldValidator" runat="server" ControlToValidate="Ventilation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="VentilationTextBoxMaxLengthValidator" runat="server" ControlToValidate="Ventilation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="VentilationFieldValueValidator" runat="server" ControlToValidate="Ventilation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="VentilationRecordControlCustomValidator" runat="server" ControlToValidate="Ventilation" CssClass="error" />
        <BaseClasses:CustomValidator ID="VentilationCustomValidator" runat="server" ControlToValidate="Ventilation" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VentilationMechanicalLabel" runat="server" Text="Ventilation Mechanical" /></th>
      <td><BaseClasses:FieldValueCheckBox ID="VentilationMechanical" runat="server" DataField="VentilationMechanical" />
        <BaseClasses:FieldValueValidator ID="VentilationMechanicalFieldValueValidator" runat="server" ControlToValidate="VentilationMechanical" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="VentilationMechanicalRecordControlCustomValidator" runat="server" ControlToValidate="VentilationMechanical" CssClass="error" />
        <BaseClasses:CustomValidator ID="VentilationMechanicalCustomValidator" runat="server" ControlToValidate="VentilationMechanical" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VentilationLocalExhaustLabel" runat="server" Text="Ventilation Local Exhaust" /></th>
      <td><BaseClasses:FieldValueCheckBox ID="VentilationLocalExhaust" runat="server" DataField="VentilationLocalExhaust" />
        <BaseClasses:FieldValueValidator ID="VentilationLocalExhaustFieldValueValidator" runat="server" ControlToValidate="VentilationLocalExhaust" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="VentilationLocalExhaustRecordControlCustomValidator" runat="server" ControlToValidate="VentilationLocalExhaust" CssClass="error" />
        <BaseClasses:CustomValidator ID="VentilationLocalExhaustCustomValidator" runat="server" ControlToValidate="VentilationLocalExhaust" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HandProtectionLabel" runat="server" Text="Hand Protection" /></th>
      <td><BaseClasses:FieldValueTextBox ID="HandProtection" runat="server" DataField="HandProtection" />
        <BaseClasses:RequiredFieldValidator ID="HandProtectionRequiredFieldValidator" runat="server" ControlToValidate="HandProtection" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HandProtectionTextBoxMaxLengthValidator" runat="server" ControlToValidate="HandProtection" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HandProtectionFieldValueValidator" runat="server" ControlToValidate="HandProtection" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HandProtectionRecordControlCustomValidator" runat="server" ControlToValidate="HandProtection" CssClass="error" />
        <BaseClasses:CustomValidator ID="HandProtectionCustomValidator" runat="server" ControlToValidate="HandProtection" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EyeProtectionLabel" runat="server" Text="Eye Protection" /></th>
      <td><BaseClasses:FieldValueTextBox ID="EyeProtection" runat="server" DataField="EyeProtection" />
        <BaseClasses:RequiredFieldValidator ID="EyeProtectionRequiredFieldValidator" runat="server" ControlToValidate="EyeProtection" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="EyeProtectionTextBoxMaxLengthValidator" runat="server" ControlToValidate="EyeProtection" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="EyeProtectionFieldValueValidator" runat="server" ControlToValidate="EyeProtection" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="EyeProtectionRecordControlCustomValidator" runat="server" ControlToValidate="EyeProtection" CssClass="error" />
        <BaseClasses:CustomValidator ID="EyeProtectionCustomValidator" runat="server" ControlToValidate="EyeProtection" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OtherProtectiveEquipmentLabel" runat="server" Text="Other Protective Equipment" /></th>
      <td><BaseClasses:FieldValueTextBox ID="OtherProtectiveEquipment" runat="server" DataField="OtherProtectiveEquipment" />
        <BaseClasses:RequiredFieldValidator ID="OtherProtectiveEquipmentRequiredFieldValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="OtherProtectiveEquipmentTextBoxMaxLengthValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="OtherProtectiveEquipmentFieldValueValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="OtherProtectiveEquipmentRecordControlCustomValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" CssClass="error" />
        <BaseClasses:CustomValidator ID="OtherProtectiveEquipmentCustomValidator" runat="server" ControlToValidate="OtherProtectiveEquipment" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PhysicalChemicalPropertiesLabel" runat="server" Text="Physical Chemical Properties" /></th>
      <td><BaseClasses:FieldValueTextBox ID="PhysicalChemicalProperties" runat="server" DataField="PhysicalChemicalProperties" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="PhysicalChemicalPropertiesRequiredFieldValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="PhysicalChemicalPropertiesTextBoxMaxLengthValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="PhysicalChemicalPropertiesFieldValueValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="PhysicalChemicalPropertiesRecordControlCustomValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" CssClass="error" />
        <BaseClasses:CustomValidator ID="PhysicalChemicalPropertiesCustomValidator" runat="server" ControlToValidate="PhysicalChemicalProperties" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="MeltingPointLabel" runat="server" Text="Melting Point" /></th>
      <td><BaseClasses:FieldValueTextBox ID="MeltingPoint" runat="server" DataField="MeltingPoint" />
        <BaseClasses:RequiredFieldValidator ID="MeltingPointRequiredFieldValidator" runat="server" ControlToValidate="MeltingPoint" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="MeltingPointTextBoxMaxLengthValidator" runat="server" ControlToValidate="MeltingPoint" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="MeltingPointFieldValueValidator" runat="server" ControlToValidate="MeltingPoint" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="MeltingPointRecordControlCustomValidator" runat="server" ControlToValidate="MeltingPoint" CssClass="error" />
        <BaseClasses:CustomValidator ID="MeltingPointCustomValidator" runat="server" ControlToValidate="MeltingPoint" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="BoilingPointLabel" runat="server" Text="Boiling Point" /></th>
      <td><BaseClasses:FieldValueTextBox ID="BoilingPoint" runat="server" DataField="BoilingPoint" />
        <BaseClasses:RequiredFieldValidator ID="BoilingPointRequiredFieldValidator" runat="server" ControlToValidate="BoilingPoint" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="BoilingPointTextBoxMaxLengthValidator" runat="server" ControlToValidate="BoilingPoint" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="BoilingPointFieldValueValidator" runat="server" ControlToValidate="BoilingPoint" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="BoilingPointRecordControlCustomValidator" runat="server" ControlToValidate="BoilingPoint" CssClass="error" />
        <BaseClasses:CustomValidator ID="BoilingPointCustomValidator" runat="server" ControlToValidate="BoilingPoint" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VaporPressureLabel" runat="server" Text="Vapor Pressure" /></th>
      <td><BaseClasses:FieldValueTextBox ID="VaporPressure" runat="server" DataField="VaporPressure" />
        <BaseClasses:RequiredFieldValidator ID="VaporPressureRequiredFieldValidator" runat="server" ControlToValidate="VaporPressure" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="VaporPressureTextBoxMaxLengthValidator" runat="server" ControlToValidate="VaporPressure" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="VaporPressureFieldValueValidator" runat="server" ControlToValidate="VaporPressure" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="VaporPressureRecordControlCustomValidator" runat="server" ControlToValidate="VaporPressure" CssClass="error" />
        <BaseClasses:CustomValidator ID="VaporPressureCustomValidator" runat="server" ControlToValidate="VaporPressure" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="VaporDensityLabel" runat="server" Text="Vapor Density" /></th>
      <td><BaseClasses:FieldValueTextBox ID="VaporDensity" runat="server" DataField="VaporDensity" />
        <BaseClasses:RequiredFieldValidator ID="VaporDensityRequiredFieldValidator" runat="server" ControlToValidate="VaporDensity" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="VaporDensityTextBoxMaxLengthValidator" runat="server" ControlToValidate="VaporDensity" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="VaporDensityFieldValueValidator" runat="server" ControlToValidate="VaporDensity" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="VaporDensityRecordControlCustomValidator" runat="server" ControlToValidate="VaporDensity" CssClass="error" />
        <BaseClasses:CustomValidator ID="VaporDensityCustomValidator" runat="server" ControlToValidate="VaporDensity" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="SolubilityInWaterLabel" runat="server" Text="Solubility In Water" /></th>
      <td><BaseClasses:FieldValueTextBox ID="SolubilityInWater" runat="server" DataField="SolubilityInWater" />
        <BaseClasses:RequiredFieldValidator ID="SolubilityInWaterRequiredFieldValidator" runat="server" ControlToValidate="SolubilityInWater" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="SolubilityInWaterTextBoxMaxLengthValidator" runat="server" ControlToValidate="SolubilityInWater" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="SolubilityInWaterFieldValueValidator" runat="server" ControlToValidate="SolubilityInWater" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="SolubilityInWaterRecordControlCustomValidator" runat="server" ControlToValidate="SolubilityInWater" CssClass="error" />
        <BaseClasses:CustomValidator ID="SolubilityInWaterCustomValidator" runat="server" ControlToValidate="SolubilityInWater" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="AppearanceAndOdorLabel" runat="server" Text="Appearance And Odor" /></th>
      <td><BaseClasses:FieldValueTextBox ID="AppearanceAndOdor" runat="server" DataField="AppearanceAndOdor" />
        <BaseClasses:RequiredFieldValidator ID="AppearanceAndOdorRequiredFieldValidator" runat="server" ControlToValidate="AppearanceAndOdor" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="AppearanceAndOdorTextBoxMaxLengthValidator" runat="server" ControlToValidate="AppearanceAndOdor" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="AppearanceAndOdorFieldValueValidator" runat="server" ControlToValidate="AppearanceAndOdor" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="AppearanceAndOdorRecordControlCustomValidator" runat="server" ControlToValidate="AppearanceAndOdor" CssClass="error" />
        <BaseClasses:CustomValidator ID="AppearanceAndOdorCustomValidator" runat="server" ControlToValidate="AppearanceAndOdor" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="FlashPointLabel" runat="server" Text="Flash Point" /></th>
      <td><BaseClasses:FieldValueTextBox ID="FlashPoint" runat="server" DataField="FlashPoint" />
        <BaseClasses:RequiredFieldValidator ID="FlashPointRequiredFieldValidator" runat="server" ControlToValidate="FlashPoint" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="FlashPointTextBoxMaxLengthValidator" runat="server" ControlToValidate="FlashPoint" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="FlashPointFieldValueValidator" runat="server" ControlToValidate="FlashPoint" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="FlashPointRecordControlCustomValidator" runat="server" ControlToValidate="FlashPoint" CssClass="error" />
        <BaseClasses:CustomValidator ID="FlashPointCustomValidator" runat="server" ControlToValidate="FlashPoint" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="SpecificGravityLabel" runat="server" Text="Specific Gravity" /></th>
      <td><BaseClasses:FieldValueTextBox ID="SpecificGravity" runat="server" DataField="SpecificGravity" />
        <BaseClasses:RequiredFieldValidator ID="SpecificGravityRequiredFieldValidator" runat="server" ControlToValidate="SpecificGravity" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="SpecificGravityTextBoxMaxLengthValidator" runat="server" ControlToValidate="SpecificGravity" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="SpecificGravityFieldValueValidator" runat="server" ControlToValidate="SpecificGravity" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="SpecificGravityRecordControlCustomValidator" runat="server" ControlToValidate="SpecificGravity" CssClass="error" />
        <BaseClasses:CustomValidator ID="SpecificGravityCustomValidator" runat="server" ControlToValidate="SpecificGravity" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="PercentVolatileByVolumeLabel" runat="server" Text="Percent Volatile By Volume" /></th>
      <td><BaseClasses:FieldValueTextBox ID="PercentVolatileByVolume" runat="server" DataField="PercentVolatileByVolume" />
        <BaseClasses:RequiredFieldValidator ID="PercentVolatileByVolumeRequiredFieldValidator" runat="server" ControlToValidate="PercentVolatileByVolume" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="PercentVolatileByVolumeTextBoxMaxLengthValidator" runat="server" ControlToValidate="PercentVolatileByVolume" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="PercentVolatileByVolumeFieldValueValidator" runat="server" ControlToValidate="PercentVolatileByVolume" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="PercentVolatileByVolumeRecordControlCustomValidator" runat="server" ControlToValidate="PercentVolatileByVolume" CssClass="error" />
        <BaseClasses:CustomValidator ID="PercentVolatileByVolumeCustomValidator" runat="server" ControlToValidate="PercentVolatileByVolume" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EvaporationRateLabel" runat="server" Text="Evaporation Rate" /></th>
      <td><BaseClasses:FieldValueTextBox ID="EvaporationRate" runat="server" DataField="EvaporationRate" />
        <BaseClasses:RequiredFieldValidator ID="EvaporationRateRequiredFieldValidator" runat="server" ControlToValidate="EvaporationRate" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="EvaporationRateTextBoxMaxLengthValidator" runat="server" ControlToValidate="EvaporationRate" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="EvaporationRateFieldValueValidator" runat="server" ControlToValidate="EvaporationRate" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="EvaporationRateRecordControlCustomValidator" runat="server" ControlToValidate="EvaporationRate" CssClass="error" />
        <BaseClasses:CustomValidator ID="EvaporationRateCustomValidator" runat="server" ControlToValidate="EvaporationRate" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EvaporationStandardLabel" runat="server" Text="Evaporation Standard" /></th>
      <td><BaseClasses:FieldValueTextBox ID="EvaporationStandard" runat="server" DataField="EvaporationStandard" />
        <BaseClasses:RequiredFieldValidator ID="EvaporationStandardRequiredFieldValidator" runat="server" ControlToValidate="EvaporationStandard" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="EvaporationStandardTextBoxMaxLengthValidator" runat="server" ControlToValidate="EvaporationStandard" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="EvaporationStandardFieldValueValidator" runat="server" ControlToValidate="EvaporationStandard" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="EvaporationStandardRecordControlCustomValidator" runat="server" ControlToValidate="EvaporationStandard" CssClass="error" />
        <BaseClasses:CustomValidator ID="EvaporationStandardCustomValidator" runat="server" ControlToValidate="EvaporationStandard" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="AutoIgnitionTemperatureLabel" runat="server" Text="Auto Ignition Temperature" /></th>
      <td><BaseClasses:FieldValueTextBox ID="AutoIgnitionTemperature" runat="server" DataField="AutoIgnitionTemperature" />
        <BaseClasses:RequiredFieldValidator ID="AutoIgnitionTemperatureRequiredFieldValidator" runat="server" ControlToValidate="AutoIgnitionTemperature" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="AutoIgnitionTemperatureTextBoxMaxLengthValidator" runat="server" ControlToValidate="AutoIgnitionTemperature" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="AutoIgnitionTemperatureFieldValueValidator" runat="server" ControlToValidate="AutoIgnitionTemperature" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="AutoIgnitionTemperatureRecordControlCustomValidator" runat="server" ControlToValidate="AutoIgnitionTemperature" CssClass="error" />
        <BaseClasses:CustomValidator ID="AutoIgnitionTemperatureCustomValidator" runat="server" ControlToValidate="AutoIgnitionTemperature" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="LowerFlammLimitIinAirLabel" runat="server" Text="Lower Flamm Limit Iin Air" /></th>
      <td><BaseClasses:FieldValueTextBox ID="LowerFlammLimitIinAir" runat="server" DataField="LowerFlammLimitIinAir" />
        <BaseClasses:RequiredFieldValidator ID="LowerFlammLimitIinAirRequiredFieldValidator" runat="server" ControlToValidate="LowerFlammLimitIinAir" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="LowerFlammLimitIinAirTextBoxMaxLengthValidator" runat="server" ControlToValidate="LowerFlammLimitIinAir" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="LowerFlammLimitIinAirFieldValueValidator" runat="server" ControlToValidate="LowerFlammLimitIinAir" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="LowerFlammLimitIinAirRecordControlCustomValidator" runat="server" ControlToValidate="LowerFlammLimitIinAir" CssClass="error" />
        <BaseClasses:CustomValidator ID="LowerFlammLimitIinAirCustomValidator" runat="server" ControlToValidate="LowerFlammLimitIinAir" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="UpperFlammLimitIinAirLabel" runat="server" Text="Upper Flamm Limit Iin Air" /></th>
      <td><BaseClasses:FieldValueTextBox ID="UpperFlammLimitIinAir" runat="server" DataField="UpperFlammLimitIinAir" />
        <BaseClasses:RequiredFieldValidator ID="UpperFlammLimitIinAirRequiredFieldValidator" runat="server" ControlToValidate="UpperFlammLimitIinAir" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="UpperFlammLimitIinAirTextBoxMaxLengthValidator" runat="server" ControlToValidate="UpperFlammLimitIinAir" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="UpperFlammLimitIinAirFieldValueValidator" runat="server" ControlToValidate="UpperFlammLimitIinAir" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="UpperFlammLimitIinAirRecordControlCustomValidator" runat="server" ControlToValidate="UpperFlammLimitIinAir" CssClass="error" />
        <BaseClasses:CustomValidator ID="UpperFlammLimitIinAirCustomValidator" runat="server" ControlToValidate="UpperFlammLimitIinAir" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="StabilityReactivityDataLabel" runat="server" Text="Stability Reactivity Data" /></th>
      <td><BaseClasses:FieldValueTextBox ID="StabilityReactivityData" runat="server" DataField="StabilityReactivityData" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="StabilityReactivityDataRequiredFieldValidator" runat="server" ControlToValidate="StabilityReactivityData" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="StabilityReactivityDataTextBoxMaxLengthValidator" runat="server" ControlToValidate="StabilityReactivityData" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="StabilityReactivityDataFieldValueValidator" runat="server" ControlToValidate="StabilityReactivityData" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="StabilityReactivityDataRecordControlCustomValidator" runat="server" ControlToValidate="StabilityReactivityData" CssClass="error" />
        <BaseClasses:CustomValidator ID="StabilityReactivityDataCustomValidator" runat="server" ControlToValidate="StabilityReactivityData" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="StabilityLabel" runat="server" Text="Stability" /></th>
      <td><BaseClasses:FieldValueTextBox ID="Stability" runat="server" DataField="Stability" />
        <BaseClasses:RequiredFieldValidator ID="StabilityRequiredFieldValidator" runat="server" ControlToValidate="Stability" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="StabilityTextBoxMaxLengthValidator" runat="server" ControlToValidate="Stability" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="StabilityFieldValueValidator" runat="server" ControlToValidate="Stability" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="StabilityRecordControlCustomValidator" runat="server" ControlToValidate="Stability" CssClass="error" />
        <BaseClasses:CustomValidator ID="StabilityCustomValidator" runat="server" ControlToValidate="Stability" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="MaterialsToAvoidLabel" runat="server" Text="Materials To Avoid" /></th>
      <td><BaseClasses:FieldValueTextBox ID="MaterialsToAvoid" runat="server" DataField="MaterialsToAvoid" />
        <BaseClasses:RequiredFieldValidator ID="MaterialsToAvoidRequiredFieldValidator" runat="server" ControlToValidate="MaterialsToAvoid" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="MaterialsToAvoidTextBoxMaxLengthValidator" runat="server" ControlToValidate="MaterialsToAvoid" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="MaterialsToAvoidFieldValueValidator" runat="server" ControlToValidate="MaterialsToAvoid" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="MaterialsToAvoidRecordControlCustomValidator" runat="server" ControlToValidate="MaterialsToAvoid" CssClass="error" />
        <BaseClasses:CustomValidator ID="MaterialsToAvoidCustomValidator" runat="server" ControlToValidate="MaterialsToAvoid" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HazardousDecompositionProductsLabel" runat="server" Text="Hazardous Decomposition Products" /></th>
      <td><BaseClasses:FieldValueTextBox ID="HazardousDecompositionProducts" runat="server" DataField="HazardousDecompositionProducts" />
        <BaseClasses:RequiredFieldValidator ID="HazardousDecompositionProductsRequiredFieldValidator" runat="server" ControlToValidate="HazardousDecompositionProducts" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HazardousDecompositionProductsTextBoxMaxLengthValidator" runat="server" ControlToValidate="HazardousDecompositionProducts" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HazardousDecompositionProductsFieldValueValidator" runat="server" ControlToValidate="HazardousDecompositionProducts" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HazardousDecompositionProductsRecordControlCustomValidator" runat="server" ControlToValidate="HazardousDecompositionProducts" CssClass="error" />
        <BaseClasses:CustomValidator ID="HazardousDecompositionProductsCustomValidator" runat="server" ControlToValidate="HazardousDecompositionProducts" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HazardousPolymerizationLabel" runat="server" Text="Hazardous Polymerization" /></th>
      <td><BaseClasses:FieldValueTextBox ID="HazardousPolymerization" runat="server" DataField="HazardousPolymerization" />
        <BaseClasses:RequiredFieldValidator ID="HazardousPolymerizationRequiredFieldValidator" runat="server" ControlToValidate="HazardousPolymerization" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HazardousPolymerizationTextBoxMaxLengthValidator" runat="server" ControlToValidate="HazardousPolymerization" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HazardousPolymerizationFieldValueValidator" runat="server" ControlToValidate="HazardousPolymerization" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HazardousPolymerizationRecordControlCustomValidator" runat="server" ControlToValidate="HazardousPolymerization" CssClass="error" />
        <BaseClasses:CustomValidator ID="HazardousPolymerizationCustomValidator" runat="server" ControlToValidate="HazardousPolymerization" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ToxicologicalInformationLabel" runat="server" Text="Toxicological Information" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ToxicologicalInformation" runat="server" DataField="ToxicologicalInformation" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="ToxicologicalInformationRequiredFieldValidator" runat="server" ControlToValidate="ToxicologicalInformation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ToxicologicalInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="ToxicologicalInformation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ToxicologicalInformationFieldValueValidator" runat="server" ControlToValidate="ToxicologicalInformation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ToxicologicalInformationRecordControlCustomValidator" runat="server" ControlToValidate="ToxicologicalInformation" CssClass="error" />
        <BaseClasses:CustomValidator ID="ToxicologicalInformationCustomValidator" runat="server" ControlToValidate="ToxicologicalInformation" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ConditionToAvoidLabel" runat="server" Text="Condition To Avoid" /></th>
      <td><BaseClasses:FieldValueTextBox ID="ConditionToAvoid" runat="server" DataField="ConditionToAvoid" />
        <BaseClasses:RequiredFieldValidator ID="ConditionToAvoidRequiredFieldValidator" runat="server" ControlToValidate="ConditionToAvoid" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="ConditionToAvoidTextBoxMaxLengthValidator" runat="server" ControlToValidate="ConditionToAvoid" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="ConditionToAvoidFieldValueValidator" runat="server" ControlToValidate="ConditionToAvoid" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="ConditionToAvoidRecordControlCustomValidator" runat="server" ControlToValidate="ConditionToAvoid" CssClass="error" />
        <BaseClasses:CustomValidator ID="ConditionToAvoidCustomValidator" runat="server" ControlToValidate="ConditionToAvoid" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="EcologicalInformationLabel" runat="server" Text="Ecological Information" /></th>
      <td><BaseClasses:FieldValueTextBox ID="EcologicalInformation" runat="server" DataField="EcologicalInformation" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="EcologicalInformationRequiredFieldValidator" runat="server" ControlToValidate="EcologicalInformation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="EcologicalInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="EcologicalInformation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="EcologicalInformationFieldValueValidator" runat="server" ControlToValidate="EcologicalInformation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="EcologicalInformationRecordControlCustomValidator" runat="server" ControlToValidate="EcologicalInformation" CssClass="error" />
        <BaseClasses:CustomValidator ID="EcologicalInformationCustomValidator" runat="server" ControlToValidate="EcologicalInformation" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="DisposalConsiderationsLabel" runat="server" Text="Disposal Considerations" /></th>
      <td><BaseClasses:FieldValueTextBox ID="DisposalConsiderations" runat="server" DataField="DisposalConsiderations" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="DisposalConsiderationsRequiredFieldValidator" runat="server" ControlToValidate="DisposalConsiderations" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="DisposalConsiderationsTextBoxMaxLengthValidator" runat="server" ControlToValidate="DisposalConsiderations" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="DisposalConsiderationsFieldValueValidator" runat="server" ControlToValidate="DisposalConsiderations" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="DisposalConsiderationsRecordControlCustomValidator" runat="server" ControlToValidate="DisposalConsiderations" CssClass="error" />
        <BaseClasses:CustomValidator ID="DisposalConsiderationsCustomValidator" runat="server" ControlToValidate="DisposalConsiderations" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="TransportInformationLabel" runat="server" Text="Transport Information" /></th>
      <td><BaseClasses:FieldValueTextBox ID="TransportInformation" runat="server" DataField="TransportInformation" />
        <BaseClasses:RequiredFieldValidator ID="TransportInformationRequiredFieldValidator" runat="server" ControlToValidate="TransportInformation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="TransportInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="TransportInformation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="TransportInformationFieldValueValidator" runat="server" ControlToValidate="TransportInformation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="TransportInformationRecordControlCustomValidator" runat="server" ControlToValidate="TransportInformation" CssClass="error" />
        <BaseClasses:CustomValidator ID="TransportInformationCustomValidator" runat="server" ControlToValidate="TransportInformation" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="RegulatoryInformationLabel" runat="server" Text="Regulatory Information" /></th>
      <td><BaseClasses:FieldValueTextBox ID="RegulatoryInformation" runat="server" DataField="RegulatoryInformation" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="RegulatoryInformationRequiredFieldValidator" runat="server" ControlToValidate="RegulatoryInformation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="RegulatoryInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="RegulatoryInformation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="RegulatoryInformationFieldValueValidator" runat="server" ControlToValidate="RegulatoryInformation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="RegulatoryInformationRecordControlCustomValidator" runat="server" ControlToValidate="RegulatoryInformation" CssClass="error" />
        <BaseClasses:CustomValidator ID="RegulatoryInformationCustomValidator" runat="server" ControlToValidate="RegulatoryInformation" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OtherInformationLabel" runat="server" Text="Other Information" /></th>
      <td><BaseClasses:FieldValueTextBox ID="OtherInformation" runat="server" DataField="OtherInformation" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="OtherInformationRequiredFieldValidator" runat="server" ControlToValidate="OtherInformation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="OtherInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="OtherInformation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="OtherInformationFieldValueValidator" runat="server" ControlToValidate="OtherInformation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="OtherInformationRecordControlCustomValidator" runat="server" ControlToValidate="OtherInformation" CssClass="error" />
        <BaseClasses:CustomValidator ID="OtherInformationCustomValidator" runat="server" ControlToValidate="OtherInformation" CssClass="error" /></td></tr>
    <tr><th><BaseClasses:Literal ID="HAZCOMLabelInformationLabel" runat="server" Text="HAZCOM Label Information" /></th>
      <td><BaseClasses:FieldValueTextBox ID="HAZCOMLabelInformation" runat="server" DataField="HAZCOMLabelInformation" TextMode="MultiLine" Rows="4" Columns="60" />
        <BaseClasses:RequiredFieldValidator ID="HAZCOMLabelInformationRequiredFieldValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" CssClass="error" />
        <BaseClasses:TextBoxMaxLengthValidator ID="HAZCOMLabelInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" CssClass="error" />
        <BaseClasses:FieldValueValidator ID="HAZCOMLabelInformationFieldValueValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" CssClass="error" />
        <BaseClasses:RecordControlCustomValidator ID="HAZCOMLabelInformationRecordControlCustomValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" CssClass="error" />
        <BaseClasses:CustomValidator ID="HAZCOMLabelInformationCustomValidator" runat="server" ControlToValidate="HAZCOMLabelInformation" CssClass="error" /></td></tr>
  </table>
  <Sheet:MaterialSafetyDataSheetIngredientTableControl ID="MaterialSafetyDataSheetIngredientTableControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
    <h3><BaseClasses:Image ID="MaterialSafetyDataSheetIngredientTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetIngredientTableTitle" runat="server" Text="Ingredients" /></h3>
    <p><BaseClasses:PagingControl ID="MaterialSafetyDataSheetIngredientTotalItems" runat="server" /> <BaseClasses:Label ID="MaterialSafetyDataSheetIngredientTotalItemsLabel" runat="server" Text="items" /></p>
    <p class="buttons">
      <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientAddButton" runat="server" Text="Add" CommandName="Add" CausesValidation="false" />
      <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientEditButton" runat="server" Text="Edit" CommandName="Redirect" CommandArgument="EditMaterialSafetyDataSheetIngredientPage.aspx?Key={Key}" CausesValidation="false" />
      <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientDeleteButton" runat="server" Text="Delete" CommandName="Delete" CausesValidation="false" />
      <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientSaveButton" runat="server" Text="Save" CommandName="Save" />
    </p>
    <table class="list">
      <tr>
        <th></th>
        <th><BaseClasses:Literal ID="IngredientCASNoLabel" runat="server" Text="Ingredient CAS Number" /></th>
        <th><BaseClasses:Literal ID="IngredientNameLabel1" runat="server" Text="Ingredient Name" /></th>
        <th><BaseClasses:Literal ID="IngredientPercentLabel1" runat="server" Text="Ingredient Percent" /></th>
        <th><BaseClasses:Literal ID="OSHAPELLabel" runat="server" Text="Oshapel" /></th>
        <th><BaseClasses:Literal ID="ACGIHTLVLabel" runat="server" Text="Acgihtlv" /></th>
      </tr>
      <BaseClasses:RecordRepeater ID="MaterialSafetyDataSheetIngredientTableControlRecordRepeater0" runat="server">
        <ItemTemplate>
          <Sheet:MaterialSafetyDataSheetIngredientTableControlRecordControl ID="MaterialSafetyDataSheetIngredientTableControlRow" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
            <tr>
              <td><BaseClasses:TableControlRadioButton ID="MaterialSafetyDataSheetIngredientRecordRowSelection" runat="server" /></td>
              <td><BaseClasses:FieldValueTextBox ID="IngredientCASNo" runat="server" DataField="IngredientCASNo" />
                <BaseClasses:RequiredFieldValidator ID="IngredientCASNoRequiredFieldValidator" runat="server" ControlToValidate="IngredientCASNo" CssClass="error" />
                <BaseClasses:TextBoxMaxLengthValidator ID="IngredientCASNoTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientCASNo" CssClass="error" />
                <BaseClasses:FieldValueValidator ID="IngredientCASNoFieldValueValidator" runat="server" ControlToValidate="IngredientCASNo" CssClass="error" />
                <BaseClasses:RecordControlCustomValidator ID="IngredientCASNoRecordControlCustomValidator" runat="server" ControlToValidate="IngredientCASNo" CssClass="error" />
                <BaseClasses:CustomValidator ID="IngredientCASNoCustomValidator" runat="server" ControlToValidate="IngredientCASNo" CssClass="error" /></td>
              <td><BaseClasses:FieldValueTextBox ID="IngredientName" runat="server" DataField="IngredientName" />
                <BaseClasses:RequiredFieldValidator ID="IngredientNameRequiredFieldValidator" runat="server" ControlToValidate="IngredientName" CssClass="error" />
                <BaseClasses:TextBoxMaxLengthValidator ID="IngredientNameTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientName" CssClass="error" />
                <BaseClasses:FieldValueValidator ID="IngredientNameFieldValueValidator" runat="server" ControlToValidate="IngredientName" CssClass="error" />
                <BaseClasses:RecordControlCustomValidator ID="IngredientNameRecordControlCustomValidator" runat="server" ControlToValidate="IngredientName" CssClass="error" />
                <BaseClasses:CustomValidator ID="IngredientNameCustomValidator" runat="server" ControlToValidate="IngredientName" CssClass="error" /></td>
              <td><BaseClasses:FieldValueTextBox ID="IngredientPercent" runat="server" DataField="IngredientPercent" />
                <BaseClasses:RequiredFieldValidator ID="IngredientPercentRequiredFieldValidator" runat="server" ControlToValidate="IngredientPercent" CssClass="error" />
                <BaseClasses:TextBoxMaxLengthValidator ID="IngredientPercentTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientPercent" CssClass="error" />
                <BaseClasses:FieldValueValidator ID="IngredientPercentFieldValueValidator" runat="server" ControlToValidate="IngredientPercent" CssClass="error" />
                <BaseClasses:RecordControlCustomValidator ID="IngredientPercentRecordControlCustomValidator" runat="server" ControlToValidate="IngredientPercent" CssClass="error" />
                <BaseClasses:CustomValidator ID="IngredientPercentCustomValidator" runat="server" ControlToValidate="IngredientPercent" CssClass="error" /></td>
              <td><BaseClasses:FieldValueTextBox ID="OSHAPEL" runat="server" DataField="OSHAPEL" />
                <BaseClasses:RequiredFieldValidator ID="OSHAPELRequiredFieldValidator" runat="server" ControlToValidate="OSHAPEL" CssClass="error" />
                <BaseClasses:TextBoxMaxLengthValidator ID="OSHAPELTextBoxMaxLengthValidator" runat="server" ControlToValidate="OSHAPEL" CssClass="error" />
                <BaseClasses:FieldValueValidator ID="OSHAPELFieldValueValidator" runat="server" ControlToValidate="OSHAPEL" CssClass="error" />
                <BaseClasses:RecordControlCustomValidator ID="OSHAPELRecordControlCustomValidator" runat="server" ControlToValidate="OSHAPEL" CssClass="error" />
                <BaseClasses:CustomValidator ID="OSHAPELCustomValidator" runat="server" ControlToValidate="OSHAPEL" CssClass="error" /></td>
              <td><BaseClasses:FieldValueTextBox ID="ACGIHTLV" runat="server" DataField="ACGIHTLV" />
                <BaseClasses:RequiredFieldValidator ID="ACGIHTLVRequiredFieldValidator" runat="server" ControlToValidate="ACGIHTLV" CssClass="error" />
                <BaseClasses:TextBoxMaxLengthValidator ID="ACGIHTLVTextBoxMaxLengthValidator" runat="server" ControlToValidate="ACGIHTLV" CssClass="error" />
                <BaseClasses:FieldValueValidator ID="ACGIHTLVFieldValueValidator" runat="server" ControlToValidate="ACGIHTLV" CssClass="error" />
                <BaseClasses:RecordControlCustomValidator ID="ACGIHTLVRecordControlCustomValidator" runat="server" ControlToValidate="ACGIHTLV" CssClass="error" />
                <BaseClasses:CustomValidator ID="ACGIHTLVCustomValidator" runat="server" ControlToValidate="ACGIHTLV" CssClass="error" /></td>
            </tr>
          </Sheet:MaterialSafetyDataSheetIngredientTableControlRecordControl>
        </ItemTemplate>
      </BaseClasses:RecordRepeater>
    </table>
  </Sheet:MaterialSafetyDataSheetIngredientTableControl>
  <p class="buttons">
    <MSDS:ThemeButton ID="SaveButton" runat="server" Text="Save" CommandName="Save" CommandArgument="ShowMaterialSafetyDataSheetTablePage.aspx" />
    <MSDS:ThemeButton ID="CancelButton" runat="server" Text="Cancel" CommandName="Back" CommandArgument="ShowMaterialSafetyDataSheetTablePage.aspx" CausesValidation="false" />
  </p>
</Sheet:MaterialSafetyDataSheetRecordControl>
<MSDS:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
