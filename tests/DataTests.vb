<Collection("site")>
Public Class DataTests
    Private ReadOnly Site As Site

    Public Sub New(ByVal site As Site)
        Me.Site = site
        site.ResetData()
    End Sub

    <Fact>
    Public Sub ShowsThePatientsRowsAsTheClassComputesThem()
        Dim page = Site.Get("Pt_no=P1&IpNo=IP1&DoCode=D1")
        Assert.Equal(HttpStatusCode.OK, page.Status)
        ' Favourite (row 1) and not (row 2); the external medicine (row 4) has no favourite toggle.
        Assert.Contains("title=""Click to Remove from favourites""", page.Tag("rptItemSelection$ctl01$ImgFavourites"))
        Assert.Contains("NotInFavorite.png", page.Tag("rptItemSelection$ctl02$ImgFavourites"))
        Assert.Null(page.Tag("rptItemSelection$ctl04$ImgFavourites"))
        ' The billed row is locked, the first is not; the selects of the rows keep their options.
        Assert.Contains("disabled", page.Tag("rptItemSelection$ctl02$txtItemStrength"))
        Assert.DoesNotContain("disabled", page.Tag("rptItemSelection$ctl01$txtItemStrength"))
        Assert.Matches("cmbItemPeriod_0""[^>]*>\s*<option value=""H"">Hours</option>\s*<option selected=""selected"" value=""D"">", page.Html)
        ' Frequency null: the multi-dosage stands in its place.
        Assert.Equal("8-0-6 Units", page.Value("rptItemSelection$ctl03$txtItemFrequency"))
        ' The nested frequency times of the first item, by its ItemCode.
        Assert.Equal({"08:00", "14:00", "20:00"}, {1, 2, 3}.Select(Function(i) page.Value("rptItemSelection$ctl01$rptSavedFreq$ctl0" & i & "$txtFreqTime")))
        Assert.Null(page.Tag("rptItemSelection$ctl01$rptSavedFreq$ctl04$txtFreqTime"))
        ' Previous prescriptions: the repeat box is hidden where INTMEDSTATUS is N.
        Assert.NotNull(page.Tag("rptPreviousPresc$ctl01$chkSelect"))
        Assert.NotNull(page.Tag("rptPreviousPresc$ctl02$hidintmedstatus"))
        Assert.Null(page.Tag("rptPreviousPresc$ctl02$chkSelect"))
        ' The patient's values.
        Assert.Equal("OPN1001", page.Value("hdnOpnKey"))
        Assert.Matches("id=""lblWeight""[^>]*>62 kg<", page.Html)
        Assert.Matches("<option value=""PH1"">Main Pharmacy</option>", page.Html)
    End Sub

    <Fact>
    Public Sub PatientWithoutRowsOpensWithEmptyLists()
        For Each query In {"Pt_no=P3&IpNo=IP3&DoCode=D1", "Pt_no=NOBODY", ""}
            Dim page = Site.Get(query)
            Assert.Equal(HttpStatusCode.OK, page.Status)
            Assert.Null(page.Tag("rptItemSelection$ctl01$hidItemSlno"))
            Assert.Null(page.Tag("rptPreviousPresc$ctl01$hidItemCode"))
            Assert.Null(page.Tag("rptIPOtherAdvice$ctl01$hidOtherIPAdvice"))
            Assert.NotNull(page.Tag("rptItemSelection$ctl01$txtMedicine"))
        Next
    End Sub
End Class
