<%@ Page Language="C#" Inherits="MSDS.UI.ShowMaterialSafetyDataSheetIngredientTablePage" %>
<%@ Register TagPrefix="MSDS" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="Ingredients" Namespace="MSDS.UI.Controls.ShowMaterialSafetyDataSheetIngredientTablePage" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Ingredients</title><link rel="stylesheet" href="Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<MSDS:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Ingredients:MaterialSafetyDataSheetIngredientTableControl ID="MaterialSafetyDataSheetIngredientTableControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
  <h1><BaseClasses:Image ID="MaterialSafetyDataSheetIngredientTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetIngredientTableTitle" runat="server" Text="Ingredients" /></h1>
  <p><BaseClasses:PagingControl ID="MaterialSafetyDataSheetIngredientTotalItems" runat="server" /> items</p>
  <p class="filters">
    <BaseClasses:SearchTextControl ID="MaterialSafetyDataSheetIngredientSearchArea" runat="server"><BaseClasses:TextBox ID="MaterialSafetyDataSheetIngredientSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientSearchButton" runat="server" Text="Search" CommandName="Search" CausesValidation="false" />
    <BaseClasses:Literal ID="ProductNumberLabel" runat="server" Text="Product" />
    <BaseClasses:FieldValueFilterControl ID="ProductNumberFilter" runat="server" DataField="ProductNumber"><BaseClasses:DropDownList ID="ProductNumberFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl>
    <BaseClasses:Literal ID="IngredientNameLabel" runat="server" Text="Ingredient Name" />
    <BaseClasses:FieldValueFilterControl ID="IngredientNameFilter" runat="server" DataField="IngredientName"><BaseClasses:DropDownList ID="IngredientNameFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl>
  </p>
  <p class="buttons">
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientNewButton" runat="server" Text="New" CommandName="Redirect" CommandArgument="AddMaterialSafetyDataSheetIngredientPage.aspx" CausesValidation="false" />
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientEditButton" runat="server" Text="Edit" CommandName="Redirect" CommandArgument="EditMaterialSafetyDataSheetIngredientPage.aspx?Key={Key}" CausesValidation="false" />
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientDeleteButton" runat="server" Text="Delete" CommandName="Delete" CausesValidation="false" />
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetIngredientExportButton" runat="server" Text="Export" CommandName="Export" CausesValidation="false" />
  </p>
  <MSDS:Pagination ID="MaterialSafetyDataSheetIngredientPagination" runat="server" />
  <table class="list">
    <tr>
        <th></th><th></th><th></th>
        <th><BaseClasses:FieldSortControl ID="ProductNumberLabel1" runat="server" DataField="ProductNumber"><BaseClasses:LinkButton ID="ProductNumberLabel1Button" runat="server" Text="Product" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="IngredientCASNoLabel" runat="server" DataField="IngredientCASNo"><BaseClasses:LinkButton ID="IngredientCASNoLabelButton" runat="server" Text="Ingredient CAS Number" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="IngredientNameLabel1" runat="server" DataField="IngredientName"><BaseClasses:LinkButton ID="IngredientNameLabel1Button" runat="server" Text="Ingredient Name" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="IngredientPercentLabel" runat="server" DataField="IngredientPercent"><BaseClasses:LinkButton ID="IngredientPercentLabelButton" runat="server" Text="Ingredient Percent" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="OSHAPELLabel" runat="server" DataField="OSHAPEL"><BaseClasses:LinkButton ID="OSHAPELLabelButton" runat="server" Text="OSHA PEL" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="ACGIHTLVLabel" runat="server" DataField="ACGIHTLV"><BaseClasses:LinkButton ID="ACGIHTLVLabelButton" runat="server" Text="ACGIH TLV" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="IngredientDimLabel" runat="server" DataField="IngredientDim"><BaseClasses:LinkButton ID="IngredientDimLabelButton" runat="server" Text="Ingredient Dim" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="Sara313Label" runat="server" DataField="Sara313"><BaseClasses:LinkButton ID="Sara313LabelButton" runat="server" Text="SARA 313" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="ExposureLimitsLabel" runat="server" DataField="ExposureLimits"><BaseClasses:LinkButton ID="ExposureLimitsLabelButton" runat="server" Text="Exposure Limits" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="OzoneDepletingChemicalLabel" runat="server" DataField="OzoneDepletingChemical"><BaseClasses:LinkButton ID="OzoneDepletingChemicalLabelButton" runat="server" Text="Ozone Depleting Chemical" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
    </tr>
    <BaseClasses:RecordRepeater ID="MaterialSafetyDataSheetIngredientTableControlRecordRepeater" runat="server">
      <ItemTemplate>
        <Ingredients:MaterialSafetyDataSheetIngredientTableControlRecordControl ID="MaterialSafetyDataSheetIngredientTableControlRow" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetIngredientTable">
          <tr>
            <td><BaseClasses:ImageButton ID="MaterialSafetyDataSheetIngredientRecordRowViewButton" runat="server" ImageUrl="~/UI/Images/view.svg" AlternateText="View" CommandName="Redirect" CommandArgument="ShowMaterialSafetyDataSheetIngredientPage.aspx?Key={Key}" CausesValidation="false" /></td>
            <td><BaseClasses:ImageButton ID="MaterialSafetyDataSheetIngredientRecordRowEditButton" runat="server" ImageUrl="~/UI/Images/edit.svg" AlternateText="Edit" CommandName="Redirect" CommandArgument="EditMaterialSafetyDataSheetIngredientPage.aspx?Key={Key}" CausesValidation="false" /></td>
            <td><BaseClasses:TableControlRadioButton ID="MaterialSafetyDataSheetIngredientRecordRowSelection" runat="server" /></td>
            <td><BaseClasses:FieldValueLiteral ID="ProductNumber" runat="server" DataField="ProductNumber" /></td>
            <td><BaseClasses:FieldValueLiteral ID="IngredientCASNo" runat="server" DataField="IngredientCASNo" /></td>
            <td><BaseClasses:FieldValueLiteral ID="IngredientName" runat="server" DataField="IngredientName" /></td>
            <td><BaseClasses:FieldValueLiteral ID="IngredientPercent" runat="server" DataField="IngredientPercent" /></td>
            <td><BaseClasses:FieldValueLiteral ID="OSHAPEL" runat="server" DataField="OSHAPEL" /></td>
            <td><BaseClasses:FieldValueLiteral ID="ACGIHTLV" runat="server" DataField="ACGIHTLV" /></td>
            <td><BaseClasses:FieldValueLiteral ID="IngredientDim" runat="server" DataField="IngredientDim" /></td>
            <td><BaseClasses:FieldValueLiteral ID="Sara313" runat="server" DataField="Sara313" /></td>
            <td><BaseClasses:FieldValueLiteral ID="ExposureLimits" runat="server" DataField="ExposureLimits" /></td>
            <td><BaseClasses:FieldValueLiteral ID="OzoneDepletingChemical" runat="server" DataField="OzoneDepletingChemical" /></td>
          </tr>
        </Ingredients:MaterialSafetyDataSheetIngredientTableControlRecordControl>
      </ItemTemplate>
    </BaseClasses:RecordRepeater>
  </table>
</Ingredients:MaterialSafetyDataSheetIngredientTableControl>
<MSDS:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
