' Gives one ingredient row of a safety data sheet table typed read and write access, and every
' accessor delegates to the base record's GetValue or SetValue for a column looked up on the
' shared table object. Each column has a getter for the raw ColumnValue, a converted getter,
' setters that take a ColumnValue or a plain value, and a property. All of these reach the same
' stored value, so mixing them on one record stays consistent. Text columns are converted with
' ToString and the two flag columns with ToBoolean. The serializable subclass adds only a public
' parameterless constructor over the protected base.
Namespace Business


#Region " MaterialSafetyDataSheetIngredientRecord Class "

Public Class BaseMaterialSafetyDataSheetIngredientRecord
	Inherits BaseClasses.Data.PrimaryKeyRecord

#Region " Shared Members "

	''' <summary>
	''' Shared by all instances and set once from the table's Instance; every accessor below gets
	''' its column object from here, and both constructors pass it to the base so that the record is
	''' tied to this table.
	''' </summary>
	Public Shared ReadOnly TableUtils As MaterialSafetyDataSheetIngredientTable = MaterialSafetyDataSheetIngredientTable.Instance


#End Region

	''' <summary>
	''' Protected so that only subclasses can build records; the public subclass exposes only this
	''' form, which creates a record bound to TableUtils.
	''' </summary>
	Protected Sub New()
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds a record from another PrimaryKeyRecord plus this table; the base constructor decides
	''' what is taken from the source record.
	''' </summary>
	Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub


#Region " Convenience methods to get/set values of fields "


	''' <summary>
	''' Returns the column value itself rather than its text, for callers that need more than the
	''' string form.
	''' </summary>
	Public Function GetProductNumberValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.ProductNumberColumn)
	End Function

	''' <summary>
	''' Converts through ColumnValue.ToString, so the text depends on that conversion and not on the
	''' stored type.
	''' </summary>
	Public Function GetProductNumberFieldValue() As String
		Return GetValue(TableUtils.ProductNumberColumn).ToString()
	End Function

	Public Sub SetProductNumberFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.ProductNumberColumn)
	End Sub
	
	''' <summary>
	''' Wraps the text in a new ColumnValue before storing it; the other text columns below follow
	''' the same two-overload pattern.
	''' </summary>
	Public Sub SetProductNumberFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductNumberColumn)
	End Sub
	
	Public Function GetIngredientCASNoValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.IngredientCASNoColumn)
	End Function

	Public Function GetIngredientCASNoFieldValue() As String
		Return GetValue(TableUtils.IngredientCASNoColumn).ToString()
	End Function

	Public Sub SetIngredientCASNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.IngredientCASNoColumn)
	End Sub
	
	Public Sub SetIngredientCASNoFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientCASNoColumn)
	End Sub
	
	Public Function GetIngredientNameValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.IngredientNameColumn)
	End Function

	Public Function GetIngredientNameFieldValue() As String
		Return GetValue(TableUtils.IngredientNameColumn).ToString()
	End Function

	Public Sub SetIngredientNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.IngredientNameColumn)
	End Sub
	
	Public Sub SetIngredientNameFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientNameColumn)
	End Sub
	
	''' <summary>
	''' Percent is kept as text: both the getter and the setter go through strings, so any numeric
	''' check or parsing is left to the caller.
	''' </summary>
	Public Function GetIngredientPercentValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.IngredientPercentColumn)
	End Function

	Public Function GetIngredientPercentFieldValue() As String
		Return GetValue(TableUtils.IngredientPercentColumn).ToString()
	End Function

	Public Sub SetIngredientPercentFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.IngredientPercentColumn)
	End Sub
	
	Public Sub SetIngredientPercentFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientPercentColumn)
	End Sub
	
	Public Function GetOSHAPELValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.OSHAPELColumn)
	End Function

	Public Function GetOSHAPELFieldValue() As String
		Return GetValue(TableUtils.OSHAPELColumn).ToString()
	End Function

	Public Sub SetOSHAPELFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.OSHAPELColumn)
	End Sub
	
	Public Sub SetOSHAPELFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OSHAPELColumn)
	End Sub
	
	Public Function GetACGIHTLVValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.ACGIHTLVColumn)
	End Function

	Public Function GetACGIHTLVFieldValue() As String
		Return GetValue(TableUtils.ACGIHTLVColumn).ToString()
	End Function

	Public Sub SetACGIHTLVFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.ACGIHTLVColumn)
	End Sub
	
	Public Sub SetACGIHTLVFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ACGIHTLVColumn)
	End Sub
	
	Public Function GetIngredientDimValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.IngredientDimColumn)
	End Function

	Public Function GetIngredientDimFieldValue() As String
		Return GetValue(TableUtils.IngredientDimColumn).ToString()
	End Function

	Public Sub SetIngredientDimFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.IngredientDimColumn)
	End Sub
	
	Public Sub SetIngredientDimFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientDimColumn)
	End Sub
	
	Public Function GetSara313Value() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.Sara313Column)
	End Function

	''' <summary>
	''' This flag column is read with ToBoolean rather than ToString, so callers get a Boolean
	''' instead of text.
	''' </summary>
	Public Function GetSara313FieldValue() As Boolean
		Return GetValue(TableUtils.Sara313Column).ToBoolean()
	End Function

	Public Sub SetSara313FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.Sara313Column)
	End Sub
	
	''' <summary>
	''' Unlike the text columns, this string overload passes the raw text to SetString instead of
	''' wrapping it, which leaves its conversion to the base class.
	''' </summary>
	Public Sub SetSara313FieldValue(ByVal val As String)
		SetString(val, TableUtils.Sara313Column)
	End Sub
	
	''' <summary>
	''' A Boolean is wrapped in a ColumnValue directly, which is the same path the Sara313 property
	''' setter takes.
	''' </summary>
	Public Sub SetSara313FieldValue(ByVal val As Boolean)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Sara313Column)
	End Sub
	
	''' <summary>
	''' Stored as text, like the separate OSHA and ACGIH columns above; nothing here ties their
	''' values together.
	''' </summary>
	Public Function GetExposureLimitsValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.ExposureLimitsColumn)
	End Function

	Public Function GetExposureLimitsFieldValue() As String
		Return GetValue(TableUtils.ExposureLimitsColumn).ToString()
	End Function

	Public Sub SetExposureLimitsFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.ExposureLimitsColumn)
	End Sub
	
	Public Sub SetExposureLimitsFieldValue(ByVal val As String)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ExposureLimitsColumn)
	End Sub
	
	Public Function GetOzoneDepletingChemicalValue() As BaseClasses.Data.ColumnValue
		Return GetValue(TableUtils.OzoneDepletingChemicalColumn)
	End Function

	Public Function GetOzoneDepletingChemicalFieldValue() As Boolean
		Return GetValue(TableUtils.OzoneDepletingChemicalColumn).ToBoolean()
	End Function

	Public Sub SetOzoneDepletingChemicalFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		SetValue(val, TableUtils.OzoneDepletingChemicalColumn)
	End Sub
	
	''' <summary>
	''' Same split as Sara313: text goes through SetString, while a ColumnValue or a Boolean goes
	''' through SetValue.
	''' </summary>
	Public Sub SetOzoneDepletingChemicalFieldValue(ByVal val As String)
		SetString(val, TableUtils.OzoneDepletingChemicalColumn)
	End Sub
	
	Public Sub SetOzoneDepletingChemicalFieldValue(ByVal val As Boolean)
		SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OzoneDepletingChemicalColumn)
	End Sub
	
#End Region


#Region " Convenience methods to get field names "

	''' <summary>
	''' Despite the region name, these properties get and set the column values themselves with the
	''' same calls as the methods above, so a value set through one path is read back by the other.
	''' </summary>
	Public Property ProductNumber() As String
		Get
			Return GetValue(TableUtils.ProductNumberColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ProductNumberColumn)
		End Set
	End Property
	
	Public Property IngredientCASNo() As String
		Get
			Return GetValue(TableUtils.IngredientCASNoColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientCASNoColumn)
		End Set
	End Property
	
	Public Property IngredientName() As String
		Get
			Return GetValue(TableUtils.IngredientNameColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientNameColumn)
		End Set
	End Property
	
	Public Property IngredientPercent() As String
		Get
			Return GetValue(TableUtils.IngredientPercentColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientPercentColumn)
		End Set
	End Property
	
	Public Property OSHAPEL() As String
		Get
			Return GetValue(TableUtils.OSHAPELColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OSHAPELColumn)
		End Set
	End Property
	
	Public Property ACGIHTLV() As String
		Get
			Return GetValue(TableUtils.ACGIHTLVColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ACGIHTLVColumn)
		End Set
	End Property
	
	Public Property IngredientDim() As String
		Get
			Return GetValue(TableUtils.IngredientDimColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.IngredientDimColumn)
		End Set
	End Property
	
	''' <summary>
	''' Typed as Boolean, so unlike the Set methods this property offers no string or ColumnValue
	''' path.
	''' </summary>
	Public Property Sara313() As Boolean
		Get
			Return GetValue(TableUtils.Sara313Column).ToBoolean()
		End Get
		Set(ByVal val As Boolean)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.Sara313Column)
		End Set
	End Property
	
	Public Property ExposureLimits() As String
		Get
			Return GetValue(TableUtils.ExposureLimitsColumn).ToString()
		End Get
		Set(ByVal val As String)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.ExposureLimitsColumn)
		End Set
	End Property
	
	''' <summary>
	''' Read and written as a Boolean, matching the Sara313 property.
	''' </summary>
	Public Property OzoneDepletingChemical() As Boolean
		Get
			Return GetValue(TableUtils.OzoneDepletingChemicalColumn).ToBoolean()
		End Get
		Set(ByVal val As Boolean)
			SetValue(New BaseClasses.Data.ColumnValue(val), TableUtils.OzoneDepletingChemicalColumn)
		End Set
	End Property
	
#End Region

End Class

#End Region ' MaterialSafetyDataSheetIngredientRecord Class

#Region " MaterialSafetyDataSheetIngredientRecord Class "

''' <summary>
''' Adds no members beyond a public parameterless constructor, which makes the protected base
''' constructor reachable from outside.
''' </summary>
<System.Serializable()> _
Public Class MaterialSafetyDataSheetIngredientRecord
	Inherits BaseMaterialSafetyDataSheetIngredientRecord

	Public Sub New()
		MyBase.New()
	End Sub

End Class

#End Region ' MaterialSafetyDataSheetIngredientRecord Class

End Namespace
