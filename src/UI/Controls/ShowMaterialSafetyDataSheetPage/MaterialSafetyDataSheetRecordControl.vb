#Region "Imports statements"

Imports System
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports MSDS.Business
Imports MSDS.Data
Imports BaseClasses
Imports BaseClasses.Web
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils

#End Region


Namespace UI.Controls.ShowMaterialSafetyDataSheetPage

#Region "MaterialSafetyDataSheetRecordControl Class"


    ''' <summary>
    ''' Record control for one safety data sheet. It exposes each child control by its markup ID,
    ''' and it exposes the bound record typed as a MaterialSafetyDataSheetRecord. In ToolboxData,
    ''' {0} is replaced by the tag prefix when the control is dropped onto a page.
    ''' PersistChildren(true) makes the designer keep child controls as nested elements.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetRecordControl runat=server></{0}:MaterialSafetyDataSheetRecordControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class MaterialSafetyDataSheetRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Runs while the control is being constructed, before it sits in the page tree. At that
        ''' point Page is Nothing and child controls declared in markup do not exist yet. Anything
        ''' wired up from here must not touch them.
        ''' </summary>
        Public Sub New()

            ' Called from the constructor, so it runs exactly once for each instance the page
            ' creates.
            Me.AddSpecialEventHookUps()

        End Sub ' New


