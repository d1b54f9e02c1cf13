Imports System.Net
Imports System.Text.RegularExpressions
Imports MSDS.Business

''' <summary>The popup list selector, through the started site, as the sheets' popup links open it. Each test adds its own sheets and narrows the list to them.</summary>
Public Class SelectorTests
    ''' <summary>
    ''' Table, Field, DisplayField and Target must all be present, as RefusesAMissingParameter
    ''' shows. Table carries an escaped type name with its assembly.
    ''' </summary>
    Private Const Selector As String = "UI/LargeListSelector.aspx?Table=MSDS.Business.MaterialSafetyDataSheetTable%2C%20App_Code&Field=ProductNumber&DisplayField=ProductName&Target=ProductNumber"
    Private ReadOnly _web As New WebSession()

    Public Sub New()
        TestDatabase.EnsureCreated()
    End Sub

    ''' <summary>The selector searched with the given text in one of its boxes.</summary>
    Private Function Narrow(ByVal box As String, ByVal text As String) As WebSession.Page
        ' Opens the selector fresh and posts its search button with text typed into one box,
        ' either StartsWith or Search.
        Return _web.PostBack(_web.Get(Selector), "SearchButtonCtl$_Button", New Dictionary(Of String, String) From {{box, text}})
    End Function

    ''' <summary>The item texts listed, in order.</summary>
    Private Shared Function Shown(ByVal page As WebSession.Page) As String()
        ' Item texts are read from spans whose id contains _ItemTextCtl, then HTML-decoded so that
        ' names with quotes or apostrophes compare as they were typed.
        Return Regex.Matches(page.Html, "_ItemTextCtl[^""]*"">([^<]*)</span>").Cast(Of Match)().Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function

    <Fact> Public Sub ListsTheCategoriesByTheirDisplayColumn()
        Dim page = _web.Get("UI/LargeListSelector.aspx?Table=MSDS.Business.MSDSTreeTable%2C%20App_Code&Field=ID&DisplayField=Category&Target=CategoryID")
        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Contains("Acids", Shown(page))
        Assert.Contains("Solvents", Shown(page))
    End Sub

    <Fact> Public Sub NarrowsByStartsWithAndPages()
        For i As Integer = 1 To 12
            ' The two-digit numbers keep the names in number order. The X sheet's name starts with
            ' "x ", so a starts-with match leaves it out. Twelve matches at ten a page give two
            ' pages, the second holding 11 and 12.
            AddSheet(Run & "-LLS-SW-" & i.ToString("00"), Run & "lls-sw " & i.ToString("00"))
        Next
        AddSheet(Run & "-LLS-SW-X", "x " & Run & "lls-sw")
        Dim page = Narrow("StartsWithTextBoxCtl", Run & "lls-sw")
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) Run & "lls-sw " & i.ToString("00")), Shown(page))
        Assert.Matches("Page\s+1\s+of\s+2", page.Text)
        page = _web.PostBack(page, "_NextButton")
        Assert.Equal({Run & "lls-sw 11", Run & "lls-sw 12"}, Shown(page))
    End Sub

    <Fact> Public Sub NarrowsBySearch()
        AddSheet(Run & "-LLS-SR-1", Run & "lls-srch apple")
        AddSheet(Run & "-LLS-SR-2", "pear " & Run & "lls-srch")
        AddSheet(Run & "-LLS-SR-3", Run & "lls-other")
        ' Search matches the text anywhere in the name, so the name that starts with "pear " is
        ' found, while lls-other is not.
        Assert.Equal({Run & "lls-srch apple", "pear " & Run & "lls-srch"}, Shown(Narrow("SearchTextBoxTextBoxCtl", Run & "lls-srch")))
    End Sub

    <Fact> Public Sub AnswersSelectWithTheRowsKeyAndText()
        AddSheet(Run & "-LLS-PK-1", Run & "lls-pick O'Brien")
        Dim page = _web.PostBack(Narrow("StartsWithTextBoxCtl", Run & "lls-pick"), "SelectButtonCtl")
        Assert.Contains("updateTarget(""" & Run & "-LLS-PK-1"", """ & Run & "lls-pick O\u0027Brien"");", page.Html)
    End Sub

    <Fact> Public Sub RefusesAMissingParameter()
        For Each name As String In {"Table", "Field", "DisplayField", "Target"}
            ' Removes one parameter and its value but keeps the ? or & in front of it, so the
            ' remaining parameters still parse.
            Dim page = _web.Get(Regex.Replace(Selector, "([?&])" & name & "=[^&]*", "$1"))
            Assert.Equal(HttpStatusCode.InternalServerError, page.Status)
            Assert.Contains("missing or invalid query string parameters", page.Text)
        Next
    End Sub
End Class
