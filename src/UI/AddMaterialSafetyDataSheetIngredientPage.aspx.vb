Namespace UI

''' <summary>
''' Declares no members of its own, so its page behavior comes from BaseApplicationPage.
''' </summary>
Public Class AddMaterialSafetyDataSheetIngredientPage
    Inherits BaseApplicationPage

End Class

End Namespace
