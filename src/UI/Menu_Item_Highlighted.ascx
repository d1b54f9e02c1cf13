<%@ Control Language="C#" Inherits="MSDS.UI.Menu_Item_Highlighted" %>
<BaseClasses:LinkButton ID="_Button" runat="server" CssClass="menu-item highlighted" />
