Imports CodeKicker.BBCode

Public Class frmNews

    ''' <summary>
    ''' Filled by GetNews in feed order and never cleared here; ListNews adds titles in the same
    ''' order, so an index into lstTitles is also an index into this list.
    ''' </summary>
    Private News As New List(Of _newsItem)

    ''' <summary>
    ''' Holds one RSS item; a field stays Nothing when the item has no child element of that name.
    ''' </summary>
    Public Class _newsItem
        Public Title As String
        Public Desc As String
        Public Link As String
        Public Author As String
        Public PubDate As String
    End Class

    ''' <summary>
    ''' GetNews must run before ListNews so the titles exist. Selecting index 0 raises
    ''' SelectedIndexChanged, which shows the first item. When the fetch fails, the list stays empty
    ''' and nothing is selected.
    ''' </summary>
    Private Sub frmNews_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetNews()
        ListNews()
        If lstTitles.Items.Count > 0 Then
            lstTitles.SelectedIndex = 0
        End If
    End Sub

    Private Sub DisplayNewsItem()
        ' SelectedIndex is -1 when nothing is selected, and the News lookups below would fail with
        ' that index.
        If lstTitles.SelectedIndex < 0 Then Exit Sub
        Dim parser As New BBCodeParser(New BBTag() {New BBTag("b", "<b>", "</b>"),
                                                    New BBTag("i", "<span style=""font-style:italic;"">", "</span>"),
                                                    New BBTag("u", "<span style=""text-decoration:underline;"">", "</span>"),
                                                    New BBTag("code", "<pre class=""prettyprint"">", "</pre>"),
                                                    New BBTag("img", "<img src=""${content}"" />", "", False, True),
                                                    New BBTag("quote", "<blockquote>", "</blockquote>"),
                                                    New BBTag("h1", "<h1>", "</h1>"),
                                                    New BBTag("list", "<ul>", "</ul>"),
                                                    New BBTag("*", "<li>", "</li>", True, False),
                                                    New BBTag("url", "<a href=""${href}"">", "</a>", New BBAttribute() {New BBAttribute("href", ""), New BBAttribute("href", "href")})})

        llWebView.Tag = News.Item(lstTitles.SelectedIndex).Link

        ' String.Format writes a missing date or author as an empty string.
        lblPublishInfo.Text = String.Format("Published on {0}, by {1}", News.Item(lstTitles.SelectedIndex).PubDate, News.Item(lstTitles.SelectedIndex).Author)

        ' The description goes between Prepend and Postpend unchanged, so any markup in the feed
        ' text renders as HTML on a dark page with the link colours set here.
        Dim Prepend As String = "<html><head><style>a:visited { text-decoration: none; }; a:hover { color: #FFFFFF; text-decoration: none; }; a:link { color: #80BABF; text-decoration: none; }; body { color: #E9EAEB; font-size: 16px; font-family: ""Motiva Sans"",Arial,Helvetica,sans-serif;}</style></head><body style=""background-color:#363840;"">"
        Dim Postpend As String = "</body></html>"

        ' Set as DocumentText: under Mono the browser has no engine and so no Document to write to.
        wbCENews.DocumentText = Prepend & News.Item(lstTitles.SelectedIndex).Desc & Postpend
    End Sub

    ''' <summary>
    ''' Rebuilds the title list from scratch, one entry per News item, so the indices stay aligned
    ''' with News.
    ''' </summary>
    Private Sub ListNews()
        lstTitles.Items.Clear()
        For Each Item In News
            lstTitles.Items.Add(Item.Title)
        Next
    End Sub

    ''' <summary>
    ''' Requests the RSS feed at NewsFeedUrl followed by QM.AppID and "/rss/", then appends one
    ''' _newsItem per channel item. A network failure, a response that is not HTTP, or an unreadable
    ''' body lands in the outer Catch and leaves News as it was.
    ''' </summary>
    Friend Sub GetNews()
        Try

            ' create the web request for the RSS feed
            Dim DESTINATION As String = My.Settings.NewsFeedUrl & QM.AppID & "/rss/"
            Dim objRequest As System.Net.WebRequest = System.Net.WebRequest.Create(DESTINATION)
            ' For HTTP error statuses GetResponse throws a WebException, so the status check below
            ' mostly sees 200.
            Dim objResponse As System.Net.WebResponse = objRequest.GetResponse

            Dim objStream As System.IO.Stream = objResponse.GetResponseStream
            Dim objReader As New System.IO.StreamReader(objStream)
            Dim sRSS As String = objReader.ReadToEnd

            ' XML documents parse RSS
            If DirectCast(objResponse, System.Net.HttpWebResponse).StatusCode = System.Net.HttpStatusCode.OK Then
                Dim XMLDoc As New System.Xml.XmlDocument
                Try
                    XMLDoc.LoadXml(sRSS)
                    ' Child elements are matched by exact, case-sensitive name. Other elements are
                    ' ignored, and a repeated element overwrites the earlier value.
                    For Each XMLNode As System.Xml.XmlNode In XMLDoc.SelectNodes("//rss/channel/item")
                        Dim NewsItem As New _newsItem

                        For Each xnItem As System.Xml.XmlNode In XMLNode
                            If xnItem.Name = "title" Then
                                NewsItem.Title = xnItem.InnerText
                            End If

                            If xnItem.Name = "description" Then
                                NewsItem.Desc = xnItem.InnerText
                            End If

                            If xnItem.Name = "author" Then
                                NewsItem.Author = xnItem.InnerText
                            End If

                            If xnItem.Name = "link" Then
                                NewsItem.Link = xnItem.InnerText
                            End If

                            If xnItem.Name = "pubDate" Then
                                NewsItem.PubDate = xnItem.InnerText
                            End If
                        Next

                        News.Add(NewsItem)
                    Next
                Catch ex As Exception
                    ' Items added before the parse error stay in News and are still listed.
                    modUtils.LogException(ex)
                End Try
            Else
                ' response return code was not 200, no connection
            End If

            objResponse.Close()
            objResponse.Dispose()
            objReader.Close()
            objReader.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub llWebView_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llWebView.LinkClicked
        If lstTitles.SelectedIndex < 0 Then Exit Sub
        Dim target As Uri = Nothing
        If Not Uri.TryCreate(News.Item(lstTitles.SelectedIndex).Link, UriKind.Absolute, target) OrElse
            (target.Scheme <> Uri.UriSchemeHttp AndAlso target.Scheme <> Uri.UriSchemeHttps) Then Exit Sub
        ' Process.Start hands the checked URL to the shell's default handler.
        System.Diagnostics.Process.Start(News.Item(lstTitles.SelectedIndex).Link)
    End Sub

    Private Sub lstTitles_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles lstTitles.SelectedIndexChanged
        ' Runs on each selection change, including the one made at load.
        DisplayNewsItem()
    End Sub
End Class
