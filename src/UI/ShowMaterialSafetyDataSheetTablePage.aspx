<%@ Page Language="C#" Inherits="MSDS.UI.ShowMaterialSafetyDataSheetTablePage" %>
<%@ Register TagPrefix="MSDS" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="Sheets" Namespace="MSDS.UI.Controls.ShowMaterialSafetyDataSheetTablePage" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Material Safety Data Sheets</title><link rel="stylesheet" href="Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<MSDS:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sheets:MaterialSafetyDataSheetTableControl ID="MaterialSafetyDataSheetTableControl" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetTable">
  <h1><BaseClasses:Image ID="MaterialSafetyDataSheetTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="MaterialSafetyDataSheetTableTitle" runat="server" Text="Material Safety Data Sheets" /></h1>
  <p><BaseClasses:PagingControl ID="MaterialSafetyDataSheetTotalItems" runat="server" /> <BaseClasses:Label ID="MaterialSafetyDataSheetTotalItemsLabel" runat="server" Text="items" /></p>
  <p class="filters">
    <BaseClasses:SearchTextControl ID="MaterialSafetyDataSheetSearchArea" runat="server"><BaseClasses:TextBox ID="MaterialSafetyDataSheetSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetSearchButton" runat="server" Text="Search" CommandName="Search" CausesValidation="false" />
    <BaseClasses:Literal ID="ProductNameLabel" runat="server" Text="Product Name" />
    <BaseClasses:FieldValueFilterControl ID="ProductNameFilter" runat="server" DataField="ProductName"><BaseClasses:DropDownList ID="ProductNameFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl>
    <BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category" />
    <BaseClasses:FieldValueFilterControl ID="CategoryIDFilter" runat="server" DataField="CategoryID"><BaseClasses:DropDownList ID="CategoryIDFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl>
  </p>
  <p class="buttons">
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetNewButton" runat="server" Text="New" CommandName="Redirect" CommandArgument="AddMaterialSafetyDataSheetPage.aspx" CausesValidation="false" />
    <MSDS:ThemeButton ID="MaterialSafetyDataSheetExportButton" runat="server" Text="Export" CommandName="Export" CausesValidation="false" />
  </p>
  <MSDS:Pagination ID="MaterialSafetyDataSheetPagination" runat="server" />
  <table class="list">
    <tr>
        <th></th><th></th><th></th>
        <th><BaseClasses:FieldSortControl ID="ProductNumberLabel" runat="server" DataField="ProductNumber"><BaseClasses:LinkButton ID="ProductNumberLabelButton" runat="server" Text="Product Number" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="ProductNameLabel1" runat="server" DataField="ProductName"><BaseClasses:LinkButton ID="ProductNameLabel1Button" runat="server" Text="Product Name" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="CategoryIDLabel1" runat="server" DataField="CategoryID"><BaseClasses:LinkButton ID="CategoryIDLabel1Button" runat="server" Text="Category" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="DateofMSDSLabel" runat="server" DataField="DateofMSDS"><BaseClasses:LinkButton ID="DateofMSDSLabelButton" runat="server" Text="Date of MSDS" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="TradeChemicalSynonymsLabel" runat="server" DataField="TradeChemicalSynonyms"><BaseClasses:LinkButton ID="TradeChemicalSynonymsLabelButton" runat="server" Text="Trade Chemical Synonyms" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="FormulaLabel" runat="server" DataField="Formula"><BaseClasses:LinkButton ID="FormulaLabelButton" runat="server" Text="Formula" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="RTECSLabel" runat="server" DataField="RTECS"><BaseClasses:LinkButton ID="RTECSLabelButton" runat="server" Text="RTECS" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="CASNumberLabel" runat="server" DataField="CASNumber"><BaseClasses:LinkButton ID="CASNumberLabelButton" runat="server" Text="CAS Number" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="HealthLabel" runat="server" DataField="Health"><BaseClasses:LinkButton ID="HealthLabelButton" runat="server" Text="Health" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="FlammabilityLabel" runat="server" DataField="Flammability"><BaseClasses:LinkButton ID="FlammabilityLabelButton" runat="server" Text="Flammability" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="ReactivityLabel" runat="server" DataField="Reactivity"><BaseClasses:LinkButton ID="ReactivityLabelButton" runat="server" Text="Reactivity" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="StabilityLabel" runat="server" DataField="Stability"><BaseClasses:LinkButton ID="StabilityLabelButton" runat="server" Text="Stability" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="ManufacturerNameLabel" runat="server" DataField="ManufacturerName"><BaseClasses:LinkButton ID="ManufacturerNameLabelButton" runat="server" Text="Manufacturer Name" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="EmergencyTelephoneLabel" runat="server" DataField="EmergencyTelephone"><BaseClasses:LinkButton ID="EmergencyTelephoneLabelButton" runat="server" Text="Emergency Telephone" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
        <th><BaseClasses:FieldSortControl ID="CAGELabel" runat="server" DataField="CAGE"><BaseClasses:LinkButton ID="CAGELabelButton" runat="server" Text="CAGE" CausesValidation="false" /></BaseClasses:FieldSortControl></th>
    </tr>
    <BaseClasses:RecordRepeater ID="MaterialSafetyDataSheetTableControlRecordRepeater0" runat="server">
      <ItemTemplate>
        <Sheets:MaterialSafetyDataSheetTableControlRecordControl ID="MaterialSafetyDataSheetTableControlRow" runat="server" TableName="MSDS.Business.MaterialSafetyDataSheetTable">
          <tr>
            <td><BaseClasses:ImageButton ID="MaterialSafetyDataSheetRecordRowViewButton" runat="server" ImageUrl="~/UI/Images/view.svg" AlternateText="View" CommandName="Redirect" CommandArgument="ShowMaterialSafetyDataSheetPage.aspx?Key={Key}" CausesValidation="false" /></td>
            <td><BaseClasses:ImageButton ID="MaterialSafetyDataSheetRecordRowEditButton" runat="server" ImageUrl="~/UI/Images/edit.svg" AlternateText="Edit" CommandName="Redirect" CommandArgument="EditMaterialSafetyDataSheetPage.aspx?Key={Key}" CausesValidation="false" /></td>
            <td><BaseClasses:TableControlRadioButton ID="MaterialSafetyDataSheetRecordRowSelection" runat="server" /></td>
            <td><BaseClasses:FieldValueLiteral ID="ProductNumber" runat="server" DataField="ProductNumber" /></td>
            <td><BaseClasses:FieldValueLiteral ID="ProductName" runat="server" DataField="ProductName" /></td>
            <td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" DataField="CategoryID" /></td>
            <td><BaseClasses:FieldValueLiteral ID="DateofMSDS" runat="server" DataField="DateofMSDS" /></td>
            <td><BaseClasses:FieldValueLiteral ID="TradeChemicalSynonyms" runat="server" DataField="TradeChemicalSynonyms" /></td>
            <td><BaseClasses:FieldValueLiteral ID="Formula" runat="server" DataField="Formula" /></td>
            <td><BaseClasses:FieldValueLiteral ID="RTECS" runat="server" DataField="RTECS" /></td>
            <td><BaseClasses:FieldValueLiteral ID="CASNumber" runat="server" DataField="CASNumber" /></td>
            <td><BaseClasses:FieldValueLiteral ID="Health" runat="server" DataField="Health" /></td>
            <td><BaseClasses:FieldValueLiteral ID="Flammability" runat="server" DataField="Flammability" /></td>
            <td><BaseClasses:FieldValueLiteral ID="Reactivity" runat="server" DataField="Reactivity" /></td>
            <td><BaseClasses:FieldValueLiteral ID="Stability" runat="server" DataField="Stability" /></td>
            <td><BaseClasses:FieldValueLiteral ID="ManufacturerName" runat="server" DataField="ManufacturerName" /></td>
            <td><BaseClasses:FieldValueLiteral ID="EmergencyTelephone" runat="server" DataField="EmergencyTelephone" /></td>
            <td><BaseClasses:FieldValueLiteral ID="CAGE" runat="server" DataField="CAGE" /></td>
          </tr>
        </Sheets:MaterialSafetyDataSheetTableControlRecordControl>
      </ItemTemplate>
    </BaseClasses:RecordRepeater>
  </table>
</Sheets:MaterialSafetyDataSheetTableControl>
<MSDS:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
