Imports BaseClasses.Web.UI.WebControls

Namespace UI

    ''' <summary>
    ''' Opens a date picker beside the date field that ControlToUpdate names, and puts the picked
    ''' date into its text box.
    ''' </summary>
    Public Class FvDsHyperLink
        Inherits BaseClasses.Web.UI.WebControls.HyperLink

        Public Property ControlToUpdate As String

        Private Const Script As String =
            "function msdsPickDate(link, id) {" &
            " var box = document.getElementById(id), picker = document.createElement('input');" &
            " picker.type = 'date'; picker.style.marginLeft = '4px'; link.parentNode.insertBefore(picker, link.nextSibling);" &
            " picker.onchange = function () { if (picker.value) { box.value = picker.value; } picker.parentNode.removeChild(picker); };" &
            " picker.focus(); if (picker.showPicker) { try { picker.showPicker(); } catch (e) { } } }"

        Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
            MyBase.OnPreRender(e)
            Dim box As System.Web.UI.Control = NamingContainer.FindControl(ControlToUpdate)
            NavigateUrl = "#"
            Attributes("onclick") = "msdsPickDate(this, '" & box.ClientID & "'); return false;"
            Page.ClientScript.RegisterClientScriptBlock(GetType(FvDsHyperLink), "msdsPickDate", Script, True)
        End Sub
    End Class

    ''' <summary>
    ''' Opens LargeListSelector.aspx in a popup window to pick the value of the foreign key field
    ''' that ControlToUpdate names: Table is the key's table class, Field its key column,
    ''' DisplayField its display column, Target the id of the field to fill.
    ''' </summary>
    Public Class FvLlsHyperLink
        Inherits BaseClasses.Web.UI.WebControls.HyperLink

        Public Property ControlToUpdate As String

        Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
            MyBase.OnPreRender(e)
            Dim field As System.Web.UI.Control = NamingContainer.FindControl(ControlToUpdate)
            Dim fk As BaseClasses.Data.ForeignKey = RecordControl.ColumnOf(field).ForeignKey
            NavigateUrl = ResolveUrl("~/UI/LargeListSelector.aspx") &
                "?Table=" & HttpUtility.UrlEncode(fk.TableClassName) & "&Field=" & HttpUtility.UrlEncode(fk.ColumnName) &
                "&DisplayField=" & HttpUtility.UrlEncode(fk.DisplayColumnName) & "&Target=" & HttpUtility.UrlEncode(field.ClientID)
            Attributes("onclick") = "window.open(this.href, 'LargeListSelector', 'width=640,height=560,scrollbars=yes,resizable=yes'); return false;"
        End Sub
    End Class

End Namespace

Namespace UI.Controls.EditMaterialSafetyDataSheetIngredientPage

    ''' <summary>The FvLlsHyperLink that the ingredient edit control names in its own namespace.</summary>
    Public Class FvLlsHyperLink
        Inherits MSDS.UI.FvLlsHyperLink
    End Class

End Namespace
