Imports MSDS.Business

''' <summary>The add and edit pages of an ingredient, through the started site, as a browser uses them. Each test adds its own sheet.</summary>
Public Class IngredientEditTests
    ''' <summary>
    ''' The add page path is relative to the started site. ListPage has no folder because it is only
    ''' compared against the end of a redirect location with EndsWith.
    ''' </summary>
    Private Const AddPage As String = "UI/AddMaterialSafetyDataSheetIngredientPage.aspx"
    Private Const ListPage As String = "ShowMaterialSafetyDataSheetIngredientTablePage.aspx"
    ''' <summary>
    ''' xUnit creates a new instance of the class for each test, so each test gets its own session,
    ''' and cookies and page state do not carry from one test to the next.
    ''' </summary>
    Private ReadOnly _web As New WebSession()

    Public Sub New()
        ' This runs before every test, so it must leave an existing database as it is.
        TestDatabase.EnsureCreated()
    End Sub

    ''' <summary>The key of an ingredient in its text form, as the pages carry it.</summary>
    Private Shared Function Key(ByVal product As String, ByVal cas As String) As String
        ' Both parts of the key are set, ProductNumber then IngredientCASNo. Stored and EditPage
        ' both build their key here, so a lookup in the database and the Key passed to the edit
        ' page name the same row.
        Dim k As New BaseClasses.Data.KeyValue()
        k.AddElement("ProductNumber", product)
        k.AddElement("IngredientCASNo", cas)
        Return k.ToString()
    End Function

    Private Shared Function Stored(ByVal product As String, ByVal cas As String) As MaterialSafetyDataSheetIngredientRecord
        ' A row that does not exist comes back as Nothing, which the edit test asserts for the old
        ' key after the CAS number changes.
        Return MaterialSafetyDataSheetIngredientTable.Instance.GetRecord(Key(product, cas), False)
    End Function

    Private Shared Function Count(ByVal product As String) As Long
        ' Counts one product's ingredient rows, so a refused or cancelled save can be shown to
        ' have written nothing.
        Return MaterialSafetyDataSheetIngredientTable.GetRecordCount("ProductNumber = '" & product & "'")
    End Function

    Private Function EditPage(ByVal product As String, ByVal cas As String) As WebSession.Page
        ' The key text goes through Uri.EscapeDataString so it reaches the page intact as the Key
        ' query value.
        Return _web.Get("UI/EditMaterialSafetyDataSheetIngredientPage.aspx?Key=" & Uri.EscapeDataString(Key(product, cas)))
    End Function

    ''' <summary>The add page saved with the product, the CAS number and the name given.</summary>
    Private Function Add(ByVal product As String, ByVal cas As String, Optional ByVal name As String = "Added") As WebSession.Page
        ' A fresh add page is fetched first so the postback carries its form state. Only the three
        ' given fields are changed before Save is pressed.
        Return _web.PostBack(_web.Get(AddPage), "SaveButton$_Button", New Dictionary(Of String, String) From {
            {"ProductNumber", product}, {"IngredientCASNo", cas}, {"IngredientName", name}})
    End Function

    <Fact> Public Sub AddsAnIngredientToTheChosenProduct()
        ' The sheet must exist first, so that its product is offered as an option on the add page.
        AddSheet(Run & "-IA-1", Run & " battery acid")
        Dim page = _web.Get(AddPage)
        ' Each option's value is the product number and its text is the product name.
        Assert.Matches("<option[^>]*value=""" & Run & "-IA-1"">" & Run & " battery acid</option>", page.Html)
        page = _web.PostBack(page, "SaveButton$_Button", New Dictionary(Of String, String) From {
            {"ProductNumber", Run & "-IA-1"}, {"IngredientCASNo", "7664-93-9"}, {"IngredientName", "Sulfuric acid"},
            {"IngredientPercent", "35"}, {"OSHAPEL", "1 mg/m3"}, {"Sara313", "on"}})
        ' A successful save does not render a page. It answers with a 302 redirect to the
        ' ingredient list.
        Assert.Equal(302, CInt(page.Status))
        Assert.EndsWith(ListPage, page.Location)
        Dim r = Stored(Run & "-IA-1", "7664-93-9")
        Assert.Equal("Sulfuric acid", r.IngredientName)
        Assert.Equal("35", r.IngredientPercent)
        Assert.Equal("1 mg/m3", r.OSHAPEL)
        ' Sara313 posted as "on" reads back as True. OzoneDepletingChemical was not posted at all
        ' and reads back as False rather than as no value.
        Assert.Equal(True, r.GetSara313Value().Value)
        Assert.Equal(False, r.GetOzoneDepletingChemicalValue().Value)
    End Sub

    <Fact> Public Sub RefusesAnEmptyProduct()
        AddSheet(Run & "-IP-1", Run & " no product")
        ' With an empty product the page shows the required-field message, and no row with this
        ' CAS number is written.
        Dim page = Add("", Run & "-IP")
        Assert.Contains("Product Number: a value is required.", page.Text)
        Assert.Equal(0L, MaterialSafetyDataSheetIngredientTable.GetRecordCount("IngredientCASNo = '" & Run & "-IP'"))
    End Sub

    <Fact> Public Sub RefusesAnEmptyCASNumber()
        AddSheet(Run & "-IC-1", Run & " no CAS number")
        Dim page = Add(Run & "-IC-1", "")
        Assert.Contains("Ingredient CAS Number: a value is required.", page.Text)
        Assert.Equal(0L, Count(Run & "-IC-1"))
    End Sub

    <Fact> Public Sub RefusesACASNumberLongerThanItsColumn()
        AddSheet(Run & "-IL-1", Run & " long CAS number")
        ' The value is 21 characters, one more than the 20 the message allows.
        Dim page = Add(Run & "-IL-1", New String("1"c, 21))
        Assert.Contains("Ingredient CAS Number: at most 20 characters.", page.Text)
        Assert.Equal(0L, Count(Run & "-IL-1"))
    End Sub

    <Fact> Public Sub RefusesTheSameProductAndCASNumberTwice()
        AddSheet(Run & "-ID-1", Run & " duplicate")
        ' The row is inserted through the table rather than through the page, so the add page
        ' meets an existing product and CAS number pair.
        MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(Run & "-ID-1", "64-17-5", "Ethanol", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim page = Add(Run & "-ID-1", "64-17-5", "Other")
        ' A duplicate does not redirect. The add page comes back with status 200 and the message,
        ' and the first row keeps its name.
        Assert.Equal(200, CInt(page.Status))
        Assert.Contains("A record with Product Number '" & Run & "-ID-1' and Ingredient CAS Number '64-17-5' already exists", page.Text)
        Assert.Equal("Ethanol", Stored(Run & "-ID-1", "64-17-5").IngredientName)
        Assert.Equal(1L, Count(Run & "-ID-1"))
    End Sub

    <Fact> Public Sub EditsAnIngredientByItsTwoColumnKey()
        AddSheet(Run & "-IE-1", Run & " edited")
        ' The asserts below show that the "true" and "false" given here reach the page as Sara313
        ' checked and OzoneDepletingChemical unchecked.
        MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(Run & "-IE-1", "67-64-1", "Acetone", "60", Nothing, Nothing, Nothing, "true", Nothing, "false")
        Dim page = EditPage(Run & "-IE-1", "67-64-1")
        Dim fields = page.FormFields()
        Assert.Equal(Run & "-IE-1", fields(page.Field("ProductNumber")))
        Assert.Equal("Acetone", fields(page.Field("IngredientName")))
        Assert.Equal("on", fields(page.Field("Sara313")))
        ' A browser does not post an unchecked checkbox, so that field is absent from the form
        ' rather than empty.
        Assert.False(fields.ContainsKey(page.Field("OzoneDepletingChemical")))
        ' The CAS number is part of the key, so changing it from 67-64-1 to 67-64-2 moves the row:
        ' the old key no longer finds anything and the new key holds the edits. Posting Sara313
        ' empty clears it.
        page = _web.PostBack(page, "SaveButton$_Button", New Dictionary(Of String, String) From {
            {"IngredientCASNo", "67-64-2"}, {"IngredientName", "Propanone"}, {"IngredientPercent", "55"},
            {"Sara313", ""}, {"OzoneDepletingChemical", "on"}})
        Assert.EndsWith(ListPage, page.Location)
        Assert.Null(Stored(Run & "-IE-1", "67-64-1"))
        Dim r = Stored(Run & "-IE-1", "67-64-2")
        Assert.Equal("Propanone", r.IngredientName)
        Assert.Equal("55", r.IngredientPercent)
        Assert.Equal(False, r.GetSara313Value().Value)
        Assert.Equal(True, r.GetOzoneDepletingChemicalValue().Value)
    End Sub

    <Fact> Public Sub CancelDiscardsOnBothPages()
        AddSheet(Run & "-IX-1", Run & " cancelled")
        MaterialSafetyDataSheetIngredientTable.Instance.NewRecord(Run & "-IX-1", "7647-01-0", "Hydrochloric acid", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Cancel on the edit page, with a changed name posted, still redirects to the list.
        Dim page = _web.PostBack(EditPage(Run & "-IX-1", "7647-01-0"), "CancelButton$_Button", New Dictionary(Of String, String) From {{"IngredientName", "Changed"}})
        Assert.EndsWith(ListPage, page.Location)
        ' The add page is opened in a separate session, so its cancel shares no state with the
        ' edit page used above.
        Dim other As New WebSession()
        page = other.PostBack(other.Get(AddPage), "CancelButton$_Button", New Dictionary(Of String, String) From {
            {"ProductNumber", Run & "-IX-1"}, {"IngredientCASNo", "7732-18-5"}})
        Assert.EndsWith(ListPage, page.Location)
        ' Neither cancel wrote anything. The name is unchanged, and the product still has one row,
        ' so the CAS number typed on the add page was not saved.
        Assert.Equal("Hydrochloric acid", Stored(Run & "-IX-1", "7647-01-0").IngredientName)
        Assert.Equal(1L, Count(Run & "-IX-1"))
    End Sub
End Class
