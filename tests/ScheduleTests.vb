''' <summary>
''' Covers the schedule sub-grids: tapered steps, frequency times, dosage settings and the time
''' table, each a repeater whose last row is a footer for new entries. Tests click a footer's add
''' button with overrides for its inputs, then read the named table back from the XML file, filtered
''' to patient P1. Refusals are checked by an alert in the page together with an unchanged row
''' count.
''' </summary>
<Collection("site")>
Public Class ScheduleTests
    Private ReadOnly Site As Site
    Private Const Query As String = "Pt_no=P1&IpNo=IP1&DoCode=D1"

    Public Sub New(ByVal site As Site)
        Me.Site = site
        site.ResetData()
    End Sub

    Private Function Table(ByVal name As String, ByVal filter As String) As DataRow()
        ' The filter is appended after the patient clause, so callers pass a bare DataTable.Select
        ' condition such as ItemSlno = 3.
        Return Site.Data().Tables(name).Select("Pt_no = 'P1' AND " & filter)
    End Function

    <Fact>
    Public Sub TaperedStepsAreAddedAndRemoved()
        ' Item M012 has two tapered steps, so the footer renders as ctl03.
        Dim footer = "rptTaperedFreq$ctl03$"
        Dim page = Site.Get(Query).ClickImage(footer & "btnAddDosage", "rptItemSelection$ctl07$txtFootItemCode", "M012",
            footer & "txtFooterMultiDosage", "TID", footer & "hidFooterfreqcode", "F3", footer & "txtFooterDosagedays", "2", footer & "cmbPeriod", "W")
        ' The added step gets ItemSlno 3 and Vsn_Order 3, after the two existing steps. Dose 1
        ' comes from the footer field as rendered, and period type W is stored with the
        ' description Weeks.
        Dim added = Table("TaperedFreq", "ItemSlno = 3").Single()
        Assert.Equal({"M012", "1", "F3", "TID", "2", "W", "Weeks", "3"}, {"ItemCode", "Dose", "FreqCode", "MutiDosageDesc", "Period", "PeriodType", "PeriodTypeDesc", "Vsn_Order"}.Select(Function(c) added(c).ToString()))
        Assert.Equal("TID", page.Value("rptTaperedFreq$ctl03$txtMultiDosage"))
        ' After step 1 is deleted, the first rendered step has dose 1 and ctl03 no longer holds a
        ' step.
        page = page.ClickImage("rptTaperedFreq$ctl01$imgMultiDosageDelete")
        Assert.Empty(Table("TaperedFreq", "ItemSlno = 1"))
        Assert.Equal("1", page.Value("rptTaperedFreq$ctl01$txtDose"))
        Assert.Null(page.Tag("rptTaperedFreq$ctl03$txtDose"))
    End Sub

    <Fact>
    Public Sub TaperedStepWithoutDoseIsRefused()
        ' An empty footer dose must leave M012 with its two steps.
        Dim page = Site.Get(Query).ClickImage("rptTaperedFreq$ctl03$btnAddDosage", "rptTaperedFreq$ctl03$txtFooterDose", "")
        Assert.Equal(2, Table("TaperedFreq", "ItemCode = 'M012'").Length)
        Assert.Contains("alert(""Enter the dose before adding the step."");", page.Html)
    End Sub

    <Fact>
    Public Sub TaperedFrequencyShowsItsTimes()
        ' The clock on step 1 loads that step's frequency, F2, which lists two time slots, the
        ' second being 21:00.
        Dim page = Site.Get(Query).ClickImage("rptTaperedFreq$ctl01$ImgitemClock")
        Assert.Equal("F2", page.Value("hidFreqFMcode"))
        Assert.Equal("21:00", page.Value("rptChildTime$ctl02$txtFreqTime"))
        Assert.Null(page.Tag("rptChildTime$ctl03$txtFreqTime"))
    End Sub

    <Fact>
    Public Sub AddTimeTakesTheTimesAndAddsASlotOnlyWhenAllAreGiven()
        ' Opening the footer clock for F3 fills rptChildTime with three slots, so its add button
        ' sits at ctl04.
        Dim page = Site.Get(Query).ClickImage("rptItemSelection$ctl07$ImgClock", "rptItemSelection$ctl07$txtFootFrequencyCode", "F3")
        ' The add stores the typed first time and appends an empty fourth slot, which moves the
        ' add button to ctl05.
        page = page.ClickImage("rptChildTime$ctl04$btnAddFreqTime", "rptChildTime$ctl01$txtFreqTime", "07:00")
        Assert.Equal("07:00", Table("ChildTime", "FreqCode = 'F3' AND FreqId = '1'").Single()("FreqTime"))
        Assert.Equal("", Table("ChildTime", "FreqCode = 'F3' AND FreqId = '4'").Single()("FreqTime"))
        Assert.Equal("", page.Value("rptChildTime$ctl04$txtFreqTime"))
        ' Slot 4 is still blank, so this add is refused and no fifth slot is created.
        page = page.ClickImage("rptChildTime$ctl05$btnAddFreqTime")
        Assert.Contains("alert(""Enter every time before adding another."");", page.Html)
        Assert.Empty(Table("ChildTime", "FreqCode = 'F3' AND FreqId = '5'"))
    End Sub

    <Fact>
    Public Sub DosageSettingsAreAddedAndTakeADescription()
        ' The add at ctl04 creates FreqId 4 for item M001 with the typed description and EditReq
        ' true, then shows that description as selected.
        Dim page = Site.Get(Query).ClickImage("rptDosageSetting$ctl04$btnAddDosage", "txtDosageDesc", "Bedtime")
        Dim added = Table("DosageSetting", "FreqId = '4'").Single()
        Assert.Equal({"M001", "Bedtime", "True"}, {"ItemCode", "FreqName", "EditReq"}.Select(Function(c) added(c).ToString()))
        Assert.Matches("<option selected=""selected"" value=""Bedtime"">", page.Html)
        ' Changing the first row's list raises its postback with the new value, which is saved as
        ' the FreqName of FreqId 1.
        page = page.Raise("rptDosageSetting$ctl01$ddlDosgDescription", "rptDosageSetting$ctl01$ddlDosgDescription", "Night")
        Assert.Equal("Night", Table("DosageSetting", "FreqId = '1'").Single()("FreqName"))
        Assert.Matches("name=""rptDosageSetting\$ctl01\$ddlDosgDescription""[^>]*>\s*(<option value=""[^""]*"">[^<]*</option>\s*)*<option selected=""selected"" value=""Night"">", page.Html)
    End Sub

    <Fact>
    Public Sub TimeTableAddsTheFootersTime()
        ' M003 already has two times, so the added one renders third (ctl03) and the footer moves
        ' to ctl04.
        Dim page = Site.Get(Query).ClickImage("Rptr_TimeTable$ctl03$ImagebtnAdd", "Rptr_TimeTable$ctl03$txt_FooterFreqTime", "13:00")
        Assert.Equal("M003", Table("TimeTable", "FreqTime = '13:00'").Single()("ItemCode"))
        Assert.Equal("13:00", page.Value("Rptr_TimeTable$ctl03$txtInsFreqTime"))
        ' An empty footer time is refused, leaving M003 with three rows.
        page = page.ClickImage("Rptr_TimeTable$ctl04$ImagebtnAdd")
        Assert.Equal(3, Table("TimeTable", "ItemCode = 'M003'").Length)
        Assert.Contains("alert(""Enter the time before adding the row."");", page.Html)
    End Sub
End Class
