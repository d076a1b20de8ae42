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
End Class
