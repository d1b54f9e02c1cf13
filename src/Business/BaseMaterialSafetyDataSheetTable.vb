Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


Namespace Business

''' <summary>
''' The generated superclass for the <see cref="MaterialSafetyDataSheetTable"></see> class.
'''
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class,
''' use <see cref="MaterialSafetyDataSheetTable.Instance"></see>.
''' </remarks>
''' <seealso cref="MaterialSafetyDataSheetTable"></seealso>

<System.Serializable()> Public Class BaseMaterialSafetyDataSheetTable
	Inherits PrimaryKeyTable
	
	''' <summary>
	''' This holds the definition XML, read once per instance by a field initializer. VB runs field
	''' initializers after MyBase.New and before the rest of the constructor, so the string is
	''' already set when Initialize runs.
	''' </summary>
	Private ReadOnly TableDefinitionString As String = MaterialSafetyDataSheetDefinition.GetXMLString()
	
	
#Region "Constructor"
	
	'
	' Protected constructor to prevent any object instantiation of this class.  This table is a "singleton" and
	' the Instance property (defined in the subclass but initialized in this class) should be used instead.
	'
	Protected Sub New()
		' MyBase.New must be the first statement, so PrimaryKeyTable is set up before Initialize
		' assigns TableDefinition, ConnectionName and DataAdapter.
		MyBase.New()
		' Initialize is overridable and is called from the constructor. An override in a subclass
		' therefore runs before that subclass's own field initializers and constructor body, and
		' it must not depend on either of them.
		Initialize()
	End Sub
	
	''' <summary>
	''' Builds the table metadata in a fixed order: the XML definition, then the TableDefinition it
	''' fills, then the connection name, then the data adapter that uses that name. Each step reads
	''' what the step before it set, so the statements cannot be reordered.
	''' </summary>
	Protected Overridable Sub Initialize()
		
		' All column and connection metadata come from this one string. The column order it
		' defines is what the index-based column properties rely on.
		Dim definition As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
		' A new TableDefinition is assigned on every call, so running Initialize again discards
		' the definition this instance held before.
		Me.TableDefinition = New TableDefinition()
		' CreateQualifiedName joins its arguments as "MSDS.Business.MaterialSafetyDataSheetTable,
		' App_Code", an assembly-qualified type name. Renaming the subclass or moving it out of
		' App_Code requires changing this string.
		Me.TableDefinition.TableClassName =  System.Reflection.Assembly.CreateQualifiedName("App_Code", "MSDS.Business.MaterialSafetyDataSheetTable")
		
		
	
		' The column properties below index into what this call puts into TableDefinition. It must
		' follow the creation of TableDefinition and the setting of its class name, and it must
		' run before any column property is read.
		definition.InitializeTableDefinition(Me.TableDefinition)
		' This is read from the same definition. The adapter created below receives it, so it has
		' to be set first.
		Me.ConnectionName = definition.GetConnectionName()
		' This name has the same form: "MSDS.Business.MaterialSafetyDataSheetRecord, App_Code". It
		' must name the record class that the shared methods below cast their results to.
		Me.RecordClassName =System.Reflection.Assembly.CreateQualifiedName("App_Code", "MSDS.Business.MaterialSafetyDataSheetRecord")

		' This value matches the assembly name used in the two qualified type names above, so the
		' three must be changed together.
		Me.ApplicationName = "App_Code"
		
		' Each table instance gets its own adapter, created only after the connection name is
		' known.
		Me.DataAdapter = New MSDS.Data.MaterialSafetyDataSheetSqlTable()
		' The cast throws InvalidCastException unless the adapter class derives from
		' MicrosoftDynamicSQLAdapter. The connection name must already have been read from the
		' definition, a few lines above.
		CType(Me.DataAdapter, SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
		' This is done last because the adapter's metadata exists only once the adapter has been
		' created above.
		Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
		
	End Sub
	
#End Region
	
#Region "Column Properties"
	
	
	'
	' This property provides direct access to the column object that represents the ProductNumber column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ProductNumberColumn() as StringColumn
		get
			' Columns are found by position, not by name, so index 0 must be ProductNumber in the
			' definition XML. If a column moves in the XML, this cast throws InvalidCastException
			' when the type differs. When the type happens to match, it silently returns the wrong
			' column. The same rule holds for every column property below.
			return CType(Me.TableDefinition.ColumnList(0), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ProductNumberName() as String 
	
		get
			' This is a Shared property, but it still reads the column through
			' MaterialSafetyDataSheetTable.Instance, so it needs that instance to be available.
			' Every Name property below follows the same pattern.
			return MaterialSafetyDataSheetTable.Instance.ProductNumberColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ProductName column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ProductNameColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(1), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ProductNameName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ProductNameColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the CategoryID column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property CategoryIDColumn() as NumberColumn
		get
			' Index 2 is the first non-string column, a NumberColumn, although NewRecord takes its
			' value as a string.
			return CType(Me.TableDefinition.ColumnList(2), NumberColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property CategoryIDName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.CategoryIDColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the DateofMSDS column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property DateofMSDSColumn() as DateColumn
		get
			' Indices 3 and 4 are the only DateColumn entries. NewRecord passes these as strings
			' too.
			return CType(Me.TableDefinition.ColumnList(3), DateColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property DateofMSDSName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.DateofMSDSColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the TechnicalReviewDate column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property TechnicalReviewDateColumn() as DateColumn
		get
			return CType(Me.TableDefinition.ColumnList(4), DateColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property TechnicalReviewDateName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.TechnicalReviewDateColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Submitter column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property SubmitterColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(5), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property SubmitterName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.SubmitterColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the TradeChemicalSynonyms column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property TradeChemicalSynonymsColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(6), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property TradeChemicalSynonymsName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.TradeChemicalSynonymsColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Formula column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FormulaColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(7), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FormulaName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FormulaColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the RTECS column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property RTECSColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(8), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property RTECSName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.RTECSColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the CASNumber column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property CASNumberColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(9), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property CASNumberName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.CASNumberColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Health column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HealthColumn() as NumberColumn
		get
			' Indices 10 to 12 (Health, Flammability, Reactivity) are NumberColumn entries, like
			' CategoryID at index 2.
			return CType(Me.TableDefinition.ColumnList(10), NumberColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HealthName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HealthColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Flammability column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FlammabilityColumn() as NumberColumn
		get
			return CType(Me.TableDefinition.ColumnList(11), NumberColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FlammabilityName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FlammabilityColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Reactivity column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ReactivityColumn() as NumberColumn
		get
			return CType(Me.TableDefinition.ColumnList(12), NumberColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ReactivityName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ReactivityColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ManufacturerName column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ManufacturerNameColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(13), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ManufacturerNameName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ManufacturerNameColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ManufacturerAddress column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ManufacturerAddressColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(14), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ManufacturerAddressName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ManufacturerAddressColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ManufacturerCountry column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ManufacturerCountryColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(15), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ManufacturerCountryName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ManufacturerCountryColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the GeneralInfoTelephone column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property GeneralInfoTelephoneColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(16), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property GeneralInfoTelephoneName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.GeneralInfoTelephoneColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the EmergencyTelephone column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property EmergencyTelephoneColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(17), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property EmergencyTelephoneName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.EmergencyTelephoneColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the CAGE column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property CAGEColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(18), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property CAGEName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.CAGEColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the PreparerName column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property PreparerNameColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(19), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property PreparerNameName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.PreparerNameColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the PreparerAddress column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property PreparerAddressColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(20), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property PreparerAddressName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.PreparerAddressColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the PreparerTelephone column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property PreparerTelephoneColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(21), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property PreparerTelephoneName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.PreparerTelephoneColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ContractorName column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ContractorNameColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(22), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ContractorNameName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ContractorNameColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ContractorAddress column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ContractorAddressColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(23), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ContractorAddressName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ContractorAddressColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ContractorTelephone column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ContractorTelephoneColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(24), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ContractorTelephoneName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ContractorTelephoneColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the CompositonInfoOnIngredients column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property CompositonInfoOnIngredientsColumn() as ClobColumn
		get
			' Index 25 is the first ClobColumn. Clob columns are scattered among the string
			' columns at 25 to 28, 32 to 34, 42, 57, 62, 64, 65 and 67 to 69. When the definition
			' changes, check the type as well as the position.
			return CType(Me.TableDefinition.ColumnList(25), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property CompositonInfoOnIngredientsName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.CompositonInfoOnIngredientsColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the HazardsIdentification column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HazardsIdentificationColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(26), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HazardsIdentificationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HazardsIdentificationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the FirstAidMeasures column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FirstAidMeasuresColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(27), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FirstAidMeasuresName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FirstAidMeasuresColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the FireFightingMeasure column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FireFightingMeasureColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(28), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FireFightingMeasureName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FireFightingMeasureColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the FireFightingProcedure column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FireFightingProcedureColumn() as StringColumn
		get
			' FireFightingProcedure at index 29 is a StringColumn, although the
			' FireFightingMeasure column before it is a ClobColumn.
			return CType(Me.TableDefinition.ColumnList(29), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FireFightingProcedureName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FireFightingProcedureColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the FireExtinguisherType column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FireExtinguisherTypeColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(30), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FireExtinguisherTypeName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FireExtinguisherTypeColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the FireExplosionHazards column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FireExplosionHazardsColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(31), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FireExplosionHazardsName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FireExplosionHazardsColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the AccidentalReleaseMeasure column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property AccidentalReleaseMeasureColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(32), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property AccidentalReleaseMeasureName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.AccidentalReleaseMeasureColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the HandlingandStorage column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HandlingandStorageColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(33), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HandlingandStorageName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HandlingandStorageColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ExposureControlsProtection column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ExposureControlsProtectionColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(34), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ExposureControlsProtectionName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ExposureControlsProtectionColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the RespiratoryProtection column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property RespiratoryProtectionColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(35), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property RespiratoryProtectionName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.RespiratoryProtectionColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Ventilation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property VentilationColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(36), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property VentilationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.VentilationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the VentilationMechanical column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property VentilationMechanicalColumn() as BooleanColumn
		get
			' Indices 37 and 38 are the only BooleanColumn entries. NewRecord sets them from
			' strings like every other column.
			return CType(Me.TableDefinition.ColumnList(37), BooleanColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property VentilationMechanicalName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.VentilationMechanicalColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the VentilationLocalExhaust column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property VentilationLocalExhaustColumn() as BooleanColumn
		get
			return CType(Me.TableDefinition.ColumnList(38), BooleanColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property VentilationLocalExhaustName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.VentilationLocalExhaustColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the HandProtection column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HandProtectionColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(39), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HandProtectionName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HandProtectionColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the EyeProtection column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property EyeProtectionColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(40), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property EyeProtectionName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.EyeProtectionColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the OtherProtectiveEquipment column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property OtherProtectiveEquipmentColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(41), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property OtherProtectiveEquipmentName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.OtherProtectiveEquipmentColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the PhysicalChemicalProperties column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property PhysicalChemicalPropertiesColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(42), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property PhysicalChemicalPropertiesName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.PhysicalChemicalPropertiesColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the MeltingPoint column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property MeltingPointColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(43), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property MeltingPointName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.MeltingPointColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the BoilingPoint column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property BoilingPointColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(44), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property BoilingPointName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.BoilingPointColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the VaporPressure column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property VaporPressureColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(45), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property VaporPressureName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.VaporPressureColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the VaporDensity column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property VaporDensityColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(46), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property VaporDensityName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.VaporDensityColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the SolubilityInWater column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property SolubilityInWaterColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(47), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property SolubilityInWaterName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.SolubilityInWaterColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the AppearanceAndOdor column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property AppearanceAndOdorColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(48), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property AppearanceAndOdorName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.AppearanceAndOdorColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the FlashPoint column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property FlashPointColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(49), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property FlashPointName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.FlashPointColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the SpecificGravity column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property SpecificGravityColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(50), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property SpecificGravityName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.SpecificGravityColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the PercentVolatileByVolume column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property PercentVolatileByVolumeColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(51), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property PercentVolatileByVolumeName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.PercentVolatileByVolumeColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the EvaporationRate column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property EvaporationRateColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(52), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property EvaporationRateName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.EvaporationRateColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the EvaporationStandard column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property EvaporationStandardColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(53), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property EvaporationStandardName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.EvaporationStandardColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the AutoIgnitionTemperature column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property AutoIgnitionTemperatureColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(54), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property AutoIgnitionTemperatureName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.AutoIgnitionTemperatureColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the LowerFlammLimitIinAir column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property LowerFlammLimitIinAirColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(55), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property LowerFlammLimitIinAirName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.LowerFlammLimitIinAirColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the UpperFlammLimitIinAir column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property UpperFlammLimitIinAirColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(56), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property UpperFlammLimitIinAirName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.UpperFlammLimitIinAirColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the StabilityReactivityData column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property StabilityReactivityDataColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(57), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property StabilityReactivityDataName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.StabilityReactivityDataColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the Stability column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property StabilityColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(58), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property StabilityName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.StabilityColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the MaterialsToAvoid column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property MaterialsToAvoidColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(59), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property MaterialsToAvoidName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.MaterialsToAvoidColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the HazardousDecompositionProducts column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HazardousDecompositionProductsColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(60), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HazardousDecompositionProductsName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HazardousDecompositionProductsColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the HazardousPolymerization column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HazardousPolymerizationColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(61), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HazardousPolymerizationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HazardousPolymerizationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ToxicologicalInformation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ToxicologicalInformationColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(62), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ToxicologicalInformationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ToxicologicalInformationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the ConditionToAvoid column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property ConditionToAvoidColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(63), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property ConditionToAvoidName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.ConditionToAvoidColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the EcologicalInformation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property EcologicalInformationColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(64), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property EcologicalInformationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.EcologicalInformationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the DisposalConsiderations column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property DisposalConsiderationsColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(65), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property DisposalConsiderationsName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.DisposalConsiderationsColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the TransportInformation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property TransportInformationColumn() as StringColumn
		get
			return CType(Me.TableDefinition.ColumnList(66), StringColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property TransportInformationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.TransportInformationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the RegulatoryInformation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property RegulatoryInformationColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(67), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property RegulatoryInformationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.RegulatoryInformationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the OtherInformation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property OtherInformationColumn() as ClobColumn
		get
			return CType(Me.TableDefinition.ColumnList(68), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property OtherInformationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.OtherInformationColumn.UniqueName
		end get
		
	End Property

	'
	' This property provides direct access to the column object that represents the HAZCOMLabelInformation column in the
	' MaterialSafetyDataSheet table.  You may work with this column object directly
	' if desired.
	'
	 Public ReadOnly Property HAZCOMLabelInformationColumn() as ClobColumn
		get
			' Index 69 is the last of the 70 columns. NewRecord sets all 70 in index order, ending
			' with this one.
			return CType(Me.TableDefinition.ColumnList(69), ClobColumn)
		end get
	End Property
	
	'
	' This helper property provides an easy way to access the column name and do things like
	' generate sql statements using the column name but with the table prefix like this:
	' MyTable.SOMEColumn.Name
	'
	Public  Shared ReadOnly Property HAZCOMLabelInformationName() as String 
	
		get
			return MaterialSafetyDataSheetTable.Instance.HAZCOMLabelInformationColumn.UniqueName
		end get
		
	End Property

#End Region

#Region "Shared Methods"

	''' <summary>
	''' Shadows hides every inherited GetRecord overload by name, so a base overload that is not
	''' restated in this class cannot be reached through this type. When GetRecordData returns
	''' Nothing, CType yields Nothing. A record of another class throws InvalidCastException.
	''' </summary>
	Public Shadows Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As MSDS.Business.MaterialSafetyDataSheetRecord
	
		return CType(MyBase.GetRecordData(id, bMutable), MSDS.Business.MaterialSafetyDataSheetRecord)
		
	End Function
	
	''' <summary>
	''' Same as the String overload, for a KeyValue id. bMutable is passed through to GetRecordData
	''' unchanged.
	''' </summary>
	Public Shadows Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean)  As MSDS.Business.MaterialSafetyDataSheetRecord
	
		return CType(MyBase.GetRecordData(id, bMutable), MSDS.Business.MaterialSafetyDataSheetRecord)
		
	End Function
	
	
	''' <summary>
	''' All 70 values are strings and are passed by position, so two swapped arguments still
	''' compile. The parameter order follows the column indices 0 to 69. Number, date, boolean and
	''' clob columns also take their value as text here.
	''' </summary>
	Public Function NewRecord(ByVal ProductNumberValue As String, ByVal ProductNameValue As String, ByVal CategoryIDValue As String, ByVal DateofMSDSValue As String, ByVal TechnicalReviewDateValue As String, ByVal SubmitterValue As String, ByVal TradeChemicalSynonymsValue As String, ByVal FormulaValue As String, ByVal RTECSValue As String, ByVal CASNumberValue As String, ByVal HealthValue As String, ByVal FlammabilityValue As String, ByVal ReactivityValue As String, ByVal ManufacturerNameValue As String, ByVal ManufacturerAddressValue As String, ByVal ManufacturerCountryValue As String, ByVal GeneralInfoTelephoneValue As String, ByVal EmergencyTelephoneValue As String, ByVal CAGEValue As String, ByVal PreparerNameValue As String, ByVal PreparerAddressValue As String, ByVal PreparerTelephoneValue As String, ByVal ContractorNameValue As String, ByVal ContractorAddressValue As String, ByVal ContractorTelephoneValue As String, ByVal CompositonInfoOnIngredientsValue As String, ByVal HazardsIdentificationValue As String, ByVal FirstAidMeasuresValue As String, ByVal FireFightingMeasureValue As String, ByVal FireFightingProcedureValue As String, ByVal FireExtinguisherTypeValue As String, ByVal FireExplosionHazardsValue As String, ByVal AccidentalReleaseMeasureValue As String, ByVal HandlingandStorageValue As String, ByVal ExposureControlsProtectionValue As String, ByVal RespiratoryProtectionValue As String, ByVal VentilationValue As String, ByVal VentilationMechanicalValue As String, ByVal VentilationLocalExhaustValue As String, ByVal HandProtectionValue As String, ByVal EyeProtectionValue As String, ByVal OtherProtectiveEquipmentValue As String, ByVal PhysicalChemicalPropertiesValue As String, ByVal MeltingPointValue As String, ByVal BoilingPointValue As String, ByVal VaporPressureValue As String, ByVal VaporDensityValue As String, ByVal SolubilityInWaterValue As String, ByVal AppearanceAndOdorValue As String, ByVal FlashPointValue As String, ByVal SpecificGravityValue As String, ByVal PercentVolatileByVolumeValue As String, ByVal EvaporationRateValue As String, ByVal EvaporationStandardValue As String, ByVal AutoIgnitionTemperatureValue As String, ByVal LowerFlammLimitIinAirValue As String, ByVal UpperFlammLimitIinAirValue As String, ByVal StabilityReactivityDataValue As String, ByVal StabilityValue As String, ByVal MaterialsToAvoidValue As String, ByVal HazardousDecompositionProductsValue As String, ByVal HazardousPolymerizationValue As String, ByVal ToxicologicalInformationValue As String, ByVal ConditionToAvoidValue As String, ByVal EcologicalInformationValue As String, ByVal DisposalConsiderationsValue As String, ByVal TransportInformationValue As String, ByVal RegulatoryInformationValue As String, ByVal OtherInformationValue As String, ByVal HAZCOMLabelInformationValue As String) As KeyValue
	
		Dim r As IPrimaryKeyRecord = Me.CreateRecord()
		
		r.SetString(ProductNumberValue, Me.ProductNumberColumn)
		r.SetString(ProductNameValue, Me.ProductNameColumn)
		' CategoryID is a NumberColumn, but its value arrives here as text. SetString is left to
		' handle the column type.
		r.SetString(CategoryIDValue, Me.CategoryIDColumn)
		' DateofMSDS and TechnicalReviewDate are DateColumn entries, set from text like the rest.
		r.SetString(DateofMSDSValue, Me.DateofMSDSColumn)
		r.SetString(TechnicalReviewDateValue, Me.TechnicalReviewDateColumn)
		r.SetString(SubmitterValue, Me.SubmitterColumn)
		r.SetString(TradeChemicalSynonymsValue, Me.TradeChemicalSynonymsColumn)
		r.SetString(FormulaValue, Me.FormulaColumn)
		r.SetString(RTECSValue, Me.RTECSColumn)
		r.SetString(CASNumberValue, Me.CASNumberColumn)
		' Health, Flammability and Reactivity are NumberColumn entries, set from text.
		r.SetString(HealthValue, Me.HealthColumn)
		r.SetString(FlammabilityValue, Me.FlammabilityColumn)
		r.SetString(ReactivityValue, Me.ReactivityColumn)
		r.SetString(ManufacturerNameValue, Me.ManufacturerNameColumn)
		r.SetString(ManufacturerAddressValue, Me.ManufacturerAddressColumn)
		r.SetString(ManufacturerCountryValue, Me.ManufacturerCountryColumn)
		r.SetString(GeneralInfoTelephoneValue, Me.GeneralInfoTelephoneColumn)
		r.SetString(EmergencyTelephoneValue, Me.EmergencyTelephoneColumn)
		r.SetString(CAGEValue, Me.CAGEColumn)
		r.SetString(PreparerNameValue, Me.PreparerNameColumn)
		r.SetString(PreparerAddressValue, Me.PreparerAddressColumn)
		r.SetString(PreparerTelephoneValue, Me.PreparerTelephoneColumn)
		r.SetString(ContractorNameValue, Me.ContractorNameColumn)
		r.SetString(ContractorAddressValue, Me.ContractorAddressColumn)
		r.SetString(ContractorTelephoneValue, Me.ContractorTelephoneColumn)
		' This is the first ClobColumn set from text. Clob columns go through the same SetString
		' call as short strings.
		r.SetString(CompositonInfoOnIngredientsValue, Me.CompositonInfoOnIngredientsColumn)
		r.SetString(HazardsIdentificationValue, Me.HazardsIdentificationColumn)
		r.SetString(FirstAidMeasuresValue, Me.FirstAidMeasuresColumn)
		r.SetString(FireFightingMeasureValue, Me.FireFightingMeasureColumn)
		r.SetString(FireFightingProcedureValue, Me.FireFightingProcedureColumn)
		r.SetString(FireExtinguisherTypeValue, Me.FireExtinguisherTypeColumn)
		r.SetString(FireExplosionHazardsValue, Me.FireExplosionHazardsColumn)
		r.SetString(AccidentalReleaseMeasureValue, Me.AccidentalReleaseMeasureColumn)
		r.SetString(HandlingandStorageValue, Me.HandlingandStorageColumn)
		r.SetString(ExposureControlsProtectionValue, Me.ExposureControlsProtectionColumn)
		r.SetString(RespiratoryProtectionValue, Me.RespiratoryProtectionColumn)
		r.SetString(VentilationValue, Me.VentilationColumn)
		' VentilationMechanical and VentilationLocalExhaust are BooleanColumn entries, set from
		' text.
		r.SetString(VentilationMechanicalValue, Me.VentilationMechanicalColumn)
		r.SetString(VentilationLocalExhaustValue, Me.VentilationLocalExhaustColumn)
		r.SetString(HandProtectionValue, Me.HandProtectionColumn)
		r.SetString(EyeProtectionValue, Me.EyeProtectionColumn)
		r.SetString(OtherProtectiveEquipmentValue, Me.OtherProtectiveEquipmentColumn)
		r.SetString(PhysicalChemicalPropertiesValue, Me.PhysicalChemicalPropertiesColumn)
		r.SetString(MeltingPointValue, Me.MeltingPointColumn)
		r.SetString(BoilingPointValue, Me.BoilingPointColumn)
		r.SetString(VaporPressureValue, Me.VaporPressureColumn)
		r.SetString(VaporDensityValue, Me.VaporDensityColumn)
		r.SetString(SolubilityInWaterValue, Me.SolubilityInWaterColumn)
		r.SetString(AppearanceAndOdorValue, Me.AppearanceAndOdorColumn)
		r.SetString(FlashPointValue, Me.FlashPointColumn)
		r.SetString(SpecificGravityValue, Me.SpecificGravityColumn)
		r.SetString(PercentVolatileByVolumeValue, Me.PercentVolatileByVolumeColumn)
		r.SetString(EvaporationRateValue, Me.EvaporationRateColumn)
		r.SetString(EvaporationStandardValue, Me.EvaporationStandardColumn)
		r.SetString(AutoIgnitionTemperatureValue, Me.AutoIgnitionTemperatureColumn)
		r.SetString(LowerFlammLimitIinAirValue, Me.LowerFlammLimitIinAirColumn)
		r.SetString(UpperFlammLimitIinAirValue, Me.UpperFlammLimitIinAirColumn)
		r.SetString(StabilityReactivityDataValue, Me.StabilityReactivityDataColumn)
		r.SetString(StabilityValue, Me.StabilityColumn)
		r.SetString(MaterialsToAvoidValue, Me.MaterialsToAvoidColumn)
		r.SetString(HazardousDecompositionProductsValue, Me.HazardousDecompositionProductsColumn)
		r.SetString(HazardousPolymerizationValue, Me.HazardousPolymerizationColumn)
		r.SetString(ToxicologicalInformationValue, Me.ToxicologicalInformationColumn)
		r.SetString(ConditionToAvoidValue, Me.ConditionToAvoidColumn)
		r.SetString(EcologicalInformationValue, Me.EcologicalInformationColumn)
		r.SetString(DisposalConsiderationsValue, Me.DisposalConsiderationsColumn)
		r.SetString(TransportInformationValue, Me.TransportInformationColumn)
		r.SetString(RegulatoryInformationValue, Me.RegulatoryInformationColumn)
		r.SetString(OtherInformationValue, Me.OtherInformationColumn)
		r.SetString(HAZCOMLabelInformationValue, Me.HAZCOMLabelInformationColumn)
		
		' The key is read only after Create, so if Create throws, no key is returned to the
		' caller.
		r.Create()
		return r.GetID()
		
	End Function

	''' <summary>
	''' Reads the first page with MAX_BATCH_SIZE rows and no sort order. To read past that page, use
	''' the four-argument overload.
	''' </summary>
	Public Shared Function GetRecords(ByVal where As String) As MaterialSafetyDataSheetRecord()
		return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' Same page and size as the one-argument overload, with the caller's sort order.
	''' </summary>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As MaterialSafetyDataSheetRecord()
		return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
	End Function

	''' <summary>
	''' pageIndex and pageSize are passed to GetRecordList unchanged, and this method does not check
	''' their range.
	''' </summary>
	Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As MaterialSafetyDataSheetRecord()
	
		Dim whereFilter As SqlFilter = Nothing
		' A Nothing, empty or whitespace-only filter leaves whereFilter as Nothing, so a blank
		' string reads the same rows as Nothing does.
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New SqlFilter(where)
		End If
	
		' Instance is used rather than Me because this method is Shared, so it always queries the
		' singleton table.
		Dim recList As ArrayList = MaterialSafetyDataSheetTable.Instance.GetRecordList(whereFilter,orderBy, pageIndex, pageSize)
			
		' Type.GetType with a name that has no assembly part searches only the calling assembly
		' and mscorlib. This lookup therefore finds the record type only while that type is
		' compiled into the same assembly as this class. If it returns Nothing, ArrayList.ToArray
		' throws ArgumentNullException, even when the list is empty. If it succeeds but the list
		' holds an element of another type, ToArray throws InvalidCastException.
		return CType(recList.ToArray(Type.GetType("MSDS.Business.MaterialSafetyDataSheetRecord")), MSDS.Business.MaterialSafetyDataSheetRecord())
		
	End Function
	
	
	Public Shared Function GetRecordCount(ByVal where As String) As Long
		Dim whereFilter As SqlFilter = Nothing
		' This uses the same blank-filter rule as GetRecords, so the count covers the same rows
		' GetRecords filters on before paging.
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New SqlFilter(where)
		End If
		' Ordering has no effect on a count, so no sort order is passed.
		Return MaterialSafetyDataSheetTable.Instance.GetRecordListCount(whereFilter, Nothing)
	End Function

	Public Shared Shadows Function GetRecord(ByVal where As String) As MaterialSafetyDataSheetRecord
		' The local is typed so that the call below binds to the shared (String,
		' SqlBuilderSortOrder) overload. A bare Nothing also converts to Boolean, so it would fit
		' the instance GetRecord(String, Boolean) as well.
		Dim orderBy As SqlBuilderSortOrder = Nothing
		return GetRecord(where, orderBy)
	End Function

	Public Shared Shadows Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As MaterialSafetyDataSheetRecord
		Dim whereFilter As SqlFilter = Nothing
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New SqlFilter(where)
		End If
	
		' Only the first row is used, so only the smallest batch is asked for. With a blank
		' filter, this returns the first row of the whole table in the given order.
		Dim recList As ArrayList = MaterialSafetyDataSheetTable.Instance.GetRecordList(whereFilter,orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

		Dim record As MaterialSafetyDataSheetRecord = Nothing
		' When nothing matches, the method returns Nothing rather than throwing.
		If recList.Count > 0 Then
			record = CType(recList(0), MaterialSafetyDataSheetRecord)
		End If
		
		return record
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String) As DataTable
		' This goes through GetRecords, so the same first-page, MAX_BATCH_SIZE limit applies to
		' the DataTable.
		Dim recs As MaterialSafetyDataSheetRecord() = GetRecords(where)
		' All three overloads pass Nothing as the second argument to CreateDataTable.
		return MaterialSafetyDataSheetTable.Instance.CreateDataTable(recs, Nothing)
	End Function

	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable
		Dim recs As MaterialSafetyDataSheetRecord() = GetRecords(where, orderBy)
		return MaterialSafetyDataSheetTable.Instance.CreateDataTable(recs, Nothing)
	End Function
	
	Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
		' Paging is applied before the DataTable is built, so the table holds only the requested
		' page.
		Dim recs As MaterialSafetyDataSheetRecord() = GetRecords(where, orderBy, pageIndex, pageSize)
		return MaterialSafetyDataSheetTable.Instance.CreateDataTable(recs, Nothing)
	End Function
	
	Public Shared Sub DeleteRecords(ByVal where As String) 
			
		' GetRecords, GetRecordCount, GetRecord and Export treat a Nothing, empty or
		' whitespace-only filter as no filter. Here the same input deletes nothing and returns
		' quietly. Keep this guard. Without it, a blank argument would reach DeleteRecordList as a
		' filter built from an empty string.
		If where Is Nothing OrElse where.Trim() = "" Then
			Return
		End If
	
		' The filter is built only from a non-blank string; see the guard above.
		Dim whereFilter As SqlFilter = New SqlFilter(where)
		MaterialSafetyDataSheetTable.Instance.DeleteRecordList(whereFilter)
			
	End Sub
	
	Public Shared Function Export(ByVal where As String) As String
		
		Dim whereFilter As SqlFilter = Nothing
		' Export follows the read rule for a blank filter, not the delete rule, so a blank string
		' behaves like Nothing here.
		If where IsNot Nothing AndAlso where.Trim() <> "" Then
			whereFilter = New SqlFilter(where)
		End If
		
		' The exported text comes back from ExportRecordData as a single string, and this method
		' returns it unchanged.
		return MaterialSafetyDataSheetTable.Instance.ExportRecordData(whereFilter)
		
		
	End Function
	
#End Region

End Class
	
End Namespace
