<%@ Control Language="C#" Inherits="MSDS.UI.Footer" %>
<div class="footer"><BaseClasses:Literal ID="_Copyright" runat="server" Text="MSDS: material safety data sheets" /></div>
