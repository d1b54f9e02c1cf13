<%@ Control Language="C#" Inherits="MSDS.UI.Menu_Item" %>
<BaseClasses:LinkButton ID="_Button" runat="server" CssClass="menu-item" />
