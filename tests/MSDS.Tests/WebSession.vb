Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>A browser's part against the started site: it keeps cookies, and posts a page's form back as a browser does, with its view state.</summary>
Public Class WebSession
    ''' <summary>
    ''' The MSDS_URL environment variable overrides the local default; relative paths combine with
    ''' it, so it needs a trailing slash.
    ''' </summary>
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("MSDS_URL"), "http://127.0.0.1:8080/")
    Private ReadOnly _client As HttpClient

    Public Sub New()
        ' Redirects are not followed, so tests can assert on Location; the cookie container keeps
        ' the site's session for this instance only.
        _client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False}) With {.BaseAddress = New Uri(BaseUrl)}
    End Sub

    ''' <summary>One response: its status, where it redirects to, its text and its address.</summary>
    Public Class Page
        Public Property Status As HttpStatusCode
        Public Property Location As String
        Public Property Html As String
        Public Property Url As Uri
        Public Property ContentType As String
        Public Property CharSet As String

        ''' <summary>The text of the page without its tags.</summary>
        Public ReadOnly Property Text As String
            Get
                ' Tags become spaces so adjacent cells stay apart; entities are decoded
                ' afterwards.
                Return WebUtility.HtmlDecode(Regex.Replace(Html, "<[^>]*>", " "))
            End Get
        End Property

        ''' <summary>The name of the form field whose name ends with the given ID.</summary>
        Public Function Field(ByVal id As String) As String
            ' Matches a name equal to the ID or ending in "$" plus the ID, and takes the first one
            ' in the page; for example "ctl00$Body$FooTextBox" for "FooTextBox".
            Dim m As Match = Regex.Match(Html, "name=""((?:[^""]*\$)?" & Regex.Escape(id) & ")""")
            If Not m.Success Then Throw New InvalidOperationException("No field " & id & " on " & Url.ToString())
            Return m.Groups(1).Value
        End Function

        ''' <summary>The form's fields as a browser would post them.</summary>
        Public Function FormFields() As Dictionary(Of String, String)
            Dim fields As New Dictionary(Of String, String)
            ' Image and submit inputs are skipped because only the clicked one is sent, and
            ' unchecked radios and checkboxes are left out as a browser leaves them. A checkbox
            ' without a value posts "on", and a later input with the same name overwrites an
            ' earlier one.
            For Each m As Match In Regex.Matches(Html, "<input\b[^>]*>")
                Dim a = Attributes(m.Value)
                If Not a.ContainsKey("name") Then Continue For
                Dim type As String = If(a.ContainsKey("type"), a("type"), "text")
                If type = "image" OrElse type = "submit" Then Continue For
                If (type = "radio" OrElse type = "checkbox") AndAlso Not a.ContainsKey("checked") Then Continue For
                fields(a("name")) = If(a.ContainsKey("value"), a("value"), If(type = "checkbox", "on", ""))
            Next
            For Each m As Match In Regex.Matches(Html, "<textarea\b([^>]*)>(.*?)</textarea>", RegexOptions.Singleline)
                ' A leading newline after the opening tag is dropped, as HTML parsing drops it, so
                ' the text posts back unchanged.
                fields(Attributes(m.Groups(1).Value)("name")) = WebUtility.HtmlDecode(m.Groups(2).Value.TrimStart(ControlChars.Cr, ControlChars.Lf))
            Next
            For Each m As Match In Regex.Matches(Html, "<select\b([^>]*)>(.*?)</select>", RegexOptions.Singleline)
                Dim opts = Regex.Matches(m.Groups(2).Value, "<option\b[^>]*>").Cast(Of Match)().Select(Function(o) Attributes(o.Value)).ToList()
                ' The selected option is used, or else the first; a select with no options posts
                ' nothing.
                Dim chosen = If(opts.FirstOrDefault(Function(o) o.ContainsKey("selected")), opts.FirstOrDefault())
                If chosen IsNot Nothing Then fields(Attributes(m.Groups(1).Value)("name")) = chosen("value")
            Next
            Return fields
        End Function

        Private Shared Function Attributes(ByVal tag As String) As Dictionary(Of String, String)
            Dim a As New Dictionary(Of String, String)
            ' Only attributes written as name="value" are seen; names are lower-cased so lookups
            ' ignore case.
            For Each m As Match In Regex.Matches(tag, "(\w+)=""([^""]*)""")
                a(m.Groups(1).Value.ToLowerInvariant()) = WebUtility.HtmlDecode(m.Groups(2).Value)
            Next
            Return a
        End Function
    End Class

    Private Function Read(ByVal response As HttpResponseMessage) As Page
        ' Blocks on the response. Location stays as sent, possibly relative, and ContentType is
        ' empty when the header is missing.
        Return New Page() With {
            .Status = response.StatusCode,
            .Location = If(response.Headers.Location Is Nothing, Nothing, response.Headers.Location.ToString()),
            .Html = response.Content.ReadAsStringAsync().Result,
            .Url = response.RequestMessage.RequestUri,
            .ContentType = If(response.Content.Headers.ContentType Is Nothing, "", response.Content.Headers.ContentType.MediaType),
            .CharSet = If(response.Content.Headers.ContentType Is Nothing, Nothing, response.Content.Headers.ContentType.CharSet)}
    End Function

    Public Function [Get](ByVal path As String) As Page
        Return Read(_client.GetAsync(path).Result)
    End Function

    ''' <summary>Goes where a response redirects to (relative to its address).</summary>
    Public Function Follow(ByVal page As Page) As Page
        ' The Location is resolved against the address of the page that redirected.
        Return Read(_client.GetAsync(New Uri(page.Url, page.Location)).Result)
    End Function

    ''' <summary>Posts the page's form back: a click on the control whose ID ends the given name (a link button's __doPostBack, an image button's coordinates), with fields changed by ID.</summary>
    Public Function PostBack(ByVal page As Page, ByVal target As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing) As Page
        ' Starts from what the browser would post; changes keyed by a full name (containing "$")
        ' are set directly, and the rest are resolved by ID.
        Dim fields = page.FormFields()
        If changes IsNot Nothing Then
            For Each c In changes
                fields(If(c.Key.Contains("$"), c.Key, page.Field(c.Key))) = c.Value
            Next
        End If
        If target IsNot Nothing Then
            ' An image button is clicked by posting its coordinates; 1,1 is enough for the server
            ' to raise the click.
            Dim image As Match = Regex.Match(page.Html, "<input type=""image"" name=""((?:[^""]*\$)?" & Regex.Escape(target) & ")""")
            If image.Success Then
                fields(image.Groups(1).Value & ".x") = "1"
                fields(image.Groups(1).Value & ".y") = "1"
            Else
                ' The apostrophes are matched as the encoded &#39; the page renders in link hrefs.
                ' If no link matches, the field name itself becomes the event target.
                Dim link As Match = Regex.Match(page.Html, "__doPostBack\(&#39;((?:[^&]*\$)?" & Regex.Escape(target) & ")&#39;")
                fields("__EVENTTARGET") = If(link.Success, link.Groups(1).Value, page.Field(target))
                fields("__EVENTARGUMENT") = ""
            End If
        End If
        ' Posts to the page's own URL, query string included, so a keyed page keeps its Key.
        Return Read(_client.PostAsync(page.Url, New FormUrlEncodedContent(fields)).Result)
    End Function
End Class
