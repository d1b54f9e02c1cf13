Option Strict On
Option Explicit On


Imports BaseClasses.Web
Imports System.Web
Imports BaseClasses.Web.UI.WebControls

Namespace UI
    ''' <summary>
    ''' These interfaces declare only read-only properties that expose a user control's child
    ''' controls. IHeader exposes its logo image.
    ''' </summary>
    Public Interface IHeader
        ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image
    End Interface

    ''' <summary>
    ''' Each of the two menu entries has a normal item and a highlighted item.
    ''' </summary>
    Public Interface IMenu
        ReadOnly Property Menu1MenuItem() As MSDS.UI.IMenu_Item
        ReadOnly Property Menu1MenuItemHilited() As MSDS.UI.IMenu_Item_Highlighted
        ReadOnly Property Menu2MenuItem() As MSDS.UI.IMenu_Item
        ReadOnly Property Menu2MenuItemHilited() As MSDS.UI.IMenu_Item_Highlighted
    End Interface

    Public Interface IFooter
        ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal
    End Interface

    ''' <summary>
    ''' IMenu_Item and IMenu_Item_Highlighted declare the same single member but are separate types,
    ''' so a property typed as one cannot hold the other.
    ''' </summary>
    Public Interface IMenu_Item
        ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
    End Interface

    Public Interface IMenu_Item_Highlighted
        ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
    End Interface

    ''' <summary>
    ''' IPagination reuses this single-button contract for its page-size button.
    ''' </summary>
    Public Interface IThemeButton
        ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
    End Interface

    Public Interface IPagination
        ''' <summary>
        ''' First, previous, next and last each pair a PagingControl with an ImageButton. Current
        ''' page, total pages and total items each pair a PagingControl with a Label.
        ''' </summary>
        ReadOnly Property FirstPage() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property FirstButton() As BaseClasses.Web.UI.WebControls.ImageButton
        ReadOnly Property PreviousPage() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property PreviousButton() As BaseClasses.Web.UI.WebControls.ImageButton
        ReadOnly Property CurrentPage() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property CurrentPageLabel() As BaseClasses.Web.UI.WebControls.Label
        ReadOnly Property TotalPages() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property TotalPagesLabel() As BaseClasses.Web.UI.WebControls.Label
        ReadOnly Property NextPage() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property NextButton() As BaseClasses.Web.UI.WebControls.ImageButton
        ReadOnly Property LastPage() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property LastButton() As BaseClasses.Web.UI.WebControls.ImageButton
        ReadOnly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl
        ''' <summary>
        ''' The page-size text box carries a required-field validator and a number validator, and
        ''' PageSizeButton submits it.
        ''' </summary>
        ReadOnly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox
        ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        ReadOnly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator
        ReadOnly Property PageSizeButton() As MSDS.UI.IThemeButton
        ReadOnly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        ReadOnly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label
    End Interface

End Namespace
