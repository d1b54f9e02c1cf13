Imports BaseClasses.Web.UI.WebControls

Namespace UI

    ''' <summary>
    ''' The menu the header shows: the sheets list and the ingredients list, each as a plain item
    ''' and a highlighted one; the item of the list the current page belongs to is highlighted.
    ''' </summary>
    Partial Public Class Menu
        Inherits MSDS.UI.BaseApplicationUserControl
        Implements MSDS.UI.IMenu

        Protected _Menu1MenuItem As MSDS.UI.Menu_Item
        Protected _Menu1MenuItemHilited As MSDS.UI.Menu_Item_Highlighted
        Protected _Menu2MenuItem As MSDS.UI.Menu_Item
        Protected _Menu2MenuItemHilited As MSDS.UI.Menu_Item_Highlighted

        Public ReadOnly Property Menu1MenuItem() As MSDS.UI.IMenu_Item Implements IMenu.Menu1MenuItem
            Get
                Return _Menu1MenuItem
            End Get
        End Property

        Public ReadOnly Property Menu1MenuItemHilited() As MSDS.UI.IMenu_Item_Highlighted Implements IMenu.Menu1MenuItemHilited
            Get
                Return _Menu1MenuItemHilited
            End Get
        End Property

        Public ReadOnly Property Menu2MenuItem() As MSDS.UI.IMenu_Item Implements IMenu.Menu2MenuItem
            Get
                Return _Menu2MenuItem
            End Get
        End Property

        Public ReadOnly Property Menu2MenuItemHilited() As MSDS.UI.IMenu_Item_Highlighted Implements IMenu.Menu2MenuItemHilited
            Get
                Return _Menu2MenuItemHilited
            End Get
        End Property

        ''' <summary>The ingredient pages belong to the second item, all others to the first.</summary>
        Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
            MyBase.OnPreRender(e)
            Dim second As Boolean = Request.Path.IndexOf("Ingredient", System.StringComparison.OrdinalIgnoreCase) >= 0
            _Menu1MenuItem.Visible = second
            _Menu1MenuItemHilited.Visible = Not second
            _Menu2MenuItem.Visible = Not second
            _Menu2MenuItemHilited.Visible = second
        End Sub

    End Class

End Namespace
