<%@ Page Language="C#" Inherits="MSDS.UI.ShowMaterialSafetyDataSheetIngredientPage" %>
<%@ Register TagPrefix="MSDS" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="Ingredient" Namespace="MSDS.UI.Controls.ShowMaterialSafetyDataSheetIngredientPage" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Ingredient</title><link rel="stylesheet" href="Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<MSDS:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Ingredient:MaterialSafetyDataSheetIngredientRecordControl ID="MaterialSafetyDataSheetIngredientRecordControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
  <h1><BaseClasses:Image ID="MaterialSafetyDataSheetIngredientDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetIngredientDialogTitle" runat="server" Text="Ingredient" /></h1>
  <table class="record">
    <tr><th><BaseClasses:Literal ID="ProductNumberLabel" runat="server" Text="Product" /></th><td><BaseClasses:FieldValueLiteral ID="ProductNumber" runat="server" DataField="ProductNumber" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientCASNoLabel" runat="server" Text="Ingredient CAS Number" /></th><td><BaseClasses:FieldValueLiteral ID="IngredientCASNo" runat="server" DataField="IngredientCASNo" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientNameLabel" runat="server" Text="Ingredient Name" /></th><td><BaseClasses:FieldValueLiteral ID="IngredientName" runat="server" DataField="IngredientName" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientPercentLabel" runat="server" Text="Ingredient Percent" /></th><td><BaseClasses:FieldValueLiteral ID="IngredientPercent" runat="server" DataField="IngredientPercent" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OSHAPELLabel" runat="server" Text="OSHA PEL" /></th><td><BaseClasses:FieldValueLiteral ID="OSHAPEL" runat="server" DataField="OSHAPEL" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ACGIHTLVLabel" runat="server" Text="ACGIH TLV" /></th><td><BaseClasses:FieldValueLiteral ID="ACGIHTLV" runat="server" DataField="ACGIHTLV" /></td></tr>
    <tr><th><BaseClasses:Literal ID="IngredientDimLabel" runat="server" Text="Ingredient Dim" /></th><td><BaseClasses:FieldValueLiteral ID="IngredientDim" runat="server" DataField="IngredientDim" /></td></tr>
    <tr><th><BaseClasses:Literal ID="Sara313Label" runat="server" Text="SARA 313" /></th><td><BaseClasses:FieldValueLiteral ID="Sara313" runat="server" DataField="Sara313" /></td></tr>
    <tr><th><BaseClasses:Literal ID="ExposureLimitsLabel" runat="server" Text="Exposure Limits" /></th><td><BaseClasses:FieldValueLiteral ID="ExposureLimits" runat="server" DataField="ExposureLimits" /></td></tr>
    <tr><th><BaseClasses:Literal ID="OzoneDepletingChemicalLabel" runat="server" Text="Ozone Depleting Chemical" /></th><td><BaseClasses:FieldValueLiteral ID="OzoneDepletingChemical" runat="server" DataField="OzoneDepletingChemical" /></td></tr>
  </table>
  <p class="buttons"><MSDS:ThemeButton ID="OKButton" runat="server" Text="OK" CommandName="Back" CommandArgument="ShowMaterialSafetyDataSheetIngredientTablePage.aspx" CausesValidation="false" /></p>
</Ingredient:MaterialSafetyDataSheetIngredientRecordControl>
<MSDS:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
