Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports MSDS.UI.Controls.EditMaterialSafetyDataSheetPage

Namespace UI

Public Class EditMaterialSafetyDataSheetPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    Protected WithEvents SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Get the strongly typed Profile.
    ''' </summary>
    Protected ReadOnly Property [Profile]() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Get the strongly typed ApplicationInstance.
    ''' </summary>
    Protected ReadOnly Property [ApplicationInstance]() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    Protected WithEvents MaterialSafetyDataSheetDialogIcon As BaseClasses.Web.UI.WebControls.Image

    Protected WithEvents MaterialSafetyDataSheetDialogTitle As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ProductNumberLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ProductNumber As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ProductNumberRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ProductNumberTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ProductNumberFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ProductNumberRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ProductNumberCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ProductNameLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ProductName As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ProductNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ProductNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ProductNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ProductNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ProductNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    Protected WithEvents CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents CategoryIDFvLlsHyperLink As FvLlsHyperLink

    Protected WithEvents DateofMSDSLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents DateofMSDS As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents DateofMSDSRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents DateofMSDSTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents DateofMSDSFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents DateofMSDSRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents DateofMSDSCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents DateofMSDSFvDsHyperLink As FvDsHyperLink

    Protected WithEvents TechnicalReviewDateLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents TechnicalReviewDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents TechnicalReviewDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents TechnicalReviewDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents TechnicalReviewDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents TechnicalReviewDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents TechnicalReviewDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents TechnicalReviewDateFvDsHyperLink As FvDsHyperLink

    Protected WithEvents SubmitterLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Submitter As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents SubmitterRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents SubmitterTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents SubmitterFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents SubmitterRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents SubmitterCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents TradeChemicalSynonymsLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents TradeChemicalSynonyms As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents TradeChemicalSynonymsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents TradeChemicalSynonymsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents TradeChemicalSynonymsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents TradeChemicalSynonymsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents TradeChemicalSynonymsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FormulaLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Formula As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FormulaRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FormulaTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FormulaFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FormulaRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FormulaCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents RTECSLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents RTECS As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents RTECSRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RTECSTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents RTECSFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents RTECSRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents RTECSCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents CASNumberLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents CASNumber As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents CASNumberRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents CASNumberTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents CASNumberFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents CASNumberRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents CASNumberCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HealthLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Health As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HealthRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HealthTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HealthFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HealthRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HealthCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FlammabilityLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Flammability As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FlammabilityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FlammabilityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FlammabilityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FlammabilityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FlammabilityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ReactivityLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Reactivity As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ReactivityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ReactivityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ReactivityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ReactivityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ReactivityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ManufacturerNameLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ManufacturerName As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ManufacturerNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ManufacturerNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ManufacturerNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ManufacturerNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ManufacturerNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ManufacturerAddressLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ManufacturerAddress As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ManufacturerAddressRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ManufacturerAddressTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ManufacturerAddressFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ManufacturerAddressRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ManufacturerAddressCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ManufacturerCountryLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ManufacturerCountry As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ManufacturerCountryRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ManufacturerCountryTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ManufacturerCountryFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ManufacturerCountryRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ManufacturerCountryCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents GeneralInfoTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents GeneralInfoTelephone As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents GeneralInfoTelephoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents GeneralInfoTelephoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents GeneralInfoTelephoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents GeneralInfoTelephoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents GeneralInfoTelephoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents EmergencyTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents EmergencyTelephone As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents EmergencyTelephoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents EmergencyTelephoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents EmergencyTelephoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents EmergencyTelephoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents EmergencyTelephoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents CAGELabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents CAGE As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents CAGERequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents CAGETextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents CAGEFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents CAGERecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents CAGECustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents PreparerNameLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents PreparerName As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents PreparerNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents PreparerNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents PreparerNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents PreparerNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents PreparerNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents PreparerAddressLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents PreparerAddress As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents PreparerAddressRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents PreparerAddressTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents PreparerAddressFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents PreparerAddressRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents PreparerAddressCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents PreparerTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents PreparerTelephone As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents PreparerTelephoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents PreparerTelephoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents PreparerTelephoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents PreparerTelephoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents PreparerTelephoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ContractorNameLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ContractorName As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ContractorNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ContractorNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ContractorNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ContractorNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ContractorNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ContractorAddressLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ContractorAddress As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ContractorAddressRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ContractorAddressTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ContractorAddressFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ContractorAddressRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ContractorAddressCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ContractorTelephoneLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ContractorTelephone As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ContractorTelephoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ContractorTelephoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ContractorTelephoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ContractorTelephoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ContractorTelephoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents CompositonInfoOnIngredientsLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents CompositonInfoOnIngredients As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents CompositonInfoOnIngredientsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents CompositonInfoOnIngredientsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents CompositonInfoOnIngredientsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents CompositonInfoOnIngredientsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents CompositonInfoOnIngredientsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HazardsIdentificationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents HazardsIdentification As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HazardsIdentificationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HazardsIdentificationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HazardsIdentificationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HazardsIdentificationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HazardsIdentificationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FirstAidMeasuresLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents FirstAidMeasures As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FirstAidMeasuresRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FirstAidMeasuresTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FirstAidMeasuresFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FirstAidMeasuresRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FirstAidMeasuresCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FireFightingMeasureLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents FireFightingMeasure As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FireFightingMeasureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FireFightingMeasureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FireFightingMeasureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FireFightingMeasureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FireFightingMeasureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FireFightingProcedureLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents FireFightingProcedure As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FireFightingProcedureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FireFightingProcedureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FireFightingProcedureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FireFightingProcedureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FireFightingProcedureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FireExtinguisherTypeLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents FireExtinguisherType As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FireExtinguisherTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FireExtinguisherTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FireExtinguisherTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FireExtinguisherTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FireExtinguisherTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FireExplosionHazardsLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents FireExplosionHazards As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FireExplosionHazardsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FireExplosionHazardsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FireExplosionHazardsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FireExplosionHazardsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FireExplosionHazardsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents AccidentalReleaseMeasureLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents AccidentalReleaseMeasure As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents AccidentalReleaseMeasureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents AccidentalReleaseMeasureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents AccidentalReleaseMeasureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents AccidentalReleaseMeasureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents AccidentalReleaseMeasureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HandlingandStorageLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents HandlingandStorage As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HandlingandStorageRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HandlingandStorageTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HandlingandStorageFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HandlingandStorageRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HandlingandStorageCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ExposureControlsProtectionLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ExposureControlsProtection As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ExposureControlsProtectionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ExposureControlsProtectionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ExposureControlsProtectionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ExposureControlsProtectionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ExposureControlsProtectionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents RespiratoryProtectionLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents RespiratoryProtection As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents RespiratoryProtectionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RespiratoryProtectionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents RespiratoryProtectionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents RespiratoryProtectionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents RespiratoryProtectionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents VentilationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Ventilation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents VentilationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents VentilationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents VentilationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents VentilationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents VentilationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents VentilationMechanicalLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents VentilationMechanical As BaseClasses.Web.UI.WebControls.FieldValueCheckBox

    Protected WithEvents VentilationMechanicalFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents VentilationMechanicalRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents VentilationMechanicalCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents VentilationLocalExhaustLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents VentilationLocalExhaust As BaseClasses.Web.UI.WebControls.FieldValueCheckBox

    Protected WithEvents VentilationLocalExhaustFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents VentilationLocalExhaustRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents VentilationLocalExhaustCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HandProtectionLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents HandProtection As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HandProtectionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HandProtectionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HandProtectionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HandProtectionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HandProtectionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents EyeProtectionLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents EyeProtection As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents EyeProtectionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents EyeProtectionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents EyeProtectionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents EyeProtectionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents EyeProtectionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents OtherProtectiveEquipmentLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents OtherProtectiveEquipment As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents OtherProtectiveEquipmentRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents OtherProtectiveEquipmentTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents OtherProtectiveEquipmentFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents OtherProtectiveEquipmentRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents OtherProtectiveEquipmentCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents PhysicalChemicalPropertiesLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents PhysicalChemicalProperties As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents PhysicalChemicalPropertiesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents PhysicalChemicalPropertiesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents PhysicalChemicalPropertiesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents PhysicalChemicalPropertiesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents PhysicalChemicalPropertiesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents MeltingPointLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents MeltingPoint As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents MeltingPointRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents MeltingPointTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents MeltingPointFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents MeltingPointRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents MeltingPointCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents BoilingPointLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents BoilingPoint As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents BoilingPointRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents BoilingPointTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents BoilingPointFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents BoilingPointRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents BoilingPointCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents VaporPressureLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents VaporPressure As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents VaporPressureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents VaporPressureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents VaporPressureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents VaporPressureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents VaporPressureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents VaporDensityLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents VaporDensity As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents VaporDensityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents VaporDensityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents VaporDensityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents VaporDensityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents VaporDensityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents SolubilityInWaterLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents SolubilityInWater As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents SolubilityInWaterRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents SolubilityInWaterTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents SolubilityInWaterFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents SolubilityInWaterRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents SolubilityInWaterCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents AppearanceAndOdorLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents AppearanceAndOdor As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents AppearanceAndOdorRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents AppearanceAndOdorTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents AppearanceAndOdorFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents AppearanceAndOdorRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents AppearanceAndOdorCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents FlashPointLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents FlashPoint As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents FlashPointRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents FlashPointTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents FlashPointFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents FlashPointRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents FlashPointCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents SpecificGravityLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents SpecificGravity As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents SpecificGravityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents SpecificGravityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents SpecificGravityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents SpecificGravityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents SpecificGravityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents PercentVolatileByVolumeLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents PercentVolatileByVolume As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents PercentVolatileByVolumeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents PercentVolatileByVolumeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents PercentVolatileByVolumeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents PercentVolatileByVolumeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents PercentVolatileByVolumeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents EvaporationRateLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents EvaporationRate As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents EvaporationRateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents EvaporationRateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents EvaporationRateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents EvaporationRateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents EvaporationRateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents EvaporationStandardLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents EvaporationStandard As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents EvaporationStandardRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents EvaporationStandardTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents EvaporationStandardFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents EvaporationStandardRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents EvaporationStandardCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents AutoIgnitionTemperatureLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents AutoIgnitionTemperature As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents AutoIgnitionTemperatureRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents AutoIgnitionTemperatureTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents AutoIgnitionTemperatureFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents AutoIgnitionTemperatureRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents AutoIgnitionTemperatureCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents LowerFlammLimitIinAirLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents LowerFlammLimitIinAir As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents LowerFlammLimitIinAirRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents LowerFlammLimitIinAirTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents LowerFlammLimitIinAirFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents LowerFlammLimitIinAirRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents LowerFlammLimitIinAirCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents UpperFlammLimitIinAirLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents UpperFlammLimitIinAir As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents UpperFlammLimitIinAirRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents UpperFlammLimitIinAirTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents UpperFlammLimitIinAirFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents UpperFlammLimitIinAirRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents UpperFlammLimitIinAirCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents StabilityReactivityDataLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents StabilityReactivityData As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents StabilityReactivityDataRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents StabilityReactivityDataTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents StabilityReactivityDataFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents StabilityReactivityDataRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents StabilityReactivityDataCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents StabilityLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents Stability As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents StabilityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents StabilityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents StabilityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents StabilityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents StabilityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents MaterialsToAvoidLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents MaterialsToAvoid As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents MaterialsToAvoidRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents MaterialsToAvoidTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents MaterialsToAvoidFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents MaterialsToAvoidRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents MaterialsToAvoidCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HazardousDecompositionProductsLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents HazardousDecompositionProducts As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HazardousDecompositionProductsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HazardousDecompositionProductsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HazardousDecompositionProductsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HazardousDecompositionProductsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HazardousDecompositionProductsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HazardousPolymerizationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents HazardousPolymerization As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HazardousPolymerizationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HazardousPolymerizationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HazardousPolymerizationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HazardousPolymerizationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HazardousPolymerizationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ToxicologicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ToxicologicalInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ToxicologicalInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ToxicologicalInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ToxicologicalInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ToxicologicalInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ToxicologicalInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents ConditionToAvoidLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ConditionToAvoid As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents ConditionToAvoidRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents ConditionToAvoidTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents ConditionToAvoidFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents ConditionToAvoidRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents ConditionToAvoidCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents EcologicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents EcologicalInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents EcologicalInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents EcologicalInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents EcologicalInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents EcologicalInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents EcologicalInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents DisposalConsiderationsLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents DisposalConsiderations As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents DisposalConsiderationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents DisposalConsiderationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents DisposalConsiderationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents DisposalConsiderationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents DisposalConsiderationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents TransportInformationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents TransportInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents TransportInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents TransportInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents TransportInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents TransportInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents TransportInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents RegulatoryInformationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents RegulatoryInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents RegulatoryInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents RegulatoryInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents RegulatoryInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents RegulatoryInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents RegulatoryInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents OtherInformationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents OtherInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents OtherInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents OtherInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents OtherInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents OtherInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents OtherInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents HAZCOMLabelInformationLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents HAZCOMLabelInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    Protected WithEvents HAZCOMLabelInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    Protected WithEvents HAZCOMLabelInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    Protected WithEvents HAZCOMLabelInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    Protected WithEvents HAZCOMLabelInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    Protected WithEvents HAZCOMLabelInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    Protected WithEvents MaterialSafetyDataSheetRecordControl As MaterialSafetyDataSheetRecordControl

    Protected WithEvents MaterialSafetyDataSheetIngredientTableIcon As BaseClasses.Web.UI.WebControls.Image

    Protected WithEvents MaterialSafetyDataSheetIngredientTableTitle As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents MaterialSafetyDataSheetIngredientTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    Protected WithEvents MaterialSafetyDataSheetIngredientTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    Protected WithEvents MaterialSafetyDataSheetIngredientAddButton As ThemeButton

    Protected WithEvents MaterialSafetyDataSheetIngredientEditButton As ThemeButton

    Protected WithEvents MaterialSafetyDataSheetIngredientDeleteButton As ThemeButton

    Protected WithEvents MaterialSafetyDataSheetIngredientSaveButton As ThemeButton

    Protected WithEvents IngredientCASNoLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents IngredientNameLabel1 As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents IngredientPercentLabel1 As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents OSHAPELLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents ACGIHTLVLabel As BaseClasses.Web.UI.WebControls.Literal

    Protected WithEvents MaterialSafetyDataSheetIngredientTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    Protected WithEvents MaterialSafetyDataSheetIngredientTableControl As MaterialSafetyDataSheetIngredientTableControl

    Protected WithEvents SaveButton As ThemeButton

    Protected WithEvents CancelButton As ThemeButton

    Protected WithEvents PageFooter As Footer

    Protected WithEvents ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    Protected WithEvents Form1 As System.Web.UI.HtmlControls.HtmlForm

    Protected WithEvents Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

End Class

End Namespace
