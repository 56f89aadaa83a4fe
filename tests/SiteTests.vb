' Tests of the portal page through the running site: a copy of src, started with ./serve on a
' free local port, fetched and posted to as a browser would.
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' The constructor copies src here under its repo-relative path, so the served site sits in
    ''' Root/src with serve beside it at Root.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Url As String
    ''' <summary>
    ''' This is two folders above the test assembly's base directory, e.g. /r/tests/bin/ resolves to
    ''' /r.
    ''' </summary>
    Private ReadOnly repo As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", ".."))
    Private ReadOnly server As Process

    Public Sub New()
        For Each file As String In Directory.GetFiles(Path.Combine(repo, "src"), "*", SearchOption.AllDirectories)
            ' Cutting the repo path and its separator keeps the relative path, e.g.
            ' /r/src/App_Data/Notifications.xml becomes src/App_Data/Notifications.xml under Root.
            Dim target As String = Path.Combine(Root, file.Substring(repo.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
        IO.File.Copy(Path.Combine(repo, "serve"), Path.Combine(Root, "serve"))
        ' Port 0 lets the OS choose a free port. The listener is stopped before serve starts so
        ' that serve can bind the port itself.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Url = "http://127.0.0.1:" & port & "/"
        server = Process.Start(New ProcessStartInfo("sh", "serve " & port) With {.WorkingDirectory = Root, .UseShellExecute = False})
        ' This polls up to 120 times, 500 ms apart (about a minute). The When filter lets the
        ' WebException from the last attempt escape, so the fixture fails if the site never
        ' answers. Any other exception escapes at once.
        For attempt As Integer = 1 To 120
            Try
                Fetch("")
                Exit For
            Catch ex As WebException When attempt < 120
                Threading.Thread.Sleep(500)
            End Try
        Next
    End Sub

    Public Function Fetch(ByVal page As String) As String
        Using client As New WebClient()
            Return client.DownloadString(Url & page)
        End Using
    End Function

    ' Puts the shipped notifications back, then posts a dismissal as dismissNotificationClicked does.
    Public Sub ResetNotifications()
        IO.File.Copy(Path.Combine(repo, "src", "App_Data", "Notifications.xml"), Path.Combine(Root, "src", "App_Data", "Notifications.xml"), True)
    End Sub

    Public Function Dismiss(ByVal id As String) As String
        Dim form As New NameValueCollection()
        ' Each post needs the hidden state fields of a freshly fetched page. The pattern expects
        ' the id attribute just before the value attribute.
        For Each field As Match In Regex.Matches(Fetch(""), "id=""(__VIEWSTATE|__EVENTVALIDATION)"" value=""([^""]*)""")
            form(field.Groups(1).Value) = field.Groups(2).Value
        Next
        ' Target and argument make the post match a __doPostBack from dismissNotification with the
        ' row id. The page returned by the postback is what the caller gets.
        form("__EVENTTARGET") = "dismissNotification"
        form("__EVENTARGUMENT") = id
        Using client As New WebClient()
            Return Text.Encoding.UTF8.GetString(client.UploadValues(Url & "default.aspx", form))
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' This stops the sh process started for serve, then waits for it to exit before the copied
        ' site is deleted.
        Process.Start("kill", server.Id.ToString()).WaitForExit()
        server.WaitForExit()
        Directory.Delete(Root, True)
    End Sub
End Class

Public Class SiteTests
    Implements IClassFixture(Of Site)

    Private ReadOnly site As Site

    ''' <summary>
    ''' As an xUnit class fixture, a single Site is built for every test in this class and disposed
    ''' after the last one. Tests therefore share the served notifications file, which is why each
    ''' notification test resets it first.
    ''' </summary>
    Public Sub New(ByVal site As Site)
        Me.site = site
    End Sub

    Private Shared Function Rows(ByVal page As String) As String()
        ' Ids come from onclick attributes, where the quotes are HTML-encoded as &#39;. An id of 0
        ' is dropped, so only per-row ids remain; ClearingZeroEmptiesTheList posts 0 and expects
        ' every row to be gone.
        Return Regex.Matches(page, "dismissNotificationClicked\(&#39;(\w*)&#39;\)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Where(Function(id) id <> "0").ToArray()
    End Function

    <Fact>
    Public Sub RootAndDefaultPageRenderTheWholePortal()
        Dim page As String = site.Fetch("")
        Assert.Equal(page, site.Fetch("default.aspx"))
        For Each part As String In {"<form method=""post""", "id=""wrapper""", "toggleNotificationsPanel()", "id=""VerticalMenu""",
                                    "name=""shell_frame""", "src=""/sessionstatus.aspx""", "class=""cd-panel from-right""", "id=""ClearAllButton"""}
            Assert.Contains(part, page)
        Next
    End Sub

    <Fact>
    Public Sub EveryMenuAndPopOutLinkOpensItsArea()
        Dim page As String = site.Fetch("")
        For Each menu As String In {"Passwords", "Tools", "Reports", "Preferences", "Help"}
            Assert.Contains("id=""PopOutMenu_" & menu & """", page)
        Next
        For Each link As String In {"Passwords", "Tools", "Auditing", "Auditing Graphs", "Scheduled Reports", "Preferences", "Email Notifications",
                                    "User Manual", "Passwords Help", "Tools Help", "Auditing Help", "Auditing Graphs Help", "Scheduled Reports Help",
                                    "Preferences Help", "Email Notifications Help", "Notifications Help", "Session Help"}
            ' A link's id is its label with spaces removed plus Button2, e.g. "Auditing Graphs"
            ' gives AuditingGraphsButton2.
            Assert.Matches("<a id=""" & link.Replace(" ", "") & "Button2"" class=""vPopOutMenuItem"" onclick=""navMenuItemClicked\(&#39;" & link & "&#39;, &#39;V_RadMenu&#39;\); return false;""[^>]*>\s*" & link & "\s*</a>", page)
        Next
    End Sub

    <Fact>
    Public Sub EveryResourceThePageNamesIsServed()
        Dim page As String = site.Fetch("")
        Dim resources = Regex.Matches(page, "(?:src|href)=""(/[^""]+)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Distinct().ToArray()
        ' The page must name exactly 10 distinct root-relative src or href paths. DownloadString
        ' throws WebException on an error status, so any path that is not served fails the test.
        Assert.Equal(10, resources.Length)
        For Each resource As String In resources
            site.Fetch(resource.Substring(1))
        Next
    End Sub

    <Fact>
    Public Sub PanelListsTheStoredNotifications()
        site.ResetNotifications()
        Dim page As String = site.Fetch("")
        Assert.Equal({"1", "2", "3"}, Rows(page))
        Assert.Contains("src=""/images/white-passwords-16.png""", page)
        Assert.Contains("Three passwords expire this week.", page)
        Assert.Contains("onclick=""return processNotificationAction(&quot;Passwords&quot;); return false;""", page)
    End Sub

    <Fact>
    Public Sub ClearingOneRemovesOnlyThatRowForGood()
        site.ResetNotifications()
        ' The first check reads the postback's own response. The fresh fetch then shows the
        ' removal was stored, not only rendered once.
        Assert.Equal({"1", "3"}, Rows(site.Dismiss("2")))
        Assert.Equal({"1", "3"}, Rows(site.Fetch("")))
    End Sub

    <Fact>
    Public Sub ClearingZeroEmptiesTheList()
        site.ResetNotifications()
        Assert.Empty(Rows(site.Dismiss("0")))
        Assert.Empty(Rows(site.Fetch("")))
    End Sub

    <Fact>
    Public Sub UnknownOrEmptyIdChangesNothing()
        site.ResetNotifications()
        Assert.Equal({"1", "2", "3"}, Rows(site.Dismiss("99")))
        Assert.Equal({"1", "2", "3"}, Rows(site.Dismiss("")))
    End Sub
End Class
