Namespace UI

Partial Public Class ShowMaterialSafetyDataSheetIngredientTablePage
    Inherits BaseApplicationPage

End Class

End Namespace
