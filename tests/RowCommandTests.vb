''' <summary>
''' Exercises the per-row commands of the item repeater (favourite toggle, edit, stop, delete and
''' frequency clock) and its footer add row. It asserts on both the re-rendered tags and the saved
''' XML rows. Commands are posted as image-button clicks (name.x/name.y) or __doPostBack raises, and
''' extra field overrides stand in for values client script would set, such as the stop reason. Data
''' is reset per test, so control ctlNN is the item with ItemSlno NN and ctl07 is the footer.
''' </summary>
<Collection("site")>
Public Class RowCommandTests
    Private ReadOnly Site As Site
    Private Const Query As String = "Pt_no=P1&IpNo=IP1&DoCode=D1"
    ''' <summary>
    ''' The footer follows the six sample rows, so it renders as ctl07; once a row is added, this
    ''' prefix names the new row instead.
    ''' </summary>
    Private Const Footer As String = "rptItemSelection$ctl07$"

    Public Sub New(ByVal site As Site)
        Me.Site = site
        site.ResetData()
    End Sub

    Private Function Item(ByVal itemSlno As Integer) As DataRow
        ' Returns Nothing when no row has that ItemSlno, which is how the delete and empty-add
        ' tests detect absence; each call rereads the file.
        Return Site.Data().Tables("ItemSelection").Select("Pt_no = 'P1' AND ItemSlno = " & itemSlno).FirstOrDefault()
    End Function

    <Fact>
    Public Sub AddRemoveFavouriteTurnsTheFlag()
        ' Row 1 starts as a favourite, so the first click clears the flag and the second click
        ' restores it.
        Dim page = Site.Get(Query).ClickImage("rptItemSelection$ctl01$ImgFavourites")
        Assert.Equal("N", Item(1)("Favourite"))
        Assert.Contains("NotInFavorite.png", page.Tag("rptItemSelection$ctl01$ImgFavourites"))
        page = page.ClickImage("rptItemSelection$ctl01$ImgFavourites")
        Assert.Equal("Y", Item(1)("Favourite"))
        Assert.Contains("Click to Remove from favourites", page.Tag("rptItemSelection$ctl01$ImgFavourites"))
    End Sub

    <Fact>
    Public Sub EditRowAndItemEditOpenTheRow()
        ' The edit icon on row 5 sets the page-level hdnItemEdited to its ItemSlno and the row's
        ' own flag to Y. The direct edit on row 2 also records its zero-based index, 1.
        Dim page = Site.Get(Query).ClickImage("rptItemSelection$ctl05$imgEdit")
        Assert.Equal("5", page.Value("hdnItemEdited"))
        Assert.Equal("Y", page.Value("rptItemSelection$ctl05$hdnItemEdited"))
        page = page.ClickImage("rptItemSelection$ctl02$imgDirectEdit")
        Assert.Equal("2", page.Value("hdnItemEdited"))
        Assert.Equal("1", page.Value("hdnItemindex"))
    End Sub

    <Fact>
    Public Sub StopsSetTheStoppedStateWithTheReason()
        ' The trailing pair overrides the hidden field that client script would fill with the
        ' reason. A stored Status of 1 is what the rendered label shows as Stop.
        Dim page = Site.Get(Query).ClickImage("rptItemSelection$ctl01$imgStop", "hdnDisconReason", "Rash")
        Assert.Equal(1, Item(1)("Status"))
        Assert.Equal("Rash", Item(1)("RemoveReason"))
        Assert.Null(page.Tag("rptItemSelection$ctl01$imgStop"))
        Assert.Matches("lblStatus_0"">Stop<", page.Html)
        ' The three stop icons read their reason from different fields: imgStopMode uses
        ' txtDiscontReason, while the others use hdnDisconReason.
        page = page.ClickImage("rptItemSelection$ctl02$imgStopMode", "txtDiscontReason", "Course changed")
        Assert.Equal(1, Item(2)("Status"))
        Assert.Equal("Course changed", Item(2)("RemoveReason"))
        page.ClickImage("rptItemSelection$ctl06$imgItemStop", "hdnDisconReason", "No longer needed")
        Assert.Equal("No longer needed", Item(6)("RemoveReason"))
    End Sub

    <Fact>
    Public Sub StopOfAnUnsavedRowIsRefused()
        Dim page = Site.Get(Query)
        ' Row 5 is unsaved, so its stop icon is not rendered; the click is posted anyway to show
        ' that the server also refuses it.
        Assert.Null(page.Tag("rptItemSelection$ctl05$imgStop"))
        page = page.ClickImage("rptItemSelection$ctl05$imgStop")
        Assert.Equal(0, Item(5)("Status"))
        Assert.DoesNotContain("lblStatus_4"">Stop<", page.Html)
    End Sub

    <Fact>
    Public Sub DeleteRowRemovesAnUnbilledRowOnly()
        ' Deleting unbilled row 5 also removes the SavedFreq rows of its item code and leaves no
        ' sixth item row on the page.
        Dim page = Site.Get(Query).ClickImage("rptItemSelection$ctl05$imgDelete")
        Assert.Null(Item(5))
        Assert.Empty(Site.Data().Tables("SavedFreq").Select("ItemCode = 'M005'"))
        Assert.Null(page.Tag("rptItemSelection$ctl06$hidItemSlno"))
        ' Billed row 2 renders no delete icon, and the forced click below leaves the row in place.
        Assert.Null(page.Tag("rptItemSelection$ctl02$imgDelete"))
        page.ClickImage("rptItemSelection$ctl02$imgDelete")
        Assert.NotNull(Item(2))
    End Sub

    <Fact>
    Public Sub ItemFrequencyShowsTheRowsTimes()
        ' The clock opens that row's frequency panel and fills its nested times, whose second slot
        ' is 14:00.
        Dim page = Site.Get(Query).ClickImage("rptItemSelection$ctl01$ImgItemFreqClock")
        Assert.Matches("id=""rptItemSelection_ctl01_divItemfreq_0""[^>]*display:\s*block", page.Html)
        Assert.Equal("14:00", page.Value("rptItemSelection$ctl01$rptSavedFreq$ctl02$txtFreqTime"))
    End Sub

    <Fact>
    Public Sub AddRowAddsTheFootersEntryUnsaved()
        ' The footer fields carry codes alongside the names (generic, item and frequency codes).
        ' Period W and the type are expected to be stored as Weeks and Post-Op.
        Dim page = Site.Get(Query).ClickImage(Footer & "imgAdd",
            Footer & "txtGeneric", "Ibuprofen", Footer & "txtFootGenericCode", "G020", Footer & "txtMedicine", "Ibuprofen 400mg Tab",
            Footer & "txtFootItemCode", "M020", Footer & "txtStrength", "400mg", Footer & "txtDosage", "1", Footer & "txtUOM", "Tab",
            Footer & "txtFrequency", "BD", Footer & "txtFootFrequencyCode", "F2", Footer & "txtRoute", "Oral", Footer & "txtTime", "10:00",
            Footer & "txtRemarks", "After food", Footer & "txtDays", "3", Footer & "cmbPeriod", "W", Footer & "cmbFooterType", "Post-Op", Footer & "txtQty", "6")
        ' The new row takes the next ItemSlno, 7, stays unsaved, and picks up the doctor name for
        ' DoCode D1 from the data.
        Dim row = Item(7)
        Assert.Equal("Ibuprofen 400mg Tab", row("MedicineName"))
        Assert.Equal(0, row("Saved"))
        Assert.Equal("Weeks", row("PeriodTypeDesc"))
        Assert.Equal("Post-Op", row("PrescType"))
        Assert.Equal("Dr. Suresh Nair", row("doctorname"))
        Assert.Equal("Ibuprofen 400mg Tab", page.Value("rptItemSelection$ctl07$hidMedicineName"))
        Assert.NotNull(page.Tag("rptItemSelection$ctl07$imgDelete"))
    End Sub

    <Fact>
    Public Sub AddRowWithoutMedicineAddsNothing()
        ' With only the generic filled in, the footer add is rejected with an alert, so no item 7
        ' appears.
        Dim page = Site.Get(Query).ClickImage(Footer & "imgAdd", Footer & "txtGeneric", "Ibuprofen")
        Assert.Null(Item(7))
        Assert.Contains("alert(""Select a medicine before adding the row."");", page.Html)
    End Sub

    <Fact>
    Public Sub FooterFrequencyAndMultipleFrequencyShowTheirSettings()
        ' The footer clock takes the footer's frequency code F3 and lists its times in
        ' rptChildTime, the third of which is 20:00.
        Dim page = Site.Get(Query).ClickImage(Footer & "ImgClock", Footer & "txtFootFrequencyCode", "F3")
        Assert.Equal("F3", page.Value("hidFreqFMcode"))
        Assert.Equal("20:00", page.Value("rptChildTime$ctl03$txtFreqTime"))
        ' Posting btnhidmultfreq with an item code opens the dosage-setting panel, which renders a
        ' ctl03 setting row.
        page = page.PostBack(Footer & "txtFootItemCode", "M001", Footer & "btnhidmultfreq", "")
        Assert.Matches("id=""divDosageSetting""[^>]*display:\s*block", page.Html)
        Assert.NotNull(page.Tag("rptDosageSetting$ctl03$hdnFreqId"))
    End Sub

    <Fact>
    Public Sub TaperedFreqOpensAndClosesThePanel()
        ' The raise targets the checkbox while the same pair ticks it, mimicking its
        ' auto-postback. Item M012 has tapered steps, the first with dose 2.
        Dim page = Site.Get(Query).Raise(Footer & "chkTaperedFreq", Footer & "chkTaperedFreq", "on", Footer & "txtFootItemCode", "M012")
        Assert.Matches("id=""divTaperedFrequency""[^>]*display:\s*block", page.Html)
        Assert.Equal("2", page.Value("rptTaperedFreq$ctl01$txtDose"))
        ' Passing Nothing drops the checkbox from the form, as a browser omits an unticked box,
        ' and this closes the panel.
        page = page.Raise(Footer & "chkTaperedFreq", Footer & "chkTaperedFreq", Nothing)
        Assert.Matches("id=""divTaperedFrequency""[^>]*display:\s*none", page.Html)
    End Sub
End Class
