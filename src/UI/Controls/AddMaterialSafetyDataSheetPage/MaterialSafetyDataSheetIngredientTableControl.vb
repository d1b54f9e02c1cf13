' Defines two web controls for an ingredient grid. The row control exposes a selection radio
' button and five text fields (CAS number, name, percent, OSHAPEL, ACGIHTLV), each with its own
' validators. The table control exposes the icon, title, paging control, add and delete buttons
' and column labels, and converts the base class's selected or child record components into typed
' row controls and business records. Every control accessor searches the control tree by ID each
' time it is read, so nothing is cached. Both constructors call an empty hook-up method that is
' meant for wiring extra event handlers.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Imports MSDS.Business

Namespace UI.Controls.AddMaterialSafetyDataSheetPage

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' Row control for one ingredient record. PersistChildren(True) makes nested markup become
    ''' child controls, and ToolboxData is the tag template the designer inserts, with {0} replaced
    ''' by the registered tag prefix.
    ''' </summary>
    <System.Web.UI.PersistChildrenAttribute(True), _
    System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
    System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControlRecordControl>") _
    > Public Class MaterialSafetyDataSheetIngredientTableControlRecordControl
        Inherits BaseApplicationRecordControl

#End Region

#Region "Section 3: You may modify the code in this section."
        ''' <summary>
        ''' Hook-ups run in the constructor, before the control joins the page lifecycle, so
        ''' handlers attached there are already in place when Init and later events fire.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty. It runs once per instance, from the constructor; add AddHandler calls here to
        ''' react to this row's events.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 4: Do not modify this section."

        ''' <summary>
        ''' Radio button that marks this row as the selected one. Like every accessor here, it runs
        ''' a fresh recursive search on each read, so store the result in a local variable when
        ''' using it several times in one method.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' CType of Nothing yields Nothing. If a control with this ID exists but has
                ' another type, CType throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientRecordRowSelection"),BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Editable text box for the ingredient's CAS number. The five properties that follow are
        ''' the validators attached to this field.
        ''' </summary>
        Public ReadOnly Property IngredientCASNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNo"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each field in this row has the same set of five validators, looked up by the field's ID
        ''' plus a fixed suffix: required, max length, field value, record-control custom and plain
        ''' custom. Renaming a field's ID in markup means renaming all six IDs together, or these
        ''' accessors stop matching.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Max-length check for the CAS number text box. Its limit is set on the control in markup,
        ''' not in this code.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value validator for the CAS number. Its rules live in the validator class and its
        ''' markup settings.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientCASNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientCASNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Text box for the ingredient name. It follows the same six-ID pattern as the CAS number.
        ''' </summary>
        Public ReadOnly Property IngredientName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientName"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property IngredientNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Text box for the ingredient percentage. The value is kept as text in the control, and
        ''' any numeric checking is left to the attached validators.
        ''' </summary>
        Public ReadOnly Property IngredientPercent() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercent"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Text box for the OSHAPEL value, with its validators following under the OSHAPEL prefix.
        ''' </summary>
        Public ReadOnly Property OSHAPEL() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPEL"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property OSHAPELRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property OSHAPELCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Text box for the ACGIHTLV value, with its validators following under the ACGIHTLV
        ''' prefix.
        ''' </summary>
        Public ReadOnly Property ACGIHTLV() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLV"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ACGIHTLVCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns this row's data as the typed ingredient record. The base GetRecordData receives
        ''' the readWrite flag unchanged.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetIngredientRecord
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' With no record available, Nothing is returned rather than attempting the cast.
            If record Is Nothing Then
                Return Nothing
            Else
                ' Throws InvalidCastException if the base class produced some other IRecord
                ' implementation.
                Return CType(record, MSDS.Business.MaterialSafetyDataSheetIngredientRecord)
            End If
        End Function

        ''' <summary>
        ''' Shadows the inherited Page so callers get BasePage members without casting. The result
        ''' is Nothing while the control is not yet on a page, and the cast throws if the hosting
        ''' page does not derive from BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' Table control that holds the ingredient rows, plus the header, paging and action buttons
    ''' around them. The attributes work the same way as on the row control.
    ''' </summary>
    <System.Web.UI.PersistChildrenAttribute(True), _
    System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
    System.Web.UI.ToolboxData("<{0}:MaterialSafetyDataSheetIngredientTableControl runat=server></{0}:MaterialSafetyDataSheetIngredientTableControl>") _
    > Public Class MaterialSafetyDataSheetIngredientTableControl
        Inherits BaseApplicationTableControl

#End Region

#Region "Section 3: You may modify the code in this section."

        ''' <summary>
        ''' Same pattern as the row control: hook-ups are installed at construction, ahead of
        ''' lifecycle events.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty extension point for table-level handlers, such as reactions to the add and delete
        ''' buttons.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 4: Do not modify this section."

        ''' <summary>
        ''' Image shown beside the table title.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableIcon"),BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' Literal holding the table's title text.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTableTitle"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Paging control; despite its name, its type is PagingControl, not a label.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientTotalItems"),BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' Typed as the IThemeButton interface, so any control implementing that interface
        ''' satisfies the cast, whatever concrete button class the markup uses.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientAddButton() As MSDS.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientAddButton"),MSDS.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Delete button, looked up the same way as the add button. Which rows it acts on is
        ''' decided by the handlers attached to it.
        ''' </summary>
        Public ReadOnly Property MaterialSafetyDataSheetIngredientDeleteButton() As MSDS.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaterialSafetyDataSheetIngredientDeleteButton"),MSDS.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Column header for the CAS number column.
        ''' </summary>
        Public ReadOnly Property IngredientCASNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientCASNoLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The trailing 1 is part of the control ID in markup and must match exactly.
        ''' </summary>
        Public ReadOnly Property IngredientNameLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientNameLabel1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property IngredientPercentLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IngredientPercentLabel1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Column header for the OSHAPEL column.
        ''' </summary>
        Public ReadOnly Property OSHAPELLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OSHAPELLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Column header for the ACGIHTLV column.
        ''' </summary>
        Public ReadOnly Property ACGIHTLVLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ACGIHTLVLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Chains the two lookups: the selected row control, then that row's record. With no row
        ''' selected the result is Nothing; with a row selected, readWrite is passed to that row's
        ''' GetRecord, which can itself return Nothing.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As MSDS.Business.MaterialSafetyDataSheetIngredientRecord
            Dim recControl As MaterialSafetyDataSheetIngredientTableControlRecordControl = Me.GetSelectedRecordControl()
            If recControl Is Nothing Then
                Return Nothing
            Else
                Return recControl.GetRecord(readWrite)
            End If
        End Function

        ''' <summary>
        ''' Wraps the base GetSelectedRecordComponent and narrows its result to this file's row
        ''' control type. A selected component of another type makes the cast throw.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As MaterialSafetyDataSheetIngredientTableControlRecordControl
            Dim recComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recComponent Is Nothing Then
                Return Nothing
            Else
                Return CType(recComponent, MaterialSafetyDataSheetIngredientTableControlRecordControl)
            End If
        End Function

        ''' <summary>
        ''' Returns the child rows as a typed array, in the order GetChildRecordComponents yields
        ''' them.
        ''' </summary>
        Public Overloads Function GetRecordControls() As MaterialSafetyDataSheetIngredientTableControlRecordControl()
            Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' VB array bounds are upper indices, so Length - 1 gives exactly Length slots. For
            ' example, 3 components give recControls(2) with indices 0 to 2, and 0 components give
            ' recControls(-1), an empty array, so the loop body never runs.
            Dim recControls(recComponents.Length - 1) As MaterialSafetyDataSheetIngredientTableControlRecordControl
            For index As Integer = 0 To recComponents.Length - 1
                ' Any child record component that is not this row type makes the cast throw
                ' InvalidCastException, so the method returns either the full typed array or
                ' nothing at all.
                recControls(index) = CType(recComponents(index), MaterialSafetyDataSheetIngredientTableControlRecordControl)
            Next index
            Return recControls
        End Function

        ''' <summary>
        ''' Same BasePage shadowing as on the row control. It is Nothing before the control is added
        ''' to a page, and the cast throws on a page of another type.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
