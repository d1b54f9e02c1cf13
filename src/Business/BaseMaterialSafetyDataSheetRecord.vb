#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports MSDS.Business
	
#End Region


' Generated from MaterialSafetyDataSheet

Namespace Business
  
''' <summary>
''' Typed access to one row of the material safety data sheet table. Each column has a Get...Value
''' method that returns the raw ColumnValue, a Get...FieldValue method that converts it to a .NET
''' type, and one or more Set...FieldValue overloads. The properties further down cover the same
''' columns.
''' </summary>
Public Class BaseMaterialSafetyDataSheetRecord
	Inherits PrimaryKeyRecord
	

#Region "Constructors"

	
	''' <summary>
	''' Protected, so only derived record classes can create instances. The base class receives this
	''' table's metadata, which ties each get and set below to this table's columns.
	''' </summary>
	Protected Sub New()
		' The base class receives the one shared table object rather than a new one, so every
		' instance built here works against the same column metadata. A derived class that calls
		' this constructor passes no table of its own.
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds this record from an existing PrimaryKeyRecord, paired with the same shared table
	''' object as the parameterless constructor.
	''' </summary>
	Protected Sub New(ByVal Record As PrimaryKeyRecord)
		' Record goes to the base constructor together with TableUtils, and this class never reads
		' Record itself. How the source record's values carry over into this one is therefore
		' decided entirely by PrimaryKeyRecord.
		MyBase.New(Record, TableUtils)
	End Sub
	
#End Region

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' Returns the ColumnValue as the record holds it. Use this instead of the FieldValue form when
	''' the caller needs the value before any conversion to a .NET type.
	''' </summary>
	Public Function GetProductNumberValue() As ColumnValue
		' Every Value getter calls MyBase.GetValue with a column object taken from TableUtils. The
		' FieldValue getter beside it repeats that call instead of calling this method, so a
		' change made here does not reach the converting getter, and the reverse is also true.
		Return MyBase.GetValue(TableUtils.ProductNumberColumn)
	End Function				

	''' <summary>
	''' Converts with ColumnValue.ToString, so ColumnValue decides how an unset or null column is
	''' rendered.
	''' </summary>
	Public Function GetProductNumberFieldValue() As String
' The ToString call is chained straight onto GetValue, so the string comes from whatever
' ColumnValue the base class returns for ProductNumberColumn. No trimming, padding or empty-value
' handling happens in this class.
Return MyBase.GetValue(TableUtils.ProductNumberColumn).ToString()
	End Function				

	''' <summary>
	''' The ColumnValue passes through unchanged to SetValue, with no wrapping or parsing in this
	''' class. Use this overload to write a value taken from another record's Get...Value call
	''' without converting it through a .NET type first.
	''' </summary>
	Public Sub SetProductNumberFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ProductNumberColumn)
	End Sub

	''' <summary>
	''' For text columns the string is wrapped in a ColumnValue as given, with no trimming or length
	''' check here.
	''' </summary>
	Public Sub SetProductNumberFieldValue(ByVal val As String)
		' A String argument matches this overload exactly, so it wins over the ColumnValue
		' overload. For example, SetProductNumberFieldValue("A-100") builds New
		' ColumnValue("A-100") and stores it under ProductNumberColumn with no other step.
		MyBase.SetValue(New ColumnValue(val), TableUtils.ProductNumberColumn)
	End Sub


	''' <summary>
	''' ProductName has the same four members as ProductNumber: a raw read, a text read through
	''' ToString, and writes from either a ColumnValue or a String that is wrapped as given.
	''' </summary>
	Public Function GetProductNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ProductNameColumn)
	End Function				

	''' <summary>
	''' Reads ProductNameColumn again through GetValue and renders it with ColumnValue.ToString. It
	''' does not call GetProductNameValue.
	''' </summary>
	Public Function GetProductNameFieldValue() As String
Return MyBase.GetValue(TableUtils.ProductNameColumn).ToString()
	End Function				

	Public Sub SetProductNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ProductNameColumn)
	End Sub

	''' <summary>
	''' The text is wrapped without change, so leading or trailing spaces in val are stored as they
	''' are.
	''' </summary>
	Public Sub SetProductNameFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ProductNameColumn)
	End Sub


	''' <summary>
	''' CategoryID is the first numeric column. Its raw getter returns the ColumnValue before the
	''' Int32 conversion that GetCategoryIDFieldValue applies, so a caller can inspect the stored
	''' form first.
	''' </summary>
	Public Function GetCategoryIDValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CategoryIDColumn)
	End Function				

	''' <summary>
	''' Reads the column as Integer through ToInt32. The setters below also accept Double, Decimal
	''' and Long, and whatever they store comes back through this same Int32 conversion.
	''' </summary>
	Public Function GetCategoryIDFieldValue() As Integer
Return MyBase.GetValue(TableUtils.CategoryIDColumn).ToInt32()
	End Function				

	''' <summary>
	''' This overload skips both SetString parsing and the numeric ColumnValue constructors.
	''' Whatever the given ColumnValue holds is what SetValue receives for CategoryIDColumn.
	''' </summary>
	Public Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' Numeric, date and Boolean columns hand strings to the base class's SetString, so the base
	''' class parses the text, not this class. Text columns instead wrap the string directly in a
	''' ColumnValue.
	''' </summary>
	Public Sub SetCategoryIDFieldValue(ByVal val As String)
		' For example, SetCategoryIDFieldValue("12") hands "12" and CategoryIDColumn to SetString.
		' Whether the text becomes a number, and what happens to text that does not parse, is
		' settled inside the base class and not here.
		MyBase.SetString(val, TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' With Option Strict On, an Integer argument binds to the Long overload, because Long is the
	''' narrowest widening target among Double, Decimal and Long. For example,
	''' SetCategoryIDFieldValue(5) calls the Long version, and a Single argument binds to the Double
	''' version.
	''' </summary>
	Public Sub SetCategoryIDFieldValue(ByVal val As Double)
		' The Double is wrapped with no rounding here, so SetCategoryIDFieldValue(2.5) stores a
		' ColumnValue built from 2.5. The Integer getter sees that value only after its ToInt32
		' conversion.
		MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' A Decimal argument matches this overload exactly. A ULong argument also lands here: ULong
	''' widens to Decimal and Double but not to Long, and Decimal is the narrower of those two, so
	''' it is the most specific match.
	''' </summary>
	Public Sub SetCategoryIDFieldValue(ByVal val As Decimal)
		MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' Integer, Short, Byte and UInteger arguments all bind here, because each widens to Long and
	''' Long widens to both Decimal and Double. This makes Long the most specific of the three
	''' numeric overloads for whole-number input.
	''' </summary>
	Public Sub SetCategoryIDFieldValue(ByVal val As Long)
		MyBase.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub


	''' <summary>
	''' Returns the date column as the record holds it, before ToDateTime is applied.
	''' </summary>
	Public Function GetDateofMSDSValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.DateofMSDSColumn)
	End Function				

	''' <summary>
	''' Returns System.DateTime through ToDateTime. TechnicalReviewDate follows the same pattern.
	''' </summary>
	Public Function GetDateofMSDSFieldValue() As System.DateTime
Return MyBase.GetValue(TableUtils.DateofMSDSColumn).ToDateTime()
	End Function				

	''' <summary>
	''' The ColumnValue is stored as given. No check here confirms that it holds a date, so a later
	''' call to GetDateofMSDSFieldValue depends on ToDateTime accepting whatever was stored.
	''' </summary>
	Public Sub SetDateofMSDSFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.DateofMSDSColumn)
	End Sub

	''' <summary>
	''' Like the numeric columns, string input goes to SetString, so the base class parses the date
	''' text.
	''' </summary>
	Public Sub SetDateofMSDSFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.DateofMSDSColumn)
	End Sub

	''' <summary>
	''' Wrapping a DateTime directly avoids the text route through SetString. The stored value then
	''' does not depend on how the base class reads date strings.
	''' </summary>
	Public Sub SetDateofMSDSFieldValue(ByVal val As System.DateTime)
		MyBase.SetValue(New ColumnValue(val), TableUtils.DateofMSDSColumn)
	End Sub


	''' <summary>
	''' TechnicalReviewDate is a second date column with the same read, ColumnValue, string and
	''' DateTime paths as DateofMSDS. The two columns share no state and are set independently.
	''' </summary>
	Public Function GetTechnicalReviewDateValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.TechnicalReviewDateColumn)
	End Function				

	Public Function GetTechnicalReviewDateFieldValue() As System.DateTime
Return MyBase.GetValue(TableUtils.TechnicalReviewDateColumn).ToDateTime()
	End Function				

	''' <summary>
	''' Passes the given ColumnValue to SetValue for TechnicalReviewDateColumn without any type
	''' check.
	''' </summary>
	Public Sub SetTechnicalReviewDateFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.TechnicalReviewDateColumn)
	End Sub

	''' <summary>
	''' Date text goes to SetString with TechnicalReviewDateColumn, the same route as the DateofMSDS
	''' string setter, so both date columns parse text in the same base-class code.
	''' </summary>
	Public Sub SetTechnicalReviewDateFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.TechnicalReviewDateColumn)
	End Sub

	''' <summary>
	''' A DateTime bypasses string parsing and is wrapped as is.
	''' </summary>
	Public Sub SetTechnicalReviewDateFieldValue(ByVal val As System.DateTime)
		MyBase.SetValue(New ColumnValue(val), TableUtils.TechnicalReviewDateColumn)
	End Sub


	''' <summary>
	''' Submitter is a plain text column: its reader uses ToString, and its String writer wraps the
	''' text directly rather than going through SetString.
	''' </summary>
	Public Function GetSubmitterValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.SubmitterColumn)
	End Function				

	Public Function GetSubmitterFieldValue() As String
