''' <summary>
''' Checks that the page opens from a plain GET and that query-string values reach its inline
''' script, both as literals and inside the query strings it builds. The constructor skips
''' ResetData, as these tests only issue GETs.
''' </summary>
<Collection("site")>
Public Class PageTests
    Private ReadOnly Site As Site

    Public Sub New(ByVal site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub OpensWithFormAndQueryValues()
        Dim page = Site.Get("Pt_no=P1&DoCode=D1&Postop=Y")
        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Matches("<form [^>]*id=""Prescription""", page.Html)
        Assert.Contains(" Y'==""Y""){", page.Html)
        Assert.Contains("""&Pt_no="" + 'P1'", page.Html)
        Assert.Contains("""&DoCode="" + 'D1'", page.Html)
    End Sub

    ' A query value with a quote stays inside the page's script strings and its query string.
    <Fact>
    Public Sub QueryValuesWithQuotesAreEncoded()
        Dim page = Site.Get("Pt_no=P1&DoCode=D1&PageFrom=Ward%27s&AdmitDate=15/12/2026&MenuId=M%27s")
        Assert.Contains("if ('Ward\u0027s' == 'VO')", page.Html)
        Assert.Contains("&AdmitDate=15%2f12%2f2026&", page.Html)
        Assert.Contains("&MenuId=M%27s", page.Html)
        Assert.DoesNotContain("Ward's", page.Html)
    End Sub
End Class
