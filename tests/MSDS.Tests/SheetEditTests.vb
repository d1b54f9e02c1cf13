Imports System.Net
Imports System.Text.RegularExpressions
Imports MSDS.Business

''' <summary>The add and edit pages of a sheet, with their ingredient rows, through the started site as a browser uses them. Each test adds its own sheets.</summary>
Public Class SheetEditTests
    Private Const AddPage As String = "UI/AddMaterialSafetyDataSheetPage.aspx"
    ''' <summary>
    ''' These are the posted names of the page's Save button and of the button that adds an
    ''' ingredient row.
    ''' </summary>
    Private Const Save As String = "SaveButton$_Button"
    Private Const AddRow As String = "MaterialSafetyDataSheetIngredientAddButton$_Button"
    Private ReadOnly _web As New WebSession()

    Public Sub New()
        TestDatabase.EnsureCreated()
    End Sub

    ''' <summary>
    ''' Writes a sheet straight to the database with fixed values, so the edit tests can check which
    ''' fields a save left untouched.
    ''' </summary>
    Private Shared Sub Sheet(ByVal number As String, ByVal name As String)
        Dim r As MaterialSafetyDataSheetRecord = CType(MaterialSafetyDataSheetTable.Instance.CreateRecord(), MaterialSafetyDataSheetRecord)
        r.ProductNumber = number
        r.ProductName = name
        r.CategoryID = 2
        r.DateofMSDS = New DateTime(2024, 3, 5)
        r.Formula = "H2O"
        r.VentilationMechanical = True
        r.FirstAidMeasures = "Rinse with water."
        r.Save()
    End Sub

    Private Shared Function Stored(ByVal number As String) As MaterialSafetyDataSheetRecord
        ' Returns Nothing when no sheet has that number, which the refusal and cancel tests
        ' assert.
        Return MaterialSafetyDataSheetTable.Instance.GetRecord(number, False)
    End Function

    ''' <summary>The names of a sheet's ingredients in the database, by CAS number.</summary>
    Private Shared Function Ingredients(ByVal number As String) As Dictionary(Of String, String)
        ' ToDictionary throws on a repeated CAS number, so this lookup also fails if a product
        ' ever holds two rows with the same CAS number.
        Return MaterialSafetyDataSheetIngredientTable.GetRecords("ProductNumber = '" & number & "'").ToDictionary(Function(i) i.IngredientCASNo, Function(i) i.IngredientName)
    End Function

    Private Function Edit(ByVal number As String) As WebSession.Page
        Return _web.Get("UI/EditMaterialSafetyDataSheetPage.aspx?Key=" & Uri.EscapeDataString(number))
    End Function

    ''' <summary>The changes that type a CAS number and a name into the ingredient row of the given index.</summary>
    Private Shared Function Row(ByVal page As WebSession.Page, ByVal index As Integer, ByVal cas As String, ByVal name As String) As Dictionary(Of String, String)
        ' Rows are named by a two-digit index: index 1 gives
        ' ctl01$MaterialSafetyDataSheetIngredientTableControlRow$.
        Dim prefix As String = "ctl" & index.ToString("00") & "$MaterialSafetyDataSheetIngredientTableControlRow$"
        ' Both field names are looked up on the page given, so the row must already be rendered
        ' there. That is why the tests press AddRow before typing into a new index.
        Return New Dictionary(Of String, String) From {{page.Field(prefix & "IngredientCASNo"), cas}, {page.Field(prefix & "IngredientName"), name}}
    End Function

    ''' <summary>The field name that starts the row showing the given CAS number.</summary>
    Private Shared Function RowOf(ByVal page As WebSession.Page, ByVal cas As String) As String
        ' The look-ahead finds the input whose value is the CAS number. The name is returned
        ' without its $IngredientCASNo end, which leaves the prefix shared by that row's other
        ' fields. If no row shows the number, the result is empty.
        Return Regex.Match(page.Html, "<input(?=[^>]*value=""" & Regex.Escape(cas) & """)[^>]*name=""([^""]*)\$IngredientCASNo""").Groups(1).Value
    End Function

    <Fact> Public Sub AddsASheetAndGoesBackToTheListThatShowsIt()
        Dim list = _web.Get("UI/ShowMaterialSafetyDataSheetTablePage.aspx")
        ' The list's New button redirects to the add page, which Follow loads.
        Dim page = _web.Follow(_web.PostBack(list, "MaterialSafetyDataSheetNewButton$_Button"))
        Dim saved = _web.PostBack(page, Save, New Dictionary(Of String, String) From {
            {"ProductNumber", Run & "-SHEET-1"}, {"ProductName", Run & "added"}, {"CategoryID", "4"}, {"DateofMSDS", "2024-03-05"},
            {"Health", "3"}, {"VentilationMechanical", "on"}, {"FirstAidMeasures", "Rinse" & vbLf & "with water."}})
        Assert.Equal(HttpStatusCode.Found, saved.Status)
        list = _web.Follow(saved)
        Assert.Contains("ShowMaterialSafetyDataSheetTablePage.aspx", list.Url.ToString())
        ' Searching by the new name puts the sheet on the list's first page.
        list = _web.PostBack(list, "MaterialSafetyDataSheetSearchButton$_Button", New Dictionary(Of String, String) From {{"MaterialSafetyDataSheetSearchAreaTextBox", Run & "added"}})
        Assert.Contains(Run & "-SHEET-1", list.Text)
        Dim r = Stored(Run & "-SHEET-1")
        Assert.Equal(Run & "added", r.ProductName)
        Assert.Equal(4, r.CategoryID)
        ' The date typed as 2024-03-05 is stored as that date, and Health 3 is stored as a Short.
        Assert.Equal(New DateTime(2024, 3, 5), r.DateofMSDS)
        Assert.Equal(CShort(3), r.Health)
        Assert.True(r.VentilationMechanical)
        Assert.Equal("Rinse" & vbLf & "with water.", r.FirstAidMeasures)
    End Sub

    <Fact> Public Sub CancelGoesBackAndSavesNothing()
        Dim back = _web.PostBack(_web.Get(AddPage), "CancelButton$_Button", New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-C"}})
        Assert.Equal(HttpStatusCode.Found, back.Status)
        Assert.Contains("ShowMaterialSafetyDataSheetTablePage.aspx", back.Location)
        Assert.Null(Stored(Run & "-SHEET-C"))
    End Sub

    <Theory>
    <InlineData("ProductNumber", "", "Product Number: a value is required.")>
    <InlineData("ProductNumber", "0123456789012345678901234567890", "Product Number: at most 30 characters.")>
    <InlineData("Health", "abc", "Health: 'abc' is not a number.")>
    <InlineData("Health", "10000000000", "Health: '10000000000' is not a whole number from -2147483648 to 2147483647.")>
    <InlineData("DateofMSDS", "2024-13-45", "Date of MSDS: '2024-13-45' is not a date.")>
    Public Sub RefusesAFieldWithItsMessageAndKeepsWhatWasTyped(ByVal field As String, ByVal value As String, ByVal message As String)
        ' The name carries the field and the value's length, for example "refused Health3" for
        ' "abc". Each case of the theory therefore writes under its own name, and the database
        ' check finds only its own row.
        Dim name As String = Run & "refused " & field & value.Length
        Dim changes As New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-RF-" & field}, {"ProductName", name}}
        ' The field under test may be ProductNumber itself, so it overwrites the value set just
        ' above.
        changes(field) = value
        Dim refused = _web.PostBack(_web.Get(AddPage), Save, changes)
        Assert.Equal(HttpStatusCode.OK, refused.Status)
        Assert.Contains(message, refused.Text)
        ' The refused page keeps what was typed, both in the bad field and in the others.
        Assert.Equal(name, refused.FormFields()(refused.Field("ProductName")))
        Assert.Equal(value, refused.FormFields()(refused.Field(field)))
        Assert.Empty(MaterialSafetyDataSheetTable.GetRecords("ProductName = '" & name & "'"))
        ' The list page still loads in this session after the refusal.
        Assert.Equal(HttpStatusCode.OK, _web.Get("UI/ShowMaterialSafetyDataSheetTablePage.aspx").Status)
    End Sub

    <Fact> Public Sub ASecondRefusalNamesTheSecondValue()
        Dim first = _web.PostBack(_web.Get(AddPage), Save, New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-R2"}, {"Health", "high"}})
        Assert.Contains("Health: 'high' is not a number.", first.Text)
        ' Posting from the refused page replaces the value. The new message names the new value
        ' and no longer shows the old one.
        Dim second = _web.PostBack(first, Save, New Dictionary(Of String, String) From {{"Health", "10000000000"}})
        Assert.Contains("Health: '10000000000' is not a whole number", second.Text)
        Assert.DoesNotContain("'high'", second.Text)
    End Sub

    <Fact> Public Sub RefusesTheProductNumberOfAnExistingSheetWithoutOverwritingIt()
        Sheet(Run & "-SHEET-D", "original")
        Dim refused = _web.PostBack(_web.Get(AddPage), Save, New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-D"}, {"ProductName", "other"}})
        Assert.Equal(HttpStatusCode.OK, refused.Status)
        ' The duplicate is reported on the page, and the stored sheet keeps its first name.
        Assert.Contains("A record with Product Number '" & Run & "-SHEET-D' already exists", refused.Text)
        Assert.Equal("original", Stored(Run & "-SHEET-D").ProductName)
    End Sub

    <Fact> Public Sub EditsASheetAndKeepsTheRest()
        Sheet(Run & "-SHEET-E", "before")
        Dim page = Edit(Run & "-SHEET-E")
        ' The page is served as UTF-8, so the é and ° in the new name survive the save and the
        ' next load.
        Assert.Equal("utf-8", page.CharSet)
        Assert.Equal("before", page.FormFields()(page.Field("ProductName")))
        Assert.Equal("2", page.FormFields()(page.Field("CategoryID")))
        ' Only ProductName and Health change. The checks after show every other field as Sheet
        ' wrote it.
        Dim saved = _web.PostBack(page, Save, New Dictionary(Of String, String) From {{"ProductName", "Café 20°C"}, {"Health", "2"}})
        Assert.Equal(HttpStatusCode.Found, saved.Status)
        page = Edit(Run & "-SHEET-E")
        Assert.Equal("Café 20°C", page.FormFields()(page.Field("ProductName")))
        Dim r = Stored(Run & "-SHEET-E")
        Assert.Equal("Café 20°C", r.ProductName)
        Assert.Equal(CShort(2), r.Health)
        Assert.Equal(2, r.CategoryID)
        Assert.Equal(New DateTime(2024, 3, 5), r.DateofMSDS)
        Assert.Equal("H2O", r.Formula)
        Assert.True(r.VentilationMechanical)
        Assert.Equal("Rinse with water.", r.FirstAidMeasures)
    End Sub

    <Fact> Public Sub CancelOnTheEditPageDiscardsTheChanges()
        Sheet(Run & "-SHEET-X", "kept")
        Dim back = _web.PostBack(Edit(Run & "-SHEET-X"), "CancelButton$_Button", New Dictionary(Of String, String) From {{"ProductName", "discarded"}})
        Assert.Equal(HttpStatusCode.Found, back.Status)
        Assert.Equal("kept", Stored(Run & "-SHEET-X").ProductName)
    End Sub

    <Fact> Public Sub AddsASheetWithTwoIngredientRows()
        ' The first AddRow renders row 0. Filling that row and pressing AddRow again renders row
        ' 1, and Save then posts both rows with the sheet.
        Dim page = _web.PostBack(_web.Get(AddPage), AddRow, New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-I"}})
        page = _web.PostBack(page, AddRow, Row(page, 0, "64-17-5", "Ethanol"))
        ' Row 0 keeps its typed name across the AddRow postback.
        Assert.Equal("Ethanol", page.FormFields()(page.Field("ctl00$MaterialSafetyDataSheetIngredientTableControlRow$IngredientName")))
        Dim saved = _web.PostBack(page, Save, Row(page, 1, "67-64-1", "Acetone"))
        Assert.Equal(HttpStatusCode.Found, saved.Status)
        Assert.Equal(New Dictionary(Of String, String) From {{"64-17-5", "Ethanol"}, {"67-64-1", "Acetone"}}, Ingredients(Run & "-SHEET-I"))
    End Sub

    <Theory>
    <InlineData("", "Ingredient CAS Number: a value is required.")>
    <InlineData("012345678901234567890", "Ingredient CAS Number: at most 20 characters.")>
    Public Sub ARefusedIngredientRowSavesNothing(ByVal cas As String, ByVal message As String)
        ' The number includes the CAS length, so the two cases use different sheets.
        Dim number As String = Run & "-SHEET-N" & cas.Length
        Dim page = _web.PostBack(_web.Get(AddPage), AddRow, New Dictionary(Of String, String) From {{"ProductNumber", number}})
        Dim refused = _web.PostBack(page, Save, Row(page, 0, cas, "Nameless"))
        Assert.Equal(HttpStatusCode.OK, refused.Status)
        Assert.Contains(message, refused.Text)
        ' A refused row also stops the sheet itself from being written.
        Assert.Null(Stored(number))
    End Sub

    <Fact> Public Sub ARowTheDatabaseRefusesUndoesTheWholeSaveAndTheFormCanBeSavedAgain()
        Dim page = _web.PostBack(_web.Get(AddPage), AddRow, New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-T"}})
        page = _web.PostBack(page, AddRow, Row(page, 0, "64-17-5", "Ethanol"))
        ' Row 1 repeats row 0's CAS number. The database refuses it, and the sheet and row 0 are
        ' undone with it, so neither remains.
        Dim refused = _web.PostBack(page, Save, Row(page, 1, "64-17-5", "Ethanol again"))
        Assert.Contains("already exists", refused.Text)
        Assert.Null(Stored(Run & "-SHEET-T"))
        Assert.Empty(Ingredients(Run & "-SHEET-T"))
        ' The refused page still holds both rows, so giving row 1 a new CAS number and saving
        ' again writes the sheet with both.
        Dim saved = _web.PostBack(refused, Save, Row(refused, 1, "67-64-1", "Acetone"))
        Assert.Equal(HttpStatusCode.Found, saved.Status)
        Assert.Equal(New Dictionary(Of String, String) From {{"64-17-5", "Ethanol"}, {"67-64-1", "Acetone"}}, Ingredients(Run & "-SHEET-T"))
    End Sub

    <Fact> Public Sub EditsAndDeletesIngredientRowsOnTheEditPage()
        Sheet(Run & "-SHEET-R", "mixture")
        MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(Run & "-SHEET-R", "64-17-5", "Ethanol", "40", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(Run & "-SHEET-R", "67-64-1", "Acetone", "60", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim page = Edit(Run & "-SHEET-R")
        ' The ingredient Save button writes the rows without leaving the page, so the status is
        ' 200 and the database already holds the new name.
        page = _web.PostBack(page, "MaterialSafetyDataSheetIngredientSaveButton$_Button", New Dictionary(Of String, String) From {{RowOf(page, "64-17-5") & "$IngredientName", "Ethanol 96%"}})
        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Equal("Ethanol 96%", Ingredients(Run & "-SHEET-R")("64-17-5"))
        ' A third row, at index 2, is typed with a CAS number the sheet already uses. It is
        ' refused, and the page keeps the typed name.
        Dim added = _web.PostBack(page, AddRow)
        Dim refused = _web.PostBack(added, "MaterialSafetyDataSheetIngredientSaveButton$_Button", Row(added, 2, "64-17-5", "Ethanol twice"))
        Assert.Contains("already exists", refused.Text)
        Assert.Contains("Ethanol twice", refused.Html)
        ' The radio is read from the page before the refused save, with a value that starts with
        ' the acetone row's prefix. The value is HTML-decoded before it is posted back.
        Dim radio = Regex.Match(page.Html, "<input type=""radio"" name=""([^""]*)"" value=""(" & Regex.Escape(RowOf(page, "67-64-1")) & "\$[^""]*)""")
        Dim chosen As New Dictionary(Of String, String) From {{radio.Groups(1).Value, WebUtility.HtmlDecode(radio.Groups(2).Value)}}
        ' Edit with no row chosen does not redirect.
        Assert.Null(_web.PostBack(page, "MaterialSafetyDataSheetIngredientEditButton$_Button").Location)
        ' With the acetone row chosen, Edit redirects to that ingredient's edit page. Saving there
        ' returns to the sheet's edit page, and saving the sheet then goes to the list.
        Dim ingredient = _web.Follow(_web.PostBack(page, "MaterialSafetyDataSheetIngredientEditButton$_Button", chosen))
        Assert.Contains("EditMaterialSafetyDataSheetIngredientPage.aspx", ingredient.Url.ToString())
        Assert.Equal("Acetone", ingredient.FormFields()(ingredient.Field("IngredientName")))
        Dim back = _web.Follow(_web.PostBack(ingredient, Save))
        Assert.Contains("EditMaterialSafetyDataSheetPage.aspx", back.Url.ToString())
        Assert.EndsWith("ShowMaterialSafetyDataSheetTablePage.aspx", _web.PostBack(back, Save).Location)
        ' Delete is posted from the earlier page with the same chosen row. It removes only
        ' acetone, and the Ethanol 96% edit stays.
        page = _web.PostBack(page, "MaterialSafetyDataSheetIngredientDeleteButton$_Button", chosen)
        Assert.Equal(New Dictionary(Of String, String) From {{"64-17-5", "Ethanol 96%"}}, Ingredients(Run & "-SHEET-R"))
        Assert.DoesNotContain("67-64-1", page.Html)
    End Sub

    <Fact> Public Sub ShowsAllTwelveIngredientsAndANewProductNumberTakesThemAlong()
        Sheet(Run & "-SHEET-12", "twelve")
        For i As Integer = 1 To 12
            MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(Run & "-SHEET-12", "CAS-" & i.ToString("00"), "Part " & i, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Next
        Dim shown = _web.Get("UI/ShowMaterialSafetyDataSheetPage.aspx?Key=" & Run & "-SHEET-12")
        ' The view page and the edit page each show all twelve ingredients, not only a first page
        ' of them.
        Assert.Equal(12, Regex.Matches(shown.Html, "<td>CAS-\d\d</td>").Count)
        Dim page = Edit(Run & "-SHEET-12")
        Assert.Equal(12, Regex.Matches(page.Html, "value=""CAS-\d\d""").Count)
        ' Saving the edit page under a new product number moves all twelve ingredients to that
        ' number and leaves none under the old one.
        Assert.Equal(HttpStatusCode.Found, _web.PostBack(page, Save, New Dictionary(Of String, String) From {{"ProductNumber", Run & "-SHEET-13"}}).Status)
        Assert.Equal(12, Ingredients(Run & "-SHEET-13").Count)
        Assert.Empty(Ingredients(Run & "-SHEET-12"))
    End Sub
End Class
