' Against the site that .ci/run starts: src/ on Mono's FastCGI server behind nginx.
Public Class SiteTests
    Private Const Site As String = "http://127.0.0.1:8080"

    ' WebClient throws unless the server answers 200.
    Private Shared Function Fetch(path As String) As String
        Using client As New WebClient()
            Return client.DownloadString(Site & path)
        End Using
    End Function

    <Fact>
    Public Sub ContentPageIsServedInsideTheMasterLayout()
        Dim html = Fetch("/")
        ' IndexOf gives -1 when the page has no </head>, and Substring then throws; the
        ' stylesheets and title are only searched for before it.
        Dim head = html.Substring(0, html.IndexOf("</head>"))
        For Each sheet In {"mobile.css", "mich.css", "bfg.css", "uni.css"}
            Assert.Contains("rel=""stylesheet"" href=""" & sheet & """", head)
        Next
        Assert.Matches("<title>\s*Home\s*</title>", head)
        Dim form = html.Substring(html.IndexOf("<form"))
        Dim ajax = form.IndexOf("Sys.WebForms.PageRequestManager._initialize('ctl00$smAjax'")
        Dim content = form.IndexOf("Welcome to the mobile site.")
        Dim footer = form.IndexOf("<footer>")
        ' A -1 from any search breaks this chain, so it checks both presence and order (script
        ' manager, then page content, then footer), with the whole page as the failure message.
        Assert.True(ajax >= 0 AndAlso ajax < content AndAlso content < footer, html)
        For Each link As Match In Regex.Matches(html, "(?:href|src)=""([^""]+)""")
            ' Each href or src is HTML-decoded and re-rooted at the site, so any link that does
            ' not answer 200 fails the test through Fetch.
            Fetch("/" & WebUtility.HtmlDecode(link.Groups(1).Value).TrimStart("/"c))
        Next
    End Sub

    <Fact>
    Public Sub FooterShowsTheServersCurrentYear()
        ' The expected year comes from the test machine's clock, so this assumes the server's
        ' clock agrees with it on the year.
        Assert.Contains("&copy; <span id=""ctl00_lblCopyYear"">" & DateTime.Now.Year & "</span></footer>", Fetch("/"))
    End Sub
End Class
