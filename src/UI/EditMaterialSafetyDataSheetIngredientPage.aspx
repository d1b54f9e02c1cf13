<%@ Page Language="C#" Inherits="MSDS.UI.EditMaterialSafetyDataSheetIngredientPage" %>
<%@ Register TagPrefix="MSDS" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="Ingredient" Namespace="MSDS.UI.Controls.EditMaterialSafetyDataSheetIngredientPage" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Edit Ingredient</title><link rel="stylesheet" href="Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<MSDS:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Ingredient:MaterialSafetyDataSheetIngredientRecordControl ID="MaterialSafetyDataSheetIngredientRecordControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
  <h1><BaseClasses:Image ID="MaterialSafetyDataSheetIngredientDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetIngredientDialogTitle" runat="server" Text="Edit Ingredient" /></h1>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ProductNumberLabel" runat="server" Text="Product" /></th>
        <td><BaseClasses:FieldValueDropDown ID="ProductNumber" runat="server" DataField="ProductNumber" />
          <Ingredient:FvLlsHyperLink ID="ProductNumberFvLlsHyperLink" runat="server" ControlToUpdate="ProductNumber" Text="Select" />
          <BaseClasses:RequiredFieldValidator ID="ProductNumberRequiredFieldValidator" runat="server" ControlToValidate="ProductNumber" />
          <BaseClasses:FieldValueValidator ID="ProductNumberFieldValueValidator" runat="server" ControlToValidate="ProductNumber" />
          <BaseClasses:RecordControlCustomValidator ID="ProductNumberRecordControlCustomValidator" runat="server" ControlToValidate="ProductNumber" />
          <BaseClasses:CustomValidator ID="ProductNumberCustomValidator" runat="server" ControlToValidate="ProductNumber" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientCASNoLabel" runat="server" Text="CAS Number" /></th>
        <td><BaseClasses:FieldValueTextBox ID="IngredientCASNo" runat="server" DataField="IngredientCASNo" />
          <BaseClasses:RequiredFieldValidator ID="IngredientCASNoRequiredFieldValidator" runat="server" ControlToValidate="IngredientCASNo" />
          <BaseClasses:TextBoxMaxLengthValidator ID="IngredientCASNoTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientCASNo" />
          <BaseClasses:FieldValueValidator ID="IngredientCASNoFieldValueValidator" runat="server" ControlToValidate="IngredientCASNo" />
          <BaseClasses:RecordControlCustomValidator ID="IngredientCASNoRecordControlCustomValidator" runat="server" ControlToValidate="IngredientCASNo" />
          <BaseClasses:CustomValidator ID="IngredientCASNoCustomValidator" runat="server" ControlToValidate="IngredientCASNo" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientNameLabel" runat="server" Text="Name" /></th>
        <td><BaseClasses:FieldValueTextBox ID="IngredientName" runat="server" DataField="IngredientName" />
          <BaseClasses:RequiredFieldValidator ID="IngredientNameRequiredFieldValidator" runat="server" ControlToValidate="IngredientName" />
          <BaseClasses:TextBoxMaxLengthValidator ID="IngredientNameTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientName" />
          <BaseClasses:FieldValueValidator ID="IngredientNameFieldValueValidator" runat="server" ControlToValidate="IngredientName" />
          <BaseClasses:RecordControlCustomValidator ID="IngredientNameRecordControlCustomValidator" runat="server" ControlToValidate="IngredientName" />
          <BaseClasses:CustomValidator ID="IngredientNameCustomValidator" runat="server" ControlToValidate="IngredientName" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientPercentLabel" runat="server" Text="Percent" /></th>
        <td><BaseClasses:FieldValueTextBox ID="IngredientPercent" runat="server" DataField="IngredientPercent" />
          <BaseClasses:RequiredFieldValidator ID="IngredientPercentRequiredFieldValidator" runat="server" ControlToValidate="IngredientPercent" />
          <BaseClasses:TextBoxMaxLengthValidator ID="IngredientPercentTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientPercent" />
          <BaseClasses:FieldValueValidator ID="IngredientPercentFieldValueValidator" runat="server" ControlToValidate="IngredientPercent" />
          <BaseClasses:RecordControlCustomValidator ID="IngredientPercentRecordControlCustomValidator" runat="server" ControlToValidate="IngredientPercent" />
          <BaseClasses:CustomValidator ID="IngredientPercentCustomValidator" runat="server" ControlToValidate="IngredientPercent" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OSHAPELLabel" runat="server" Text="OSHA PEL" /></th>
        <td><BaseClasses:FieldValueTextBox ID="OSHAPEL" runat="server" DataField="OSHAPEL" />
          <BaseClasses:RequiredFieldValidator ID="OSHAPELRequiredFieldValidator" runat="server" ControlToValidate="OSHAPEL" />
          <BaseClasses:TextBoxMaxLengthValidator ID="OSHAPELTextBoxMaxLengthValidator" runat="server" ControlToValidate="OSHAPEL" />
          <BaseClasses:FieldValueValidator ID="OSHAPELFieldValueValidator" runat="server" ControlToValidate="OSHAPEL" />
          <BaseClasses:RecordControlCustomValidator ID="OSHAPELRecordControlCustomValidator" runat="server" ControlToValidate="OSHAPEL" />
          <BaseClasses:CustomValidator ID="OSHAPELCustomValidator" runat="server" ControlToValidate="OSHAPEL" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ACGIHTLVLabel" runat="server" Text="ACGIH TLV" /></th>
        <td><BaseClasses:FieldValueTextBox ID="ACGIHTLV" runat="server" DataField="ACGIHTLV" />
          <BaseClasses:RequiredFieldValidator ID="ACGIHTLVRequiredFieldValidator" runat="server" ControlToValidate="ACGIHTLV" />
          <BaseClasses:TextBoxMaxLengthValidator ID="ACGIHTLVTextBoxMaxLengthValidator" runat="server" ControlToValidate="ACGIHTLV" />
          <BaseClasses:FieldValueValidator ID="ACGIHTLVFieldValueValidator" runat="server" ControlToValidate="ACGIHTLV" />
          <BaseClasses:RecordControlCustomValidator ID="ACGIHTLVRecordControlCustomValidator" runat="server" ControlToValidate="ACGIHTLV" />
          <BaseClasses:CustomValidator ID="ACGIHTLVCustomValidator" runat="server" ControlToValidate="ACGIHTLV" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientDimLabel" runat="server" Text="Dim" /></th>
        <td><BaseClasses:FieldValueTextBox ID="IngredientDim" runat="server" DataField="IngredientDim" />
          <BaseClasses:RequiredFieldValidator ID="IngredientDimRequiredFieldValidator" runat="server" ControlToValidate="IngredientDim" />
          <BaseClasses:TextBoxMaxLengthValidator ID="IngredientDimTextBoxMaxLengthValidator" runat="server" ControlToValidate="IngredientDim" />
          <BaseClasses:FieldValueValidator ID="IngredientDimFieldValueValidator" runat="server" ControlToValidate="IngredientDim" />
          <BaseClasses:RecordControlCustomValidator ID="IngredientDimRecordControlCustomValidator" runat="server" ControlToValidate="IngredientDim" />
          <BaseClasses:CustomValidator ID="IngredientDimCustomValidator" runat="server" ControlToValidate="IngredientDim" /></td></tr>
    <tr><th><BaseClasses:Literal ID="Sara313Label" runat="server" Text="SARA 313" /></th>
        <td><BaseClasses:FieldValueCheckBox ID="Sara313" runat="server" DataField="Sara313" />
          <BaseClasses:FieldValueValidator ID="Sara313FieldValueValidator" runat="server" ControlToValidate="Sara313" />
          <BaseClasses:RecordControlCustomValidator ID="Sara313RecordControlCustomValidator" runat="server" ControlToValidate="Sara313" />
          <BaseClasses:CustomValidator ID="Sara313CustomValidator" runat="server" ControlToValidate="Sara313" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ExposureLimitsLabel" runat="server" Text="Exposure Limits" /></th>
        <td><BaseClasses:FieldValueTextBox ID="ExposureLimits" runat="server" DataField="ExposureLimits" />
          <BaseClasses:RequiredFieldValidator ID="ExposureLimitsRequiredFieldValidator" runat="server" ControlToValidate="ExposureLimits" />
          <BaseClasses:TextBoxMaxLengthValidator ID="ExposureLimitsTextBoxMaxLengthValidator" runat="server" ControlToValidate="ExposureLimits" />
          <BaseClasses:FieldValueValidator ID="ExposureLimitsFieldValueValidator" runat="server" ControlToValidate="ExposureLimits" />
          <BaseClasses:RecordControlCustomValidator ID="ExposureLimitsRecordControlCustomValidator" runat="server" ControlToValidate="ExposureLimits" />
          <BaseClasses:CustomValidator ID="ExposureLimitsCustomValidator" runat="server" ControlToValidate="ExposureLimits" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OzoneDepletingChemicalLabel" runat="server" Text="Ozone Depleting Chemical" /></th>
        <td><BaseClasses:FieldValueCheckBox ID="OzoneDepletingChemical" runat="server" DataField="OzoneDepletingChemical" />
          <BaseClasses:FieldValueValidator ID="OzoneDepletingChemicalFieldValueValidator" runat="server" ControlToValidate="OzoneDepletingChemical" />
          <BaseClasses:RecordControlCustomValidator ID="OzoneDepletingChemicalRecordControlCustomValidator" runat="server" ControlToValidate="OzoneDepletingChemical" />
          <BaseClasses:CustomValidator ID="OzoneDepletingChemicalCustomValidator" runat="server" ControlToValidate="OzoneDepletingChemical" /></td></tr>
  </table>
  <p class="buttons">
    <MSDS:ThemeButton ID="SaveButton" runat="server" Text="Save" CommandName="Save" CommandArgument="ShowMaterialSafetyDataSheetIngredientTablePage.aspx" />
    <MSDS:ThemeButton ID="CancelButton" runat="server" Text="Cancel" CommandName="Back" CommandArgument="ShowMaterialSafetyDataSheetIngredientTablePage.aspx" CausesValidation="false" />
  </p>
</Ingredient:MaterialSafetyDataSheetIngredientRecordControl>
<MSDS:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
