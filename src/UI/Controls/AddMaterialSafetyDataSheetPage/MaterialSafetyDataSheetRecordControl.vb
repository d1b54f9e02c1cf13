Option Explicit On

Imports System.Web
Imports System.Web.UI.WebControls
Imports BaseClasses.Utils

Namespace UI.Controls.AddMaterialSafetyDataSheetPage

  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.PersistChildren(True), _
   System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetRecordControl runat=server></{0}:MaterialSafetyDataSheetRecordControl>")> _
  Public Class MaterialSafetyDataSheetRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    '''<summary>
    '''Get a reference to the control with id "MaterialSafetyDataSheetDialogIcon".
    '''</summary>
    Public ReadOnly Property MaterialSafetyDataSheetDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetDialogIcon")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialSafetyDataSheetDialogTitle".
    '''</summary>
    Public ReadOnly Property MaterialSafetyDataSheetDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetDialogTitle")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal".
    '''</summary>
    Public ReadOnly Property Literal() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumberLabel".
    '''</summary>
    Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumberLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumber".
    '''</summary>
    Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumber")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumberRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ProductNumberRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumberRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumberTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ProductNumberTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumberTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumberFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ProductNumberFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumberFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumberRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ProductNumberRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumberRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNumberCustomValidator".
    '''</summary>
    Public ReadOnly Property ProductNumberCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNumberCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNameLabel".
    '''</summary>
    Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNameLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductName".
    '''</summary>
    Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductName")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNameRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ProductNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNameRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNameTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ProductNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNameTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNameFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ProductNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNameFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNameRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ProductNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNameRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ProductNameCustomValidator".
    '''</summary>
    Public ReadOnly Property ProductNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ProductNameCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryIDLabel".
    '''</summary>
    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryIDLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryID".
    '''</summary>
    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryID")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryIDRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryIDFieldValueValidator".
    '''</summary>
    Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryIDRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryIDCustomValidator".
    '''</summary>
    Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CategoryIDFvLlsHyperLink".
    '''</summary>
    Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
        Get
            Return MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSLabel".
    '''</summary>
    Public ReadOnly Property DateofMSDSLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDS".
    '''</summary>
    Public ReadOnly Property DateofMSDS() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDS")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property DateofMSDSRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property DateofMSDSTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSFieldValueValidator".
    '''</summary>
    Public ReadOnly Property DateofMSDSFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property DateofMSDSRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSCustomValidator".
    '''</summary>
    Public ReadOnly Property DateofMSDSCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DateofMSDSFvDsHyperLink".
    '''</summary>
    Public ReadOnly Property DateofMSDSFvDsHyperLink() As FvDsHyperLink
        Get
            Return MiscUtils.FindControlRecursively(Me, "DateofMSDSFvDsHyperLink")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateLabel".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDate".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDate")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateFieldValueValidator".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateCustomValidator".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TechnicalReviewDateFvDsHyperLink".
    '''</summary>
    Public ReadOnly Property TechnicalReviewDateFvDsHyperLink() As FvDsHyperLink
        Get
            Return MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateFvDsHyperLink")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SubmitterLabel".
    '''</summary>
    Public ReadOnly Property SubmitterLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "SubmitterLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Submitter".
    '''</summary>
    Public ReadOnly Property Submitter() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Submitter")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SubmitterRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property SubmitterRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SubmitterRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SubmitterTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property SubmitterTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SubmitterTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SubmitterFieldValueValidator".
    '''</summary>
    Public ReadOnly Property SubmitterFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SubmitterFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SubmitterRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property SubmitterRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SubmitterRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SubmitterCustomValidator".
    '''</summary>
    Public ReadOnly Property SubmitterCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SubmitterCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonymsLabel".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonymsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonyms".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonyms() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonyms")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonymsRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonymsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonymsTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonymsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonymsFieldValueValidator".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonymsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonymsRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonymsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TradeChemicalSynonymsCustomValidator".
    '''</summary>
    Public ReadOnly Property TradeChemicalSynonymsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FormulaLabel".
    '''</summary>
    Public ReadOnly Property FormulaLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FormulaLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Formula".
    '''</summary>
    Public ReadOnly Property Formula() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Formula")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FormulaRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FormulaRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FormulaRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FormulaTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FormulaTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FormulaTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FormulaFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FormulaFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FormulaFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FormulaRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FormulaRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FormulaRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FormulaCustomValidator".
    '''</summary>
    Public ReadOnly Property FormulaCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FormulaCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECSLabel".
    '''</summary>
    Public ReadOnly Property RTECSLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECSLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECS".
    '''</summary>
    Public ReadOnly Property RTECS() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECS")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECSRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property RTECSRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECSRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECSTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property RTECSTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECSTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECSFieldValueValidator".
    '''</summary>
    Public ReadOnly Property RTECSFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECSFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECSRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property RTECSRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECSRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RTECSCustomValidator".
    '''</summary>
    Public ReadOnly Property RTECSCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RTECSCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumberLabel".
    '''</summary>
    Public ReadOnly Property CASNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumberLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumber".
    '''</summary>
    Public ReadOnly Property CASNumber() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumber")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumberRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property CASNumberRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumberRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumberTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property CASNumberTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumberTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumberFieldValueValidator".
    '''</summary>
    Public ReadOnly Property CASNumberFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumberFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumberRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property CASNumberRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumberRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CASNumberCustomValidator".
    '''</summary>
    Public ReadOnly Property CASNumberCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CASNumberCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HealthLabel".
    '''</summary>
    Public ReadOnly Property HealthLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HealthLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Health".
    '''</summary>
    Public ReadOnly Property Health() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Health")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HealthRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HealthRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HealthRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HealthTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HealthTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HealthTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HealthFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HealthFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HealthFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HealthRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HealthRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HealthRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HealthCustomValidator".
    '''</summary>
    Public ReadOnly Property HealthCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HealthCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlammabilityLabel".
    '''</summary>
    Public ReadOnly Property FlammabilityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlammabilityLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Flammability".
    '''</summary>
    Public ReadOnly Property Flammability() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Flammability")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlammabilityRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FlammabilityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlammabilityRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlammabilityTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FlammabilityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlammabilityTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlammabilityFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FlammabilityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlammabilityFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlammabilityRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FlammabilityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlammabilityRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlammabilityCustomValidator".
    '''</summary>
    Public ReadOnly Property FlammabilityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlammabilityCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ReactivityLabel".
    '''</summary>
    Public ReadOnly Property ReactivityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ReactivityLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Reactivity".
    '''</summary>
    Public ReadOnly Property Reactivity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Reactivity")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ReactivityRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ReactivityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ReactivityRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ReactivityTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ReactivityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ReactivityTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ReactivityFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ReactivityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ReactivityFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ReactivityRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ReactivityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ReactivityRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ReactivityCustomValidator".
    '''</summary>
    Public ReadOnly Property ReactivityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ReactivityCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal1".
    '''</summary>
    Public ReadOnly Property Literal1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal1")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerNameLabel".
    '''</summary>
    Public ReadOnly Property ManufacturerNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerNameLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerName".
    '''</summary>
    Public ReadOnly Property ManufacturerName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerName")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerNameRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerNameRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerNameTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerNameTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerNameFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerNameFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerNameRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerNameRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerNameCustomValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerNameCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddressLabel".
    '''</summary>
    Public ReadOnly Property ManufacturerAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddressLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddress".
    '''</summary>
    Public ReadOnly Property ManufacturerAddress() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddress")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddressRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerAddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddressRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddressTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerAddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddressTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddressFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerAddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddressFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddressRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerAddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddressRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerAddressCustomValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerAddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerAddressCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountryLabel".
    '''</summary>
    Public ReadOnly Property ManufacturerCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountryLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountry".
    '''</summary>
    Public ReadOnly Property ManufacturerCountry() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountry")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountryRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerCountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountryRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountryTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerCountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountryTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountryFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerCountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountryFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountryRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerCountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountryRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ManufacturerCountryCustomValidator".
    '''</summary>
    Public ReadOnly Property ManufacturerCountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ManufacturerCountryCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephoneLabel".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephone".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephone")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephoneRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephoneTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephoneFieldValueValidator".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephoneRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "GeneralInfoTelephoneCustomValidator".
    '''</summary>
    Public ReadOnly Property GeneralInfoTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephoneLabel".
    '''</summary>
    Public ReadOnly Property EmergencyTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephone".
    '''</summary>
    Public ReadOnly Property EmergencyTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephone")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephoneRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property EmergencyTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephoneTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property EmergencyTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephoneFieldValueValidator".
    '''</summary>
    Public ReadOnly Property EmergencyTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephoneRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property EmergencyTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EmergencyTelephoneCustomValidator".
    '''</summary>
    Public ReadOnly Property EmergencyTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGELabel".
    '''</summary>
    Public ReadOnly Property CAGELabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGELabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGE".
    '''</summary>
    Public ReadOnly Property CAGE() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGE")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGERequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property CAGERequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGERequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGETextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property CAGETextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGETextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGEFieldValueValidator".
    '''</summary>
    Public ReadOnly Property CAGEFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGEFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGERecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property CAGERecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGERecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CAGECustomValidator".
    '''</summary>
    Public ReadOnly Property CAGECustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CAGECustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal2".
    '''</summary>
    Public ReadOnly Property Literal2() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal2")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerNameLabel".
    '''</summary>
    Public ReadOnly Property PreparerNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerNameLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerName".
    '''</summary>
    Public ReadOnly Property PreparerName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerName")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerNameRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property PreparerNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerNameRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerNameTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property PreparerNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerNameTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerNameFieldValueValidator".
    '''</summary>
    Public ReadOnly Property PreparerNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerNameFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerNameRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property PreparerNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerNameRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerNameCustomValidator".
    '''</summary>
    Public ReadOnly Property PreparerNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerNameCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddressLabel".
    '''</summary>
    Public ReadOnly Property PreparerAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddressLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddress".
    '''</summary>
    Public ReadOnly Property PreparerAddress() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddress")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddressRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property PreparerAddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddressRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddressTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property PreparerAddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddressTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddressFieldValueValidator".
    '''</summary>
    Public ReadOnly Property PreparerAddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddressFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddressRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property PreparerAddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddressRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerAddressCustomValidator".
    '''</summary>
    Public ReadOnly Property PreparerAddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerAddressCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephoneLabel".
    '''</summary>
    Public ReadOnly Property PreparerTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephoneLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephone".
    '''</summary>
    Public ReadOnly Property PreparerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephone")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephoneRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property PreparerTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephoneRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephoneTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property PreparerTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephoneTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephoneFieldValueValidator".
    '''</summary>
    Public ReadOnly Property PreparerTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephoneFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephoneRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property PreparerTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephoneRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PreparerTelephoneCustomValidator".
    '''</summary>
    Public ReadOnly Property PreparerTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PreparerTelephoneCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal3".
    '''</summary>
    Public ReadOnly Property Literal3() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal3")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorNameLabel".
    '''</summary>
    Public ReadOnly Property ContractorNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorNameLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorName".
    '''</summary>
    Public ReadOnly Property ContractorName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorName")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorNameRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ContractorNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorNameRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorNameTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ContractorNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorNameTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorNameFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ContractorNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorNameFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorNameRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ContractorNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorNameRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorNameCustomValidator".
    '''</summary>
    Public ReadOnly Property ContractorNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorNameCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddressLabel".
    '''</summary>
    Public ReadOnly Property ContractorAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddressLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddress".
    '''</summary>
    Public ReadOnly Property ContractorAddress() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddress")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddressRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ContractorAddressRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddressRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddressTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ContractorAddressTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddressTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddressFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ContractorAddressFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddressFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddressRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ContractorAddressRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddressRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorAddressCustomValidator".
    '''</summary>
    Public ReadOnly Property ContractorAddressCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorAddressCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephoneLabel".
    '''</summary>
    Public ReadOnly Property ContractorTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephoneLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephone".
    '''</summary>
    Public ReadOnly Property ContractorTelephone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephone")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephoneRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ContractorTelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephoneRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephoneTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ContractorTelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephoneTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephoneFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ContractorTelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephoneFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephoneRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ContractorTelephoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephoneRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ContractorTelephoneCustomValidator".
    '''</summary>
    Public ReadOnly Property ContractorTelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ContractorTelephoneCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal4".
    '''</summary>
    Public ReadOnly Property Literal4() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal4")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialSafetyDataSheetIngredientTableControl".
    '''</summary>
    Public ReadOnly Property MaterialSafetyDataSheetIngredientTableControl() As BaseClasses.Web.UI.WebControls.TableControl
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableControl")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredientsLabel".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredientsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredients".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredients() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredients")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredientsRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredientsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredientsTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredientsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredientsFieldValueValidator".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredientsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredientsRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredientsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "CompositonInfoOnIngredientsCustomValidator".
    '''</summary>
    Public ReadOnly Property CompositonInfoOnIngredientsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal5".
    '''</summary>
    Public ReadOnly Property Literal5() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal5")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentificationLabel".
    '''</summary>
    Public ReadOnly Property HazardsIdentificationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentificationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentification".
    '''</summary>
    Public ReadOnly Property HazardsIdentification() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentification")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentificationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HazardsIdentificationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentificationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentificationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HazardsIdentificationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentificationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentificationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HazardsIdentificationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentificationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentificationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HazardsIdentificationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentificationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardsIdentificationCustomValidator".
    '''</summary>
    Public ReadOnly Property HazardsIdentificationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardsIdentificationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal6".
    '''</summary>
    Public ReadOnly Property Literal6() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal6")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasuresLabel".
    '''</summary>
    Public ReadOnly Property FirstAidMeasuresLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasures".
    '''</summary>
    Public ReadOnly Property FirstAidMeasures() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasures")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasuresRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FirstAidMeasuresRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasuresTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FirstAidMeasuresTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasuresFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FirstAidMeasuresFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasuresRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FirstAidMeasuresRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FirstAidMeasuresCustomValidator".
    '''</summary>
    Public ReadOnly Property FirstAidMeasuresCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal7".
    '''</summary>
    Public ReadOnly Property Literal7() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal7")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasureLabel".
    '''</summary>
    Public ReadOnly Property FireFightingMeasureLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasureLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasure".
    '''</summary>
    Public ReadOnly Property FireFightingMeasure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasure")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasureRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FireFightingMeasureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasureRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasureTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FireFightingMeasureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasureTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasureFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FireFightingMeasureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasureFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasureRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FireFightingMeasureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasureRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingMeasureCustomValidator".
    '''</summary>
    Public ReadOnly Property FireFightingMeasureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingMeasureCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedureLabel".
    '''</summary>
    Public ReadOnly Property FireFightingProcedureLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedureLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedure".
    '''</summary>
    Public ReadOnly Property FireFightingProcedure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedure")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedureRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FireFightingProcedureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedureRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedureTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FireFightingProcedureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedureTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedureFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FireFightingProcedureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedureFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedureRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FireFightingProcedureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedureRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireFightingProcedureCustomValidator".
    '''</summary>
    Public ReadOnly Property FireFightingProcedureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireFightingProcedureCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherTypeLabel".
    '''</summary>
    Public ReadOnly Property FireExtinguisherTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherType".
    '''</summary>
    Public ReadOnly Property FireExtinguisherType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherType")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherTypeRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FireExtinguisherTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherTypeTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FireExtinguisherTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherTypeFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FireExtinguisherTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherTypeRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FireExtinguisherTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExtinguisherTypeCustomValidator".
    '''</summary>
    Public ReadOnly Property FireExtinguisherTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazardsLabel".
    '''</summary>
    Public ReadOnly Property FireExplosionHazardsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazards".
    '''</summary>
    Public ReadOnly Property FireExplosionHazards() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazards")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazardsRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FireExplosionHazardsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazardsTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FireExplosionHazardsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazardsFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FireExplosionHazardsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazardsRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FireExplosionHazardsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FireExplosionHazardsCustomValidator".
    '''</summary>
    Public ReadOnly Property FireExplosionHazardsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal8".
    '''</summary>
    Public ReadOnly Property Literal8() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal8")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasureLabel".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasureLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasure".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasure")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasureRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasureTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasureFieldValueValidator".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasureRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AccidentalReleaseMeasureCustomValidator".
    '''</summary>
    Public ReadOnly Property AccidentalReleaseMeasureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal9".
    '''</summary>
    Public ReadOnly Property Literal9() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal9")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorageLabel".
    '''</summary>
    Public ReadOnly Property HandlingandStorageLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorageLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorage".
    '''</summary>
    Public ReadOnly Property HandlingandStorage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorage")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorageRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HandlingandStorageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorageRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorageTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HandlingandStorageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorageTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorageFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HandlingandStorageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorageFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorageRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HandlingandStorageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorageRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandlingandStorageCustomValidator".
    '''</summary>
    Public ReadOnly Property HandlingandStorageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandlingandStorageCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal10".
    '''</summary>
    Public ReadOnly Property Literal10() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal10")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtectionLabel".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtection".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtection")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtectionRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtectionTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtectionFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtectionRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ExposureControlsProtectionCustomValidator".
    '''</summary>
    Public ReadOnly Property ExposureControlsProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtectionLabel".
    '''</summary>
    Public ReadOnly Property RespiratoryProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtection".
    '''</summary>
    Public ReadOnly Property RespiratoryProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtection")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtectionRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property RespiratoryProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtectionTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property RespiratoryProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtectionFieldValueValidator".
    '''</summary>
    Public ReadOnly Property RespiratoryProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtectionRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property RespiratoryProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RespiratoryProtectionCustomValidator".
    '''</summary>
    Public ReadOnly Property RespiratoryProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationLabel".
    '''</summary>
    Public ReadOnly Property VentilationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Ventilation".
    '''</summary>
    Public ReadOnly Property Ventilation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Ventilation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property VentilationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property VentilationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property VentilationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property VentilationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationCustomValidator".
    '''</summary>
    Public ReadOnly Property VentilationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationMechanicalLabel".
    '''</summary>
    Public ReadOnly Property VentilationMechanicalLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationMechanicalLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationMechanical".
    '''</summary>
    Public ReadOnly Property VentilationMechanical() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationMechanical")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationMechanicalFieldValueValidator".
    '''</summary>
    Public ReadOnly Property VentilationMechanicalFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationMechanicalFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationMechanicalRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property VentilationMechanicalRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationMechanicalRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationMechanicalCustomValidator".
    '''</summary>
    Public ReadOnly Property VentilationMechanicalCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationMechanicalCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationLocalExhaustLabel".
    '''</summary>
    Public ReadOnly Property VentilationLocalExhaustLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationLocalExhaust".
    '''</summary>
    Public ReadOnly Property VentilationLocalExhaust() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaust")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationLocalExhaustFieldValueValidator".
    '''</summary>
    Public ReadOnly Property VentilationLocalExhaustFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationLocalExhaustRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property VentilationLocalExhaustRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VentilationLocalExhaustCustomValidator".
    '''</summary>
    Public ReadOnly Property VentilationLocalExhaustCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtectionLabel".
    '''</summary>
    Public ReadOnly Property HandProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtectionLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtection".
    '''</summary>
    Public ReadOnly Property HandProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtection")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtectionRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HandProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtectionRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtectionTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HandProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtectionTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtectionFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HandProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtectionFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtectionRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HandProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtectionRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HandProtectionCustomValidator".
    '''</summary>
    Public ReadOnly Property HandProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HandProtectionCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtectionLabel".
    '''</summary>
    Public ReadOnly Property EyeProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtectionLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtection".
    '''</summary>
    Public ReadOnly Property EyeProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtection")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtectionRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property EyeProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtectionRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtectionTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property EyeProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtectionTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtectionFieldValueValidator".
    '''</summary>
    Public ReadOnly Property EyeProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtectionFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtectionRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property EyeProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtectionRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EyeProtectionCustomValidator".
    '''</summary>
    Public ReadOnly Property EyeProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EyeProtectionCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipmentLabel".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipmentLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipment".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipment")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipmentRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipmentTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipmentFieldValueValidator".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipmentRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherProtectiveEquipmentCustomValidator".
    '''</summary>
    Public ReadOnly Property OtherProtectiveEquipmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal11".
    '''</summary>
    Public ReadOnly Property Literal11() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal11")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalPropertiesLabel".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalPropertiesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalProperties".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalProperties() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalProperties")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalPropertiesRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalPropertiesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalPropertiesTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalPropertiesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalPropertiesFieldValueValidator".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalPropertiesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalPropertiesRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalPropertiesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PhysicalChemicalPropertiesCustomValidator".
    '''</summary>
    Public ReadOnly Property PhysicalChemicalPropertiesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPointLabel".
    '''</summary>
    Public ReadOnly Property MeltingPointLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPointLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPoint".
    '''</summary>
    Public ReadOnly Property MeltingPoint() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPoint")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPointRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property MeltingPointRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPointRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPointTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property MeltingPointTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPointTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPointFieldValueValidator".
    '''</summary>
    Public ReadOnly Property MeltingPointFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPointFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPointRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property MeltingPointRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPointRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MeltingPointCustomValidator".
    '''</summary>
    Public ReadOnly Property MeltingPointCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MeltingPointCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPointLabel".
    '''</summary>
    Public ReadOnly Property BoilingPointLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPointLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPoint".
    '''</summary>
    Public ReadOnly Property BoilingPoint() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPoint")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPointRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property BoilingPointRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPointRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPointTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property BoilingPointTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPointTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPointFieldValueValidator".
    '''</summary>
    Public ReadOnly Property BoilingPointFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPointFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPointRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property BoilingPointRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPointRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "BoilingPointCustomValidator".
    '''</summary>
    Public ReadOnly Property BoilingPointCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "BoilingPointCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressureLabel".
    '''</summary>
    Public ReadOnly Property VaporPressureLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressureLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressure".
    '''</summary>
    Public ReadOnly Property VaporPressure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressure")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressureRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property VaporPressureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressureRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressureTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property VaporPressureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressureTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressureFieldValueValidator".
    '''</summary>
    Public ReadOnly Property VaporPressureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressureFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressureRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property VaporPressureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressureRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporPressureCustomValidator".
    '''</summary>
    Public ReadOnly Property VaporPressureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporPressureCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensityLabel".
    '''</summary>
    Public ReadOnly Property VaporDensityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensityLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensity".
    '''</summary>
    Public ReadOnly Property VaporDensity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensity")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensityRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property VaporDensityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensityRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensityTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property VaporDensityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensityTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensityFieldValueValidator".
    '''</summary>
    Public ReadOnly Property VaporDensityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensityFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensityRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property VaporDensityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensityRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "VaporDensityCustomValidator".
    '''</summary>
    Public ReadOnly Property VaporDensityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "VaporDensityCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWaterLabel".
    '''</summary>
    Public ReadOnly Property SolubilityInWaterLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWaterLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWater".
    '''</summary>
    Public ReadOnly Property SolubilityInWater() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWater")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWaterRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property SolubilityInWaterRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWaterRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWaterTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property SolubilityInWaterTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWaterTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWaterFieldValueValidator".
    '''</summary>
    Public ReadOnly Property SolubilityInWaterFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWaterFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWaterRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property SolubilityInWaterRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWaterRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SolubilityInWaterCustomValidator".
    '''</summary>
    Public ReadOnly Property SolubilityInWaterCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SolubilityInWaterCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdorLabel".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdorLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdor".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdor")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdorRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdorTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdorFieldValueValidator".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdorRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AppearanceAndOdorCustomValidator".
    '''</summary>
    Public ReadOnly Property AppearanceAndOdorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPointLabel".
    '''</summary>
    Public ReadOnly Property FlashPointLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPointLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPoint".
    '''</summary>
    Public ReadOnly Property FlashPoint() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPoint")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPointRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property FlashPointRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPointRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPointTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property FlashPointTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPointTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPointFieldValueValidator".
    '''</summary>
    Public ReadOnly Property FlashPointFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPointFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPointRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property FlashPointRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPointRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "FlashPointCustomValidator".
    '''</summary>
    Public ReadOnly Property FlashPointCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "FlashPointCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravityLabel".
    '''</summary>
    Public ReadOnly Property SpecificGravityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravityLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravity".
    '''</summary>
    Public ReadOnly Property SpecificGravity() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravity")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravityRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property SpecificGravityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravityRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravityTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property SpecificGravityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravityTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravityFieldValueValidator".
    '''</summary>
    Public ReadOnly Property SpecificGravityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravityFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravityRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property SpecificGravityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravityRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "SpecificGravityCustomValidator".
    '''</summary>
    Public ReadOnly Property SpecificGravityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "SpecificGravityCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolumeLabel".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolumeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolume".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolume() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolume")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolumeRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolumeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolumeTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolumeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolumeFieldValueValidator".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolumeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolumeRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolumeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "PercentVolatileByVolumeCustomValidator".
    '''</summary>
    Public ReadOnly Property PercentVolatileByVolumeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRateLabel".
    '''</summary>
    Public ReadOnly Property EvaporationRateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRateLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRate".
    '''</summary>
    Public ReadOnly Property EvaporationRate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRate")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRateRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property EvaporationRateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRateRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRateTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property EvaporationRateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRateTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRateFieldValueValidator".
    '''</summary>
    Public ReadOnly Property EvaporationRateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRateFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRateRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property EvaporationRateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRateRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationRateCustomValidator".
    '''</summary>
    Public ReadOnly Property EvaporationRateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationRateCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandardLabel".
    '''</summary>
    Public ReadOnly Property EvaporationStandardLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandardLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandard".
    '''</summary>
    Public ReadOnly Property EvaporationStandard() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandard")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandardRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property EvaporationStandardRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandardRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandardTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property EvaporationStandardTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandardTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandardFieldValueValidator".
    '''</summary>
    Public ReadOnly Property EvaporationStandardFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandardFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandardRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property EvaporationStandardRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandardRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EvaporationStandardCustomValidator".
    '''</summary>
    Public ReadOnly Property EvaporationStandardCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EvaporationStandardCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperatureLabel".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperatureLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperature".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperature() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperature")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperatureRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperatureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperatureTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperatureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperatureFieldValueValidator".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperatureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperatureRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperatureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "AutoIgnitionTemperatureCustomValidator".
    '''</summary>
    Public ReadOnly Property AutoIgnitionTemperatureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAirLabel".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAirLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAir".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAir() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAir")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAirRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAirRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAirTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAirTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAirFieldValueValidator".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAirFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAirRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAirRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "LowerFlammLimitIinAirCustomValidator".
    '''</summary>
    Public ReadOnly Property LowerFlammLimitIinAirCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAirLabel".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAirLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAir".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAir() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAir")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAirRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAirRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAirTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAirTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAirFieldValueValidator".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAirFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAirRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAirRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "UpperFlammLimitIinAirCustomValidator".
    '''</summary>
    Public ReadOnly Property UpperFlammLimitIinAirCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal12".
    '''</summary>
    Public ReadOnly Property Literal12() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal12")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityDataLabel".
    '''</summary>
    Public ReadOnly Property StabilityReactivityDataLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityData".
    '''</summary>
    Public ReadOnly Property StabilityReactivityData() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityData")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityDataRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property StabilityReactivityDataRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityDataTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property StabilityReactivityDataTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityDataFieldValueValidator".
    '''</summary>
    Public ReadOnly Property StabilityReactivityDataFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityDataRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property StabilityReactivityDataRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityReactivityDataCustomValidator".
    '''</summary>
    Public ReadOnly Property StabilityReactivityDataCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityLabel".
    '''</summary>
    Public ReadOnly Property StabilityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Stability".
    '''</summary>
    Public ReadOnly Property Stability() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "Stability")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property StabilityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property StabilityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityFieldValueValidator".
    '''</summary>
    Public ReadOnly Property StabilityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property StabilityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "StabilityCustomValidator".
    '''</summary>
    Public ReadOnly Property StabilityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "StabilityCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoidLabel".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoidLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoid".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoid() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoid")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoidRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoidRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoidTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoidTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoidFieldValueValidator".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoidFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoidRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoidRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "MaterialsToAvoidCustomValidator".
    '''</summary>
    Public ReadOnly Property MaterialsToAvoidCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProductsLabel".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProductsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProducts".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProducts() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProducts")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProductsRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProductsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProductsTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProductsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProductsFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProductsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProductsRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProductsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousDecompositionProductsCustomValidator".
    '''</summary>
    Public ReadOnly Property HazardousDecompositionProductsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerizationLabel".
    '''</summary>
    Public ReadOnly Property HazardousPolymerizationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerization".
    '''</summary>
    Public ReadOnly Property HazardousPolymerization() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerization")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerizationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HazardousPolymerizationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerizationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HazardousPolymerizationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerizationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HazardousPolymerizationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerizationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HazardousPolymerizationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HazardousPolymerizationCustomValidator".
    '''</summary>
    Public ReadOnly Property HazardousPolymerizationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal13".
    '''</summary>
    Public ReadOnly Property Literal13() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal13")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformationLabel".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformation".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ToxicologicalInformationCustomValidator".
    '''</summary>
    Public ReadOnly Property ToxicologicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoidLabel".
    '''</summary>
    Public ReadOnly Property ConditionToAvoidLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoidLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoid".
    '''</summary>
    Public ReadOnly Property ConditionToAvoid() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoid")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoidRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property ConditionToAvoidRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoidRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoidTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property ConditionToAvoidTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoidTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoidFieldValueValidator".
    '''</summary>
    Public ReadOnly Property ConditionToAvoidFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoidFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoidRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property ConditionToAvoidRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoidRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "ConditionToAvoidCustomValidator".
    '''</summary>
    Public ReadOnly Property ConditionToAvoidCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "ConditionToAvoidCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal14".
    '''</summary>
    Public ReadOnly Property Literal14() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal14")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformationLabel".
    '''</summary>
    Public ReadOnly Property EcologicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformation".
    '''</summary>
    Public ReadOnly Property EcologicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property EcologicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property EcologicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property EcologicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property EcologicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "EcologicalInformationCustomValidator".
    '''</summary>
    Public ReadOnly Property EcologicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "EcologicalInformationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal15".
    '''</summary>
    Public ReadOnly Property Literal15() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal15")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderationsLabel".
    '''</summary>
    Public ReadOnly Property DisposalConsiderationsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderations".
    '''</summary>
    Public ReadOnly Property DisposalConsiderations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderations")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderationsRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property DisposalConsiderationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderationsTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property DisposalConsiderationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderationsFieldValueValidator".
    '''</summary>
    Public ReadOnly Property DisposalConsiderationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderationsRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property DisposalConsiderationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "DisposalConsiderationsCustomValidator".
    '''</summary>
    Public ReadOnly Property DisposalConsiderationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal18".
    '''</summary>
    Public ReadOnly Property Literal18() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal18")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformationLabel".
    '''</summary>
    Public ReadOnly Property TransportInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformation".
    '''</summary>
    Public ReadOnly Property TransportInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property TransportInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property TransportInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property TransportInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property TransportInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "TransportInformationCustomValidator".
    '''</summary>
    Public ReadOnly Property TransportInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "TransportInformationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal17".
    '''</summary>
    Public ReadOnly Property Literal17() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal17")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformationLabel".
    '''</summary>
    Public ReadOnly Property RegulatoryInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformation".
    '''</summary>
    Public ReadOnly Property RegulatoryInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property RegulatoryInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property RegulatoryInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property RegulatoryInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property RegulatoryInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "RegulatoryInformationCustomValidator".
    '''</summary>
    Public ReadOnly Property RegulatoryInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "RegulatoryInformationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "Literal16".
    '''</summary>
    Public ReadOnly Property Literal16() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "Literal16")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformationLabel".
    '''</summary>
    Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformation".
    '''</summary>
    Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "OtherInformationCustomValidator".
    '''</summary>
    Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformationLabel".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationLabel")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformation".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformation")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformationRequiredFieldValidator".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationRequiredFieldValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformationTextBoxMaxLengthValidator".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformationFieldValueValidator".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationFieldValueValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformationRecordControlCustomValidator".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationRecordControlCustomValidator")
        End Get
    End Property

    '''<summary>
    '''Get a reference to the control with id "HAZCOMLabelInformationCustomValidator".
    '''</summary>
    Public ReadOnly Property HAZCOMLabelInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationCustomValidator")
        End Get
    End Property

    Public Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetRecord
        Dim recordData As BaseClasses.IRecord = GetRecordData(readWrite)
        If recordData Is Nothing Then
            Return Nothing
        End If
        Return CType(recordData, MSDS.Business.MaterialSafetyDataSheetRecord)
    End Function

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

  End Class

End Namespace