#Region "Special Methods"


        ''' <summary>
        ''' Attaches nothing, so calling it has no effect. It is Public, so a second call from
        ''' elsewhere would attach twice any handler later placed here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub


#End Region


#Region "Utility Properties"


        ''' <summary>
        ''' Every property in this region runs a fresh recursive search of this control's subtree on
        ''' each access; nothing is cached. Inside a loop or a repeated check, keep the result in a
        ''' local variable rather than reading the property again. Each quoted string must equal the
        ''' control ID in the markup exactly. If one is renamed without the other, the property no
        ''' longer finds its control.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' If the lookup yields Nothing, CType passes Nothing through and the caller must
                ' test for it. If the control found is of another type, CType throws
                ' InvalidCastException. Changing a control's type in markup therefore means
                ' changing the type here too.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property


        ''' <summary>
        ''' The full namespace is needed here because System.Web.UI.WebControls and
        ''' BaseClasses.Web.UI.WebControls are both imported, and both supply a type named Literal.
        ''' Written bare, the type name would be ambiguous.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The search is keyed by this quoted string alone. Renaming the property leaves
                ' the lookup working, but editing the string without the markup ID makes every
                ' read come back Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' This property has the same name as the Literal type. Inside this class a bare Literal
        ''' therefore resolves to this member rather than to a type, so every type reference here
        ''' has to keep its namespace.
        ''' </summary>
        Public ReadOnly Property Literal() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' This ID has no digit, unlike Literal1 to Literal18 further down. It is declared
                ' ahead of the product identity fields, in the place where each later section
                ' declares a numbered literal before its label.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Identity fields come in pairs: a plain Literal whose ID ends in Label, and a
        ''' FieldValueLiteral with the bare stem. Adding, dropping or renaming a field means editing
        ''' both properties and both markup controls.
        ''' </summary>
        Public ReadOnly Property ProductNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The ingredient row control also searches for an ID of "ProductNumber". If those rows sit
        ''' under this control, as the table property's summary says, a search started here can meet
        ''' either control. Which one comes back depends on the traversal order inside
        ''' FindControlRecursively, and this class does not set that order.
        ''' </summary>
        Public ReadOnly Property ProductNumber() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Unlike the text-box sections further down, this value has no validator
                ' properties in this class. The same holds for every identity, contact and rating
                ' field down to the end of the contractor block.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNumber"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' This class neither reads nor assigns the label's text. The property only hands the
        ''' control back, so the caption is whatever the markup or a caller sets.
        ''' </summary>
        Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The ingredient row control names its field IngredientName. None of the row IDs shown
        ''' repeats this one, unlike the ProductNumber case above.
        ''' </summary>
        Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' The label follows the same suffix rule, so the label and value strings share the stem
        ''' "CategoryID" and differ only by "Label".
        ''' </summary>
        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The ID names an identifier field, yet the property offers only the rendered literal.
        ''' This class does no conversion between that identifier and any display text.
        ''' </summary>
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' The stem keeps a lowercase "of" in "DateofMSDS". The label and value strings must carry
        ''' the markup spelling letter for letter, or the lookups stop matching.
        ''' </summary>
        Public ReadOnly Property DateofMSDSLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDSLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The date is exposed only as literal text. Nothing here parses or formats it, so a change
        ''' in how dates are rendered needs no edit in this class.
        ''' </summary>
        Public ReadOnly Property DateofMSDS() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateofMSDS"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Caption for the second date in the identity block. It pairs with its value the same way
        ''' DateofMSDSLabel pairs with DateofMSDS.
        ''' </summary>
        Public ReadOnly Property TechnicalReviewDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' This class checks no order between this date and DateofMSDS. A review date earlier than
        ''' the sheet date, for example, reaches the page unchanged.
        ''' </summary>
        Public ReadOnly Property TechnicalReviewDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TechnicalReviewDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Submitter caption. It is a plain Literal like every other caption in this block, not a
        ''' FieldValueLiteral.
        ''' </summary>
        Public ReadOnly Property SubmitterLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubmitterLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Only a display literal is located here. This class performs no account or user lookup,
        ''' so whatever text the control holds is what appears.
        ''' </summary>
        Public ReadOnly Property Submitter() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Submitter"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Caption for the synonyms field. Like every pair in this class, the label is declared
        ''' just ahead of its value.
        ''' </summary>
        Public ReadOnly Property TradeChemicalSynonymsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonymsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' One literal carries the whole field. This class splits nothing, so several synonyms
        ''' appear exactly as one stored text.
        ''' </summary>
        Public ReadOnly Property TradeChemicalSynonyms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TradeChemicalSynonyms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Caption for the formula value. Its string is the value's stem with Label appended.
        ''' </summary>
        Public ReadOnly Property FormulaLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FormulaLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' "Formula" is a short, common word, so a duplicate ID is easier to introduce elsewhere in
        ''' the subtree, ingredient rows included, than with the longer stems. It needs to stay
        ''' unique for the recursive search to land here.
        ''' </summary>
        Public ReadOnly Property Formula() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Formula"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' The stem is all capitals. The lookup string and the markup ID must keep exactly these
        ''' letters.
        ''' </summary>
        Public ReadOnly Property RTECSLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECSLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property RTECS() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RTECS"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Caption for the sheet-level CAS value. It follows the stem-plus-Label rule.
        ''' </summary>
        Public ReadOnly Property CASNumberLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumberLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The ingredient rows use "IngredientCASNo", so the sheet-level value and the
        ''' per-ingredient values do not share an ID.
        ''' </summary>
        Public ReadOnly Property CASNumber() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CASNumber"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' First of three rating captions, for health, flammability and reactivity. Each caption is
        ''' its own control.
        ''' </summary>
        Public ReadOnly Property HealthLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Each rating is a separate FieldValueLiteral with no numeric type and no validator. A
        ''' rating shown here is text only, and this class enforces no range on it.
        ''' </summary>
        Public ReadOnly Property Health() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Health"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property FlammabilityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlammabilityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The stem differs from LowerFlammLimitIinAir and UpperFlammLimitIinAir in the physical
        ''' section. All three are separate controls with separate IDs.
        ''' </summary>
        Public ReadOnly Property Flammability() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Flammability"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property ReactivityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReactivityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Last of the three ratings. It is also the last identity field before the manufacturer
        ''' block, which starts with Literal1.
        ''' </summary>
        Public ReadOnly Property Reactivity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reactivity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' The digit is part of the ID. Renumbering these literals in markup means editing each
        ''' matching string here.
        ''' </summary>
        Public ReadOnly Property Literal1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' First of the numbered separators, declared ahead of the manufacturer block. The
                ' sequence then climbs by one before each later block or section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The manufacturer block holds twelve properties. They are six label-and-value pairs:
        ''' name, address, country, two telephone numbers and CAGE.
        ''' </summary>
        Public ReadOnly Property ManufacturerNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Display literal for the manufacturer name. This class defines no validator property for
        ''' it.
        ''' </summary>
        Public ReadOnly Property ManufacturerName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Address caption. It is a plain Literal whose string is the value's stem plus Label.
        ''' </summary>
        Public ReadOnly Property ManufacturerAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' One literal holds the whole address. Street, city and postal parts are not separate
        ''' controls, and this class splits nothing.
        ''' </summary>
        Public ReadOnly Property ManufacturerAddress() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerAddress"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' Caption for the country value.
        ''' </summary>
        Public ReadOnly Property ManufacturerCountryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Display literal. This class checks it against no list of allowed countries.
        ''' </summary>
        Public ReadOnly Property ManufacturerCountry() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufacturerCountry"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' First of two telephone captions in the manufacturer block. Each telephone has its own
        ''' label control.
        ''' </summary>
        Public ReadOnly Property GeneralInfoTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' This class applies no format rule to telephone numbers. The number shows exactly as the
        ''' control holds it.
        ''' </summary>
        Public ReadOnly Property GeneralInfoTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralInfoTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' The emergency number gets its own caption control rather than sharing the general one,
        ''' so the two labels can differ in markup.
        ''' </summary>
        Public ReadOnly Property EmergencyTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Handled exactly like the general telephone: a plain display literal. This class sets no
        ''' styling or emphasis on it.
        ''' </summary>
        Public ReadOnly Property EmergencyTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        ''' <summary>
        ''' The stem is all capitals, and the label string keeps them. Use the name as it stands.
        ''' </summary>
        Public ReadOnly Property CAGELabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGELabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Closes the twelve-property manufacturer block. The value is displayed without any check
        ''' in this class.
        ''' </summary>
        Public ReadOnly Property CAGE() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CAGE"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property Literal2() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Numbered separator ahead of the preparer block. It is the third separator,
                ' counting the bare "Literal".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal2"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The preparer block has six properties: name, address and telephone, each with its
        ''' caption. The contractor block below mirrors it field for field.
        ''' </summary>
        Public ReadOnly Property PreparerNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Display literal for the preparer's name. This class ties it to no other field, Submitter
        ''' included.
        ''' </summary>
        Public ReadOnly Property PreparerName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property PreparerAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' One literal carries the full preparer address, as with the manufacturer address above.
        ''' </summary>
        Public ReadOnly Property PreparerAddress() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerAddress"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property PreparerTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' No format rule applies to this number here. The same holds for the contractor telephone
        ''' below.
        ''' </summary>
        Public ReadOnly Property PreparerTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreparerTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property Literal3() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Numbered separator ahead of the contractor block.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal3"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Stems in this block swap "Preparer" for "Contractor" and keep every suffix. Copying a
        ''' preparer property to make a contractor one therefore means changing both the property
        ''' name and the quoted string.
        ''' </summary>
        Public ReadOnly Property ContractorNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Contractor name literal. Like the rest of the contact fields, it has no validator
        ''' properties.
        ''' </summary>
        Public ReadOnly Property ContractorName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property ContractorAddressLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The contractor address is one literal, which this class does not split.
        ''' </summary>
        Public ReadOnly Property ContractorAddress() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorAddress"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property ContractorTelephoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Last of the contact fields. The ingredient table and the text sections come after it.
        ''' </summary>
        Public ReadOnly Property ContractorTelephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContractorTelephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property Literal4() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the ingredient table. It is the fifth separator, counting the
                ' bare "Literal".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal4"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The ingredient table is a child of this control, so the recursive lookups in this region
        ''' also descend into it. An ID reused inside the table's rows could be found in place of
        ''' the control meant here. IDs must stay distinct across the whole subtree, including the
        ''' table.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableControl() As BaseClasses.Web.UI.WebControls.TableControl
            Get
                ' The result is typed as the general TableControl. Code that needs members of a
                ' more specific ingredient table class must cast the returned control itself.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableControl"), BaseClasses.Web.UI.WebControls.TableControl)
            End Get
        End Property


        Public ReadOnly Property CompositonInfoOnIngredientsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The "Compositon" stem appears in seven strings in this class: this label, the
                ' value and its five validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' This section's value is a FieldValueTextBox, unlike the FieldValueLiteral values of the
        ''' identity and contact fields above. Swapping it for a literal in markup makes this cast
        ''' throw. The ID keeps the spelling "Compositon". It must be changed in markup and in every
        ''' string below at the same time, or the lookups stop matching.
        ''' </summary>
        Public ReadOnly Property CompositonInfoOnIngredients() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' First of twenty FieldValueTextBox values in this class. Each has a caption and
                ' five validator properties, so the text sections account for 20 × 7 = 140
                ' properties, and each of those reads makes its own subtree search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredients"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        ''' <summary>
        ''' Five validators belong to each text-box section. Each is found by the value control's ID
        ''' followed by a fixed suffix. Renaming a value control means renaming all five validator
        ''' IDs, here and in markup.
        ''' </summary>
        Public ReadOnly Property CompositonInfoOnIngredientsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The ID is the value's stem followed by a fixed suffix:
                ' "CompositonInfoOnIngredients" joined with "RequiredFieldValidator". The type
                ' needs its namespace because System.Web.UI.WebControls, also imported, has a
                ' RequiredFieldValidator of its own.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        ''' <summary>
        ''' No length figure appears anywhere in this class. The property only locates the
        ''' validator, so any limit it applies is set on the control itself.
        ''' </summary>
        Public ReadOnly Property CompositonInfoOnIngredientsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        ''' <summary>
        ''' Each of the five validators has its own type. If two suffixes are swapped in markup,
        ''' both casts throw, unless one of the types derives from the other.
        ''' </summary>
        Public ReadOnly Property CompositonInfoOnIngredientsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        ''' <summary>
        ''' The two custom validator IDs differ only by "RecordControl". If both markup controls
        ''' were given one ID, at least one of these properties would find the wrong control.
        ''' </summary>
        Public ReadOnly Property CompositonInfoOnIngredientsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        ''' <summary>
        ''' Fully qualified, because System.Web.UI.WebControls also defines a CustomValidator and
        ''' both namespaces are imported.
        ''' </summary>
        Public ReadOnly Property CompositonInfoOnIngredientsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompositonInfoOnIngredientsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        ''' <summary>
        ''' Numbered separator ahead of the hazards section. From here on, each text section except
        ''' the HAZCOM one opens with one of these.
        ''' </summary>
        Public ReadOnly Property Literal5() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal5"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Hazards caption. It is a plain Literal, not a FieldValueLiteral, so it carries no bound
        ''' value.
        ''' </summary>
        Public ReadOnly Property HazardsIdentificationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Second text-box value. This class does not decide whether the box is editable; the
        ''' property only finds it.
        ''' </summary>
        Public ReadOnly Property HazardsIdentification() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentification"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        ''' <summary>
        ''' The hazards stem joined with "RequiredFieldValidator" gives this ID, the same
        ''' composition every section uses.
        ''' </summary>
        Public ReadOnly Property HazardsIdentificationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        ''' <summary>
        ''' Another instance of the suffix rule: "HazardsIdentification" joined with
        ''' "TextBoxMaxLengthValidator" gives this string.
        ''' </summary>
        Public ReadOnly Property HazardsIdentificationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        ''' <summary>
        ''' Nothing in this class turns this validator on or off. Callers that change validation
        ''' work through the control this property returns.
        ''' </summary>
        Public ReadOnly Property HazardsIdentificationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property HazardsIdentificationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Reading this property has no side effect on the validator. It runs the search
                ' and returns the control, or Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property HazardsIdentificationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Last of the five hazards validators. The first aid section follows, opened by
                ' Literal6.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardsIdentificationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal6() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the first aid section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal6"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property FirstAidMeasuresLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Renaming this stem means editing seven strings in this class (label, value and five
        ''' validators) and the same seven IDs in markup.
        ''' </summary>
        Public ReadOnly Property FirstAidMeasures() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasures"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        ''' <summary>
        ''' The required validator's ID is the stem plus "RequiredFieldValidator". Both halves must
        ''' change together with the markup.
        ''' </summary>
        Public ReadOnly Property FirstAidMeasuresRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property FirstAidMeasuresTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' This validator belongs to the text box. If the section were turned into a
                ' literal, like the protection items further down, its five validator properties
                ' would be left with no controls to find.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property FirstAidMeasuresFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Every section uses the same FieldValueValidator type for this suffix. Throughout
                ' the class, each suffix maps to exactly one type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property FirstAidMeasuresRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The record-level custom validator for first aid. Its ID adds
                ' "RecordControlCustomValidator" to the stem.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property FirstAidMeasuresCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstAidMeasuresCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        ''' <summary>
        ''' Separator ahead of the fire-fighting section, the largest in the class. It has 29
        ''' properties: this literal, four captions, four values and twenty validators.
        ''' </summary>
        Public ReadOnly Property Literal7() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal7"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property FireFightingMeasureLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for the first of the four fire-fighting values.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The fire-fighting section holds four text-box values: measure, procedure, extinguisher
        ''' type and explosion hazards. Each has its own complete set of five validators.
        ''' </summary>
        Public ReadOnly Property FireFightingMeasure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The stem is singular, "FireFightingMeasure", while the first aid stem ends in
                ' "Measures". Each string must match its own markup ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property FireFightingMeasureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Composition rule applied: "FireFightingMeasure" plus "RequiredFieldValidator".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingMeasureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingMeasureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' All four fire-fighting stems begin with "Fire". Every lookup string is written
                ' out in full, and none is built by joining parts at run time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingMeasureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        ''' <summary>
        ''' Last validator for the measure value. The procedure value starts the next set of five.
        ''' </summary>
        Public ReadOnly Property FireFightingMeasureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingMeasureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingProcedureLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for the procedure value, the second of the four.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Second fire-fighting text box. It carries its own validator set, separate from the
        ''' measure's.
        ''' </summary>
        Public ReadOnly Property FireFightingProcedure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property FireFightingProcedureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The ID is "FireFightingProcedure" plus "RequiredFieldValidator". It must differ
                ' from the measure's validator ID, or both properties would look for one control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingProcedureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator for the procedure text. As elsewhere, no length figure
                ' appears in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingProcedureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        ''' <summary>
        ''' Record-level custom validator for the procedure value.
        ''' </summary>
        Public ReadOnly Property FireFightingProcedureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property FireFightingProcedureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Closes the procedure set. The extinguisher type follows.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireFightingProcedureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property FireExtinguisherTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Third fire-fighting text box. It is free text, so this class enforces no fixed set of
        ''' extinguisher types.
        ''' </summary>
        Public ReadOnly Property FireExtinguisherType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property FireExtinguisherTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for the extinguisher type, with the ID formed from the stem
                ' and the fixed suffix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property FireExtinguisherTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property FireExtinguisherTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the extinguisher type. Like every validator property,
                ' it is found afresh on each read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property FireExtinguisherTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-level custom validator for the extinguisher type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property FireExtinguisherTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExtinguisherTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property FireExplosionHazardsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for the explosion hazards value.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Fourth and last fire-fighting value, closing the 29-property section.
        ''' </summary>
        Public ReadOnly Property FireExplosionHazards() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazards"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property FireExplosionHazardsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator. Its ID is "FireExplosionHazards" plus the suffix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property FireExplosionHazardsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator for explosion hazards.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property FireExplosionHazardsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property FireExplosionHazardsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-level custom validator for explosion hazards.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property FireExplosionHazardsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireExplosionHazardsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal8() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the accidental release section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal8"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property AccidentalReleaseMeasureLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The stem is singular, "Measure", as in the fire-fighting measure. Keep it identical to
        ''' markup.
        ''' </summary>
        Public ReadOnly Property AccidentalReleaseMeasure() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasure"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property AccidentalReleaseMeasureRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for accidental release, with the ID built from the stem and
                ' the suffix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property AccidentalReleaseMeasureTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property AccidentalReleaseMeasureFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for accidental release.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property AccidentalReleaseMeasureRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property AccidentalReleaseMeasureCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Last validator in the accidental release set.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AccidentalReleaseMeasureCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal9() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the handling and storage section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal9"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property HandlingandStorageLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The stem keeps a lowercase "and" in "HandlingandStorage". All seven strings in the
        ''' section use that exact spelling.
        ''' </summary>
        Public ReadOnly Property HandlingandStorage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property HandlingandStorageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator, "HandlingandStorage" plus "RequiredFieldValidator".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property HandlingandStorageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property HandlingandStorageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for handling and storage.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property HandlingandStorageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property HandlingandStorageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Closes the handling and storage set.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandlingandStorageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal10() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the exposure controls section. It is Literal10.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal10"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property ExposureControlsProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The exposure-control summary is a text box with validators. The protection items that
        ''' follow, from respiratory protection to eye protection, are FieldValueLiteral controls
        ''' with no validators. Other protective equipment, further down, is a text box again. Each
        ''' property's type must match the markup control.
        ''' </summary>
        Public ReadOnly Property ExposureControlsProtection() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Tenth text-box value. The ventilation, hand and eye protection literals that
                ' follow have no validator properties, so reading such a property for them would
                ' need one added, along with its markup control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtection"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property ExposureControlsProtectionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for the exposure controls summary. Only the summary, not the
                ' individual protection items, has one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property ExposureControlsProtectionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator for the exposure controls summary.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property ExposureControlsProtectionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property ExposureControlsProtectionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-level custom validator for the exposure controls summary.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property ExposureControlsProtectionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExposureControlsProtectionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property RespiratoryProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for respiratory protection, the first literal-only item in this section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Display-only value with no validator properties. Changing it to a text box in markup
        ''' makes this cast throw.
        ''' </summary>
        Public ReadOnly Property RespiratoryProtection() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RespiratoryProtection"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property VentilationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The ventilation captions come in three: general, mechanical and local exhaust.
                ' Each has its own label control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property Ventilation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The first of three IDs sharing the prefix "Ventilation". Each lookup string is
                ' complete, so the longer IDs are separate controls, not suffixes of this one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Ventilation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property VentilationMechanicalLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanicalLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Mechanical ventilation value. It is a display literal without validators.
        ''' </summary>
        Public ReadOnly Property VentilationMechanical() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationMechanical"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property VentilationLocalExhaustLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaustLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property VentilationLocalExhaust() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Local exhaust value, the last of the three ventilation literals.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VentilationLocalExhaust"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property HandProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property HandProtection() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Hand protection value. It is a display literal, like the other protection items.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HandProtection"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property EyeProtectionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtectionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property EyeProtection() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Eye protection value, the last literal before the section returns to a text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EyeProtection"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property OtherProtectiveEquipmentLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for other protective equipment.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Returns to the text-box pattern with five validators, unlike the protection literals
        ''' just above it.
        ''' </summary>
        Public ReadOnly Property OtherProtectiveEquipment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Eleventh text-box value. Its seven strings share the stem
                ' "OtherProtectiveEquipment".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipment"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property OtherProtectiveEquipmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator, found by the stem plus "RequiredFieldValidator".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property OtherProtectiveEquipmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property OtherProtectiveEquipmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for other protective equipment.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property OtherProtectiveEquipmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property OtherProtectiveEquipmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Last validator of the exposure controls section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherProtectiveEquipmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal11() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the physical and chemical section. It is Literal11.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal11"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property PhysicalChemicalPropertiesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The physical and chemical summary is a text box. The individual properties from melting
        ''' point to the flammability limits are FieldValueLiteral controls without validators.
        ''' </summary>
        Public ReadOnly Property PhysicalChemicalProperties() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Twelfth text-box value. After its five validators come thirteen label-and-value
                ' literal pairs, from melting point to the upper flammability limit.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalProperties"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property PhysicalChemicalPropertiesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for the physical and chemical summary only. The individual
                ' properties have none.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property PhysicalChemicalPropertiesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property PhysicalChemicalPropertiesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the physical and chemical summary.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property PhysicalChemicalPropertiesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property PhysicalChemicalPropertiesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhysicalChemicalPropertiesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property MeltingPointLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for melting point, the first of the thirteen literal pairs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPointLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' First of the literal property values. A number shown here is rendered text only, so no
        ''' numeric rule is applied to it in this class.
        ''' </summary>
        Public ReadOnly Property MeltingPoint() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The lookup works the same way as for any text value. Units, if any, are part of
                ' the rendered text and are not handled here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MeltingPoint"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property BoilingPointLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPointLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property BoilingPoint() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Boiling point value. It is text only, with no numeric rule applied in this
                ' class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BoilingPoint"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property VaporPressureLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressureLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property VaporPressure() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Vapor pressure value. It is a display literal without validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporPressure"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property VaporDensityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property VaporDensity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Vapor density value. It is a display literal without validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VaporDensity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property SolubilityInWaterLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWaterLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property SolubilityInWater() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Solubility in water value. Any wording or number shows exactly as held.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SolubilityInWater"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property AppearanceAndOdorLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdorLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property AppearanceAndOdor() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Appearance and odor value. It is descriptive text in a literal, with no length
                ' rule here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AppearanceAndOdor"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property FlashPointLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPointLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property FlashPoint() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Flash point value. This class compares it with no other field, such as the
                ' auto-ignition temperature.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FlashPoint"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property SpecificGravityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property SpecificGravity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Specific gravity value. It is text only, with no numeric type in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SpecificGravity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property PercentVolatileByVolumeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolumeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property PercentVolatileByVolume() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Percent volatile by volume. This class checks no range such as 0 to 100; a value
                ' of 150 would show unchanged.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PercentVolatileByVolume"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property EvaporationRateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property EvaporationRate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Evaporation rate value. It pairs with the evaporation standard below only in
                ' layout, not in code.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationRate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property EvaporationStandardLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandardLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property EvaporationStandard() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Evaporation standard value. It is a separate literal with its own ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EvaporationStandard"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property AutoIgnitionTemperatureLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperatureLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property AutoIgnitionTemperature() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Auto-ignition temperature value. It is a display literal.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AutoIgnitionTemperature"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property LowerFlammLimitIinAirLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAirLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The ID spelling "LowerFlammLimitIinAir" must match the markup exactly. The same holds
        ''' for the upper-limit ID and both label IDs.
        ''' </summary>
        Public ReadOnly Property LowerFlammLimitIinAir() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Lower limit value. This class does not check that it stays below the upper
                ' limit.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LowerFlammLimitIinAir"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property UpperFlammLimitIinAirLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAirLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property UpperFlammLimitIinAir() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Upper limit value. It is the last of the thirteen literal pairs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UpperFlammLimitIinAir"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property Literal12() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the stability section. It is Literal12.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal12"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property StabilityReactivityDataLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The stability summary is a text box with validators. Stability, materials to avoid,
        ''' decomposition products and polymerization after it are literals.
        ''' </summary>
        Public ReadOnly Property StabilityReactivityData() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Thirteenth text-box value. Four literal pairs follow it, with no validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityData"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property StabilityReactivityDataRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for the stability summary, with the stem plus the fixed
                ' suffix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property StabilityReactivityDataTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property StabilityReactivityDataFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the stability summary.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property StabilityReactivityDataRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property StabilityReactivityDataCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityReactivityDataCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property StabilityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StabilityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property Stability() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Stability value. It is a literal, so it has no validator properties, unlike the
                ' summary above.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Stability"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property MaterialsToAvoidLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoidLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property MaterialsToAvoid() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Materials to avoid. It is a single literal, and a list of materials shows as one
                ' text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialsToAvoid"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property HazardousDecompositionProductsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProductsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property HazardousDecompositionProducts() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Hazardous decomposition products. It is a display literal.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousDecompositionProducts"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property HazardousPolymerizationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerizationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property HazardousPolymerization() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Hazardous polymerization. It is the last literal of the stability section.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HazardousPolymerization"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property Literal13() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the toxicological section. It is Literal13.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal13"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property ToxicologicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Text box with the full validator set. The condition-to-avoid value that follows is a
        ''' literal with none.
        ''' </summary>
        Public ReadOnly Property ToxicologicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Fourteenth text-box value. Its seven strings share the stem
                ' "ToxicologicalInformation".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property ToxicologicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for the toxicological text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property ToxicologicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property ToxicologicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the toxicological text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property ToxicologicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property ToxicologicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ToxicologicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property ConditionToAvoidLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoidLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property ConditionToAvoid() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The condition-to-avoid value is a literal sitting after a text box's five
                ' validators. Moving it into its own section would need a new separator literal
                ' and property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConditionToAvoid"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        Public ReadOnly Property Literal14() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the ecological section. It is Literal14.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal14"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Fifteenth text-box value. The section has no literal-only items.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator, "EcologicalInformation" plus "TextBoxMaxLengthValidator".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-level custom validator for the ecological text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property EcologicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EcologicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal15() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the disposal section. It is Literal15.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal15"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Sixteenth text-box value, for disposal considerations.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator, with the ID built from the disposal stem and the suffix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the disposal text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property DisposalConsiderationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalConsiderationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal16() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the transport section. It is Literal16.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal16"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property TransportInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property TransportInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Seventeenth text-box value, for transport information.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property TransportInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property TransportInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator for the transport text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property TransportInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property TransportInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-level custom validator for the transport text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property TransportInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransportInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal17() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Separator ahead of the regulatory section. It is Literal17.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal17"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Eighteenth text-box value, for regulatory information.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator for the regulatory text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the regulatory text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property RegulatoryInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RegulatoryInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property Literal18() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Literal18 is the last numbered separator. The HAZCOM section after the next one
                ' has none.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Literal18"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Nineteenth text-box value. "OtherInformation" is its stem; it differs from
                ' "OtherProtectiveEquipment", though both begin with "Other".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator, with the stem "OtherInformation" plus the suffix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the other-information text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        ''' <summary>
        ''' Last validator before the HAZCOM section.
        ''' </summary>
        Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        Public ReadOnly Property HAZCOMLabelInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption for the HAZCOM section. The stem is partly uppercase and must stay
                ' exactly as written.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' Unlike the other text-box sections, this one has no numbered literal ahead of its label.
        ''' Adding one means adding both a markup control and a matching property.
        ''' </summary>
        Public ReadOnly Property HAZCOMLabelInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Twentieth and last text-box value in the class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property


        Public ReadOnly Property HAZCOMLabelInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required validator, "HAZCOMLabelInformation" plus "RequiredFieldValidator".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property


        Public ReadOnly Property HAZCOMLabelInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property


        Public ReadOnly Property HAZCOMLabelInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field value validator for the HAZCOM text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property


        Public ReadOnly Property HAZCOMLabelInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property


        Public ReadOnly Property HAZCOMLabelInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Final lookup in the region. Its custom validator closes the last of the twenty
                ' five-validator sets.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HAZCOMLabelInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


