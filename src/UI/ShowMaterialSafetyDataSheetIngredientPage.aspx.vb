Namespace UI

Partial Public Class ShowMaterialSafetyDataSheetIngredientPage
    Inherits BaseApplicationPage

End Class

End Namespace
