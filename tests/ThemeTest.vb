Public Class ThemeTest
    <Fact>
    Public Sub DefaultPageLinksOnlyTheThemeStylesheet()
        Dim web As New Net.WebClient()
        Dim page = web.DownloadString("http://127.0.0.1:8080/Default.aspx")
        ' Only link tags whose href is the first attribute match, so links with other attribute
        ' orders are not counted.
        Dim links = Text.RegularExpressions.Regex.Matches(page, "<link href=""([^""]*)""")
        Assert.Equal(1, links.Count)
        Assert.Equal("App_Themes/LightGreenTheme/LightGreen.css", links(0).Groups(1).Value)
        Assert.Contains("<span id=""Note"">No skin</span>", page)
        ' The captured href is relative, so it is appended to the site root before downloading.
        Assert.StartsWith("body {", web.DownloadString("http://127.0.0.1:8080/" & links(0).Groups(1).Value))
    End Sub
End Class
