''' <summary>
''' Tests of the site as "./run test" serves it on 127.0.0.1:8080, with its news feed and mail stand-ins.
''' </summary>
Public Class SiteTests
    Private Const Site As String = "http://127.0.0.1:8080/"

    ''' <summary>
    ''' GETs a page of the running site and expects 200.
    ''' </summary>
    Private Shared Function Fetch(ByVal page As String) As String
        ' Redirects are followed by default, so the status checked is that of the final page, and
        ' an error status makes GetResponse throw before the assert is reached.
        Using response As HttpWebResponse = CType(WebRequest.Create(Site & page).GetResponse(), HttpWebResponse)
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            Using reader As New StreamReader(response.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub EveryPageIsReachedFromHomeAndShowsTheHeadingItIsLinkedBy()
        Assert.Contains("<h1>Home</h1>", Fetch(""))
        ' Each page with the heading that it must show; the confirmation page is reached by Contact's redirect, not by a link.
        Dim pages As New List(Of String()) From {({"Index.aspx", "Home"}), ({"MailSendConfirmtion.aspx", "Message sent"})}
        ' An index loop rather than For Each is needed because pages grows while it is walked,
        ' giving a breadth-first crawl from the two seed pages.
        Dim i As Integer = 0
        Do While i < pages.Count
            Dim html As String = Fetch(pages(i)(0))
            Assert.Contains("<h1>" & pages(i)(1) & "</h1>", html)
            ' Only double-quoted links to bare word-named .aspx pages are followed, so the feed's
            ' single-quoted external links are skipped.
            For Each link As Match In Regex.Matches(html, "<a href=""(\w+\.aspx)"">([^<]+)</a>")
                ' A page is queued once, with the text of the first link found to it as its
                ' expected heading.
                If Not pages.Any(Function(page) page(0) = link.Groups(1).Value) Then pages.Add({link.Groups(1).Value, link.Groups(2).Value})
            Next
            i += 1
        Loop
        ' The count includes the two seeds, so 23 further distinct pages must be reachable by
        ' links.
        Assert.Equal(25, pages.Count)
    End Sub

    <Fact>
    Public Sub NewsShowsTheFirstFiveAnnouncementsOfTheFeedAsLinks()
        Dim html As String = Fetch("News.aspx")
        ' The pattern matches the single-quoted, target='_blank' anchors ProcessRSS writes and
        ' captures their titles.
        Dim titles = From link As Match In Regex.Matches(html, "<a href='https://news\.example/[\w-]+' target='_blank'>([^<]+)</a>")
                     Select link.Groups(1).Value
        Assert.Contains("<p>JaneDoe</p>", html)
        ' Equal compares the sequences in order, so the titles must be the feed's first five in
        ' document order.
        Assert.Equal({"Court fees to rise in April", "New guidance on tenancy deposits", "Skilled worker visa thresholds updated",
                      "Consultation on probate reform opens", "Small claims limit under review"}, titles)
    End Sub

    ''' <summary>
    ''' Writes an Atom feed holding the given entries and hands it to News.ProcessRSS as a file:// URI.
    ''' </summary>
    Private Shared Function ProcessFeed(ByVal entries As String) As String
        Dim feed As String = Path.GetTempFileName()
        File.WriteAllText(feed, "<feed xmlns='http://www.w3.org/2005/Atom'><title>Feed</title>" & entries & "</feed>")
        Return News.ProcessRSS(New Uri(feed).AbsoluteUri, "heading")
    End Function

    <Fact>
    Public Sub ProcessRSSListsAtMostFiveEntriesAndEmptiesWhatIsMissing()
        Dim seven As String = String.Concat(Enumerable.Range(1, 7).Select(Function(n) $"<entry><title>T{n}</title><link href='L{n}'/></entry>"))
        Dim five As String = String.Concat(Enumerable.Range(1, 5).Select(Function(n) $"<li><a href='L{n}' target='_blank'>T{n}</a></li>"))
        ' Seven entries go in, and only T1 to T5 with links L1 to L5 come out.
        Assert.Equal("<p>heading</p><ul>" & five & "</ul>", ProcessFeed(seven))
        ' An entry without a title yields empty anchor text, and one without a link yields an
        ' empty href.
        Assert.Equal("<p>heading</p><ul><li><a href='L' target='_blank'></a></li><li><a href='' target='_blank'>T</a></li></ul>",
                     ProcessFeed("<entry><link href='L'/></entry><entry><title>T</title></entry>"))
        ' No entries gives an empty string, without even the heading paragraph.
        Assert.Equal("", ProcessFeed(""))
    End Sub

    <Fact>
    Public Sub ContactMailsTheMessageAndShowsTheConfirmation()
        Dim html As String = Fetch("Contact.aspx")
        ' A random hex GUID makes the message unique, so its mail can be told apart from any
        ' others in the mail directory.
        Dim message As String = Guid.NewGuid().ToString("N")
        ' The postback is accepted only if the hidden state fields from the GET are sent back,
        ' URL-escaped.
        Dim form As String = String.Concat(From field In {"__VIEWSTATE", "__EVENTVALIDATION"}
                                           Select field & "=" & Uri.EscapeDataString(Regex.Match(html, "id=""" & field & """ value=""([^""]*)""").Groups(1).Value) & "&")
        form &= "FirstName=Annabel&LastName=Leeward&Email=annabel%40client.example&Message=" & message
        Dim request As HttpWebRequest = CType(WebRequest.Create(Site & "Contact.aspx"), HttpWebRequest)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        ' With redirects left unfollowed, the 302 and its Location header can be checked directly.
        request.AllowAutoRedirect = False
        Using writer As New StreamWriter(request.GetRequestStream())
            writer.Write(form)
        End Using
        Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Assert.Equal(HttpStatusCode.Found, response.StatusCode)
            Assert.EndsWith("/MailSendConfirmtion.aspx", response.Headers("Location"))
        End Using
        ' Assert.Single requires exactly one delivered mail in the new folder to contain the
        ' message.
        Dim mail As String = Assert.Single(From received In Directory.GetFiles(Path.Combine(Environment.GetEnvironmentVariable("MAILDIR"), "new"))
                                           Select text = File.ReadAllText(received) Where text.Contains(message))
        For Each value As String In {"Annabel", "Leeward", "annabel@client.example"}
            Assert.Contains(value, mail)
        Next
    End Sub
End Class
