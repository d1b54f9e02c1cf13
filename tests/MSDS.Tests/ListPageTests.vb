Imports System.Text.RegularExpressions
Imports MSDS.Business

''' <summary>The sheets list page, through the started site, as a browser uses it. Each test adds its own sheets and searches for them.</summary>
Public Class ListPageTests
    ''' <summary>
    ''' This is also the page the site root redirects to, as ShowsHeaderMenuAndFooter checks.
    ''' </summary>
    Private Const ListPage As String = "UI/ShowMaterialSafetyDataSheetTablePage.aspx"
    Private ReadOnly _web As New WebSession()

    Public Sub New()
        TestDatabase.EnsureCreated()
    End Sub

    ''' <summary>The list page searched for the given words.</summary>
    Private Function Search(ByVal words As String) As WebSession.Page
        ' Posts the search box text with the search button and returns the refreshed list. Other
        ' tests then page, sort, select or export from that list.
        Dim page = _web.Get(ListPage)
        Return _web.PostBack(page, "MaterialSafetyDataSheetSearchButton$_Button", New Dictionary(Of String, String) From {{"MaterialSafetyDataSheetSearchAreaTextBox", words}})
    End Function

    ''' <summary>This run's product numbers on the page, in the order shown.</summary>
    Private Shared Function Shown(ByVal page As WebSession.Page) As String()
        ' Only table cells whose text starts with this run's prefix are read, so rows from other
        ' tests are ignored. The array keeps the order in which the HTML shows them.
        Return Regex.Matches(page.Html, "<td>(" & Run & "-[^<]*)</td>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    <Fact> Public Sub ListsSheetsWithTheCategoryByName()
        ' The sheet is in category 2, and the asserts check that the list shows a category name,
        ' Acids, together with the formula.
        AddSheet(Run & "-LS-1", Run & "listed", 2, "H2SO4")
        Dim page = Search(Run & "listed")
        Assert.Equal({Run & "-LS-1"}, Shown(page))
        Assert.Contains("Acids", page.Text)
        Assert.Contains("H2SO4", page.Text)
    End Sub

    <Fact> Public Sub PagesThroughTheListWithATypedPageSize()
        For i As Integer = 1 To 5
            AddSheet(Run & "-PG-" & i, Run & "paged")
        Next
        ' Typing 2 into the page size box and pressing its button puts 5 rows at 2 a page, which
        ' gives 3 pages, the last holding a single row.
        Dim page = _web.PostBack(Search(Run & "paged"), "_PageSizeButton$_Button", New Dictionary(Of String, String) From {{"_PageSizeTextBox", "2"}})
        Assert.Equal({Run & "-PG-1", Run & "-PG-2"}, Shown(page))
        Assert.Matches("Page\s+1\s+of\s+3", page.Text)
        Assert.Matches("\b5\s+items", page.Text)
        ' Next, Last, Previous and First are posted with no changes. Each keeps the search and the
        ' page size of the page it starts from.
        page = _web.PostBack(page, "_NextButton")
        Assert.Equal({Run & "-PG-3", Run & "-PG-4"}, Shown(page))
        page = _web.PostBack(page, "_LastButton")
        Assert.Equal({Run & "-PG-5"}, Shown(page))
        page = _web.PostBack(page, "_PreviousButton")
        Assert.Equal({Run & "-PG-3", Run & "-PG-4"}, Shown(page))
        page = _web.PostBack(page, "_FirstButton")
        Assert.Equal({Run & "-PG-1", Run & "-PG-2"}, Shown(page))
    End Sub

    <Fact> Public Sub RefusesAPageSizeThatIsEmptyOrNotANumber()
        For i As Integer = 1 To 3
            AddSheet(Run & "-RP-" & i, Run & "refused")
        Next
        Dim page = Search(Run & "refused")
        ' Both refusals post back from the same searched page, so the second one is not affected
        ' by the first.
        Dim refused = _web.PostBack(page, "_PageSizeButton$_Button", New Dictionary(Of String, String) From {{"_PageSizeTextBox", ""}})
        Assert.Contains("Page size: a value is required.", refused.Text)
        ' The list stays as it was, with all 3 rows shown, rather than applying the bad size.
        Assert.Equal(3, Shown(refused).Length)
        refused = _web.PostBack(page, "_PageSizeButton$_Button", New Dictionary(Of String, String) From {{"_PageSizeTextBox", "abc"}})
        Assert.Contains("Page size: the value must be a number.", refused.Text)
        Assert.Equal(3, Shown(refused).Length)
    End Sub

    <Fact> Public Sub SortsByAHeaderAndReversesOnTheSecondClick()
        AddSheet(Run & "-SO-1", Run & "sort B")
        AddSheet(Run & "-SO-2", Run & "sort A")
        AddSheet(Run & "-SO-3", Run & "sort C")
        ' The names are B, A and C. The first click on the product name header orders them SO-2,
        ' SO-1, SO-3, and the second click reverses that order.
        Dim page = _web.PostBack(Search(Run & "sort"), "ProductNameLabel1Button")
        Assert.Equal({Run & "-SO-2", Run & "-SO-1", Run & "-SO-3"}, Shown(page))
        page = _web.PostBack(page, "ProductNameLabel1Button")
        Assert.Equal({Run & "-SO-3", Run & "-SO-1", Run & "-SO-2"}, Shown(page))
    End Sub

    <Fact> Public Sub FiltersByProductNameAndByCategory()
        AddSheet(Run & "-FI-1", Run & "filter one", 4)
        AddSheet(Run & "-FI-2", Run & "filter two", 5)
        Dim page = _web.Get(ListPage)
        Assert.Contains("Oxidizers", page.Text)
        ' The filter lists are on the unsearched page. Choosing a name posts back with that
        ' drop-down as the event target.
        Dim byName = _web.PostBack(page, "ProductNameFilterDropDownList", New Dictionary(Of String, String) From {{"ProductNameFilterDropDownList", Run & "filter two"}})
        Assert.Equal({Run & "-FI-2"}, Shown(byName))
        ' The category filter starts from a searched page, so only this test's two sheets can
        ' match. Category 4 leaves FI-1.
        Dim byCategory = _web.PostBack(Search(Run & "filter"), "CategoryIDFilterDropDownList", New Dictionary(Of String, String) From {{"CategoryIDFilterDropDownList", "4"}})
        Assert.Equal({Run & "-FI-1"}, Shown(byCategory))
    End Sub

    <Fact> Public Sub SearchFindsSheetsHoldingEveryWordInTheirTextColumns()
        AddSheet(Run & "-SE-1", Run & "alpha", 1, "C3H6O")
        AddSheet(Run & "-SE-2", Run & "beta", 1, "C3H6O")
        ' Every word must be found. The lower-case c3h6o still matches C3H6O, and alpha keeps only
        ' SE-1. Adding zzz, which no sheet holds, leaves nothing.
        Assert.Equal({Run & "-SE-1"}, Shown(Search("c3h6o " & Run & "alpha")))
        Assert.Empty(Shown(Search(Run & "alpha zzz")))
    End Sub

    <Fact> Public Sub ExportSendsTheSearchedRowsAsCsv()
        AddSheet(Run & "-XP-1", Run & "exported")
        AddSheet(Run & "-XP-2", Run & "exported")
        ' The export button answers with the CSV itself, not with a page.
        Dim csv = _web.PostBack(Search(Run & "exported"), "MaterialSafetyDataSheetExportButton$_Button")
        Assert.Equal("text/csv", csv.ContentType)
        ' Lines end in CR LF. The first line is the header and each later line is one searched row
        ' with its product number first.
        Dim lines = csv.Html.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.StartsWith("ProductNumber,ProductName,CategoryID", lines(0))
        Assert.Equal({Run & "-XP-1", Run & "-XP-2"}, lines.Skip(1).Select(Function(l) l.Split(","c)(0)).ToArray())
    End Sub

    <Fact> Public Sub NewGoesToTheAddPageAndViewAndEditToTheRowsSheet()
        AddSheet(Run & "-NV-1", Run & "viewed")
        Dim page = Search(Run & "viewed")
        ' All three buttons redirect instead of rendering. View and Edit pass the single shown
        ' row's product number as Key.
        Assert.EndsWith("AddMaterialSafetyDataSheetPage.aspx", _web.PostBack(page, "MaterialSafetyDataSheetNewButton$_Button").Location)
        Assert.EndsWith("ShowMaterialSafetyDataSheetPage.aspx?Key=" & Run & "-NV-1", _web.PostBack(page, "MaterialSafetyDataSheetRecordRowViewButton").Location)
        Assert.EndsWith("EditMaterialSafetyDataSheetPage.aspx?Key=" & Run & "-NV-1", _web.PostBack(page, "MaterialSafetyDataSheetRecordRowEditButton").Location)
    End Sub

    <Fact> Public Sub ARowsRadioButtonSelectsIt()
        AddSheet(Run & "-RB-1", Run & "radio")
        AddSheet(Run & "-RB-2", Run & "radio")
        Dim page = Search(Run & "radio")
        ' The radios' names and values are read from the HTML, so the test does not depend on how
        ' the page builds them.
        Dim radios = Regex.Matches(page.Html, "<input type=""radio"" name=""([^""]*)"" value=""([^""]*)""").Cast(Of Match)().ToList()
        Assert.Equal(2, radios.Count)
        ' The second radio is posted with a search postback. The re-rendered page marks that radio
        ' checked and leaves the first unchecked.
        Dim chosen = _web.PostBack(page, "MaterialSafetyDataSheetSearchButton$_Button", New Dictionary(Of String, String) From {{radios(1).Groups(1).Value, radios(1).Groups(2).Value}})
        Assert.Contains("value=""" & radios(1).Groups(2).Value & """ checked=""checked""", chosen.Html)
        Assert.DoesNotContain("value=""" & radios(0).Groups(2).Value & """ checked=""checked""", chosen.Html)
    End Sub

    <Fact> Public Sub ShowsHeaderMenuAndFooter()
        ' The site root answers with a redirect to the sheets list, which Follow then loads.
        Dim page = _web.Get("")
        Assert.EndsWith(ListPage, page.Location)
        page = _web.Follow(page)
        ' The current section's menu item carries the highlighted class and the other item does
        ' not.
        Assert.Matches("class=""menu-item highlighted""[^>]*>Safety Data Sheets<", page.Html)
        Assert.Matches("class=""menu-item""[^>]*>Ingredients<", page.Html)
        Assert.Contains("MSDS: material safety data sheets", page.Text)
    End Sub
End Class
