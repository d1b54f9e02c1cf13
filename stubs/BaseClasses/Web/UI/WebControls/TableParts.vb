' Stands in for the original BaseClasses framework, which no package registry serves: the parts
' of a table control that sort, filter, search and page it.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Data

Namespace Web.UI.WebControls

    ''' <summary>A column header: the link button inside it sorts its table by the column DataField names.</summary>
    Public Class FieldSortControl
        Inherits Control

        Public Property DataField As String

        Protected Overrides Function OnBubbleEvent(ByVal source As Object, ByVal args As EventArgs) As Boolean
            If TypeOf args Is CommandEventArgs Then
                RaiseBubbleEvent(Me, New CommandEventArgs("Sort", DataField))
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>A drop-down filter on the column DataField names: its list holds the values the table has (a foreign key's by their display column), and "All".</summary>
    Public Class FieldValueFilterControl
        Inherits Control
        Implements IEventProducer

        Public Property DataField As String

        Private ReadOnly Property List As System.Web.UI.WebControls.DropDownList
            Get
                Return Utils.MiscUtils.FindControls(Of System.Web.UI.WebControls.DropDownList)(Me, Function(c) False).FirstOrDefault()
            End Get
        End Property

        ''' <summary>Fills the list from the table's records, where it is still empty.</summary>
        Public Sub Fill(ByVal table As BaseTable)
            Dim dd As System.Web.UI.WebControls.DropDownList = List
            If dd Is Nothing OrElse dd.Items.Count > 0 Then Return
            Dim col As BaseColumn = table.TableDefinition.ColumnList.GetByAnyName(DataField)
            dd.Items.Add(New ListItem("All", ""))
            Dim seen As New HashSet(Of String)
            Dim items As New List(Of ListItem)
            For Each r As IRecord In table.GetRecordList(Nothing, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
                Dim value As ColumnValue = r.GetValue(col)
                If Not value.IsNull AndAlso seen.Add(value.ToString()) Then items.Add(New ListItem(DisplayText(r, col), value.ToString()))
            Next
            dd.Items.AddRange(items.OrderBy(Function(i) i.Text, StringComparer.CurrentCultureIgnoreCase).ToArray())
        End Sub

        Public Function GetFilter(ByVal table As BaseTable) As SqlFilter Implements IEventProducer.GetFilter
            Dim dd As System.Web.UI.WebControls.DropDownList = List
            If dd Is Nothing OrElse String.IsNullOrEmpty(dd.SelectedValue) Then Return Nothing
            Dim col As BaseColumn = table.TableDefinition.ColumnList.GetByAnyName(DataField)
            Dim f As New SqlFilter("")
            f.Text = """" & col.Name & """ = " & f.AddParameter(col.Parse(dd.SelectedValue))
            Return f
        End Function
    End Class

    ''' <summary>
    ''' A search box (the text box inside it): it keeps the records that hold every word typed in
    ''' one of its columns (SearchFields, by default the table's text columns; {Name} stands for
    ''' the URL parameter Name), or, where SearchMode="StartsWith", whose first column starts with
    ''' the text.
    ''' </summary>
    Public Class SearchTextControl
        Inherits Control
        Implements IEventProducer

        Public Property SearchFields As String
        Public Property SearchMode As String

        Public Function GetFilter(ByVal table As BaseTable) As SqlFilter Implements IEventProducer.GetFilter
            Dim box As System.Web.UI.WebControls.TextBox = Utils.MiscUtils.FindControls(Of System.Web.UI.WebControls.TextBox)(Me, Function(c) False).FirstOrDefault()
            If box Is Nothing OrElse String.IsNullOrWhiteSpace(box.Text) Then Return Nothing
            Dim cols As IEnumerable(Of BaseColumn)
            If String.IsNullOrEmpty(SearchFields) Then
                cols = table.TableDefinition.ColumnList.Where(Function(c) TypeOf c Is StringColumn OrElse TypeOf c Is ClobColumn)
            Else
                cols = SearchFields.Split(","c).Select(Function(n) table.TableDefinition.ColumnList.GetByAnyName(RecordControl.ResolveField(Page, n.Trim()))).Where(Function(c) c IsNot Nothing)
            End If
            Dim f As New SqlFilter("")
            If String.Equals(SearchMode, "StartsWith", StringComparison.OrdinalIgnoreCase) Then
                f.Text = """" & cols.First().Name & """ LIKE " & f.AddParameter(Escape(box.Text.Trim()) & "%") & " ESCAPE '\'"
                Return f
            End If
            Dim words As New List(Of String)
            For Each word As String In box.Text.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                Dim p As String = f.AddParameter("%" & Escape(word) & "%")
                words.Add("(" & String.Join(" OR ", cols.Select(Function(c) """" & c.Name & """ LIKE " & p & " ESCAPE '\'")) & ")")
            Next
            f.Text = String.Join(" AND ", words)
            Return f
        End Function

        Private Shared Function Escape(ByVal text As String) As String
            Return text.Replace("\", "\\").Replace("%", "\%").Replace("_", "\_")
        End Function
    End Class

    ''' <summary>
    ''' A part of a table's paging. With controls inside, it shows them; empty, it shows a number
    ''' of its table, chosen by the end of its ID: TotalItems, TotalPages, CurrentPage or PageSize.
    ''' A PagingControl whose ID ends in PageSize holds the page size text box.
    ''' </summary>
    Public Class PagingControl
        Inherits Control

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            If HasControls() Then
                MyBase.Render(writer)
                Return
            End If
            Dim c As Control = Parent
            While c IsNot Nothing AndAlso Not TypeOf c Is TableControl
                c = c.Parent
            End While
            Dim table As TableControl = TryCast(c, TableControl)
            If table Is Nothing OrElse ID Is Nothing Then Return
            Dim name As String = Me.ID.ToLowerInvariant()
            Dim n As Long
            If name.EndsWith("totalitems") Then
                n = table.TotalItems
            ElseIf name.EndsWith("totalpages") Then
                n = table.TotalPages
            ElseIf name.EndsWith("currentpage") Then
                n = table.PageIndex + 1
            ElseIf name.EndsWith("pagesize") Then
                n = table.PageSize
            Else
                Return
            End If
            writer.Write(n.ToString(CultureInfo.CurrentCulture))
        End Sub
    End Class

End Namespace
