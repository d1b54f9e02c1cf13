<%@ Control Language="C#" Inherits="MSDS.UI.Menu" %>
<%@ Register TagPrefix="MSDS" TagName="Menu_Item" Src="Menu_Item.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Menu_Item_Highlighted" Src="Menu_Item_Highlighted.ascx" %>
<span class="menu">
  <MSDS:Menu_Item ID="_Menu1MenuItem" runat="server" Text="Safety Data Sheets" CommandName="Redirect" CommandArgument="ShowMaterialSafetyDataSheetTablePage.aspx" CausesValidation="false" />
  <MSDS:Menu_Item_Highlighted ID="_Menu1MenuItemHilited" runat="server" Text="Safety Data Sheets" CommandName="Redirect" CommandArgument="ShowMaterialSafetyDataSheetTablePage.aspx" CausesValidation="false" />
  <MSDS:Menu_Item ID="_Menu2MenuItem" runat="server" Text="Ingredients" CommandName="Redirect" CommandArgument="ShowMaterialSafetyDataSheetIngredientTablePage.aspx" CausesValidation="false" />
  <MSDS:Menu_Item_Highlighted ID="_Menu2MenuItemHilited" runat="server" Text="Ingredients" CommandName="Redirect" CommandArgument="ShowMaterialSafetyDataSheetIngredientTablePage.aspx" CausesValidation="false" />
</span>
