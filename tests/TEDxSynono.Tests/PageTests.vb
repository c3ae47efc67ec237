Imports System.Text.RegularExpressions

''' <summary>
''' Through IClassFixture, xUnit builds one SiteFixture and shares it with every test in this class,
''' so the site is started once and all pages come from the same running server.
''' </summary>
Public Class PageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    <Fact>
    Public Sub StartPageAndPlainPagesAnswerWithTheirMarkup()
        ' The empty path requests the site root, and the next line requires it to return exactly
        ' the same markup as WebForm1.aspx.
        Dim start = site.Page("")
        Assert.Equal(start, site.Page("WebForm1.aspx"))
        ' Each listed page must be linked from the start page by this exact anchor text, so a
        ' change in quoting or attribute order fails the test.
        For Each target In {"WebForm3", "WebForm4", "WebForm5", "WebForm6", "WebForm7", "WebForm9"}
            Assert.Contains("<a href=""" & target & ".aspx"">", start)
        Next
        ' Pages 5, 6 and 7 are checked as plain pages: each needs its own heading and a link back
        ' to WebForm1.aspx.
        For Each n In {5, 6, 7}
            Dim page = site.Page("WebForm" & n & ".aspx")
            Assert.Contains("<h1>WebForm" & n & "</h1>", page)
            Assert.Contains("<a href=""WebForm1.aspx"">", page)
        Next
    End Sub

    <Fact>
    Public Sub TeamProfileShowsTheRowChosenByE()
        Dim page = site.Page("WebForm3.aspx?e=2")
        Assert.Contains("INÊS CORREIA BRANCO", page)
        Assert.Contains("[Co-organizer / Design]", page)
        Assert.Contains("<span class=""texto_e_en"">She was born in 1st January, 1970", page)
        ' Assert.Single requires exactly one match, so the chosen row's text must not be rendered
        ' twice.
        Assert.Single(Regex.Matches(page, "She believes in the good examples of our society"))
        ' Without e the page must still answer with status OK and show a default row.
        Assert.Contains("Rui Tavares Lopes", site.Page("WebForm3.aspx"))
    End Sub

    <Fact>
    Public Sub SpeakerProfileShowsTheRowChosenByO()
        Dim page = site.Page("WebForm4.aspx?o=7")
        Assert.Contains("Henrique Silva", page)
        Assert.Contains("©Paulo Soares", page)
        Assert.Contains("<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/9kCnzwnASDw?rel=0""", page)
        ' Without o the page falls back to a default speaker row, including its role tag and
        ' embedded video.
        Dim first = site.Page("WebForm4.aspx")
        Assert.Contains("Álvaro Costa <span class=""funcao_e"">[Host]</span>", first)
        Assert.Contains("youtube.com/embed/gYGqgznHNAo", first)
    End Sub

    <Fact>
    Public Sub MediaPageShowsTheSectionChosenByM()
        Assert.Contains("<h1>Media 2</h1>", site.Page("WebForm9.aspx?m=2"))
        ' An m value with no matching section gives the same first section as leaving m out.
        Assert.Contains("<h1>Media 1</h1>", site.Page("WebForm9.aspx?m=9"))
        Assert.Contains("<h1>Media 1</h1>", site.Page("WebForm9.aspx"))
    End Sub
End Class
