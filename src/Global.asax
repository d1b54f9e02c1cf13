<%@ Application Language="C#" Inherits="MSDS.Global" %>
