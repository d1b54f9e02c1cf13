' Stands in for the original BaseClasses framework, which no package registry serves: the record
' control, which shows (and, on the editing pages, saves) one record of its table.
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Data

Namespace Web.UI.WebControls

    ''' <summary>A control whose DataField names the column of its record control's record it shows.</summary>
    Public Interface IFieldValueControl
        Property DataField As String
        Sub Bind(ByVal record As IRecord, ByVal column As BaseColumn)
    End Interface

    ''' <summary>
    ''' Shows one record of the table its markup names (TableName). In a table's row, the record is
    ''' the row's; elsewhere it is the record whose key the URL gives as Key, or, where the markup
    ''' says AddRecord="True", a new one. The field controls inside show its columns.
    ''' </summary>
    Public Class RecordControl
        Inherits Control
        Implements IRecordComponent, IRecordSource, INamingContainer

        Public Const KeyParameter As String = "Key"
        Private _notFound As Boolean

        Public Property TableName As String Implements IRecordComponent.TableName
        Public Property AddRecord As Boolean

        ''' <summary>The key (in KeyValue's text form) of the record shown, or Nothing.</summary>
        Public Property RecordKey As String
            Get
                Return CStr(ViewState("Key"))
            End Get
            Set(ByVal value As String)
                ViewState("Key") = value
            End Set
        End Property

        Public Function GetTable() As BaseTable
            Return DirectCast(Page, BasePage).GetTable(Me)
        End Function

        Public Overridable Function GetRecordData(ByVal readWrite As Boolean) As IRecord Implements IRecordSource.GetRecordData
            Dim key As String = RecordKey
            If key Is Nothing AndAlso Not IsInTable() Then key = Page.Request.QueryString(KeyParameter)
            If key Is Nothing Then Return If(AddRecord OrElse IsInTable(), GetTable().CreateRecord(), Nothing)
            Try
                Return CType(GetTable(), PrimaryKeyTable).GetRecordData(key, readWrite)
            Catch ex As ArgumentException
                Return Nothing
            Catch ex As FormatException
                Return Nothing
            End Try
        End Function

        Private Function IsInTable() As Boolean
            Dim c As Control = Parent
            While c IsNot Nothing
                If TypeOf c Is System.Web.UI.WebControls.RepeaterItem Then Return True
                c = c.Parent
            End While
            Return False
        End Function

        ''' <summary>The field controls of this record control, not those of a record component inside it.</summary>
        Public Function GetFieldControls() As List(Of IFieldValueControl)
            Return Utils.MiscUtils.FindControls(Of IFieldValueControl)(Me, Function(c) TypeOf c Is IRecordComponent)
        End Function

        Public Overrides Sub DataBind()
            Dim record As IRecord = Nothing
            Dim item As System.Web.UI.WebControls.RepeaterItem = TryCast(NamingContainer, System.Web.UI.WebControls.RepeaterItem)
            Dim state As RowState = If(item Is Nothing, Nothing, TryCast(item.DataItem, RowState))
            If state IsNot Nothing Then
                RecordKey = state.Key
                For Each f As IFieldValueEditor In GetFieldControls().OfType(Of IFieldValueEditor)()
                    Dim text As String = Nothing
                    state.Texts.TryGetValue(f.DataField, text)
                    f.SetText(If(text, ""))
                Next
                MyBase.DataBind()
                Return
            End If
            If item IsNot Nothing AndAlso TypeOf item.DataItem Is IRecord Then
                record = DirectCast(item.DataItem, IRecord)
            Else
                record = GetRecordData(False)
            End If
            _notFound = record Is Nothing AndAlso Not AddRecord
            If record IsNot Nothing Then
                Dim pk As PrimaryKeyRecord = TryCast(record, PrimaryKeyRecord)
                If pk IsNot Nothing AndAlso Not pk.IsNewRecord Then RecordKey = pk.GetID().ToString()
                Dim cols As ColumnList = record.TableAccess.TableDefinition.ColumnList
                For Each f As IFieldValueControl In GetFieldControls()
                    f.Bind(record, cols.GetByAnyName(ResolveField(Page, f.DataField)))
                Next
            End If
            MyBase.DataBind()
        End Sub

        ''' <summary>The editors' texts and the key of this row, to build it anew (see RowState).</summary>
        Public Function GetState() As RowState
            Dim state As New RowState() With {.Key = RecordKey}
            For Each f As IFieldValueEditor In GetFieldControls().OfType(Of IFieldValueEditor)()
                state.Texts(f.DataField) = f.GetText()
            Next
            Return state
        End Function

        ''' <summary>Whether any text editor of this record control holds text.</summary>
        Public Function IsFilled() As Boolean
            Return GetFieldControls().OfType(Of IFieldValueEditor)().Any(Function(f) TypeOf f Is FieldValueTextBox AndAlso Not String.IsNullOrWhiteSpace(f.GetText()))
        End Function

        ''' <summary>
        ''' Saves the record: a new one (AddRecord, or a new row) is stored, one from the database
        ''' is changed, each with its editors' texts; then the rows of the tables inside it, whose
        ''' foreign key takes this record's key. The values given set columns before the editors do.
        ''' </summary>
        Public Overridable Sub SaveData(Optional ByVal values As IDictionary(Of BaseColumn, String) = Nothing)
            Dim record As PrimaryKeyRecord = TryCast(GetRecordData(True), PrimaryKeyRecord)
            If record Is Nothing Then Throw New InvalidOperationException("The record to save was not found.")
            If values IsNot Nothing Then
                For Each v In values
                    record.SetString(v.Value, v.Key)
                Next
            End If
            For Each f As IFieldValueEditor In GetFieldControls().OfType(Of IFieldValueEditor)()
                record.SetString(f.GetText(), ColumnOf(DirectCast(f, Control)))
            Next
            record.Save()
            RecordKey = record.GetID().ToString()
            For Each t As TableControl In Utils.MiscUtils.FindControls(Of TableControl)(Me, Function(c) TypeOf c Is IRecordComponent)
                t.SaveData()
            Next
        End Sub

        ''' <summary>The column a field control of a record control edits or shows.</summary>
        Public Shared Function ColumnOf(ByVal field As Control) As BaseColumn
            Dim c As Control = field.Parent
            While c IsNot Nothing AndAlso Not TypeOf c Is RecordControl
                c = c.Parent
            End While
            If c Is Nothing Then Return Nothing
            Return DirectCast(c, RecordControl).GetTable().TableDefinition.ColumnList.GetByAnyName(ResolveField(field.Page, DirectCast(field, IFieldValueControl).DataField))
        End Function

        ''' <summary>A field name as the markup gives it; {Name} stands for the URL parameter Name.</summary>
        Public Shared Function ResolveField(ByVal page As Page, ByVal name As String) As String
            If name IsNot Nothing AndAlso name.StartsWith("{") AndAlso name.EndsWith("}") Then Return page.Request.QueryString(name.Substring(1, name.Length - 2))
            Return name
        End Function

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            If _notFound Then
                Dim key As String = Page.Request.QueryString(KeyParameter)
                writer.Write("<p class=""error"">" & HttpUtility.HtmlEncode(If(String.IsNullOrEmpty(key), "No record was named: the address gives no key.", "No record was found with the key '" & key & "'.")) & "</p>")
            End If
            MyBase.Render(writer)
        End Sub

        ''' <summary>The key of the record a control belongs to: its record control's, else the selected row's of its table.</summary>
        Public Shared Function KeyOf(ByVal c As Control) As String
            While c IsNot Nothing
                If TypeOf c Is RecordControl Then Return DirectCast(c, RecordControl).RecordKey
                If TypeOf c Is TableControl Then
                    Dim row As RecordControl = TryCast(DirectCast(c, TableControl).GetSelectedRecordComponent(), RecordControl)
                    Return If(row Is Nothing, Nothing, row.RecordKey)
                End If
                c = c.Parent
            End While
            Return Nothing
        End Function
    End Class

    ''' <summary>A table row as its editors hold it, to build the rows anew with one added or taken away.</summary>
    Public Class RowState
        Public Property Key As String
        Public ReadOnly Property Texts As New Dictionary(Of String, String)
    End Class

    ''' <summary>Shows a column's value as text: the display column's value for a foreign key, yes/no for a flag, a date as a date.</summary>
    Public Module FieldDisplay
        Public Function DisplayText(ByVal record As IRecord, ByVal column As BaseColumn) As String
            Dim value As ColumnValue = record.GetValue(column)
            If column.ForeignKey IsNot Nothing AndAlso Not value.IsNull Then
                Dim fkTable As PrimaryKeyTable = TryCast(BaseTable.CreateInstance(column.ForeignKey.TableClassName), PrimaryKeyTable)
                Dim fkRecord As IRecord = fkTable.GetRecordData(value.ToString(), False)
                If fkRecord IsNot Nothing Then
                    Dim display As BaseColumn = fkTable.TableDefinition.ColumnList.GetByAnyName(column.ForeignKey.DisplayColumnName)
                    Return display.ToDisplayString(fkRecord.GetValue(display))
                End If
            End If
            Return column.ToDisplayString(value)
        End Function
    End Module

    Public Class FieldValueLiteral
        Inherits Literal
        Implements IFieldValueControl

        Public Property DataField As String Implements IFieldValueControl.DataField

        Public Sub Bind(ByVal record As IRecord, ByVal column As BaseColumn) Implements IFieldValueControl.Bind
            Text = HttpUtility.HtmlEncode(DisplayText(record, column))
        End Sub
    End Class

    Public Class FieldValueLabel
        Inherits Label
        Implements IFieldValueControl

        Public Property DataField As String Implements IFieldValueControl.DataField

        Public Sub Bind(ByVal record As IRecord, ByVal column As BaseColumn) Implements IFieldValueControl.Bind
            Text = HttpUtility.HtmlEncode(DisplayText(record, column))
        End Sub
    End Class

End Namespace
