<%@ Control Language="C#" Inherits="MSDS.UI.Pagination" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<div class="pagination">
  <BaseClasses:PagingControl ID="_FirstPage" runat="server"><BaseClasses:ImageButton ID="_FirstButton" runat="server" ImageUrl="~/UI/Images/first.svg" AlternateText="|&lt; First" CommandName="Page" CommandArgument="First" CausesValidation="false" /></BaseClasses:PagingControl>
  <BaseClasses:PagingControl ID="_PreviousPage" runat="server"><BaseClasses:ImageButton ID="_PreviousButton" runat="server" ImageUrl="~/UI/Images/previous.svg" AlternateText="&lt; Previous" CommandName="Page" CommandArgument="Previous" CausesValidation="false" /></BaseClasses:PagingControl>
  <BaseClasses:Label ID="_CurrentPageLabel" runat="server" Text="Page" /> <BaseClasses:PagingControl ID="_CurrentPage" runat="server" />
  <BaseClasses:Label ID="_TotalPagesLabel" runat="server" Text="of" /> <BaseClasses:PagingControl ID="_TotalPages" runat="server" />
  <BaseClasses:PagingControl ID="_NextPage" runat="server"><BaseClasses:ImageButton ID="_NextButton" runat="server" ImageUrl="~/UI/Images/next.svg" AlternateText="Next &gt;" CommandName="Page" CommandArgument="Next" CausesValidation="false" /></BaseClasses:PagingControl>
  <BaseClasses:PagingControl ID="_LastPage" runat="server"><BaseClasses:ImageButton ID="_LastButton" runat="server" ImageUrl="~/UI/Images/last.svg" AlternateText="Last &gt;|" CommandName="Page" CommandArgument="Last" CausesValidation="false" /></BaseClasses:PagingControl>
  <BaseClasses:PagingControl ID="_PageSize" runat="server">
    Page size <BaseClasses:TextBox ID="_PageSizeTextBox" runat="server" Columns="4" />
    <BaseClasses:RequiredFieldValidator ID="_PageSizeTextBoxRequiredFieldValidator" runat="server" ControlToValidate="_PageSizeTextBox" ErrorMessage="Page size: a value is required." Text="*" />
    <BaseClasses:NumberValidator ID="_PageSizeTextBoxNumberValidator" runat="server" ControlToValidate="_PageSizeTextBox" ErrorMessage="Page size: the value must be a number." Text="*" />
    <MSDS:ThemeButton ID="_PageSizeButton" runat="server" Text="Apply" CommandName="PageSize" />
  </BaseClasses:PagingControl>
  <BaseClasses:PagingControl ID="_TotalItems" runat="server" /> <BaseClasses:Label ID="_TotalItemsLabel" runat="server" Text="items" />
</div>
