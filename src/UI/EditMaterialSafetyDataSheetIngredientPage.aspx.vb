Namespace UI

''' <summary>
''' This declaration adds no members, so the page's base behavior comes from BaseApplicationPage.
''' </summary>
Public Class EditMaterialSafetyDataSheetIngredientPage
    Inherits BaseApplicationPage

End Class

End Namespace
