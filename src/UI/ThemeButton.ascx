<%@ Control Language="C#" Inherits="MSDS.UI.ThemeButton" %>
<BaseClasses:LinkButton ID="_Button" runat="server" CssClass="button" />
