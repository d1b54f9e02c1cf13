<%@ Control Language="C#" Inherits="MSDS.UI.Header" %>
<%@ Register TagPrefix="MSDS" TagName="Menu" Src="Menu.ascx" %>
<div class="header">
  <BaseClasses:Image ID="_Logo" runat="server" AlternateText="MSDS" ImageUrl="~/UI/Images/logo.svg" />
  <MSDS:Menu ID="Menu" runat="server" />
</div>