Return MyBase.GetValue(TableUtils.SubmitterColumn).ToString()
	End Function				

	''' <summary>
	''' Stores the ColumnValue for SubmitterColumn unchanged.
	''' </summary>
	Public Sub SetSubmitterFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.SubmitterColumn)
	End Sub

	Public Sub SetSubmitterFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.SubmitterColumn)
	End Sub


	''' <summary>
	''' The whole value is a single string. Nothing here splits it into separate synonyms, so any
	''' list format lives only inside the text.
	''' </summary>
	Public Function GetTradeChemicalSynonymsValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.TradeChemicalSynonymsColumn)
	End Function				

	Public Function GetTradeChemicalSynonymsFieldValue() As String
Return MyBase.GetValue(TableUtils.TradeChemicalSynonymsColumn).ToString()
	End Function				

	Public Sub SetTradeChemicalSynonymsFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.TradeChemicalSynonymsColumn)
	End Sub

	''' <summary>
	''' Stores the string as one value for TradeChemicalSynonymsColumn, whatever separators it
	''' contains.
	''' </summary>
	Public Sub SetTradeChemicalSynonymsFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.TradeChemicalSynonymsColumn)
	End Sub


	''' <summary>
	''' Formula is held as text. No parsing or validation of its content happens in this class.
	''' </summary>
	Public Function GetFormulaValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FormulaColumn)
	End Function				

	Public Function GetFormulaFieldValue() As String
Return MyBase.GetValue(TableUtils.FormulaColumn).ToString()
	End Function				

	Public Sub SetFormulaFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FormulaColumn)
	End Sub

	Public Sub SetFormulaFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FormulaColumn)
	End Sub


	''' <summary>
	''' Text column. This class applies no format or length rule to the value before storing it.
	''' </summary>
	Public Function GetRTECSValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.RTECSColumn)
	End Function				

	Public Function GetRTECSFieldValue() As String
Return MyBase.GetValue(TableUtils.RTECSColumn).ToString()
	End Function				

	Public Sub SetRTECSFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.RTECSColumn)
	End Sub

	Public Sub SetRTECSFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.RTECSColumn)
	End Sub


	''' <summary>
	''' CASNumber is read and written as a string, so any text is accepted here. A format rule for
	''' it would have to be added in the String setter and in the CASNumber property, because both
	''' write this column.
	''' </summary>
	Public Function GetCASNumberValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CASNumberColumn)
	End Function				

	Public Function GetCASNumberFieldValue() As String
Return MyBase.GetValue(TableUtils.CASNumberColumn).ToString()
	End Function				

	Public Sub SetCASNumberFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CASNumberColumn)
	End Sub

	''' <summary>
	''' The same wrapping as every other text column: New ColumnValue(val) and SetValue, with no
	''' SetString step.
	''' </summary>
	Public Sub SetCASNumberFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.CASNumberColumn)
	End Sub


	''' <summary>
	''' Health is the first of three Short columns. This raw getter returns the value before the
	''' ToInt16 conversion done by GetHealthFieldValue.
	''' </summary>
	Public Function GetHealthValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HealthColumn)
	End Function				

	''' <summary>
	''' Health, Flammability and Reactivity are read as Short through ToInt16, while their setters
	''' also take Double, Decimal and Long. A stored value is always read back through the Int16
	''' conversion. A Short argument binds to the Long overload, the narrowest widening match.
	''' </summary>
	Public Function GetHealthFieldValue() As Short
Return MyBase.GetValue(TableUtils.HealthColumn).ToInt16()
	End Function				

	''' <summary>
	''' A ColumnValue given here reaches HealthColumn unconverted. Reading it back still passes
	''' through ToInt16.
	''' </summary>
	Public Sub SetHealthFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HealthColumn)
	End Sub

	''' <summary>
	''' String input goes to SetString, as with the other numeric columns. For example,
	''' SetHealthFieldValue("3") leaves the parsing of "3" to the base class.
	''' </summary>
	Public Sub SetHealthFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.HealthColumn)
	End Sub

	''' <summary>
	''' Nothing here limits val to the range of Short. The stored ColumnValue is built from the
	''' Double as given, and the getter must still pass it through ToInt16.
	''' </summary>
	Public Sub SetHealthFieldValue(ByVal val As Double)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HealthColumn)
	End Sub

	Public Sub SetHealthFieldValue(ByVal val As Decimal)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HealthColumn)
	End Sub

	''' <summary>
	''' For example, SetHealthFieldValue(40000L) stores a ColumnValue built from 40000 with no range
	''' check in this class. What GetHealthFieldValue then returns depends on how ToInt16 treats a
	''' value beyond the Int16 maximum of 32767.
	''' </summary>
	Public Sub SetHealthFieldValue(ByVal val As Long)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HealthColumn)
	End Sub


	''' <summary>
	''' Flammability copies the Health layout: raw read, Int16 read, and writes from ColumnValue,
	''' String, Double, Decimal and Long.
	''' </summary>
	Public Function GetFlammabilityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FlammabilityColumn)
	End Function				

	''' <summary>
	''' Converted with ToInt16, the same conversion used for Health and Reactivity.
	''' </summary>
	Public Function GetFlammabilityFieldValue() As Short
Return MyBase.GetValue(TableUtils.FlammabilityColumn).ToInt16()
	End Function				

	Public Sub SetFlammabilityFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FlammabilityColumn)
	End Sub

	''' <summary>
	''' SetString parses the text for FlammabilityColumn. This class does not.
	''' </summary>
	Public Sub SetFlammabilityFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.FlammabilityColumn)
	End Sub

	Public Sub SetFlammabilityFieldValue(ByVal val As Double)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FlammabilityColumn)
	End Sub

	Public Sub SetFlammabilityFieldValue(ByVal val As Decimal)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FlammabilityColumn)
	End Sub

	''' <summary>
	''' Whole-number arguments of Integer, Short or Byte type resolve to this Long overload, as with
	''' the other Short columns.
	''' </summary>
	Public Sub SetFlammabilityFieldValue(ByVal val As Long)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FlammabilityColumn)
	End Sub


	''' <summary>
	''' Reactivity is the third Short column and follows the Health and Flammability pattern without
	''' differences.
	''' </summary>
	Public Function GetReactivityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ReactivityColumn)
	End Function				

	Public Function GetReactivityFieldValue() As Short
Return MyBase.GetValue(TableUtils.ReactivityColumn).ToInt16()
	End Function				

	Public Sub SetReactivityFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ReactivityColumn)
	End Sub

	''' <summary>
	''' String input is handed to SetString for ReactivityColumn.
	''' </summary>
	Public Sub SetReactivityFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.ReactivityColumn)
	End Sub

	Public Sub SetReactivityFieldValue(ByVal val As Double)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ReactivityColumn)
	End Sub

	Public Sub SetReactivityFieldValue(ByVal val As Decimal)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ReactivityColumn)
	End Sub

	''' <summary>
	''' No range check against Short happens before the value is wrapped.
	''' </summary>
	Public Sub SetReactivityFieldValue(ByVal val As Long)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ReactivityColumn)
	End Sub


	''' <summary>
	''' ManufacturerName begins a run of plain text columns whose setters all wrap the string
	''' directly. None of them calls SetString.
	''' </summary>
	Public Function GetManufacturerNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ManufacturerNameColumn)
	End Function				

	Public Function GetManufacturerNameFieldValue() As String
Return MyBase.GetValue(TableUtils.ManufacturerNameColumn).ToString()
	End Function				

	Public Sub SetManufacturerNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ManufacturerNameColumn)
	End Sub

	''' <summary>
	''' Wraps the name as given, with no trimming or case change.
	''' </summary>
	Public Sub SetManufacturerNameFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ManufacturerNameColumn)
	End Sub


	''' <summary>
	''' The address is one text value; nothing here splits it into street, city or code parts.
	''' </summary>
	Public Function GetManufacturerAddressValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ManufacturerAddressColumn)
	End Function				

	Public Function GetManufacturerAddressFieldValue() As String
Return MyBase.GetValue(TableUtils.ManufacturerAddressColumn).ToString()
	End Function				

	Public Sub SetManufacturerAddressFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ManufacturerAddressColumn)
	End Sub

	Public Sub SetManufacturerAddressFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ManufacturerAddressColumn)
	End Sub


	''' <summary>
	''' Country is stored as free text. There is no lookup against a list of countries in this
	''' class.
	''' </summary>
	Public Function GetManufacturerCountryValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ManufacturerCountryColumn)
	End Function				

	Public Function GetManufacturerCountryFieldValue() As String
