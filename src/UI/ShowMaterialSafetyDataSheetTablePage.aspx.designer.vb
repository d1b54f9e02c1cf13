Option Strict On
Option Explicit On


Namespace UI
Partial Public Class ShowMaterialSafetyDataSheetTablePage

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''ScrollCoordinates control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates

    '''<summary>
    '''PageSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings

    '''<summary>
    '''SkipNavigationLinks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SkipNavigationLinks As Global.BaseClasses.Web.UI.WebControls.HyperLink

    '''<summary>
    '''MaterialSafetyDataSheetTableIcon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetTableIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''MaterialSafetyDataSheetTableTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''MaterialSafetyDataSheetTotalItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''MaterialSafetyDataSheetTotalItemsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''MaterialSafetyDataSheetSearchArea control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''MaterialSafetyDataSheetSearchAreaTextBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''MaterialSafetyDataSheetSearchButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetSearchButton As Global.MSDS.UI.ThemeButton

    '''<summary>
    '''ProductNameLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNameLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''ProductNameFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNameFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''ProductNameFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNameFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''CategoryIDLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CategoryIDLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''CategoryIDFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CategoryIDFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''CategoryIDFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CategoryIDFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''MaterialSafetyDataSheetNewButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetNewButton As Global.MSDS.UI.ThemeButton

    '''<summary>
    '''MaterialSafetyDataSheetExportButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetExportButton As Global.MSDS.UI.ThemeButton

    '''<summary>
    '''MaterialSafetyDataSheetPagination control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetPagination As Global.MSDS.UI.Pagination

    '''<summary>
    '''ProductNumberLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNumberLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ProductNumberLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNumberLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ProductNameLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNameLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ProductNameLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProductNameLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CategoryIDLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CategoryIDLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CategoryIDLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CategoryIDLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DateofMSDSLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DateofMSDSLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DateofMSDSLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DateofMSDSLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''TradeChemicalSynonymsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TradeChemicalSynonymsLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''TradeChemicalSynonymsLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TradeChemicalSynonymsLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''FormulaLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FormulaLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''FormulaLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FormulaLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RTECSLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RTECSLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RTECSLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RTECSLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CASNumberLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CASNumberLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CASNumberLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CASNumberLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''HealthLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HealthLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''HealthLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HealthLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''FlammabilityLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FlammabilityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''FlammabilityLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FlammabilityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ReactivityLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ReactivityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ReactivityLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ReactivityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StabilityLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents StabilityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''StabilityLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents StabilityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ManufacturerNameLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ManufacturerNameLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ManufacturerNameLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ManufacturerNameLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''EmergencyTelephoneLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EmergencyTelephoneLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''EmergencyTelephoneLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EmergencyTelephoneLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CAGELabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CAGELabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CAGELabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CAGELabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''MaterialSafetyDataSheetTableControlRecordRepeater0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''MaterialSafetyDataSheetTableControl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MaterialSafetyDataSheetTableControl As Global.MSDS.UI.Controls.ShowMaterialSafetyDataSheetTablePage.MaterialSafetyDataSheetTableControl

    '''<summary>
    '''PageFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageFooter As Global.MSDS.UI.Footer

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ValidationSummary1 As Global.BaseClasses.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''Form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Body1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
End Class
End Namespace
