Imports System.Globalization
Imports System.Text.RegularExpressions
Imports MSDS.Business

''' <summary>The page of a sheet, the ingredients list and the page of an ingredient, through the started site, as a browser uses them. Each test adds its own rows.</summary>
Public Class ShowPagesTests
    ''' <summary>
    ''' Paths are relative, so the session resolves them against its base address.
    ''' </summary>
    Private Const SheetPage As String = "UI/ShowMaterialSafetyDataSheetPage.aspx"
    Private Const ListPage As String = "UI/ShowMaterialSafetyDataSheetIngredientTablePage.aspx"
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts with its own cookie jar and
    ''' no session state from other tests.
    ''' </summary>
    Private ReadOnly _web As New WebSession()

    Public Sub New()
        ' Runs before any row is added, because the business classes only find the site's database
        ' once the DataDirectory it sets is in place.
        TestDatabase.EnsureCreated()
    End Sub

    ''' <summary>An ingredient of the sheet; its CAS number is the key given, which starts with the run's prefix.</summary>
    Private Shared Sub Ingredient(ByVal sheet As String, ByVal cas As String, ByVal name As String)
        ' Apart from sheet, CAS number and name, the values are fixed for every ingredient; the
        ' ingredient page test expects them to show SARA 313 as Yes.
        MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(sheet, cas, name, "10", Nothing, Nothing, Nothing, "true", Nothing, Nothing)
    End Sub

    Private Shared Function Key(ByVal sheet As String, ByVal cas As String) As String
        ' Each value is escaped, then the whole pair string is escaped again, so the composite key
        ' travels as one Key parameter. For sheet "a b" and CAS "1&2" the inner pass gives
        ' "ProductNumber=a%20b&IngredientCASNo=1%262", and the outer pass gives
        ' "ProductNumber%3Da%2520b%26IngredientCASNo%3D1%25262".
        Return Uri.EscapeDataString("ProductNumber=" & Uri.EscapeDataString(sheet) & "&IngredientCASNo=" & Uri.EscapeDataString(cas))
    End Function

    ''' <summary>The ingredients list searched for the given words.</summary>
    Private Function Search(ByVal words As String) As WebSession.Page
        ' Loads the list page fresh, fills the search box by its ID (PostBack resolves it to the
        ' full field name) and clicks the search button.
        Return _web.PostBack(_web.Get(ListPage), "MaterialSafetyDataSheetIngredientSearchButton$_Button", New Dictionary(Of String, String) From {{"MaterialSafetyDataSheetIngredientSearchAreaTextBox", words}})
    End Function

    ''' <summary>This run's CAS numbers on the page, in the order shown.</summary>
    Private Shared Function Shown(ByVal page As WebSession.Page) As String()
        ' Only cells written exactly as <td>value</td> whose text starts with the run prefix and a
        ' dash are taken; the tests expect these to be the CAS numbers alone. Rows left behind by
        ' other runs do not match.
        Return Regex.Matches(page.Html, "<td>(" & Run & "-[^<]*)</td>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    <Fact> Public Sub SheetPageShowsItsFieldsAndOnlyItsIngredientsAndOkGoesBack()
        AddSheet(Run & "-SPS-1", Run & "spshown", 2)
        Dim r = MaterialSafetyDataSheetTable.Instance.GetRecord(Run & "-SPS-1", True)
        r.DateofMSDS = New DateTime(2024, 3, 5)
        r.VentilationMechanical = True
        r.VentilationLocalExhaust = False
        r.HazardsIdentification = "Highly flammable."
        r.Save()
        AddSheet(Run & "-SPS-2", Run & "spother", 2)
        Ingredient(Run & "-SPS-1", Run & "-SPS-A", "Acetone")
        Ingredient(Run & "-SPS-2", Run & "-SPS-B", "Water")
        ' Visiting the list first puts it in this session, so that the sheet page's OK button
        ' returns to the list.
        _web.Get(ListPage)
        Dim page = _web.Get(SheetPage & "?Key=" & Run & "-SPS-1")
        Assert.Contains(Run & "spshown", page.Text)
        Assert.Contains("Acids", page.Text)
        ' Formatted with the test process's current culture, so this holds only while the site
        ' renders dates in the same culture.
        Assert.Contains(New DateTime(2024, 3, 5).ToString("d", CultureInfo.CurrentCulture), page.Text)
        ' Text turns tags into spaces, so label and value are separated by whitespace, not by
        ' fixed text.
        Assert.Matches("Ventilation Mechanical\s+Yes\s+Ventilation Local Exhaust\s+No", page.Text)
        ' Checked on the raw HTML because Text drops the textarea tag and its readonly attribute.
        Assert.Matches("<textarea[^>]*readonly[^>]*>\s*Highly flammable.</textarea>", page.Html)
        Assert.Contains(Run & "-SPS-A", page.Text)
        ' The other sheet's ingredient must not show, proving the list is limited to this sheet's
        ' key.
        Assert.DoesNotContain(Run & "-SPS-B", page.Text)
        Assert.EndsWith(ListPage, _web.PostBack(page, "OKButton$_Button").Location)
        ' A new session has never visited the list, so OK falls back to the sheets table page.
        Assert.EndsWith("ShowMaterialSafetyDataSheetTablePage.aspx", New WebSession().PostBack(page, "OKButton$_Button").Location)
    End Sub

    <Fact> Public Sub SheetPageGivesAMessageForAnUnknownKeyOrNone()
        ' An unknown key still gets a 200 page with a message instead of an error status.
        Dim page = _web.Get(SheetPage & "?Key=" & Run & "-none")
        Assert.Equal(Net.HttpStatusCode.OK, page.Status)
        Assert.Contains("No record was found with the key '" & Run & "-none'.", page.Text)
        ' With no Key parameter at all, a different message is shown.
        Assert.Contains("No record was named", _web.Get(SheetPage).Text)
    End Sub

    <Fact> Public Sub ListFiltersByProductAndByIngredientName()
        AddSheet(Run & "-SPF-1", Run & "spfilter one", 2)
        AddSheet(Run & "-SPF-2", Run & "spfilter two", 2)
        Ingredient(Run & "-SPF-1", Run & "-SPF-A", Run & "spfiltered a")
        Ingredient(Run & "-SPF-2", Run & "-SPF-B", Run & "spfiltered b")
        Dim page = _web.Get(ListPage)
        Assert.Contains(Run & "spfilter two", page.Text)
        ' The drop-down has no image input, so PostBack sets __EVENTTARGET to its field name, as
        ' an auto-postback change would.
        Dim byProduct = _web.PostBack(page, "ProductNumberFilterDropDownList", New Dictionary(Of String, String) From {{"ProductNumberFilterDropDownList", Run & "-SPF-2"}})
        Assert.Equal({Run & "-SPF-B"}, Shown(byProduct))
        Assert.Contains(Run & "spfilter two", byProduct.Text)
        ' Posted from the unfiltered page, not from byProduct, so the product filter is not
        ' carried into the name filter.
        Dim byName = _web.PostBack(page, "IngredientNameFilterDropDownList", New Dictionary(Of String, String) From {{"IngredientNameFilterDropDownList", Run & "spfiltered a"}})
        Assert.Equal({Run & "-SPF-A"}, Shown(byName))
    End Sub

    <Fact> Public Sub ListSortsByAHeaderAndPages()
        AddSheet(Run & "-SPO-1", Run & "spsorted", 2)
        Ingredient(Run & "-SPO-1", Run & "-SPO-1", Run & "spsort B")
        Ingredient(Run & "-SPO-1", Run & "-SPO-2", Run & "spsort A")
        Ingredient(Run & "-SPO-1", Run & "-SPO-3", Run & "spsort C")
        ' The first click on the name header sorts ascending: "A" (-2), "B" (-1), "C" (-3).
        Dim page = _web.PostBack(Search(Run & "spsort"), "IngredientNameLabel1Button")
        Assert.Equal({Run & "-SPO-2", Run & "-SPO-1", Run & "-SPO-3"}, Shown(page))
        ' A second click on the same header reverses the order.
        page = _web.PostBack(page, "IngredientNameLabel1Button")
        Assert.Equal({Run & "-SPO-3", Run & "-SPO-1", Run & "-SPO-2"}, Shown(page))
        ' With a page size of 2, the descending order is cut to its first two rows; the next page
        ' holds the remaining one.
        page = _web.PostBack(page, "_PageSizeButton$_Button", New Dictionary(Of String, String) From {{"_PageSizeTextBox", "2"}})
        Assert.Equal({Run & "-SPO-3", Run & "-SPO-1"}, Shown(page))
        Assert.Equal({Run & "-SPO-2"}, Shown(_web.PostBack(page, "_NextButton")))
    End Sub

    <Fact> Public Sub ListExportsTheSearchedRowsAsCsv()
        AddSheet(Run & "-SPX-1", Run & "spexported", 2)
        Ingredient(Run & "-SPX-1", Run & "-SPX-A", Run & "spexported a")
        Ingredient(Run & "-SPX-1", Run & "-SPX-B", Run & "spexported b")
        ' The response body is the CSV itself, read into Html like any other page.
        Dim csv = _web.PostBack(Search(Run & "spexported"), "MaterialSafetyDataSheetIngredientExportButton$_Button")
        Assert.Equal("text/csv", csv.ContentType)
        Dim lines = csv.Html.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.StartsWith("ProductNumber,IngredientCASNo,IngredientName", lines(0))
        ' The second column is the CAS number; the check splits on bare commas, so it depends on
        ' the values holding none.
        Assert.Equal({Run & "-SPX-A", Run & "-SPX-B"}, lines.Skip(1).Select(Function(l) l.Split(","c)(1)).ToArray())
    End Sub

    <Fact> Public Sub ListDeletesTheSelectedRowOnly()
        AddSheet(Run & "-SPD-1", Run & "spdeleted", 2)
        Ingredient(Run & "-SPD-1", Run & "-SPD-A", Run & "spdeleted a")
        Ingredient(Run & "-SPD-1", Run & "-SPD-B", Run & "spdeleted b")
        Ingredient(Run & "-SPD-1", Run & "-SPD-C", Run & "spdeleted c")
        Dim page = Search(Run & "spdeleted")
        ' Delete with no radio chosen removes nothing and leaves all three rows listed.
        page = _web.PostBack(page, "MaterialSafetyDataSheetIngredientDeleteButton$_Button")
        Assert.Equal({Run & "-SPD-A", Run & "-SPD-B", Run & "-SPD-C"}, Shown(page))
        ' The first radio on the page belongs to the -SPD-A row, as the next assertion shows.
        Dim radio = Regex.Matches(page.Html, "<input type=""radio"" name=""([^""]*)"" value=""([^""]*)""").Cast(Of Match)().First()
        ' The value is decoded to what a browser would send, because PostBack posts changes as
        ' given; a name containing "$" is used as is, not looked up by ID.
        Dim chosen As New Dictionary(Of String, String) From {{radio.Groups(1).Value, Net.WebUtility.HtmlDecode(radio.Groups(2).Value)}}
        Dim deleted = _web.PostBack(page, "MaterialSafetyDataSheetIngredientDeleteButton$_Button", chosen)
        Assert.Equal({Run & "-SPD-B", Run & "-SPD-C"}, Shown(deleted))
        ' The same form posted again finds its row gone; the row now in its place is not selected.
        Assert.Equal(Net.HttpStatusCode.OK, _web.PostBack(page, "MaterialSafetyDataSheetIngredientDeleteButton$_Button", chosen).Status)
        ' Delete posted from the new page with nothing selected keeps both remaining rows.
        Assert.Equal({Run & "-SPD-B", Run & "-SPD-C"}, Shown(_web.PostBack(deleted, "MaterialSafetyDataSheetIngredientDeleteButton$_Button")))
        ' The database confirms the repeated post removed no second row.
        Assert.Equal(2L, MaterialSafetyDataSheetIngredientTable.GetRecordCount("ProductNumber = '" & Run & "-SPD-1'"))
    End Sub

    <Fact> Public Sub ListButtonsGoToTheAddEditAndShowPages()
        AddSheet(Run & "-SPN-1", Run & "spnavigated", 2)
        Ingredient(Run & "-SPN-1", Run & "-SPN-A", Run & "spnavigated")
        Dim page = Search(Run & "spnavigated")
        Dim edit = "EditMaterialSafetyDataSheetIngredientPage.aspx?Key=" & Key(Run & "-SPN-1", Run & "-SPN-A")
        Assert.EndsWith("AddMaterialSafetyDataSheetIngredientPage.aspx", _web.PostBack(page, "MaterialSafetyDataSheetIngredientNewButton$_Button").Location)
        ' Compared without regard to case, so hex escapes such as %3D and %3d both match.
        Assert.EndsWith(edit, _web.PostBack(page, "MaterialSafetyDataSheetIngredientRecordRowEditButton").Location, StringComparison.OrdinalIgnoreCase)
        Assert.EndsWith("ShowMaterialSafetyDataSheetIngredientPage.aspx?Key=" & Key(Run & "-SPN-1", Run & "-SPN-A"), _web.PostBack(page, "MaterialSafetyDataSheetIngredientRecordRowViewButton").Location, StringComparison.OrdinalIgnoreCase)
        ' The toolbar Edit button without a selected radio stays on the page with no redirect.
        Assert.Null(_web.PostBack(page, "MaterialSafetyDataSheetIngredientEditButton$_Button").Location)
        Dim radio = Regex.Match(page.Html, "<input type=""radio"" name=""([^""]*)"" value=""([^""]*)""")
        Assert.EndsWith(edit, _web.PostBack(page, "MaterialSafetyDataSheetIngredientEditButton$_Button", New Dictionary(Of String, String) From {{radio.Groups(1).Value, Net.WebUtility.HtmlDecode(radio.Groups(2).Value)}}).Location, StringComparison.OrdinalIgnoreCase)
        ' The menu item works from the sheet page even without a Key.
        Assert.EndsWith("ShowMaterialSafetyDataSheetIngredientTablePage.aspx", _web.PostBack(_web.Get(SheetPage), "_Menu2MenuItem$_Button").Location)
    End Sub

    <Fact> Public Sub IngredientPageShowsTheIngredientOfATwoColumnKey()
        AddSheet(Run & "-SPI-1", Run & "spingredient sheet", 2)
        Ingredient(Run & "-SPI-1", Run & "-SPI-A", "Ethanol")
        Ingredient(Run & "-SPI-1", Run & "-SPI-B", "Methanol")
        Dim page = _web.Get("UI/ShowMaterialSafetyDataSheetIngredientPage.aspx?Key=" & Key(Run & "-SPI-1", Run & "-SPI-B"))
        Assert.Contains(Run & "spingredient sheet", page.Text)
        Assert.Contains(Run & "-SPI-B", page.Text)
        Assert.Contains("Methanol", page.Text)
        Assert.DoesNotContain("Ethanol", page.Text)
        Assert.Matches("SARA 313\s+Yes", page.Text)
        Assert.EndsWith(ListPage, _web.PostBack(page, "OKButton$_Button").Location)
    End Sub
End Class