Return MyBase.GetValue(TableUtils.ManufacturerCountryColumn).ToString()
	End Function				

	Public Sub SetManufacturerCountryFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ManufacturerCountryColumn)
	End Sub

	Public Sub SetManufacturerCountryFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ManufacturerCountryColumn)
	End Sub


	''' <summary>
	''' Telephone columns are text, so digits, spaces and punctuation are kept exactly as passed. No
	''' number formatting is applied.
	''' </summary>
	Public Function GetGeneralInfoTelephoneValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.GeneralInfoTelephoneColumn)
	End Function				

	Public Function GetGeneralInfoTelephoneFieldValue() As String
Return MyBase.GetValue(TableUtils.GeneralInfoTelephoneColumn).ToString()
	End Function				

	Public Sub SetGeneralInfoTelephoneFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.GeneralInfoTelephoneColumn)
	End Sub

	''' <summary>
	''' Stores the telephone text for GeneralInfoTelephoneColumn unchanged.
	''' </summary>
	Public Sub SetGeneralInfoTelephoneFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.GeneralInfoTelephoneColumn)
	End Sub


	''' <summary>
	''' EmergencyTelephone uses the same text handling as GeneralInfoTelephone, but it is a separate
	''' column.
	''' </summary>
	Public Function GetEmergencyTelephoneValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.EmergencyTelephoneColumn)
	End Function				

	Public Function GetEmergencyTelephoneFieldValue() As String
Return MyBase.GetValue(TableUtils.EmergencyTelephoneColumn).ToString()
	End Function				

	Public Sub SetEmergencyTelephoneFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.EmergencyTelephoneColumn)
	End Sub

	''' <summary>
	''' The text is wrapped and stored with no format check.
	''' </summary>
	Public Sub SetEmergencyTelephoneFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.EmergencyTelephoneColumn)
	End Sub


	''' <summary>
	''' CAGE is a text column with the standard text get and set pair.
	''' </summary>
	Public Function GetCAGEValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CAGEColumn)
	End Function				

	Public Function GetCAGEFieldValue() As String
Return MyBase.GetValue(TableUtils.CAGEColumn).ToString()
	End Function				

	Public Sub SetCAGEFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CAGEColumn)
	End Sub

	''' <summary>
	''' No length or character rule is applied before the value is stored.
	''' </summary>
	Public Sub SetCAGEFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.CAGEColumn)
	End Sub


	''' <summary>
	''' The preparer's name, address and telephone are three separate text columns, each set
	''' independently. Setting one does not touch the others.
	''' </summary>
	Public Function GetPreparerNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PreparerNameColumn)
	End Function				

	Public Function GetPreparerNameFieldValue() As String
Return MyBase.GetValue(TableUtils.PreparerNameColumn).ToString()
	End Function				

	Public Sub SetPreparerNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PreparerNameColumn)
	End Sub

	Public Sub SetPreparerNameFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.PreparerNameColumn)
	End Sub


	''' <summary>
	''' Address text for the preparer, stored whole.
	''' </summary>
	Public Function GetPreparerAddressValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PreparerAddressColumn)
	End Function				

	Public Function GetPreparerAddressFieldValue() As String
Return MyBase.GetValue(TableUtils.PreparerAddressColumn).ToString()
	End Function				

	Public Sub SetPreparerAddressFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PreparerAddressColumn)
	End Sub

	Public Sub SetPreparerAddressFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.PreparerAddressColumn)
	End Sub


	''' <summary>
	''' Stored as entered, like the other telephone columns.
	''' </summary>
	Public Function GetPreparerTelephoneValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PreparerTelephoneColumn)
	End Function				

	Public Function GetPreparerTelephoneFieldValue() As String
Return MyBase.GetValue(TableUtils.PreparerTelephoneColumn).ToString()
	End Function				

	Public Sub SetPreparerTelephoneFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PreparerTelephoneColumn)
	End Sub

	Public Sub SetPreparerTelephoneFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.PreparerTelephoneColumn)
	End Sub


	''' <summary>
	''' The contractor name, address and telephone mirror the preparer columns and are likewise
	''' independent of each other.
	''' </summary>
	Public Function GetContractorNameValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ContractorNameColumn)
	End Function				

	Public Function GetContractorNameFieldValue() As String
Return MyBase.GetValue(TableUtils.ContractorNameColumn).ToString()
	End Function				

	Public Sub SetContractorNameFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ContractorNameColumn)
	End Sub

	Public Sub SetContractorNameFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ContractorNameColumn)
	End Sub


	''' <summary>
	''' One text value for the contractor's address.
	''' </summary>
	Public Function GetContractorAddressValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ContractorAddressColumn)
	End Function				

	Public Function GetContractorAddressFieldValue() As String
Return MyBase.GetValue(TableUtils.ContractorAddressColumn).ToString()
	End Function				

	Public Sub SetContractorAddressFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ContractorAddressColumn)
	End Sub

	Public Sub SetContractorAddressFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ContractorAddressColumn)
	End Sub


	''' <summary>
	''' Contractor telephone text, kept as passed.
	''' </summary>
	Public Function GetContractorTelephoneValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ContractorTelephoneColumn)
	End Function				

	Public Function GetContractorTelephoneFieldValue() As String
Return MyBase.GetValue(TableUtils.ContractorTelephoneColumn).ToString()
	End Function				

	Public Sub SetContractorTelephoneFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ContractorTelephoneColumn)
	End Sub

	Public Sub SetContractorTelephoneFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ContractorTelephoneColumn)
	End Sub


	''' <summary>
	''' The column and method names use the spelling Compositon. Both must match the spelling on
	''' TableUtils, since the methods reach the column through CompositonInfoOnIngredientsColumn.
	''' </summary>
	Public Function GetCompositonInfoOnIngredientsValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.CompositonInfoOnIngredientsColumn)
	End Function				

	Public Function GetCompositonInfoOnIngredientsFieldValue() As String
Return MyBase.GetValue(TableUtils.CompositonInfoOnIngredientsColumn).ToString()
	End Function				

	Public Sub SetCompositonInfoOnIngredientsFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.CompositonInfoOnIngredientsColumn)
	End Sub

	''' <summary>
	''' Stores the ingredient text as one string.
	''' </summary>
	Public Sub SetCompositonInfoOnIngredientsFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.CompositonInfoOnIngredientsColumn)
	End Sub


	''' <summary>
	''' HazardsIdentification starts a series of long descriptive text columns that all share the
	''' same text handling.
	''' </summary>
	Public Function GetHazardsIdentificationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HazardsIdentificationColumn)
	End Function				

	Public Function GetHazardsIdentificationFieldValue() As String
Return MyBase.GetValue(TableUtils.HazardsIdentificationColumn).ToString()
	End Function				

	Public Sub SetHazardsIdentificationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HazardsIdentificationColumn)
	End Sub

	Public Sub SetHazardsIdentificationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HazardsIdentificationColumn)
	End Sub


	''' <summary>
	''' First-aid text is read and written as a single string.
	''' </summary>
	Public Function GetFirstAidMeasuresValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FirstAidMeasuresColumn)
	End Function				

	Public Function GetFirstAidMeasuresFieldValue() As String
Return MyBase.GetValue(TableUtils.FirstAidMeasuresColumn).ToString()
	End Function				

	Public Sub SetFirstAidMeasuresFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FirstAidMeasuresColumn)
	End Sub

	Public Sub SetFirstAidMeasuresFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FirstAidMeasuresColumn)
	End Sub


	''' <summary>
	''' FireFightingMeasure and FireFightingProcedure are two distinct columns; neither setter
	''' affects the other.
	''' </summary>
	Public Function GetFireFightingMeasureValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FireFightingMeasureColumn)
	End Function				

	Public Function GetFireFightingMeasureFieldValue() As String
Return MyBase.GetValue(TableUtils.FireFightingMeasureColumn).ToString()
	End Function				

	Public Sub SetFireFightingMeasureFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FireFightingMeasureColumn)
	End Sub

	Public Sub SetFireFightingMeasureFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FireFightingMeasureColumn)
	End Sub


	''' <summary>
	''' A separate text column from FireFightingMeasure despite the similar name.
	''' </summary>
	Public Function GetFireFightingProcedureValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FireFightingProcedureColumn)
	End Function				

	Public Function GetFireFightingProcedureFieldValue() As String
Return MyBase.GetValue(TableUtils.FireFightingProcedureColumn).ToString()
	End Function				

	Public Sub SetFireFightingProcedureFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FireFightingProcedureColumn)
	End Sub

	Public Sub SetFireFightingProcedureFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FireFightingProcedureColumn)
	End Sub


	''' <summary>
	''' The extinguisher type is free text, not a value checked against a fixed set of choices.
	''' </summary>
	Public Function GetFireExtinguisherTypeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FireExtinguisherTypeColumn)
	End Function				

	Public Function GetFireExtinguisherTypeFieldValue() As String
