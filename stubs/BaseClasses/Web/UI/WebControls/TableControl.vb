' Stands in for the original BaseClasses framework, which no package registry serves: the table
' control, which lists a page of its table's records in its RecordRepeater, with the sort
' headers, filters, search boxes and paging controls inside it.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Data

Namespace Web.UI.WebControls

    ''' <summary>
    ''' Lists the records of the table its markup names (TableName), narrowed by the filters and
    ''' search boxes inside it or registered with it and, inside a record control, by the foreign
    ''' key that relates its table to that record's. The commands its buttons raise: Page
    ''' (First, Previous, Next, Last), PageSize, Sort (from a FieldSortControl), Search, Export.
    ''' </summary>
    Public Class TableControl
        Inherits Control
        Implements IRecordComponent, IEventConsumer, INamingContainer

        Private ReadOnly _producers As New List(Of IEventProducer)
        Private _bound As Boolean
        Private _rebind As Boolean

        Public Property TableName As String Implements IRecordComponent.TableName

        Public Property PageSize As Integer
            Get
                Return If(ViewState("PageSize") Is Nothing, 10, CInt(ViewState("PageSize")))
            End Get
            Set(ByVal value As Integer)
                ViewState("PageSize") = Math.Max(1, value)
            End Set
        End Property

        Public Property PageIndex As Integer
            Get
                Return If(ViewState("PageIndex") Is Nothing, 0, CInt(ViewState("PageIndex")))
            End Get
            Set(ByVal value As Integer)
                ViewState("PageIndex") = Math.Max(0, value)
            End Set
        End Property

        Public Property SortColumn As String
            Get
                Return CStr(ViewState("SortColumn"))
            End Get
            Set(ByVal value As String)
                ViewState("SortColumn") = value
            End Set
        End Property

        Public Property SortAscending As Boolean
            Get
                Return ViewState("SortAscending") Is Nothing OrElse CBool(ViewState("SortAscending"))
            End Get
            Set(ByVal value As Boolean)
                ViewState("SortAscending") = value
            End Set
        End Property

        Public Property TotalItems As Long
            Get
                Return If(ViewState("TotalItems") Is Nothing, 0L, CLng(ViewState("TotalItems")))
            End Get
            Set(ByVal value As Long)
                ViewState("TotalItems") = value
            End Set
        End Property

        Public ReadOnly Property TotalPages As Integer
            Get
                Return CInt(Math.Max(1L, (TotalItems + PageSize - 1) \ PageSize))
            End Get
        End Property

        Public Function GetTable() As BaseTable
            Return DirectCast(Page, BasePage).GetTable(Me)
        End Function

        Public Sub AddProducer(ByVal producer As IEventProducer) Implements IEventConsumer.AddProducer
            If Not _producers.Contains(producer) Then _producers.Add(producer)
        End Sub

        Private Function Inside(Of T As Class)() As List(Of T)
            Return Utils.MiscUtils.FindControls(Of T)(Me, Function(c) TypeOf c Is IRecordComponent)
        End Function

        ''' <summary>The filter of the records listed: the parent record's foreign key and the producers' values.</summary>
        Public Overridable Function GetFilter() As SqlFilter
            Dim table As BaseTable = GetTable()
            Dim filter As SqlFilter = ParentFilter(table)
            For Each p As IEventProducer In Inside(Of IEventProducer)().Concat(_producers)
                filter = SqlFilter.And(filter, p.GetFilter(table))
            Next
            Return filter
        End Function

        ''' <summary>The record control this table is inside, and the column of this table whose foreign key names that record's table; Nothing where there is none.</summary>
        Private Function ParentLink(ByVal table As BaseTable, ByRef parentRecord As RecordControl) As BaseColumn
            Dim c As Control = Parent
            While c IsNot Nothing AndAlso Not TypeOf c Is RecordControl
                c = c.Parent
            End While
            parentRecord = TryCast(c, RecordControl)
            If parentRecord Is Nothing Then Return Nothing
            Dim parentType As Type = BaseTable.ResolveType(parentRecord.GetTable().TableDefinition.TableClassName)
            Return table.TableDefinition.ColumnList.FirstOrDefault(Function(col) col.ForeignKey IsNot Nothing AndAlso BaseTable.ResolveType(col.ForeignKey.TableClassName) Is parentType)
        End Function

        Private Shared Function ParentKeyValue(ByVal parentRecord As RecordControl) As String
            If parentRecord.RecordKey Is Nothing Then Return Nothing
            Return KeyValue.Parse(parentRecord.GetTable().TableDefinition, parentRecord.RecordKey).Values(0)
        End Function

        ''' <summary>Inside a record control: only the records whose foreign key names that record (none while it is new).</summary>
        Private Function ParentFilter(ByVal table As BaseTable) As SqlFilter
            Dim parentRecord As RecordControl = Nothing
            Dim col As BaseColumn = ParentLink(table, parentRecord)
            If col Is Nothing Then Return Nothing
            Dim f As New SqlFilter("1 = 0")
            Dim key As String = ParentKeyValue(parentRecord)
            If key IsNot Nothing Then f.Text = """" & col.Name & """ = " & f.AddParameter(col.Parse(key))
            Return f
        End Function

        ''' <summary>Saves the rows that hold an editor's text or a record, their foreign key taking the record this table is inside.</summary>
        Public Overridable Sub SaveData()
            Dim parentRecord As RecordControl = Nothing
            Dim col As BaseColumn = ParentLink(GetTable(), parentRecord)
            Dim values As New Dictionary(Of BaseColumn, String)
            If col IsNot Nothing Then values(col) = ParentKeyValue(parentRecord)
            For Each row As RecordControl In Utils.MiscUtils.GetChildRecordComponents(Me).OfType(Of RecordControl)()
                If row.RecordKey IsNot Nothing OrElse row.IsFilled() Then row.SaveData(values)
            Next
        End Sub

        ''' <summary>Whether the rows edit their records (their values then stay through a post back).</summary>
        Private Function HasEditors() As Boolean
            Return Utils.MiscUtils.GetChildRecordComponents(Me).OfType(Of RecordControl)().Any(Function(r) r.GetFieldControls().OfType(Of IFieldValueEditor)().Any())
        End Function

        ''' <summary>Builds the rows anew from their states.</summary>
        Private Sub BindStates(ByVal states As List(Of RowState))
            For Each r As RecordRepeater In Inside(Of RecordRepeater)()
                r.DataSource = states
                r.DataBind()
            Next
            TotalItems = states.Count
            _bound = True
        End Sub

        Private Function RowStates() As List(Of RowState)
            Return Utils.MiscUtils.GetChildRecordComponents(Me).OfType(Of RecordControl)().Select(Function(r) r.GetState()).ToList()
        End Function

        Public Function GetSortOrder() As SqlBuilderSortOrder
            If String.IsNullOrEmpty(SortColumn) Then Return Nothing
            Dim order As New SqlBuilderSortOrder()
            order.Add(GetTable().TableDefinition.ColumnList.GetByAnyName(RecordControl.ResolveField(Page, SortColumn)), SortAscending)
            Return order
        End Function

        ''' <summary>Reads the current page of records into the repeater, and fills the filters' lists where they are empty.</summary>
        Public Overridable Sub LoadData()
            Dim table As BaseTable = GetTable()
            Dim filter As SqlFilter = GetFilter()
            Dim signature As String = If(filter Is Nothing, "", filter.Text)
            If filter IsNot Nothing Then
                For Each p In filter.Parameters.OrderByDescending(Function(x) x.Key.Length)
                    signature = signature.Replace(p.Key, "[" & Convert.ToString(p.Value, CultureInfo.InvariantCulture) & "]")
                Next
            End If
            If CStr(ViewState("FilterSignature")) <> signature Then PageIndex = 0
            ViewState("FilterSignature") = signature
            TotalItems = table.GetRecordListCount(filter, Nothing)
            If PageIndex >= TotalPages Then PageIndex = TotalPages - 1
            ' A table that offers no paging (no button inside it gives the Page command) shows all of its rows.
            Dim pages As Boolean = Inside(Of IButtonControl)().Any(Function(b) b.CommandName = "Page")
            Dim records As ArrayList = table.GetRecordList(filter, GetSortOrder(), PageIndex, If(pages, PageSize, BaseTable.MAX_BATCH_SIZE))
            For Each r As RecordRepeater In Inside(Of RecordRepeater)()
                r.DataSource = records
                r.DataBind()
            Next
            For Each f As FieldValueFilterControl In Inside(Of FieldValueFilterControl)()
                f.Fill(table)
            Next
            For Each box As System.Web.UI.WebControls.TextBox In PageSizeBoxes()
                If Valid() Then box.Text = PageSize.ToString(CultureInfo.InvariantCulture)
            Next
            _bound = True
        End Sub

        Private Function PageSizeBoxes() As IEnumerable(Of System.Web.UI.WebControls.TextBox)
            Return Inside(Of PagingControl)().Where(Function(p) p.ID IsNot Nothing AndAlso p.ID.EndsWith("PageSize", StringComparison.OrdinalIgnoreCase)) _
                .SelectMany(Function(p) Utils.MiscUtils.FindControls(Of System.Web.UI.WebControls.TextBox)(p, Function(c) False))
        End Function

        ''' <summary>Whether no validator of the page has refused its field.</summary>
        Private Function Valid() As Boolean
            Return Page.Validators.Cast(Of IValidator)().All(Function(v) v.IsValid)
        End Function

        Public Overrides Sub DataBind()
            MyBase.DataBind()
            LoadData()
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            If Not _bound AndAlso (Not Page.IsPostBack OrElse _rebind OrElse Not HasEditors()) Then LoadData()
            MyBase.OnPreRender(e)
        End Sub

        ''' <summary>The row whose selection button was selected when the form was posted, or Nothing.</summary>
        Public Function GetSelectedRecordComponent() As IRecordComponent
            For Each row As IRecordComponent In Utils.MiscUtils.GetChildRecordComponents(Me)
                Dim radios As List(Of TableControlRadioButton) = Utils.MiscUtils.FindControls(Of TableControlRadioButton)(DirectCast(row, Control), Function(c) TypeOf c Is IRecordComponent)
                If radios.Any(Function(r) r.Checked) Then Return row
            Next
            Return Nothing
        End Function

        Protected Overrides Function OnBubbleEvent(ByVal source As Object, ByVal args As EventArgs) As Boolean
            Dim ce As CommandEventArgs = TryCast(args, CommandEventArgs)
            If ce Is Nothing Then Return False
            Select Case ce.CommandName
                Case "Page"
                    Select Case CStr(ce.CommandArgument)
                        Case "First" : PageIndex = 0
                        Case "Previous" : PageIndex -= 1
                        Case "Next" : PageIndex += 1
                        Case "Last" : PageIndex = Integer.MaxValue
                    End Select
                Case "PageSize"
                    If Not Valid() Then Return True
                    For Each box As System.Web.UI.WebControls.TextBox In PageSizeBoxes()
                        Dim size As Decimal
                        If Decimal.TryParse(box.Text, NumberStyles.Number, CultureInfo.CurrentCulture, size) AndAlso size >= 1 Then
                            PageSize = CInt(Math.Min(size, 1000))
                            PageIndex = 0
                        End If
                    Next
                Case "Sort"
                    Dim column As String = CStr(ce.CommandArgument)
                    SortAscending = Not (String.Equals(SortColumn, column, StringComparison.OrdinalIgnoreCase) AndAlso SortAscending)
                    SortColumn = column
                Case "Search", "Filter"
                Case "Add"
                    Dim states As List(Of RowState) = RowStates()
                    states.Add(New RowState())
                    BindStates(states)
                    Return True
                Case "Delete"
                    Dim row As RecordControl = TryCast(GetSelectedRecordComponent(), RecordControl)
                    If row Is Nothing Then Return True
                    Dim record As PrimaryKeyRecord = If(row.RecordKey Is Nothing, Nothing, TryCast(row.GetRecordData(True), PrimaryKeyRecord))
                    If record IsNot Nothing Then record.Delete()
                    If HasEditors() Then
                        Dim states As List(Of RowState) = RowStates()
                        states.RemoveAt(Utils.MiscUtils.GetChildRecordComponents(Me).ToList().IndexOf(row))
                        BindStates(states)
                        Return True
                    End If
                Case "Save"
                    If Not Valid() Then Return True
                    If Not DirectCast(Page, BasePage).SaveInTransaction(AddressOf SaveData) Then Return True
                Case "Export"
                    Dim table As BaseTable = GetTable()
                    Dim response As HttpResponse = Page.Response
                    response.Clear()
                    response.ContentType = "text/csv"
                    response.AddHeader("Content-Disposition", "attachment; filename=" & table.TableDefinition.TableName & ".csv")
                    response.Write(table.ExportRecordData(GetFilter()))
                    response.Flush()
                    response.SuppressContent = True
                    Context.ApplicationInstance.CompleteRequest()
                Case Else
                    Return False
            End Select
            _rebind = True
            Return True
        End Function
    End Class

End Namespace
