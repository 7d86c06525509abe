' Drives the add-password page over HTTP the way a browser would, so tests can read and post its
' forms and check the database behind it. Go and Post both pass their response through Finish,
' which stores the body, status and redirect target in public fields. Every reader method parses
' those fields, so each one sees only the latest response. Post starts from what Fields scrapes
' out of the current Html and then applies changes, so a postback carries the page's hidden state
' and current values. Cookies live in the client's handler, which OpenWindow shares, and Query
' reaches the test database directly.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports System.Web

''' <summary>
''' A browser for the running page (started by the README's start command): a cookie jar, the
''' page's form fields as the browser would post them, and postbacks through __EVENTTARGET or a
''' clicked image button.
''' </summary>
Public Class PageClient
    Public Const Site As String = "http://127.0.0.1:8080"
    Public Const ConnectionString As String = "Server=127.0.0.1,14330;Database=app;User ID=app;Password=app;Pooling=false"
    ''' <summary>
    ''' Auto-redirect is off so a redirect's target stays in Location for the test to inspect. The
    ''' cookie container keeps the session cookie across every request made through this client.
    ''' </summary>
    Private Client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False})
    Public Html As String
    Public Location As String
    Public Status As Integer

    Public Shared Function Open(ByVal passwordListID As Integer) As PageClient
        Dim page As New PageClient
        page.Go("/passwords/shared/addpassword.aspx?PasswordListID=" & passwordListID)
        Return page
    End Function

    ''' <summary>Another window of the same browser (same session).</summary>
    Public Function OpenWindow(ByVal path As String) As PageClient
        ' Reusing the HttpClient reuses its handler and cookie container, so both instances share
        ' one session. Html, Status and Location stay separate per instance.
        Dim window As New PageClient With {.Client = Client}
        window.Go(path)
        Return window
    End Function

    Public Function Go(ByVal path As String) As String
        Return Finish(Client.GetAsync(Site & path).Result)
    End Function

    Private Function Finish(ByVal response As HttpResponseMessage) As String
        Html = response.Content.ReadAsStringAsync().Result
        Status = response.StatusCode
        Location = If(response.Headers.Location Is Nothing, Nothing, response.Headers.Location.ToString())
        ' A 500 throws, with tags replaced by spaces so the failure shows the server's text. Other
        ' statuses, including redirects and 403, are kept for the test to check.
        If response.StatusCode = HttpStatusCode.InternalServerError Then Throw New Exception("Server error: " & Regex.Replace(Html, "<[^>]+>", " "))
        Return Html
    End Function

    ''' <summary>The fields a browser posts: enabled inputs, checked boxes, chosen options, text areas.</summary>
    Public Function Fields() As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim type = If(Attr(m.Value, "type"), "text").ToLower()
            Dim name = Attr(m.Value, "name")
            ' Matching is textual: any tag containing disabled= is skipped whatever its value.
            ' Buttons are left out because only the clicked one is posted, and Post adds that one
            ' itself.
            If name Is Nothing OrElse m.Value.Contains("disabled=") OrElse {"submit", "image", "button"}.Contains(type) Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not m.Value.Contains("checked=") Then Continue For
            ' A checked checkbox without a value attribute posts "on", as browsers do, and other
            ' inputs without one post "". A later input with the same name overwrites an earlier
            ' one.
            form(name) = If(Attr(m.Value, "value"), If(type = "checkbox", "on", ""))
        Next
        For Each m As Match In Regex.Matches(Html, "<select\b([^>]*)>(.*?)</select>", RegexOptions.Singleline)
            Dim name = Attr(m.Groups(1).Value, "name")
            If name Is Nothing OrElse m.Groups(1).Value.Contains("disabled=") Then Continue For
            Dim options = Regex.Matches(m.Groups(2).Value, "<option\b[^>]*>").Cast(Of Match)().ToList()
            ' With no selected option the first one is posted, as a browser would. A select
            ' without options is left out.
            Dim chosen = If(options.FirstOrDefault(Function(o) o.Value.Contains("selected=")), options.FirstOrDefault())
            If chosen IsNot Nothing Then form(name) = Attr(chosen.Value, "value")
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea\b([^>]*)>(.*?)</textarea>", RegexOptions.Singleline)
            Dim name = Attr(m.Groups(1).Value, "name")
            ' Leading CR and LF are trimmed because browsers ignore the newline right after the
            ' opening tag.
            If name IsNot Nothing Then form(name) = HttpUtility.HtmlDecode(m.Groups(2).Value.TrimStart(ControlChars.Cr, ControlChars.Lf))
        Next
        Return form
    End Function

    Private Shared Function Attr(ByVal tag As String, ByVal name As String) As String
        ' Only double-quoted values are recognised; the result is HTML-decoded, and Nothing means
        ' the attribute was not found.
        Dim m = Regex.Match(tag, "\b" & name & "=""([^""]*)""", RegexOptions.IgnoreCase)
        Return If(m.Success, HttpUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    ''' <summary>Posts the form back as the browser does, with the given fields changed (Nothing removes one).</summary>
    Public Function Post(ByVal target As String, ByVal changes As Object(), Optional ByVal clicked As String = Nothing) As String
        Dim form = Fields()
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = ""
        ' changes is a flat list of name/value pairs. {"Password", "x", "UserName", Nothing} sets
        ' Password and removes UserName, and an odd trailing element is ignored.
        For i = 0 To changes.Length - 2 Step 2
            If changes(i + 1) Is Nothing Then form.Remove(changes(i)) Else form(changes(i)) = CStr(changes(i + 1))
        Next
        ' An image button posts click coordinates as name.x and name.y instead of its name, while
        ' any other button posts its name with an empty value. Detection needs type before name in
        ' the markup.
        If clicked IsNot Nothing AndAlso Html.Contains("type=""image"" name=""" & clicked & """") Then
            form(clicked & ".x") = "5"
            form(clicked & ".y") = "5"
        ElseIf clicked IsNot Nothing Then
            form(clicked) = ""
        End If
        Dim action = Regex.Match(Html, "<form\b[^>]*action=""([^""]*)""").Groups(1).Value
        ' A root-relative action is used unchanged. A relative one has its leading dots and
        ' slashes stripped and is placed under /passwords/shared/.
        Dim url = If(action.StartsWith("/"), action, "/passwords/shared/" & action.TrimStart("."c, "/"c))
        ' The action is taken from markup still HTML-encoded, for example &amp; in its query
        ' string, so it is decoded before posting.
        Return Finish(Client.PostAsync(Site & HttpUtility.HtmlDecode(url), New FormUrlEncodedContent(form)).Result)
    End Function

    Public Function Click(ByVal button As String, ParamArray changes As Object()) As String
        Return Post("", changes, button)
    End Function

    Public Function Change(ByVal target As String, ParamArray changes As Object()) As String
        Return Post(target, changes)
    End Function

    Public Function Value(ByVal name As String) As String
        Dim form = Fields()
        ' Reads what Fields would post, so an unchecked box or a disabled field gives Nothing.
        Return If(form.ContainsKey(name), form(name), Nothing)
    End Function

    Public Function Options(ByVal name As String) As List(Of String)
        ' An unknown select name gives an empty list. Only option text without nested tags is
        ' captured.
        Dim m = Regex.Match(Html, "<select\b[^>]*name=""" & name & """[^>]*>(.*?)</select>", RegexOptions.Singleline)
        Return Regex.Matches(m.Groups(1).Value, "<option\b[^>]*>([^<]*)</option>").Cast(Of Match)().Select(Function(o) HttpUtility.HtmlDecode(o.Groups(1).Value)).ToList()
    End Function

    Public Function SelectedText(ByVal name As String) As String
        Dim m = Regex.Match(Html, "<select\b[^>]*name=""" & name & """[^>]*>.*?</select>", RegexOptions.Singleline)
        Dim chosen = Regex.Match(m.Value, "<option\b[^>]*selected=""selected""[^>]*>([^<]*)</option>")
        ' Only the exact form selected="selected" counts. Otherwise the first option's text is
        ' returned, or Nothing when there are no options.
        Return If(chosen.Success, HttpUtility.HtmlDecode(chosen.Groups(1).Value), Options(name).FirstOrDefault())
    End Function

    ''' <summary>The opening tag of the element with this id, or Nothing when it isn't rendered.</summary>
    Public Function Element(ByVal id As String) As String
        Dim m = Regex.Match(Html, "<[a-z]+\b[^>]*\bid=""" & id & """[^>]*>")
        Return If(m.Success, m.Value, Nothing)
    End Function

    ''' <summary>The texts the page shows in alert boxes.</summary>
    Public Function Alerts() As List(Of String)
        ' Captures the string inside each alert("...") call, allowing backslash escapes.
        ' Regex.Unescape turns \n into a real line feed, which is why expected messages use vbLf.
        Return Regex.Matches(Html, "alert\(""((?:[^""\\]|\\.)*)""\);").Cast(Of Match)().Select(Function(m) Regex.Unescape(m.Groups(1).Value)).ToList()
    End Function

    Public Shared Function Query(ByVal sql As String, ParamArray parameters As Object()) As DataTable
        Using connection As New SqlConnection(ConnectionString)
            connection.Open()
            Using command As New SqlCommand(sql, connection)
                ' parameters alternates name and value, as in Query(sql, "@Name", "x").
                For i = 0 To parameters.Length - 2 Step 2
                    command.Parameters.AddWithValue(CStr(parameters(i)), parameters(i + 1))
                Next
                Dim table As New DataTable
                ' A statement that returns no rows loads an empty table, so UPDATE, INSERT and
                ' DELETE go through the same call as SELECT.
                table.Load(command.ExecuteReader())
                Return table
            End Using
        End Using
    End Function
End Class
