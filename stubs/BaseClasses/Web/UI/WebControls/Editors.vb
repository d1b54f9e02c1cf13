' Stands in for the original BaseClasses framework, which no package registry serves: the field
' editors of the editing pages and the validators that check them against their column.
Imports System.Collections.Specialized
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Data

Namespace Web.UI.WebControls

    ''' <summary>A field control that edits its column: its text is what the record control saves.</summary>
    Public Interface IFieldValueEditor
        Inherits IFieldValueControl
        Function GetText() As String
        Sub SetText(ByVal text As String)
    End Interface

    ''' <summary>Edits a column as text (a date as a date, a number as a number).</summary>
    Public Class FieldValueTextBox
        Inherits TextBox
        Implements IFieldValueEditor

        Public Property DataField As String Implements IFieldValueControl.DataField

        Public Sub Bind(ByVal record As IRecord, ByVal column As BaseColumn) Implements IFieldValueControl.Bind
            Text = record.GetValue(column).ToString()
        End Sub

        Public Function GetText() As String Implements IFieldValueEditor.GetText
            Return Text
        End Function

        Public Sub SetText(ByVal text As String) Implements IFieldValueEditor.SetText
            Me.Text = text
        End Sub
    End Class

    ''' <summary>Edits a flag column.</summary>
    Public Class FieldValueCheckBox
        Inherits CheckBox
        Implements IFieldValueEditor

        Public Property DataField As String Implements IFieldValueControl.DataField

        Public Sub Bind(ByVal record As IRecord, ByVal column As BaseColumn) Implements IFieldValueControl.Bind
            Checked = record.GetValue(column).ToBoolean()
        End Sub

        Public Function GetText() As String Implements IFieldValueEditor.GetText
            Return If(Checked, "true", "false")
        End Function

        Public Sub SetText(ByVal text As String) Implements IFieldValueEditor.SetText
            Checked = text = "true"
        End Sub
    End Class

    ''' <summary>
    ''' Edits a foreign key column: it lists the rows of the key's table by their display column,
    ''' with an empty choice where the column is optional (where it is required, a new record starts
    ''' at the first row). A posted value the list does not hold (one a popup list selector put in)
    ''' is added to it.
    ''' </summary>
    Public Class FieldValueDropDown
        Inherits System.Web.UI.WebControls.DropDownList
        Implements IFieldValueEditor, IPostBackDataHandler

        Public Property DataField As String Implements IFieldValueControl.DataField

        Public Sub Bind(ByVal record As IRecord, ByVal column As BaseColumn) Implements IFieldValueControl.Bind
            Items.Clear()
            If Not column.IsRequired Then Items.Add(New ListItem("", ""))
            Dim fk As ForeignKey = column.ForeignKey
            If fk IsNot Nothing Then
                Dim table As BaseTable = BaseTable.CreateInstance(fk.TableClassName)
                Dim keyCol As BaseColumn = table.TableDefinition.ColumnList.GetByAnyName(fk.ColumnName)
                Dim display As BaseColumn = table.TableDefinition.ColumnList.GetByAnyName(fk.DisplayColumnName)
                Dim order As New SqlBuilderSortOrder()
                order.Add(display, True)
                For Each r As IRecord In table.GetRecordList(Nothing, order, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
                    Items.Add(New ListItem(display.ToDisplayString(r.GetValue(display)), r.GetString(keyCol)))
                Next
            End If
            Dim value As String = record.GetValue(column).ToString()
            If value = "" AndAlso column.IsRequired Then Return
            If Items.FindByValue(value) Is Nothing Then Items.Add(New ListItem(value, value))
            SelectedValue = value
        End Sub

        Public Function GetText() As String Implements IFieldValueEditor.GetText
            Return SelectedValue
        End Function

        Public Sub SetText(ByVal text As String) Implements IFieldValueEditor.SetText
            If Items.FindByValue(text) Is Nothing Then Items.Add(New ListItem(text, text))
            SelectedValue = text
        End Sub

        Private Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim value As String = postCollection(postDataKey)
            If value Is Nothing Then Return False
            If Items.FindByValue(value) Is Nothing Then Items.Add(New ListItem(value, value))
            Dim changed As Boolean = SelectedValue <> value
            SelectedValue = value
            Return changed
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            OnSelectedIndexChanged(EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>What the validators share: server-side checks, the message beside the field, and the column of the field they check.</summary>
    Public MustInherit Class FieldValidatorBase
        Inherits BaseValidator

        Protected Sub New()
            EnableClientScript = False
            Display = ValidatorDisplay.Dynamic
        End Sub

        ''' <summary>The column the checked field edits, or Nothing where it edits none.</summary>
        Protected Function Column() As BaseColumn
            Dim field As IFieldValueControl = TryCast(NamingContainer.FindControl(ControlToValidate), IFieldValueControl)
            If field Is Nothing Then Return Nothing
            Return RecordControl.ColumnOf(DirectCast(field, Control))
        End Function

        ''' <summary>A check box has no text to check: only its presence is asked.</summary>
        Protected Overrides Function ControlPropertiesValid() As Boolean
            Return NamingContainer.FindControl(ControlToValidate) IsNot Nothing
        End Function

        ''' <summary>The message given in markup, kept on every refusal; without one each refusal names its own value.</summary>
        Private _givenMessage As String

        Protected Overrides Sub OnInit(ByVal e As EventArgs)
            _givenMessage = ErrorMessage
            MyBase.OnInit(e)
        End Sub

        Protected Function Refuse(ByVal message As String) As Boolean
            If String.IsNullOrEmpty(_givenMessage) Then ErrorMessage = System.Web.HttpUtility.HtmlEncode(message)
            Return False
        End Function

        Protected Function UIName(ByVal col As BaseColumn) As String
            Return If(col Is Nothing, ControlToValidate, col.UIName)
        End Function
    End Class

    ''' <summary>Refuses a field left empty, where its column is required (always, for a field of no column).</summary>
    Public Class RequiredFieldValidator
        Inherits FieldValidatorBase

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim col As BaseColumn = Column()
            If col IsNot Nothing AndAlso Not col.IsRequired Then Return True
            If Not String.IsNullOrWhiteSpace(GetControlValidationValue(ControlToValidate)) Then Return True
            Return Refuse(UIName(col) & ": a value is required.")
        End Function
    End Class

    ''' <summary>Refuses text longer than its column holds.</summary>
    Public Class TextBoxMaxLengthValidator
        Inherits FieldValidatorBase

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim col As BaseColumn = Column()
            Dim text As String = If(GetControlValidationValue(ControlToValidate), "")
            If col Is Nothing OrElse col.Length <= 0 OrElse text.Length <= col.Length Then Return True
            Return Refuse(String.Format("{0}: at most {1} characters.", col.UIName, col.Length))
        End Function
    End Class

    ''' <summary>Refuses text that is not a value of its column's type (a number, a date).</summary>
    Public Class FieldValueValidator
        Inherits FieldValidatorBase

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim col As BaseColumn = Column()
            If col Is Nothing Then Return True
            Try
                col.Parse(GetControlValidationValue(ControlToValidate))
                Return True
            Catch ex As FormatException
                Return Refuse(ex.Message)
            End Try
        End Function
    End Class

    ''' <summary>Passes unless code gives it a rule (its ServerValidate event).</summary>
    Public Class CustomValidator
        Inherits System.Web.UI.WebControls.CustomValidator

        Public Sub New()
            EnableClientScript = False
            Display = ValidatorDisplay.Dynamic
        End Sub

        Protected Overrides Function ControlPropertiesValid() As Boolean
            Return String.IsNullOrEmpty(ControlToValidate) OrElse NamingContainer.FindControl(ControlToValidate) IsNot Nothing
        End Function
    End Class

    Public Class RecordControlCustomValidator
        Inherits CustomValidator
    End Class

End Namespace
