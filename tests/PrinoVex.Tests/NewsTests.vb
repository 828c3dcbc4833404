''' <summary>
''' Checks that the news window reads the feed served by the shared WebStandIn fixture. The
''' constructor points the NewsFeedUrl setting at the fixture's games folder before each test. The
''' window should then list three titles in feed order, and selecting one should fill in its publish
''' line and keep its link in llWebView.Tag.
''' </summary>
<Collection("web")>
Public Class NewsTests

    Public Sub New(web As WebStandIn)
        Global.PrinoVex.My.MySettings.Default("NewsFeedUrl") = web.Address & "games/"
    End Sub

    <Fact>
    Public Sub NewsWindowListsTheFeedItems()
        Using news As New frmNews()
            news.Show()
            Assert.Equal({"Dedicated server update 1.0.1", "Community event this weekend", "Known issue: vehicle alarms"},
                         DirectCast(news.lstTitles, ListBox).Items.Cast(Of Object)().Select(Function(item) item.ToString()))

            ' Index 1 is the second feed item, so the publish line and link checked below belong
            ' to the community event entry.
            news.lstTitles.SelectedIndex = 1
            Assert.Equal("Published on Fri, 11 Dec 2026 18:30:00 +0000, by Community manager", news.lblPublishInfo.Text)
            Assert.Equal("http://127.0.0.1/games/541300/announcements/2", news.llWebView.Tag)
        End Using
    End Sub

End Class