Return MyBase.GetValue(TableUtils.FireExtinguisherTypeColumn).ToString()
	End Function				

	Public Sub SetFireExtinguisherTypeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FireExtinguisherTypeColumn)
	End Sub

	Public Sub SetFireExtinguisherTypeFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FireExtinguisherTypeColumn)
	End Sub


	''' <summary>
	''' Text column for fire and explosion hazards.
	''' </summary>
	Public Function GetFireExplosionHazardsValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FireExplosionHazardsColumn)
	End Function				

	Public Function GetFireExplosionHazardsFieldValue() As String
Return MyBase.GetValue(TableUtils.FireExplosionHazardsColumn).ToString()
	End Function				

	Public Sub SetFireExplosionHazardsFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FireExplosionHazardsColumn)
	End Sub

	Public Sub SetFireExplosionHazardsFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FireExplosionHazardsColumn)
	End Sub


	''' <summary>
	''' Text read with ToString and written by wrapping the string.
	''' </summary>
	Public Function GetAccidentalReleaseMeasureValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.AccidentalReleaseMeasureColumn)
	End Function				

	Public Function GetAccidentalReleaseMeasureFieldValue() As String
Return MyBase.GetValue(TableUtils.AccidentalReleaseMeasureColumn).ToString()
	End Function				

	Public Sub SetAccidentalReleaseMeasureFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.AccidentalReleaseMeasureColumn)
	End Sub

	Public Sub SetAccidentalReleaseMeasureFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.AccidentalReleaseMeasureColumn)
	End Sub


	''' <summary>
	''' The name is used as it stands, and the column behind it is HandlingandStorageColumn.
	''' </summary>
	Public Function GetHandlingandStorageValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HandlingandStorageColumn)
	End Function				

	Public Function GetHandlingandStorageFieldValue() As String
Return MyBase.GetValue(TableUtils.HandlingandStorageColumn).ToString()
	End Function				

	Public Sub SetHandlingandStorageFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HandlingandStorageColumn)
	End Sub

	Public Sub SetHandlingandStorageFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HandlingandStorageColumn)
	End Sub


	''' <summary>
	''' Text column, using the same text handling as the others.
	''' </summary>
	Public Function GetExposureControlsProtectionValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ExposureControlsProtectionColumn)
	End Function				

	Public Function GetExposureControlsProtectionFieldValue() As String
Return MyBase.GetValue(TableUtils.ExposureControlsProtectionColumn).ToString()
	End Function				

	Public Sub SetExposureControlsProtectionFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ExposureControlsProtectionColumn)
	End Sub

	Public Sub SetExposureControlsProtectionFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ExposureControlsProtectionColumn)
	End Sub


	''' <summary>
	''' Respiratory protection is free text.
	''' </summary>
	Public Function GetRespiratoryProtectionValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.RespiratoryProtectionColumn)
	End Function				

	Public Function GetRespiratoryProtectionFieldValue() As String
Return MyBase.GetValue(TableUtils.RespiratoryProtectionColumn).ToString()
	End Function				

	Public Sub SetRespiratoryProtectionFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.RespiratoryProtectionColumn)
	End Sub

	Public Sub SetRespiratoryProtectionFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.RespiratoryProtectionColumn)
	End Sub


	''' <summary>
	''' Ventilation is a text column, unlike the two Boolean ventilation flags that follow. A
	''' description goes here, while the flags hold true or false values.
	''' </summary>
	Public Function GetVentilationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VentilationColumn)
	End Function				

	Public Function GetVentilationFieldValue() As String
Return MyBase.GetValue(TableUtils.VentilationColumn).ToString()
	End Function				

	''' <summary>
	''' Stores the ColumnValue for the text VentilationColumn.
	''' </summary>
	Public Sub SetVentilationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VentilationColumn)
	End Sub

	Public Sub SetVentilationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.VentilationColumn)
	End Sub


	''' <summary>
	''' Raw read of the first Boolean flag, before ToBoolean is applied.
	''' </summary>
	Public Function GetVentilationMechanicalValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VentilationMechanicalColumn)
	End Function				

	''' <summary>
	''' The two ventilation flags are the only Boolean columns. Besides Boolean they accept a string
	''' through SetString, leaving the text-to-Boolean parsing to the base class.
	''' </summary>
	Public Function GetVentilationMechanicalFieldValue() As Boolean
Return MyBase.GetValue(TableUtils.VentilationMechanicalColumn).ToBoolean()
	End Function				

	''' <summary>
	''' The given ColumnValue is stored without checking that it holds a Boolean, so
	''' GetVentilationMechanicalFieldValue depends on ToBoolean accepting what was stored.
	''' </summary>
	Public Sub SetVentilationMechanicalFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VentilationMechanicalColumn)
	End Sub

	Public Sub SetVentilationMechanicalFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.VentilationMechanicalColumn)
	End Sub

	''' <summary>
	''' A Boolean argument matches this overload exactly and skips SetString, so no text parsing is
	''' involved.
	''' </summary>
	Public Sub SetVentilationMechanicalFieldValue(ByVal val As Boolean)
		MyBase.SetValue(New ColumnValue(val), TableUtils.VentilationMechanicalColumn)
	End Sub


	''' <summary>
	''' The second Boolean flag, independent of VentilationMechanical. Setting one does not change
	''' the other.
	''' </summary>
	Public Function GetVentilationLocalExhaustValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VentilationLocalExhaustColumn)
	End Function				

	''' <summary>
	''' Converted with ToBoolean, like the mechanical flag.
	''' </summary>
	Public Function GetVentilationLocalExhaustFieldValue() As Boolean
Return MyBase.GetValue(TableUtils.VentilationLocalExhaustColumn).ToBoolean()
	End Function				

	Public Sub SetVentilationLocalExhaustFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VentilationLocalExhaustColumn)
	End Sub

	''' <summary>
	''' Text such as "true" goes to SetString, and the base class decides how it maps to a Boolean.
	''' </summary>
	Public Sub SetVentilationLocalExhaustFieldValue(ByVal val As String)
		MyBase.SetString(val, TableUtils.VentilationLocalExhaustColumn)
	End Sub

	''' <summary>
	''' A Boolean is wrapped directly.
	''' </summary>
	Public Sub SetVentilationLocalExhaustFieldValue(ByVal val As Boolean)
		MyBase.SetValue(New ColumnValue(val), TableUtils.VentilationLocalExhaustColumn)
	End Sub


	''' <summary>
	''' Hand, eye and other protective equipment are three separate text columns.
	''' </summary>
	Public Function GetHandProtectionValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HandProtectionColumn)
	End Function				

	Public Function GetHandProtectionFieldValue() As String
Return MyBase.GetValue(TableUtils.HandProtectionColumn).ToString()
	End Function				

	Public Sub SetHandProtectionFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HandProtectionColumn)
	End Sub

	Public Sub SetHandProtectionFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HandProtectionColumn)
	End Sub


	''' <summary>
	''' Eye protection is free text.
	''' </summary>
	Public Function GetEyeProtectionValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.EyeProtectionColumn)
	End Function				

	Public Function GetEyeProtectionFieldValue() As String
Return MyBase.GetValue(TableUtils.EyeProtectionColumn).ToString()
	End Function				

	Public Sub SetEyeProtectionFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.EyeProtectionColumn)
	End Sub

	Public Sub SetEyeProtectionFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.EyeProtectionColumn)
	End Sub


	''' <summary>
	''' Text for any protective equipment not covered by the hand and eye columns.
	''' </summary>
	Public Function GetOtherProtectiveEquipmentValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.OtherProtectiveEquipmentColumn)
	End Function				

	Public Function GetOtherProtectiveEquipmentFieldValue() As String
Return MyBase.GetValue(TableUtils.OtherProtectiveEquipmentColumn).ToString()
	End Function				

	Public Sub SetOtherProtectiveEquipmentFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.OtherProtectiveEquipmentColumn)
	End Sub

	Public Sub SetOtherProtectiveEquipmentFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.OtherProtectiveEquipmentColumn)
	End Sub


	''' <summary>
	''' PhysicalChemicalProperties is a general text column. The individual property columns that
	''' follow are separate and are not filled from it.
	''' </summary>
	Public Function GetPhysicalChemicalPropertiesValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PhysicalChemicalPropertiesColumn)
	End Function				

	Public Function GetPhysicalChemicalPropertiesFieldValue() As String
Return MyBase.GetValue(TableUtils.PhysicalChemicalPropertiesColumn).ToString()
	End Function				

	Public Sub SetPhysicalChemicalPropertiesFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PhysicalChemicalPropertiesColumn)
	End Sub

	Public Sub SetPhysicalChemicalPropertiesFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.PhysicalChemicalPropertiesColumn)
	End Sub


	''' <summary>
	''' MeltingPoint is read with ToString and written by wrapping a string, not through SetString.
	''' A value such as "80 C" is stored as text, so units must be carried inside the string, and no
	''' numeric check or comparison happens here.
	''' </summary>
	Public Function GetMeltingPointValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.MeltingPointColumn)
	End Function				

	Public Function GetMeltingPointFieldValue() As String