#End Region


        ''' <summary>
        ''' Returns the record this control is bound to, typed as a data sheet record. Because it is
        ''' declared Shadows rather than Overrides, a caller holding this control through a
        ''' base-class reference reaches the base GetRecord, not this one. The readWrite flag is
        ''' passed to GetRecordData unchanged.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetRecord
            ' GetRecordData is not declared in this class, so the unqualified call reaches the
            ' inherited member. Nothing is cached here, so the result is whatever the base control
            ' holds at the moment of the call.
            Dim record As BaseClasses.IRecord = GetRecordData(readWrite)

            ' An absent record comes back as Nothing rather than raising. Callers must test for
            ' Nothing before reading any field.
            If record Is Nothing Then
                ' CType on Nothing would itself yield Nothing, so this early return leaves the
                ' result unchanged. It makes the empty case explicit before the cast.
                Return Nothing
            End If

            ' A record of any other type makes this CType throw InvalidCastException. The bound
            ' record must therefore be a MaterialSafetyDataSheetRecord or a type derived from it.
            Return CType(record, MSDS.Business.MaterialSafetyDataSheetRecord)

        End Function


#Region "Helper Properties"

        ''' <summary>
        ''' Hides the inherited Page only when the control is reached through this class. Code
        ''' holding it through a base type still gets the plain Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' The hosting page must derive from BasePage, or this cast throws
                ' InvalidCastException. Until the control has been added to a page, MyBase.Page is
                ' Nothing, and Nothing is what this returns.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property


#End Region


    End Class

#End Region


End Namespace
