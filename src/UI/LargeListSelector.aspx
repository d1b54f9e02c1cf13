<%@ Page Language="C#" Inherits="MSDS.UI.LargeListSelector" %>
<%@ Register TagPrefix="MSDS" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<%@ Register TagPrefix="MSDS" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="Selector" Namespace="MSDS.UI.Controls.LargeListSelector" Assembly="MSDS" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Select a value</title><link rel="stylesheet" href="Styles.css" />
<script type="text/javascript">
// Puts the selected value into the opener's field that the URL's Target names (a drop-down gets
// the option selected, added with its text where the list lacks it), then closes this window.
function updateTarget(value, text) {
  var opener = window.opener;
  if (opener && !opener.closed) {
    var target = opener.document.getElementById(new URLSearchParams(location.search).get("Target"));
    if (target && target.tagName.toLowerCase() === "select") {
      var found = false;
      for (var i = 0; i < target.options.length; i++) {
        if (target.options[i].value === value) { target.selectedIndex = i; found = true; break; }
      }
      if (!found) {
        var option = opener.document.createElement("option");
        option.value = value;
        option.text = text;
        target.add(option);
        target.selectedIndex = target.options.length - 1;
      }
    } else if (target) {
      target.value = value;
    }
  }
  window.close();
}
</script>
</head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<p class="filters">
  Starts with <BaseClasses:SearchTextControl ID="StartsWithCtl" runat="server" SearchMode="StartsWith" SearchFields="{DisplayField}"><BaseClasses:TextBox ID="StartsWithTextBoxCtl" runat="server" /></BaseClasses:SearchTextControl>
  Search <BaseClasses:SearchTextControl ID="SearchTextBoxCtl" runat="server" SearchFields="{DisplayField}"><BaseClasses:TextBox ID="SearchTextBoxTextBoxCtl" runat="server" /></BaseClasses:SearchTextControl>
</p>
<Selector:ItemsTable ID="ItemsTable" runat="server" SortColumn="{DisplayField}">
  <p class="buttons"><MSDS:ThemeButton ID="SearchButtonCtl" runat="server" Text="Search" CommandName="Search" CausesValidation="false" /></p>
  <MSDS:Pagination ID="Pagination" runat="server" />
  <table class="list">
    <BaseClasses:RecordRepeater ID="ItemsTableRecordRepeater0" runat="server">
      <ItemTemplate>
        <Selector:ItemsTableRecordControl ID="ItemsTableRecordControl" runat="server">
          <tr>
            <td><BaseClasses:LinkButton ID="SelectButtonCtl" runat="server" Text="Select" CommandName="selectvalue" CausesValidation="false" OnApplicationEvent="SenderButton_ApplicationEvent" /></td>
            <td><BaseClasses:FieldValueLabel ID="ItemTextCtl" runat="server" DataField="{DisplayField}" /></td>
          </tr>
        </Selector:ItemsTableRecordControl>
      </ItemTemplate>
    </BaseClasses:RecordRepeater>
  </table>
</Selector:ItemsTable>
</form>
</body>
</html>