Return MyBase.GetValue(TableUtils.MeltingPointColumn).ToString()
	End Function				

	Public Sub SetMeltingPointFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.MeltingPointColumn)
	End Sub

	''' <summary>
	''' Because this is a text column, SetMeltingPointFieldValue("about 80") is accepted and stored
	''' as is. No parse step rejects it.
	''' </summary>
	Public Sub SetMeltingPointFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.MeltingPointColumn)
	End Sub


	''' <summary>
	''' BoilingPoint, like MeltingPoint, is text rather than a number.
	''' </summary>
	Public Function GetBoilingPointValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.BoilingPointColumn)
	End Function				

	Public Function GetBoilingPointFieldValue() As String
Return MyBase.GetValue(TableUtils.BoilingPointColumn).ToString()
	End Function				

	Public Sub SetBoilingPointFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.BoilingPointColumn)
	End Sub

	Public Sub SetBoilingPointFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.BoilingPointColumn)
	End Sub


	''' <summary>
	''' Vapor pressure is kept as a string, so any unit notation stays in the text.
	''' </summary>
	Public Function GetVaporPressureValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VaporPressureColumn)
	End Function				

	Public Function GetVaporPressureFieldValue() As String
Return MyBase.GetValue(TableUtils.VaporPressureColumn).ToString()
	End Function				

	Public Sub SetVaporPressureFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VaporPressureColumn)
	End Sub

	Public Sub SetVaporPressureFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.VaporPressureColumn)
	End Sub


	''' <summary>
	''' Vapor density is text, with no numeric conversion.
	''' </summary>
	Public Function GetVaporDensityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.VaporDensityColumn)
	End Function				

	Public Function GetVaporDensityFieldValue() As String
Return MyBase.GetValue(TableUtils.VaporDensityColumn).ToString()
	End Function				

	Public Sub SetVaporDensityFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.VaporDensityColumn)
	End Sub

	Public Sub SetVaporDensityFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.VaporDensityColumn)
	End Sub


	''' <summary>
	''' Solubility is free text.
	''' </summary>
	Public Function GetSolubilityInWaterValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.SolubilityInWaterColumn)
	End Function				

	Public Function GetSolubilityInWaterFieldValue() As String
Return MyBase.GetValue(TableUtils.SolubilityInWaterColumn).ToString()
	End Function				

	Public Sub SetSolubilityInWaterFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.SolubilityInWaterColumn)
	End Sub

	Public Sub SetSolubilityInWaterFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.SolubilityInWaterColumn)
	End Sub


	''' <summary>
	''' Appearance and odor are one text value.
	''' </summary>
	Public Function GetAppearanceAndOdorValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.AppearanceAndOdorColumn)
	End Function				

	Public Function GetAppearanceAndOdorFieldValue() As String
Return MyBase.GetValue(TableUtils.AppearanceAndOdorColumn).ToString()
	End Function				

	Public Sub SetAppearanceAndOdorFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.AppearanceAndOdorColumn)
	End Sub

	Public Sub SetAppearanceAndOdorFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.AppearanceAndOdorColumn)
	End Sub


	''' <summary>
	''' FlashPoint is text, even though the Short columns Health, Flammability and Reactivity use
	''' numeric setters. No numeric parsing happens for it.
	''' </summary>
	Public Function GetFlashPointValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.FlashPointColumn)
	End Function				

	Public Function GetFlashPointFieldValue() As String
Return MyBase.GetValue(TableUtils.FlashPointColumn).ToString()
	End Function				

	Public Sub SetFlashPointFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.FlashPointColumn)
	End Sub

	''' <summary>
	''' The flash point text is wrapped as given.
	''' </summary>
	Public Sub SetFlashPointFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.FlashPointColumn)
	End Sub


	''' <summary>
	''' Specific gravity is a string, so a value like "1.05" is not converted to a number here.
	''' </summary>
	Public Function GetSpecificGravityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.SpecificGravityColumn)
	End Function				

	Public Function GetSpecificGravityFieldValue() As String
Return MyBase.GetValue(TableUtils.SpecificGravityColumn).ToString()
	End Function				

	Public Sub SetSpecificGravityFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.SpecificGravityColumn)
	End Sub

	Public Sub SetSpecificGravityFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.SpecificGravityColumn)
	End Sub


	''' <summary>
	''' Stored as text, so a percent sign or range can appear inside the value.
	''' </summary>
	Public Function GetPercentVolatileByVolumeValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.PercentVolatileByVolumeColumn)
	End Function				

	Public Function GetPercentVolatileByVolumeFieldValue() As String
Return MyBase.GetValue(TableUtils.PercentVolatileByVolumeColumn).ToString()
	End Function				

	Public Sub SetPercentVolatileByVolumeFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.PercentVolatileByVolumeColumn)
	End Sub

	Public Sub SetPercentVolatileByVolumeFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.PercentVolatileByVolumeColumn)
	End Sub


	''' <summary>
	''' Evaporation rate is text. EvaporationStandard is a separate column that is not linked to it
	''' in this class.
	''' </summary>
	Public Function GetEvaporationRateValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.EvaporationRateColumn)
	End Function				

	Public Function GetEvaporationRateFieldValue() As String
Return MyBase.GetValue(TableUtils.EvaporationRateColumn).ToString()
	End Function				

	Public Sub SetEvaporationRateFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.EvaporationRateColumn)
	End Sub

	Public Sub SetEvaporationRateFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.EvaporationRateColumn)
	End Sub


	''' <summary>
	''' A separate text column. Setting EvaporationRate does not fill it.
	''' </summary>
	Public Function GetEvaporationStandardValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.EvaporationStandardColumn)
	End Function				

	Public Function GetEvaporationStandardFieldValue() As String
Return MyBase.GetValue(TableUtils.EvaporationStandardColumn).ToString()
	End Function				

	Public Sub SetEvaporationStandardFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.EvaporationStandardColumn)
	End Sub

	Public Sub SetEvaporationStandardFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.EvaporationStandardColumn)
	End Sub


	''' <summary>
	''' Auto-ignition temperature is held as text with any units inside it.
	''' </summary>
	Public Function GetAutoIgnitionTemperatureValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.AutoIgnitionTemperatureColumn)
	End Function				

	Public Function GetAutoIgnitionTemperatureFieldValue() As String
Return MyBase.GetValue(TableUtils.AutoIgnitionTemperatureColumn).ToString()
	End Function				

	Public Sub SetAutoIgnitionTemperatureFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.AutoIgnitionTemperatureColumn)
	End Sub

	Public Sub SetAutoIgnitionTemperatureFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.AutoIgnitionTemperatureColumn)
	End Sub


	''' <summary>
	''' The name is used as it stands. The value is text, so a limit such as "1.2%" is stored
	''' without parsing.
	''' </summary>
	Public Function GetLowerFlammLimitIinAirValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.LowerFlammLimitIinAirColumn)
	End Function				

	Public Function GetLowerFlammLimitIinAirFieldValue() As String
Return MyBase.GetValue(TableUtils.LowerFlammLimitIinAirColumn).ToString()
	End Function				

	Public Sub SetLowerFlammLimitIinAirFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.LowerFlammLimitIinAirColumn)
	End Sub

	Public Sub SetLowerFlammLimitIinAirFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.LowerFlammLimitIinAirColumn)
	End Sub


	''' <summary>
	''' Text, like the lower limit. No check here compares the upper and lower values.
	''' </summary>
	Public Function GetUpperFlammLimitIinAirValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.UpperFlammLimitIinAirColumn)
	End Function				

	Public Function GetUpperFlammLimitIinAirFieldValue() As String
Return MyBase.GetValue(TableUtils.UpperFlammLimitIinAirColumn).ToString()
	End Function				

	Public Sub SetUpperFlammLimitIinAirFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.UpperFlammLimitIinAirColumn)
	End Sub

	Public Sub SetUpperFlammLimitIinAirFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.UpperFlammLimitIinAirColumn)
	End Sub


	''' <summary>
	''' StabilityReactivityData and Stability are distinct text columns.
	''' </summary>
	Public Function GetStabilityReactivityDataValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.StabilityReactivityDataColumn)
	End Function				

	Public Function GetStabilityReactivityDataFieldValue() As String
Return MyBase.GetValue(TableUtils.StabilityReactivityDataColumn).ToString()
	End Function				

	Public Sub SetStabilityReactivityDataFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.StabilityReactivityDataColumn)
	End Sub

	Public Sub SetStabilityReactivityDataFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.StabilityReactivityDataColumn)
	End Sub


	''' <summary>
	''' A separate text column from StabilityReactivityData.
	''' </summary>
	Public Function GetStabilityValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.StabilityColumn)
	End Function				

	Public Function GetStabilityFieldValue() As String
Return MyBase.GetValue(TableUtils.StabilityColumn).ToString()
	End Function				

	Public Sub SetStabilityFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.StabilityColumn)
	End Sub

	Public Sub SetStabilityFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.StabilityColumn)
	End Sub


	''' <summary>
	''' Free text listing materials to avoid, stored as one string.
	''' </summary>
	Public Function GetMaterialsToAvoidValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.MaterialsToAvoidColumn)
	End Function				

	Public Function GetMaterialsToAvoidFieldValue() As String
