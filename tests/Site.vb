' Starts the site as the README does (start.sh, on a free loopback port) over a copy of src/'s
' web.config, bin/ and App_Data/, and drives it with HTTP as a browser would.
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' This is the folder holding start.sh, found by walking up from the test binaries; the copies
    ''' and ResetData read src under it.
    ''' </summary>
    Public ReadOnly Repo As String
    ''' <summary>
    ''' A temporary site root, made unique per fixture by a GUID, that the server runs from and that
    ''' Data reads; Dispose deletes it.
    ''' </summary>
    Public ReadOnly Root As String
    Public ReadOnly BaseUrl As String
    Private ReadOnly Server As Process
    ''' <summary>
    ''' A single client is shared by every request, and each call blocks on .Result, so the tests
    ''' drive the site synchronously.
    ''' </summary>
    Private ReadOnly Client As New HttpClient()

    Public Sub New()
        Repo = AppDomain.CurrentDomain.BaseDirectory
        ' TrimEnd drops the trailing slash so GetDirectoryName returns the parent. For example,
        ' ".../bin/Debug/" becomes ".../bin"; without the trim, GetDirectoryName would return
        ' ".../bin/Debug" again and the loop would never advance.
        Do Until File.Exists(Path.Combine(Repo, "start.sh"))
            Repo = Path.GetDirectoryName(Repo.TrimEnd("/"c))
        Loop
        Root = Path.Combine(Path.GetTempPath(), "ipp-site-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Root)
        ' web.config must exist, while a missing bin or App_Data source still gets an empty folder
        ' below.
        File.Copy(Path.Combine(Repo, "src", "web.config"), Path.Combine(Root, "web.config"))
        For Each folder In {"bin", "App_Data"}
            Dim target = Path.Combine(Root, folder)
            Directory.CreateDirectory(target)
            If Not Directory.Exists(Path.Combine(Repo, "src", folder)) Then Continue For
            For Each f In Directory.GetFiles(Path.Combine(Repo, "src", folder))
                File.Copy(f, Path.Combine(target, Path.GetFileName(f)))
            Next
        Next
        ' Port 0 lets the OS pick a free loopback port, and the listener is stopped so the server
        ' can bind that port.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        BaseUrl = "http://127.0.0.1:" & port
        ' setsid starts the script in its own session, so Dispose can signal it and its children
        ' as one group; the port is passed as the script's argument.
        Dim start As New ProcessStartInfo("setsid", "bash """ & Path.Combine(Repo, "start.sh") & """ " & port)
        start.UseShellExecute = False
        ' The script receives the copied root, and a run folder under it, through the environment.
        start.EnvironmentVariables("SITE_ROOT") = Root
        start.EnvironmentVariables("RUN_DIR") = Path.Combine(Root, "run")
        Server = Process.Start(start)
        ' Polls the page every half second until it answers 200 or 90 seconds pass. Connection
        ' errors during start-up are swallowed, and the constructor does not throw on timeout.
        Dim deadline = DateTime.Now.AddSeconds(90)
        Do
            Threading.Thread.Sleep(500)
            Try
                If Client.GetAsync(BaseUrl & "/EMR/IPPrescriptions.aspx").Result.StatusCode = HttpStatusCode.OK Then Exit Do
            Catch ex As Exception
            End Try
        Loop Until DateTime.Now > deadline
    End Sub

    Public Function DataFile() As String
        ' Returns whichever XML file comes first in the copied App_Data listing.
        Return Directory.GetFiles(Path.Combine(Root, "App_Data"), "*.xml")(0)
    End Function

    ' Puts the shipped data back, so that each test starts from the sample data.
    Public Sub ResetData()
        ' Copying with overwrite replaces the files the site changed, but files the site created
        ' there are not removed.
        For Each f In Directory.GetFiles(Path.Combine(Repo, "src", "App_Data"))
            File.Copy(f, Path.Combine(Root, "App_Data", Path.GetFileName(f)), True)
        Next
    End Sub

    Public Function Data() As DataSet
        ' A new DataSet is read from the file on every call, so each call reflects the site's
        ' latest write.
        Dim ds As New DataSet()
        ds.ReadXml(DataFile())
        Return ds
    End Function

    Public Function [Get](ByVal query As String) As WebPage
        ' Every GET targets the one page under test, and the query is appended as given, so
        ' callers encode their own values.
        Dim url = BaseUrl & "/EMR/IPPrescriptions.aspx?" & query
        Return New WebPage(Me, url, Client.GetAsync(url).Result)
    End Function

    Public Function Post(ByVal url As String, ByVal fields As List(Of KeyValuePair(Of String, String))) As WebPage
        ' Each key and value is URL-encoded separately, so a name such as
        ' rptItemSelection$ctl01$imgEdit is posted with $ as %24.
        Dim body = String.Join("&", fields.Select(Function(f) WebUtility.UrlEncode(f.Key) & "=" & WebUtility.UrlEncode(f.Value)))
        Return New WebPage(Me, url, Client.PostAsync(url, New StringContent(body, Text.Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' kill with a negative id signals the whole process group, which reaches what start.sh
        ' launched as well as the script. Waiting for exit comes before deleting the root.
        Process.Start("kill", "-TERM -- -" & Server.Id).WaitForExit()
        Server.WaitForExit(10000)
        Directory.Delete(Root, True)
    End Sub
End Class

''' <summary>
''' Binds the "site" collection name used by the test classes to one Site, created once and disposed
''' after all of them. xUnit does not run tests of one collection in parallel.
''' </summary>
<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class

' A page as the browser holds it: its status, its HTML and the form that a postback sends.
Public Class WebPage
    Public ReadOnly Status As HttpStatusCode
    Public ReadOnly Html As String
    Private ReadOnly Owner As Site
    ''' <summary>
    ''' The URL this page came from, reused as the target of its postbacks.
    ''' </summary>
    Private ReadOnly Url As String

    Public Sub New(ByVal owner As Site, ByVal url As String, ByVal response As HttpResponseMessage)
        Me.Owner = owner
        Me.Url = url
        Status = response.StatusCode
        ' The body is read at once, so the page is a fixed snapshot of this response.
        Html = response.Content.ReadAsStringAsync().Result
    End Sub

    Private Shared Function Attr(ByVal tag As String, ByVal name As String) As String
        ' Only double-quoted attributes preceded by whitespace are matched, and the value is
        ' HTML-decoded, so &amp; becomes &.
        Dim m = Regex.Match(tag, "\s" & name & "=""([^""]*)""", RegexOptions.IgnoreCase)
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    ' The fields a browser posts: enabled named inputs (ticked boxes only, no buttons), selects and text areas.
    Public Function Fields() As List(Of KeyValuePair(Of String, String))
        Dim result As New List(Of KeyValuePair(Of String, String))
        ' Selects and text areas are matched together with their content, non-greedily across
        ' lines, so each option list stays with its own select.
        For Each m As Match In Regex.Matches(Html, "<input\b[^>]*>|<select\b[^>]*>(.*?)</select>|<textarea\b[^>]*>(.*?)</textarea>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            Dim tag = Regex.Match(m.Value, "^<[^>]*>").Value
            Dim name = Attr(tag, "name")
            ' Unnamed or disabled controls are skipped, so a locked billed row posts none of its
            ' disabled fields.
            If name Is Nothing OrElse Regex.IsMatch(tag, "\sdisabled\b", RegexOptions.IgnoreCase) Then Continue For
            Dim value As String
            If tag.StartsWith("<select", StringComparison.OrdinalIgnoreCase) Then
                ' A select posts its selected option, or its first option if none is selected, and
                ' a select with no options posts nothing.
                Dim options = Regex.Matches(m.Groups(1).Value, "<option\b[^>]*>", RegexOptions.IgnoreCase).Cast(Of Match).Select(Function(o) o.Value).ToList()
                If options.Count = 0 Then Continue For
                Dim chosen = options.FirstOrDefault(Function(o) Regex.IsMatch(o, "\sselected\b", RegexOptions.IgnoreCase))
                value = Attr(If(chosen, options(0)), "value")
            ElseIf tag.StartsWith("<textarea", StringComparison.OrdinalIgnoreCase) Then
                value = WebUtility.HtmlDecode(m.Groups(2).Value)
            Else
                ' An input without a type counts as text. Buttons are left out, so only the one a
                ' test names through ClickImage or the changes is posted.
                Dim type = If(Attr(tag, "type"), "text").ToLowerInvariant()
                If {"submit", "button", "image", "reset", "file"}.Contains(type) Then Continue For
                If (type = "checkbox" OrElse type = "radio") AndAlso Not Regex.IsMatch(tag, "\schecked\b", RegexOptions.IgnoreCase) Then Continue For
                ' A ticked checkbox without a value posts "on".
                value = If(Attr(tag, "value"), If(type = "checkbox", "on", ""))
            End If
            result.Add(New KeyValuePair(Of String, String)(name, value))
        Next
        Return result
    End Function

    ' Posts the form back with the given values in place of the page's; a value of Nothing leaves the field out.
    Public Function PostBack(ByVal ParamArray changes As String()) As WebPage
        Dim posted = Fields()
        ' Changes come as name/value pairs, so callers pass an even count. Any field of that name
        ' is removed first, so each override replaces the field instead of duplicating it.
        For i = 0 To changes.Length - 1 Step 2
            Dim key = changes(i)
            posted.RemoveAll(Function(f) f.Key = key)
            If changes(i + 1) IsNot Nothing Then posted.Add(New KeyValuePair(Of String, String)(key, changes(i + 1)))
        Next
        ' The form is posted to the page's own URL, and the reply becomes a new WebPage while this
        ' one stays unchanged.
        Return Owner.Post(Url, posted)
    End Function

    ' Clicks an image button, as the browser posts it (name.x and name.y).
    Public Function ClickImage(ByVal name As String, ByVal ParamArray changes As String()) As WebPage
        ' The coordinates go after the caller's changes; only the presence of name.x and name.y
        ' marks the click, not their values.
        Return PostBack(changes.Concat({name & ".x", "5", name & ".y", "5"}).ToArray())
    End Function

    ' Raises a control's postback event, as __doPostBack does.
    Public Function Raise(ByVal target As String, ByVal ParamArray changes As String()) As WebPage
        ' Event target and argument go first, so a caller's own pair for either would replace
        ' them.
        Return PostBack({"__EVENTTARGET", target, "__EVENTARGUMENT", ""}.Concat(changes).ToArray())
    End Function

    ' The tag of the element with this id (or name), or Nothing.
    Public Function Tag(ByVal id As String) As String
        ' The id is regex-escaped because control names contain $. The first element whose id or
        ' name matches wins, in document order.
        Dim m = Regex.Match(Html, "<[a-z]+\b[^>]*\s(id|name)=""" & Regex.Escape(id) & """[^>]*>", RegexOptions.IgnoreCase)
        Return If(m.Success, m.Value, Nothing)
    End Function

    Public Function Value(ByVal id As String) As String
        Dim t = Tag(id)
        ' Returns Nothing when no tag matches and also when the tag has no value attribute.
        Return If(t Is Nothing, Nothing, Attr(t, "value"))
    End Function
End Class
