''' <summary>
''' Drives the page-level actions of the prescription page through the shared Site fixture: save,
''' preview, repeat and the previous-prescription views. It then checks both the returned HTML and
''' the XML data file the site wrote. Each test opens patient P1 with a fresh GET and chains
''' postbacks from the page each step returns, so view state and form fields carry forward as in a
''' browser. The constructor restores the sample data first, so counts such as six items hold
''' whatever order the tests run in.
''' </summary>
<Collection("site")>
Public Class ActionTests
    Private ReadOnly Site As Site
    ''' <summary>
    ''' These are the patient, admission and doctor keys every test here opens the page with, and
    ''' Items filters the data on the same patient.
    ''' </summary>
    Private Const Query As String = "Pt_no=P1&IpNo=IP1&DoCode=D1"

    Public Sub New(ByVal site As Site)
        Me.Site = site
        ' It runs before every test, since xUnit builds a new instance for each Fact; without it,
        ' rows saved or repeated by one test would change the counts another expects.
        site.ResetData()
    End Sub

    Private Function Items() As DataRow()
        ' The data file is reread on each call, so rows reflect the latest postback in file order,
        ' and index 0 is the row rendered as ctl01.
        Return Site.Data().Tables("ItemSelection").Select("Pt_no = 'P1'")
    End Function

    <Fact>
    Public Sub SaveTakesTheEditsAndSavesTheUnsavedRows()
        Dim page = Site.Get(Query)
        Assert.NotNull(page.Tag("rptItemSelection$ctl05$imgEdit"))
        ' ctl01 and ctl03 are the first and third repeater rows, matching Items() indexes 0 and 2.
        ' Text typed into the third row's frequency box is stored as Multidosage, leaving
        ' Frequency null.
        page = page.PostBack("btSave", "Save [Alt+S]", "rptItemSelection$ctl01$txtItemRemarks", "With water", "rptItemSelection$ctl03$txtItemFrequency", "10-0-8 Units")
        Assert.Equal("With water", Items()(0)("Remarks"))
        Assert.Equal("10-0-8 Units", Items()(2)("Multidosage"))
        Assert.True(IsDBNull(Items()(2)("Frequency")))
        Assert.All(Items(), Sub(row) Assert.Equal(1, row("Saved")))
        ' Once saved, row five loses its edit icon and gains a stop icon.
        Assert.Null(page.Tag("rptItemSelection$ctl05$imgEdit"))
        Assert.NotNull(page.Tag("rptItemSelection$ctl05$imgStop"))
        Assert.Contains("document.getElementById('divSaveMessage').style.display = 'block';", page.Html)
        ' A second save, with every row already saved, must yield the nothing-to-save alert
        ' instead of the save message.
        page = page.PostBack("btSave", "Save [Alt+S]")
        Assert.Contains("alert(""There is nothing to save."");", page.Html)
    End Sub

    <Fact>
    Public Sub PreviewShowsThePatientAndThePrescription()
        Dim page = Site.Get(Query).PostBack("btPreview", "Preview")
        Assert.Matches("id=""divPrescPreview"" style=""display:block", page.Html)
        Assert.Matches("id=""lblPreviewPatName""[^>]*>Asha Menon<", page.Html)
        Assert.Matches("id=""lblGenderAge""[^>]*>F / 54<", page.Html)
        Assert.Matches("id=""lblDocName""[^>]*>Dr. Suresh Nair<", page.Html)
        Assert.Matches("id=""divPrescriptions""><table><tr><td>Paracetamol 500mg Tab</td>", page.Html)
        Assert.Contains("<td>8-0-6 Units</td>", page.Html)
        Assert.Matches("id=""divotheradvice"">Plenty of oral fluids<br />Check blood sugar before meals<", page.Html)
    End Sub

    <Fact>
    Public Sub RepeatAddsTheTickedOrAllRepeatableMedicines()
        ' Raising the repeat with no ticked box alerts and adds nothing, so the six sample items
        ' remain.
        Dim page = Site.Get(Query).Raise("btnRepeatSelected")
        Assert.Contains("alert(""Select the medicines to repeat."");", page.Html)
        Assert.Equal(6, Items().Length)
        ' Ticking the first previous row appends it as item 7, unsaved (Saved 0) with Status 2 and
        ' the patient's opnkey, and it renders as the seventh repeater row, ctl07.
        page = page.Raise("btnRepeatSelected", "rptPreviousPresc$ctl01$chkSelect", "on")
        Dim repeated = Items().Last()
        Assert.Equal({"7", "M001", "Paracetamol 500mg Tab", "TID", "0", "2", "OPN1001"}, {"ItemSlno", "ItemCode", "MedicineName", "Frequency", "Saved", "Status", "opnkey"}.Select(Function(c) repeated(c).ToString()))
        Assert.Equal("Paracetamol 500mg Tab", page.Value("rptItemSelection$ctl07$hidMedicineName"))
        ' Repeat-all appends one row here, bringing the count to 8, and the last row is M001
        ' again.
        page.Raise("btnRepeatAll")
        Assert.Equal(8, Items().Length)
        Assert.Equal("M001", Items().Last()("ItemCode"))
    End Sub

    <Fact>
    Public Sub PreviousViewsShowTheirMedicines()
        Dim page = Site.Get(Query)
        ' Each button switches the previous-prescription list. The mode letter is echoed in
        ' hidPrescriptionPrevMode, and the first listed item code tells which source was loaded.
        For Each view In {New With {.Button = "btnEventHistory", .Mode = "E", .Title = "Event History", .Item = "M009"},
                          New With {.Button = "btnDischargeMed", .Mode = "D", .Title = "Discharge Medicines", .Item = "M006"},
                          New With {.Button = "btnOPPrescriptions", .Mode = "O", .Title = "Last OP Prescriptions", .Item = "M005"},
                          New With {.Button = "btnPostOP", .Mode = "P", .Title = "Post-Operative Medicines", .Item = "M010"},
                          New With {.Button = "btnPrevious", .Mode = "L", .Title = "Previous Prescriptions", .Item = "M001"}}
            ' The page from each raise feeds the next one, so the loop also checks that views can
            ' be switched back to back.
            page = page.Raise(view.Button)
            Assert.Equal(view.Mode, page.Value("hidPrescriptionPrevMode"))
            Assert.Matches("id=""lblDescription"">" & view.Title & "<", page.Html)
            Assert.Equal(view.Item, page.Value("rptPreviousPresc$ctl01$hidItemCode"))
        Next
        ' In the final L view, the second row is M009.
        Assert.Equal("M009", page.Value("rptPreviousPresc$ctl02$hidItemCode"))
    End Sub
End Class