Return MyBase.GetValue(TableUtils.MaterialsToAvoidColumn).ToString()
	End Function				

	Public Sub SetMaterialsToAvoidFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.MaterialsToAvoidColumn)
	End Sub

	Public Sub SetMaterialsToAvoidFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.MaterialsToAvoidColumn)
	End Sub


	''' <summary>
	''' Decomposition products are held as one text value.
	''' </summary>
	Public Function GetHazardousDecompositionProductsValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HazardousDecompositionProductsColumn)
	End Function				

	Public Function GetHazardousDecompositionProductsFieldValue() As String
Return MyBase.GetValue(TableUtils.HazardousDecompositionProductsColumn).ToString()
	End Function				

	Public Sub SetHazardousDecompositionProductsFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HazardousDecompositionProductsColumn)
	End Sub

	Public Sub SetHazardousDecompositionProductsFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HazardousDecompositionProductsColumn)
	End Sub


	''' <summary>
	''' Hazardous polymerization is free text, not a Boolean flag.
	''' </summary>
	Public Function GetHazardousPolymerizationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HazardousPolymerizationColumn)
	End Function				

	Public Function GetHazardousPolymerizationFieldValue() As String
Return MyBase.GetValue(TableUtils.HazardousPolymerizationColumn).ToString()
	End Function				

	Public Sub SetHazardousPolymerizationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HazardousPolymerizationColumn)
	End Sub

	Public Sub SetHazardousPolymerizationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HazardousPolymerizationColumn)
	End Sub


	''' <summary>
	''' Toxicological information is stored as one string.
	''' </summary>
	Public Function GetToxicologicalInformationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ToxicologicalInformationColumn)
	End Function				

	Public Function GetToxicologicalInformationFieldValue() As String
Return MyBase.GetValue(TableUtils.ToxicologicalInformationColumn).ToString()
	End Function				

	Public Sub SetToxicologicalInformationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ToxicologicalInformationColumn)
	End Sub

	Public Sub SetToxicologicalInformationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ToxicologicalInformationColumn)
	End Sub


	''' <summary>
	''' Conditions to avoid are free text.
	''' </summary>
	Public Function GetConditionToAvoidValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.ConditionToAvoidColumn)
	End Function				

	Public Function GetConditionToAvoidFieldValue() As String
Return MyBase.GetValue(TableUtils.ConditionToAvoidColumn).ToString()
	End Function				

	Public Sub SetConditionToAvoidFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.ConditionToAvoidColumn)
	End Sub

	Public Sub SetConditionToAvoidFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.ConditionToAvoidColumn)
	End Sub


	''' <summary>
	''' Ecological information is text.
	''' </summary>
	Public Function GetEcologicalInformationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.EcologicalInformationColumn)
	End Function				

	Public Function GetEcologicalInformationFieldValue() As String
Return MyBase.GetValue(TableUtils.EcologicalInformationColumn).ToString()
	End Function				

	Public Sub SetEcologicalInformationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.EcologicalInformationColumn)
	End Sub

	Public Sub SetEcologicalInformationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.EcologicalInformationColumn)
	End Sub


	''' <summary>
	''' Disposal considerations are text.
	''' </summary>
	Public Function GetDisposalConsiderationsValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.DisposalConsiderationsColumn)
	End Function				

	Public Function GetDisposalConsiderationsFieldValue() As String
Return MyBase.GetValue(TableUtils.DisposalConsiderationsColumn).ToString()
	End Function				

	Public Sub SetDisposalConsiderationsFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.DisposalConsiderationsColumn)
	End Sub

	Public Sub SetDisposalConsiderationsFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.DisposalConsiderationsColumn)
	End Sub


	''' <summary>
	''' Transport information is text.
	''' </summary>
	Public Function GetTransportInformationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.TransportInformationColumn)
	End Function				

	Public Function GetTransportInformationFieldValue() As String
Return MyBase.GetValue(TableUtils.TransportInformationColumn).ToString()
	End Function				

	Public Sub SetTransportInformationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.TransportInformationColumn)
	End Sub

	Public Sub SetTransportInformationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.TransportInformationColumn)
	End Sub


	''' <summary>
	''' Regulatory information is text.
	''' </summary>
	Public Function GetRegulatoryInformationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.RegulatoryInformationColumn)
	End Function				

	Public Function GetRegulatoryInformationFieldValue() As String
Return MyBase.GetValue(TableUtils.RegulatoryInformationColumn).ToString()
	End Function				

	Public Sub SetRegulatoryInformationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.RegulatoryInformationColumn)
	End Sub

	Public Sub SetRegulatoryInformationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.RegulatoryInformationColumn)
	End Sub


	''' <summary>
	''' A general text column for any remaining information.
	''' </summary>
	Public Function GetOtherInformationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.OtherInformationColumn)
	End Function				

	Public Function GetOtherInformationFieldValue() As String
Return MyBase.GetValue(TableUtils.OtherInformationColumn).ToString()
	End Function				

	Public Sub SetOtherInformationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.OtherInformationColumn)
	End Sub

	Public Sub SetOtherInformationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.OtherInformationColumn)
	End Sub


	''' <summary>
	''' HAZCOMLabelInformation is the last column with Get and Set methods. It uses the plain text
	''' pattern.
	''' </summary>
	Public Function GetHAZCOMLabelInformationValue() As ColumnValue
		Return MyBase.GetValue(TableUtils.HAZCOMLabelInformationColumn)
	End Function				

	Public Function GetHAZCOMLabelInformationFieldValue() As String
Return MyBase.GetValue(TableUtils.HAZCOMLabelInformationColumn).ToString()
	End Function				

	Public Sub SetHAZCOMLabelInformationFieldValue(ByVal val As ColumnValue)
		MyBase.SetValue(val, TableUtils.HAZCOMLabelInformationColumn)
	End Sub

	''' <summary>
	''' Wrapped and stored like every other text value.
	''' </summary>
	Public Sub SetHAZCOMLabelInformationFieldValue(ByVal val As String)
		MyBase.SetValue(New ColumnValue(val), TableUtils.HAZCOMLabelInformationColumn)
	End Sub

				
#End Region			

#Region "Convenience methods to get field names"

	''' <summary>
	''' Despite the region name, these properties get and set values, not names. Each one writes the
	''' same table column as the matching Set...FieldValue method above, so a value set through one
	''' path is read back through the other.
	''' </summary>
	Public Property ProductNumber() As String
		Get 
				' Each read calls GetValue again. Nothing is cached in this class, so a value
				' changed through SetProductNumberFieldValue shows up on the next read of this
				' property.
				Return MyBase.GetValue(TableUtils.ProductNumberColumn).ToString()
		End Get
		Set(ByVal Value As String)
			' Builds the same New ColumnValue(Value) that SetProductNumberFieldValue(String)
			' builds, so both write paths store identical forms.
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ProductNumberColumn)
		End Set
	End Property
		
	''' <summary>
	''' Shares ProductNameColumn with the ProductName get and set methods above.
	''' </summary>
	Public Property ProductName() As String
		Get 
				Return MyBase.GetValue(TableUtils.ProductNameColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ProductNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' Unlike SetCategoryIDFieldValue, this setter takes only Integer, so reads and writes through
	''' the property use the same type.
	''' </summary>
	Public Property CategoryID() As Integer
		Get 
				' The same ToInt32 read as GetCategoryIDFieldValue.
				Return MyBase.GetValue(TableUtils.CategoryIDColumn).ToInt32()
		End Get
		Set(ByVal Value As Integer)
			' This uses the Integer ColumnValue constructor, which no Set...FieldValue method
			' uses; those pass Double, Decimal, Long or String. The stored ColumnValue can
			' therefore be built from a different .NET type depending on which path wrote it.
			MyBase.SetValue(New ColumnValue(Value), TableUtils.CategoryIDColumn)
		End Set
	End Property
		
	''' <summary>
	''' The property takes System.DateTime only. Text dates must go through
	''' SetDateofMSDSFieldValue(String).
	''' </summary>
	Public Property DateofMSDS() As System.DateTime
		Get 
				' The same ToDateTime read as GetDateofMSDSFieldValue.
				Return MyBase.GetValue(TableUtils.DateofMSDSColumn).ToDateTime()
		End Get
		Set(ByVal Value As System.DateTime)
			' A DateTime is wrapped directly, matching the DateTime overload of
			' SetDateofMSDSFieldValue.
			MyBase.SetValue(New ColumnValue(Value), TableUtils.DateofMSDSColumn)
		End Set
	End Property
		
	''' <summary>
	''' TechnicalReviewDate as a property accepts DateTime only. For text, use
	''' SetTechnicalReviewDateFieldValue(String), which routes through SetString.
	''' </summary>
	Public Property TechnicalReviewDate() As System.DateTime
		Get 
				Return MyBase.GetValue(TableUtils.TechnicalReviewDateColumn).ToDateTime()
		End Get
		Set(ByVal Value As System.DateTime)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.TechnicalReviewDateColumn)
		End Set
	End Property
		
	''' <summary>
	''' Reads and writes the same SubmitterColumn as the Submitter methods.
	''' </summary>
	Public Property Submitter() As String
		Get 
				Return MyBase.GetValue(TableUtils.SubmitterColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.SubmitterColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text property; the value is stored whole.
	''' </summary>
	Public Property TradeChemicalSynonyms() As String
		Get 
				Return MyBase.GetValue(TableUtils.TradeChemicalSynonymsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.TradeChemicalSynonymsColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text property over FormulaColumn.
	''' </summary>
	Public Property Formula() As String
		Get 
				Return MyBase.GetValue(TableUtils.FormulaColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FormulaColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text property over RTECSColumn.
	''' </summary>
	Public Property RTECS() As String
		Get 
				Return MyBase.GetValue(TableUtils.RTECSColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.RTECSColumn)
		End Set
	End Property
		
	''' <summary>
	''' String in and out, with no format check, the same as SetCASNumberFieldValue(String).
	''' </summary>
	Public Property CASNumber() As String
		Get 
				Return MyBase.GetValue(TableUtils.CASNumberColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.CASNumberColumn)
		End Set
	End Property
		
	''' <summary>
	''' Typed as Short in both directions. Option Strict On rejects implicit narrowing, so callers
	''' must convert a wider value before assigning it.
	''' </summary>
	Public Property Health() As Short
		Get 
				' The same ToInt16 conversion as GetHealthFieldValue.
				Return MyBase.GetValue(TableUtils.HealthColumn).ToInt16()
		End Get
		Set(ByVal Value As Short)
			' This wraps a Short, while the Long overload of SetHealthFieldValue wraps a Long. For
			' example, Health = 3 and SetHealthFieldValue(3) pass different .NET types to the
			' ColumnValue constructor, although both read back through ToInt16.
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HealthColumn)
		End Set
	End Property
		
	''' <summary>
	''' Short property over FlammabilityColumn, built the same way as Health.
	''' </summary>
	Public Property Flammability() As Short
		Get 
				Return MyBase.GetValue(TableUtils.FlammabilityColumn).ToInt16()
		End Get
		Set(ByVal Value As Short)
			' Wraps the Short directly; no range check is needed because Short already bounds the
			' value.
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FlammabilityColumn)
		End Set
	End Property
		
	''' <summary>
	''' Short property over ReactivityColumn.
	''' </summary>
	Public Property Reactivity() As Short
		Get 
				Return MyBase.GetValue(TableUtils.ReactivityColumn).ToInt16()
		End Get
		Set(ByVal Value As Short)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ReactivityColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text property over ManufacturerNameColumn.
	''' </summary>
	Public Property ManufacturerName() As String
		Get 
				Return MyBase.GetValue(TableUtils.ManufacturerNameColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ManufacturerNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' Address as one string.
	''' </summary>
	Public Property ManufacturerAddress() As String
		Get 
				Return MyBase.GetValue(TableUtils.ManufacturerAddressColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ManufacturerAddressColumn)
		End Set
	End Property
		
	''' <summary>
	''' Country as free text.
	''' </summary>
	Public Property ManufacturerCountry() As String
		Get 
				Return MyBase.GetValue(TableUtils.ManufacturerCountryColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ManufacturerCountryColumn)
		End Set
	End Property
		
	''' <summary>
	''' Telephone text, kept as passed.
	''' </summary>
	Public Property GeneralInfoTelephone() As String
		Get 
				Return MyBase.GetValue(TableUtils.GeneralInfoTelephoneColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.GeneralInfoTelephoneColumn)
		End Set
	End Property
		
	''' <summary>
	''' Emergency telephone text, separate from GeneralInfoTelephone.
	''' </summary>
	Public Property EmergencyTelephone() As String
		Get 
				Return MyBase.GetValue(TableUtils.EmergencyTelephoneColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.EmergencyTelephoneColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text property over CAGEColumn.
	''' </summary>
	Public Property CAGE() As String
		Get 
				Return MyBase.GetValue(TableUtils.CAGEColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.CAGEColumn)
		End Set
	End Property
		
	''' <summary>
	''' Preparer name as text.
	''' </summary>
	Public Property PreparerName() As String
		Get 
				Return MyBase.GetValue(TableUtils.PreparerNameColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.PreparerNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' Preparer address as text.
	''' </summary>
	Public Property PreparerAddress() As String
		Get 
				Return MyBase.GetValue(TableUtils.PreparerAddressColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.PreparerAddressColumn)
		End Set
	End Property
		
	''' <summary>
	''' Preparer telephone as text.
	''' </summary>
	Public Property PreparerTelephone() As String
		Get 
				Return MyBase.GetValue(TableUtils.PreparerTelephoneColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.PreparerTelephoneColumn)
		End Set
	End Property
		
	''' <summary>
	''' Contractor name as text.
	''' </summary>
	Public Property ContractorName() As String
		Get 
				Return MyBase.GetValue(TableUtils.ContractorNameColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ContractorNameColumn)
		End Set
	End Property
		
	''' <summary>
	''' Contractor address as text.
	''' </summary>
	Public Property ContractorAddress() As String
		Get 
				Return MyBase.GetValue(TableUtils.ContractorAddressColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ContractorAddressColumn)
		End Set
	End Property
		
	''' <summary>
	''' Contractor telephone as text.
	''' </summary>
	Public Property ContractorTelephone() As String
		Get 
				Return MyBase.GetValue(TableUtils.ContractorTelephoneColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ContractorTelephoneColumn)
		End Set
	End Property
		
	''' <summary>
	''' The property name keeps the Compositon spelling used by its column.
	''' </summary>
	Public Property CompositonInfoOnIngredients() As String
		Get 
				Return MyBase.GetValue(TableUtils.CompositonInfoOnIngredientsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.CompositonInfoOnIngredientsColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text property; the value is stored whole.
	''' </summary>
	Public Property HazardsIdentification() As String
		Get 
				Return MyBase.GetValue(TableUtils.HazardsIdentificationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HazardsIdentificationColumn)
		End Set
	End Property
		
	''' <summary>
	''' First-aid text.
	''' </summary>
	Public Property FirstAidMeasures() As String
		Get 
				Return MyBase.GetValue(TableUtils.FirstAidMeasuresColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FirstAidMeasuresColumn)
		End Set
	End Property
		
	''' <summary>
	''' Separate from FireFightingProcedure.
	''' </summary>
	Public Property FireFightingMeasure() As String
		Get 
				Return MyBase.GetValue(TableUtils.FireFightingMeasureColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FireFightingMeasureColumn)
		End Set
	End Property
		
	''' <summary>
	''' Separate from FireFightingMeasure.
	''' </summary>
	Public Property FireFightingProcedure() As String
		Get 
				Return MyBase.GetValue(TableUtils.FireFightingProcedureColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FireFightingProcedureColumn)
		End Set
	End Property
		
	''' <summary>
	''' Free-text extinguisher type.
	''' </summary>
	Public Property FireExtinguisherType() As String
		Get 
				Return MyBase.GetValue(TableUtils.FireExtinguisherTypeColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FireExtinguisherTypeColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over FireExplosionHazardsColumn.
	''' </summary>
	Public Property FireExplosionHazards() As String
		Get 
				Return MyBase.GetValue(TableUtils.FireExplosionHazardsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FireExplosionHazardsColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over AccidentalReleaseMeasureColumn.
	''' </summary>
	Public Property AccidentalReleaseMeasure() As String
		Get 
				Return MyBase.GetValue(TableUtils.AccidentalReleaseMeasureColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.AccidentalReleaseMeasureColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over HandlingandStorageColumn.
	''' </summary>
	Public Property HandlingandStorage() As String
		Get 
				Return MyBase.GetValue(TableUtils.HandlingandStorageColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HandlingandStorageColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over ExposureControlsProtectionColumn.
	''' </summary>
	Public Property ExposureControlsProtection() As String
		Get 
				Return MyBase.GetValue(TableUtils.ExposureControlsProtectionColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ExposureControlsProtectionColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over RespiratoryProtectionColumn.
	''' </summary>
	Public Property RespiratoryProtection() As String
		Get 
				Return MyBase.GetValue(TableUtils.RespiratoryProtectionColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.RespiratoryProtectionColumn)
		End Set
	End Property
		
	''' <summary>
	''' A String property, unlike the Boolean ventilation properties below it.
	''' </summary>
	Public Property Ventilation() As String
		Get 
				Return MyBase.GetValue(TableUtils.VentilationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.VentilationColumn)
		End Set
	End Property
		
	''' <summary>
	''' Boolean in both directions. For string input, use the
	''' SetVentilationMechanicalFieldValue(String) overload.
	''' </summary>
	Public Property VentilationMechanical() As Boolean
		Get 
				' The same ToBoolean read as GetVentilationMechanicalFieldValue.
				Return MyBase.GetValue(TableUtils.VentilationMechanicalColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.VentilationMechanicalColumn)
		End Set
	End Property
		
	''' <summary>
	''' A Boolean property over the local-exhaust flag, independent of VentilationMechanical.
	''' </summary>
	Public Property VentilationLocalExhaust() As Boolean
		Get 
				Return MyBase.GetValue(TableUtils.VentilationLocalExhaustColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			' Wraps the Boolean directly, so no string parsing is involved.
			MyBase.SetValue(New ColumnValue(Value), TableUtils.VentilationLocalExhaustColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over HandProtectionColumn.
	''' </summary>
	Public Property HandProtection() As String
		Get 
				Return MyBase.GetValue(TableUtils.HandProtectionColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HandProtectionColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over EyeProtectionColumn.
	''' </summary>
	Public Property EyeProtection() As String
		Get 
				Return MyBase.GetValue(TableUtils.EyeProtectionColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.EyeProtectionColumn)
		End Set
	End Property
		
	''' <summary>
	''' Text over OtherProtectiveEquipmentColumn.
	''' </summary>
	Public Property OtherProtectiveEquipment() As String
		Get 
				Return MyBase.GetValue(TableUtils.OtherProtectiveEquipmentColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.OtherProtectiveEquipmentColumn)
		End Set
	End Property
		
	''' <summary>
	''' General physical and chemical text. The individual property columns are set separately.
	''' </summary>
	Public Property PhysicalChemicalProperties() As String
		Get 
				Return MyBase.GetValue(TableUtils.PhysicalChemicalPropertiesColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.PhysicalChemicalPropertiesColumn)
		End Set
	End Property
		
	''' <summary>
	''' Even though it holds a temperature, this property is a String, so any units remain part of
	''' the text.
	''' </summary>
	Public Property MeltingPoint() As String
		Get 
				Return MyBase.GetValue(TableUtils.MeltingPointColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.MeltingPointColumn)
		End Set
	End Property
		
	''' <summary>
	''' Boiling point as text.
	''' </summary>
	Public Property BoilingPoint() As String
		Get 
				Return MyBase.GetValue(TableUtils.BoilingPointColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.BoilingPointColumn)
		End Set
	End Property
		
	''' <summary>
	''' Vapor pressure as text.
	''' </summary>
	Public Property VaporPressure() As String
		Get 
				Return MyBase.GetValue(TableUtils.VaporPressureColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.VaporPressureColumn)
		End Set
	End Property
		
	''' <summary>
	''' Vapor density as text.
	''' </summary>
	Public Property VaporDensity() As String
		Get 
				Return MyBase.GetValue(TableUtils.VaporDensityColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.VaporDensityColumn)
		End Set
	End Property
		
	''' <summary>
	''' Solubility as text.
	''' </summary>
	Public Property SolubilityInWater() As String
		Get 
				Return MyBase.GetValue(TableUtils.SolubilityInWaterColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.SolubilityInWaterColumn)
		End Set
	End Property
		
	''' <summary>
	''' Appearance and odor as text.
	''' </summary>
	Public Property AppearanceAndOdor() As String
		Get 
				Return MyBase.GetValue(TableUtils.AppearanceAndOdorColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.AppearanceAndOdorColumn)
		End Set
	End Property
		
	''' <summary>
	''' Flash point as a string, not a number.
	''' </summary>
	Public Property FlashPoint() As String
		Get 
				Return MyBase.GetValue(TableUtils.FlashPointColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.FlashPointColumn)
		End Set
	End Property
		
	''' <summary>
	''' Specific gravity as a string, with no numeric conversion.
	''' </summary>
	Public Property SpecificGravity() As String
		Get 
				Return MyBase.GetValue(TableUtils.SpecificGravityColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.SpecificGravityColumn)
		End Set
	End Property
		
	''' <summary>
	''' Percent volatile as text.
	''' </summary>
	Public Property PercentVolatileByVolume() As String
		Get 
				Return MyBase.GetValue(TableUtils.PercentVolatileByVolumeColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.PercentVolatileByVolumeColumn)
		End Set
	End Property
		
	''' <summary>
	''' Evaporation rate as text.
	''' </summary>
	Public Property EvaporationRate() As String
		Get 
				Return MyBase.GetValue(TableUtils.EvaporationRateColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.EvaporationRateColumn)
		End Set
	End Property
		
	''' <summary>
	''' Evaporation standard as text.
	''' </summary>
	Public Property EvaporationStandard() As String
		Get 
				Return MyBase.GetValue(TableUtils.EvaporationStandardColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.EvaporationStandardColumn)
		End Set
	End Property
		
	''' <summary>
	''' Auto-ignition temperature as text.
	''' </summary>
	Public Property AutoIgnitionTemperature() As String
		Get 
				Return MyBase.GetValue(TableUtils.AutoIgnitionTemperatureColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.AutoIgnitionTemperatureColumn)
		End Set
	End Property
		
	''' <summary>
	''' Lower limit text; nothing here compares it with UpperFlammLimitIinAir.
	''' </summary>
	Public Property LowerFlammLimitIinAir() As String
		Get 
				Return MyBase.GetValue(TableUtils.LowerFlammLimitIinAirColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.LowerFlammLimitIinAirColumn)
		End Set
	End Property
		
	''' <summary>
	''' Upper limit text.
	''' </summary>
	Public Property UpperFlammLimitIinAir() As String
		Get 
				Return MyBase.GetValue(TableUtils.UpperFlammLimitIinAirColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.UpperFlammLimitIinAirColumn)
		End Set
	End Property
		
	''' <summary>
	''' Separate from the Stability property.
	''' </summary>
	Public Property StabilityReactivityData() As String
		Get 
				Return MyBase.GetValue(TableUtils.StabilityReactivityDataColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.StabilityReactivityDataColumn)
		End Set
	End Property
		
	''' <summary>
	''' Separate from StabilityReactivityData.
	''' </summary>
	Public Property Stability() As String
		Get 
				Return MyBase.GetValue(TableUtils.StabilityColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.StabilityColumn)
		End Set
	End Property
		
	''' <summary>
	''' Materials-to-avoid text.
	''' </summary>
	Public Property MaterialsToAvoid() As String
		Get 
				Return MyBase.GetValue(TableUtils.MaterialsToAvoidColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.MaterialsToAvoidColumn)
		End Set
	End Property
		
	''' <summary>
	''' Decomposition products text.
	''' </summary>
	Public Property HazardousDecompositionProducts() As String
		Get 
				Return MyBase.GetValue(TableUtils.HazardousDecompositionProductsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HazardousDecompositionProductsColumn)
		End Set
	End Property
		
	''' <summary>
	''' Polymerization text, not a flag.
	''' </summary>
	Public Property HazardousPolymerization() As String
		Get 
				Return MyBase.GetValue(TableUtils.HazardousPolymerizationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HazardousPolymerizationColumn)
		End Set
	End Property
		
	''' <summary>
	''' Toxicological text.
	''' </summary>
	Public Property ToxicologicalInformation() As String
		Get 
				Return MyBase.GetValue(TableUtils.ToxicologicalInformationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ToxicologicalInformationColumn)
		End Set
	End Property
		
	''' <summary>
	''' Conditions-to-avoid text.
	''' </summary>
	Public Property ConditionToAvoid() As String
		Get 
				Return MyBase.GetValue(TableUtils.ConditionToAvoidColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.ConditionToAvoidColumn)
		End Set
	End Property
		
	''' <summary>
	''' Ecological text.
	''' </summary>
	Public Property EcologicalInformation() As String
		Get 
				Return MyBase.GetValue(TableUtils.EcologicalInformationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.EcologicalInformationColumn)
		End Set
	End Property
		
	''' <summary>
	''' Disposal text.
	''' </summary>
	Public Property DisposalConsiderations() As String
		Get 
				Return MyBase.GetValue(TableUtils.DisposalConsiderationsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.DisposalConsiderationsColumn)
		End Set
	End Property
		
	''' <summary>
	''' Transport text.
	''' </summary>
	Public Property TransportInformation() As String
		Get 
				Return MyBase.GetValue(TableUtils.TransportInformationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.TransportInformationColumn)
		End Set
	End Property
		
	''' <summary>
	''' Regulatory text.
	''' </summary>
	Public Property RegulatoryInformation() As String
		Get 
				Return MyBase.GetValue(TableUtils.RegulatoryInformationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.RegulatoryInformationColumn)
		End Set
	End Property
		
	''' <summary>
	''' Other-information text.
	''' </summary>
	Public Property OtherInformation() As String
		Get 
				Return MyBase.GetValue(TableUtils.OtherInformationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			MyBase.SetValue(New ColumnValue(Value), TableUtils.OtherInformationColumn)
		End Set
	End Property
		
	''' <summary>
	''' The last property. It shares HAZCOMLabelInformationColumn with the HAZCOMLabelInformation
	''' get and set methods.
	''' </summary>
	Public Property HAZCOMLabelInformation() As String
		Get 
				Return MyBase.GetValue(TableUtils.HAZCOMLabelInformationColumn).ToString()
		End Get
		Set(ByVal Value As String)
			' Wraps the string as given, the same as SetHAZCOMLabelInformationFieldValue(String).
			MyBase.SetValue(New ColumnValue(Value), TableUtils.HAZCOMLabelInformationColumn)
		End Set
	End Property
		
#End Region			

#Region "Class Member Declarations"
	''' <summary>
	''' Shared field initializers run before any instance constructor, so TableUtils is already set
	''' when the constructors above pass it to the base class. Every record of this class shares
	''' this one table object, and every column lookup below goes through it.
	''' </summary>
	Public Shared ReadOnly TableUtils As MaterialSafetyDataSheetTable = MaterialSafetyDataSheetTable.Instance
#End Region

End Class
End Namespace
