Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.Script.Services
Imports System.Web.Script.Serialization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Dynamic
Imports System.Data.DataTableExtensions

Partial Class EMR_IPPrescriptions
    Inherits System.Web.UI.Page

    ' The page's data: one DataSet kept as XML with its schema in App_Data.
    Private Shared ReadOnly DataLock As New Object()
    ''' <summary>
    ''' Holds the DataSet for this page instance only. The Data property fills it on first use, so
    ''' every handler in one request edits the same in-memory tables until SaveData writes them
    ''' back.
    ''' </summary>
    Private PageData As DataSet
    ' The options of the selects in bound rows and footers, which Mono's HtmlSelect clears when bound.
    Private ReadOnly SelectOptions As New Dictionary(Of HtmlSelect, ListItem())
    ' The texts of the footer's status list (cmbStatus), by value.
    Private Shared ReadOnly StatusText As String() = {"", "Stop", "Continue", "Stop After Course", "Stat & Continue", "Stat"}

    Private ReadOnly Property PtNo As String
        Get
            ' Convert.ToString leaves a missing parameter as Nothing, which VB's string = compares
            ' as an empty string, so the row filters then match rows whose Pt_no is empty.
            Return Convert.ToString(Request.QueryString("Pt_no"))
        End Get
    End Property

    Private ReadOnly Property IpNo As String
        Get
            Return Convert.ToString(Request.QueryString("IpNo"))
        End Get
    End Property

    Private ReadOnly Property DataFile As String
        Get
            ' MapPath turns the app-relative path into the physical file path that ReadXml and
            ' WriteXml need.
            Return Server.MapPath("~/App_Data/IPPrescriptions.xml")
        End Get
    End Property

    Private ReadOnly Property Data As DataSet
        Get
            ' The file is read at most once per page instance. Later calls return the cached set,
            ' so unsaved edits stay visible to later steps of the same request.
            If PageData Is Nothing Then
                PageData = New DataSet()
                ' The Shared lock is also taken by SaveData, so within this process a request
                ' cannot read the file while another request is writing it.
                SyncLock DataLock
                    ' ReadSchema restores each column's type from the schema stored in the file.
                    ' CInt, Boolean columns and the numeric Status index all rely on those types.
                    PageData.ReadXml(DataFile, XmlReadMode.ReadSchema)
                End SyncLock
            End If
            Return PageData
        End Get
    End Property

    Private Sub SaveData()
        SyncLock DataLock
            ' The whole DataSet is written, including other patients' and admissions' rows.
            ' WriteSchema keeps the column types for the next ReadXml.
            Data.WriteXml(DataFile, XmlWriteMode.WriteSchema)
        End SyncLock
    End Sub

    ' The rows of a table that belong to the patient and the admission of the query.
    Private Function Rows(ByVal table As String) As IEnumerable(Of DataRow)
        ' The query is deferred, so it is evaluated again on each enumeration. Callers that remove
        ' rows while looping take a ToList first.
        Return Data.Tables(table).AsEnumerable().Where(Function(r) r("Pt_no").ToString() = PtNo AndAlso r("IpNo").ToString() = IpNo)
    End Function

    ' The rows of a table for one item of this admission, by its ItemCode.
    Private Function ItemRows(ByVal table As String, ByVal itemCode As String) As IEnumerable(Of DataRow)
        ' Item codes are compared as text, so any column type matches the string taken from a
        ' control or command argument.
        Return Rows(table).Where(Function(r) r("ItemCode").ToString() = itemCode)
    End Function

    ' A new row of a table for the patient and the admission of the query, not yet added.
    Private Function NewRow(ByVal table As String) As DataRow
        ' The row takes the table's schema and defaults but belongs to no collection yet. Callers
        ' fill it and then add it through row.Table.Rows.Add.
        Dim row = Data.Tables(table).NewRow()
        row("Pt_no") = PtNo
        row("IpNo") = IpNo
        Return row
    End Function

    ' The serial number after the highest ItemSlno of a table's rows for this admission.
    Private Function NextItemSlno(ByVal table As String) As Integer
        ' Numbers are counted per admission, not per table. For example, ItemSlno values 1, 3 and
        ' 7 give 8. With no rows, DefaultIfEmpty(0) makes the maximum 0, so the first row gets 1.
        Return Rows(table).Select(Function(r) CInt(r("ItemSlno"))).DefaultIfEmpty(0).Max() + 1
    End Function

    ' A view of these rows, for binding.
    Private Function View(ByVal table As String, ByVal selected As IEnumerable(Of DataRow)) As DataView
        ' Clone copies only the columns. ImportRow then copies each selected row's values into the
        ' copy, so the bound items are detached from Data. Handlers therefore find the real row
        ' again by its keys instead of using DataItem.
        Dim copy As DataTable = Data.Tables(table).Clone()
        For Each row In selected
            copy.ImportRow(row)
        Next
        Return copy.DefaultView
    End Function

    Private Sub Bind(ByVal list As Repeater, ByVal table As String, ByVal selected As IEnumerable(Of DataRow))
        ' Binding raises each repeater's ItemCreated and ItemDataBound handlers for every row,
        ' header and footer.
        list.DataSource = View(table, selected)
        list.DataBind()
    End Sub

    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Lists are bound only on the first request. On postbacks the repeaters are rebuilt from
        ' view state, and each handler rebinds just the lists it changed.
        If Not IsPostBack Then
            BindPage()
        End If
    End Sub

    Private Sub BindPage()
        ' Only the first patient row of the admission is used. When there is none, the labels and
        ' hidden fields keep their markup values.
        Dim patient = Rows("Patient").FirstOrDefault()
        If patient IsNot Nothing Then
            ' The opening key is kept in a hidden field because NewItemRow reads it on later
            ' postbacks, when BindPage does not run.
            hdnOpnKey.Value = patient("OpnKey").ToString()
            lblHeight.InnerText = patient("Height").ToString()
            lblWeight.InnerText = patient("Weight").ToString()
            hidScCode.Value = patient("SchemeCode").ToString()
        End If
        ' Every pharmacy in the table is offered; this list is not filtered by patient or
        ' admission.
        cmbPharmacy.DataSource = Data.Tables("Pharmacy")
        cmbPharmacy.DataTextField = "PharmacyName"
        cmbPharmacy.DataValueField = "PharmacyCode"
        cmbPharmacy.DataBind()
        BindItems()
        ' The starting mode comes from the hidden field's markup value. It must be one of the
        ' PreviousTitles keys, or the dictionary lookup throws KeyNotFoundException.
        ShowPrevious(hidPrescriptionPrevMode.Value)
        Bind(rptIPOtherAdvice, "OtherAdvice", Rows("OtherAdvice"))
        Bind(rptDosageSetting, "DosageSetting", Rows("DosageSetting"))
        Bind(rptSavedFreq, "SavedFreq", Rows("SavedFreq"))
        Bind(rptSavedMultiFreq, "SavedMultiFreq", Rows("SavedMultiFreq"))
        Bind(rptTaperedFreq, "TaperedFreq", Rows("TaperedFreq"))
        ' All time rows of the admission are bound here. ShowTimes later narrows the list to a
        ' single frequency code.
        Bind(rptChildTime, "ChildTime", Rows("ChildTime"))
        Bind(Rptr_TimeTable, "TimeTable", Rows("TimeTable"))
    End Sub

    Private Sub BindItems()
        ' Rebinding rebuilds every row of the prescription, and rptItemSelection_ItemDataBound
        ' then fills each row's nested frequency lists again.
        Bind(rptItemSelection, "ItemSelection", Rows("ItemSelection"))
    End Sub

    ' Shows one view of the patient's earlier medicines in rptPreviousPresc: L previous prescriptions,
    ' E the history of changes, D discharge medicines, O the last out-patient prescription, P post-operative.
    Private Shared ReadOnly PreviousTitles As New Dictionary(Of String, String) From {{"L", "Previous Prescriptions"}, {"E", "Event History"}, {"D", "Discharge Medicines"}, {"O", "Last OP Prescriptions"}, {"P", "Post-Operative Medicines"}}

    Private Function PreviousRows(ByVal mode As String) As IEnumerable(Of DataRow)
        ' Unlike Rows, this filter ignores IpNo. Earlier medicines are selected by patient and
        ' view code across all admissions.
        Return Data.Tables("PreviousPresc").AsEnumerable().Where(Function(r) r("Pt_no").ToString() = PtNo AndAlso r("Mod").ToString() = mode)
    End Function

    Private Sub ShowPrevious(ByVal mode As String)
        Dim shown = PreviousRows(mode).ToList()
        ' The mode is stored so that Repeat, on a later postback, looks up source rows in the same
        ' view the user saw.
        hidPrescriptionPrevMode.Value = mode
        lblDescription.Text = PreviousTitles(mode)
        ' The date shown is that of the last row in table order, not the latest date. An empty
        ' view shows no date.
        lblDate.Text = If(shown.Count = 0, "", shown(shown.Count - 1)("PrescDate").ToString())
        Bind(rptPreviousPresc, "PreviousPresc", shown)
    End Sub

    Private Sub KeepOptions(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptItemSelection.ItemCreated, rptTaperedFreq.ItemCreated
        For Each sel In Selects(e.Item)
            ' ItemCreated runs before ItemDataBound, so this snapshot holds the options declared
            ' in the markup before binding can clear them. The snapshot is keyed by the control
            ' instance.
            SelectOptions(sel) = sel.Items.Cast(Of ListItem)().ToArray()
        Next
    End Sub

    Private Sub RestoreOptions(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptItemSelection.ItemDataBound, rptTaperedFreq.ItemDataBound
        For Each sel In Selects(e.Item)
            ' Options are put back only when binding left the select empty. A select with no
            ' snapshot is left as it is.
            If sel.Items.Count = 0 AndAlso SelectOptions.ContainsKey(sel) Then sel.Items.AddRange(SelectOptions(sel))
        Next
    End Sub

    ' The selects of a row; nested lists are left alone, as looking into them would build them before their state is loaded.
    Private Shared Function Selects(ByVal parent As Control) As List(Of HtmlSelect)
        Dim found As New List(Of HtmlSelect)
        For Each child As Control In parent.Controls
            ' The search is depth-first through every control under the item.
            If TypeOf child Is HtmlSelect Then
                found.Add(CType(child, HtmlSelect))
            ElseIf Not TypeOf child Is Repeater Then
                found.AddRange(Selects(child))
            End If
        Next
        Return found
    End Function

    ' Each row of the current prescription gets its own frequency times (by its ItemCode) and its status.
    Private Sub rptItemSelection_ItemDataBound(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptItemSelection.ItemDataBound
        ' Header and footer items have no data item, so only bound rows get nested lists and a
        ' status.
        If e.Item.DataItem Is Nothing Then Return
        ' DataItem is a DataRowView here, read late-bound by column name.
        Dim itemCode As String = e.Item.DataItem("ItemCode").ToString()
        For Each table In {"SavedFreq", "SavedMultiFreq"}
            ' The nested repeaters are named after their tables (rptSavedFreq, rptSavedMultiFreq).
            ' Every row with the same ItemCode shows the same times.
            Bind(CType(e.Item.FindControl("rpt" & table), Repeater), table, ItemRows(table, itemCode))
        Next
        ' Status is used as an index into StatusText. For example, 1 shows "Stop" and 2 shows
        ' "Continue". A value outside 0–5 throws IndexOutOfRangeException.
        CType(e.Item.FindControl("lblStatus"), Label).Text = StatusText(e.Item.DataItem("Status"))
    End Sub

    Private Sub rptPreviousPresc_ItemDataBound(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptPreviousPresc.ItemDataBound
        If e.Item.DataItem Is Nothing Then Return
        ' Previous rows use the same status codes and texts as the current prescription.
        CType(e.Item.FindControl("lblPrevStatus"), Label).Text = StatusText(e.Item.DataItem("Status"))
    End Sub

    ' Says why a command did nothing, in an alert when the page shows.
    Private Sub ShowMessage(ByVal text As String)
        ' Serialize turns the text into a quoted, escaped JavaScript string literal. Because the
        ' key "message" is fixed, only the first message registered in a response is shown.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "message", "alert(" & New JavaScriptSerializer().Serialize(text) & ");", True)
    End Sub

    ' The value of an input or select of a row or footer.
    Private Shared Function Field(ByVal item As Control, ByVal id As String) As String
        Dim ctrl = item.FindControl(id)
        ' Select values are returned untrimmed; text boxes and inputs are trimmed. For example, "
        ' 5 " becomes "5".
        If TypeOf ctrl Is HtmlSelect Then Return CType(ctrl, HtmlSelect).Value
        If TypeOf ctrl Is TextBox Then Return CType(ctrl, TextBox).Text.Trim()
        ' Any other control must be an HTML input. An id that finds no control gives Nothing, and
        ' reading its Value then throws NullReferenceException.
        Return CType(ctrl, HtmlInputControl).Value.Trim()
    End Function

    Private Function ItemRow(ByVal itemSlno As Object) As DataRow
        ' Both sides are compared as text, so a command argument or hidden-field value matches the
        ' column. The result is Nothing when no row of the admission has that number.
        Return Rows("ItemSelection").FirstOrDefault(Function(r) r("ItemSlno").ToString() = itemSlno.ToString())
    End Function

    ' The columns of a new row and the footer fields they are taken from.
    Private Shared ReadOnly FooterFields As String(,) = {
        {"GenericName", "txtGeneric"}, {"GenericCode", "txtFootGenericCode"}, {"MedicineName", "txtMedicine"}, {"ItemCode", "txtFootItemCode"},
        {"Catagory", "hidFootCatagory"}, {"IsConsumable", "hidFootIsconsumable"}, {"catgalias", "hidFootCategoryAlias"},
        {"Strength", "txtStrength"}, {"Dosage", "txtDosage"}, {"UOM", "txtUOM"}, {"UOMCODE", "hidFootUOMCode"},
        {"Frequency", "txtFrequency"}, {"FrequencyCode", "txtFootFrequencyCode"}, {"FM_CODE", "hidFootFMCode"},
        {"AutoTimeChange", "hidFootAutoTime"}, {"changeqty", "hidFootChangeqty"}, {"Route", "txtRoute"}, {"RouteCode", "txtFootRouteCode"},
        {"Time", "txtTime"}, {"Remarks", "txtRemarks"}, {"RMCode", "hidFootRemarkCode"}, {"Period", "txtDays"}, {"PeriodType", "cmbPeriod"},
        {"PrescType", "cmbFooterType"}, {"Total_Qty", "txtQty"}, {"Status", "cmbStatus"}, {"Mrp", "hidFootMrp"},
        {"ControlledDrug", "hidControlledDrug"}, {"DayNo", "hdnFooterDayNo"}}

    ' The footer's entry becomes a new unsaved row of the current prescription.
    Private Sub AddItem(ByVal footer As RepeaterItem)
        ' A row is not created without a medicine name. The message explains why nothing was
        ' added.
        If Field(footer, "txtMedicine") = "" Then
            ShowMessage("Select a medicine before adding the row.")
            Return
        End If
        Dim row = NewItemRow()
        ' Only non-empty fields are copied, so blank footer fields leave their columns at the
        ' schema default or DBNull. A value that the column's type cannot take makes the
        ' assignment throw.
        For i = 0 To FooterFields.GetUpperBound(0)
            If Field(footer, FooterFields(i, 1)) <> "" Then row(FooterFields(i, 0)) = Field(footer, FooterFields(i, 1))
        Next
        Dim period = CType(footer.FindControl("cmbPeriod"), HtmlSelect)
        ' PeriodType already holds the option's value through FooterFields; this stores the
        ' visible text shown next to the period, for example in the preview.
        row("PeriodTypeDesc") = period.Items(period.SelectedIndex).Text
        If CType(footer.FindControl("chkExtMed"), HtmlInputCheckBox).Checked Then
            row("ExternalMedicine") = "Y"
            ' For an external medicine, its item code is also recorded as the external code.
            row("ExternalMedicineCode") = row("ItemCode")
        End If
        ' Only an exact "Y" counts. An empty or any other value is stored as "N".
        row("Favourite") = If(Field(footer, "hidFootFavourite") = "Y", "Y", "N")
        row("Scheme") = If(Field(footer, "hidFootScheme") = "Y", "Y", "N")
        row("SendRequest") = CType(footer.FindControl("chkfootMark"), HtmlInputCheckBox).Checked
        row("OnceOnly") = CType(footer.FindControl("chkfootonceonly"), HtmlInputCheckBox).Checked
        ' The row is added only after every column is set, so a failed assignment above leaves no
        ' partial row. The caller writes the file.
        row.Table.Rows.Add(row)
    End Sub

    Private Function DoctorName() As String
        ' Returns the name of the first doctor whose code matches the query's DoCode, or Nothing
        ' when none matches.
        Return Data.Tables("Doctor").AsEnumerable().Where(Function(r) r("DoCode").ToString() = Request.QueryString("DoCode")).Select(Function(r) r("DoctorName").ToString()).FirstOrDefault()
    End Function

    ' A new unsaved row of the current prescription, by the doctor of the query, not yet added.
    Private Function NewItemRow() As DataRow
        Dim row = NewRow("ItemSelection")
        ' ItemSlno, Slno and SerialNo all get the same next number of the admission.
        row("ItemSlno") = NextItemSlno("ItemSelection")
        row("Slno") = row("ItemSlno")
        row("SerialNo") = row("ItemSlno")
        row("DoCode") = Request.QueryString("DoCode")
        row("doctorname") = DoctorName()
        ' This value comes from the hidden field that BindPage set on the first request.
        row("opnkey") = hdnOpnKey.Value
        ' The date is stored as text in day/month/year order. The start date is the same day.
        row("PrescDate") = DateTime.Today.ToString("dd/MM/yyyy")
        row("PrescStartDate") = row("PrescDate")
        Return row
    End Function

    ' The commands of the current prescription's rows and footer.
    Private Sub rptItemSelection_ItemCommand(ByVal source As Object, ByVal e As RepeaterCommandEventArgs) Handles rptItemSelection.ItemCommand
        ' Only the stop and delete branches use this row. For the other commands, the argument may
        ' not be an ItemSlno, and the result can be Nothing.
        Dim row As DataRow = ItemRow(e.CommandArgument)
        Select Case e.CommandName
            Case "AddRemoveFavourite"
                ' The argument has the form ItemCode;currentFlag. For example, "X;Y" sets
                ' Favourite to "N" on every row of item X in this admission.
                Dim parts = e.CommandArgument.ToString().Split(";"c)
                For Each item In ItemRows("ItemSelection", parts(0))
                    item("Favourite") = If(parts(1) = "Y", "N", "Y")
                Next
            Case "EditRow", "ItemEdit"
                ' Editing only records which row was chosen, in page-level hidden fields and in
                ' the row's own hidden field. It returns before saving or rebinding, so the row's
                ' inputs keep what was typed.
                hdnItemEdited.Value = e.CommandArgument.ToString()
                hdnItemindex.Value = e.Item.ItemIndex.ToString()
                CType(e.Item.FindControl("hdnItemEdited"), HtmlInputHidden).Value = "Y"
                Return
            Case "StopMedicine", "StopNewRow", "StopItem"
                ' Status 1 is "Stop" in StatusText, and the end date becomes today.
                row("Status") = 1
                row("PrescEnddate") = DateTime.Today.ToString("dd/MM/yyyy")
                ' The hidden reason takes precedence over the text box. Both are cleared afterward
                ' so the next stop does not reuse the reason. An empty reason leaves any earlier
                ' RemoveReason in place.
                Dim reason = If(hdnDisconReason.Value <> "", hdnDisconReason.Value, txtDiscontReason.Value)
                If reason <> "" Then row("RemoveReason") = reason
                hdnDisconReason.Value = ""
                txtDiscontReason.Value = ""
            Case "DeleteRow"
                Dim itemCode = row("ItemCode").ToString()
                ' Remove deletes the row outright, so WriteXml no longer writes it.
                row.Table.Rows.Remove(row)
                ' Frequency times are shared by ItemCode, so they are deleted only when no other
                ' row of this admission still uses the item.
                If Not ItemRows("ItemSelection", itemCode).Any() Then
                    For Each table In {"SavedFreq", "SavedMultiFreq"}
                        ' ToList fixes the set of rows first, because removing rows while
                        ' enumerating the deferred query would change the collection under it.
                        For Each freq In ItemRows(table, itemCode).ToList()
                            freq.Table.Rows.Remove(freq)
                        Next
                    Next
                End If
            Case "btnItemFrequency"
                ' This only shows the row's frequency panel. It returns without saving or
                ' rebinding, so the panel stays open on this response.
                CType(e.Item.FindControl("divItemfreq"), HtmlGenericControl).Style("display") = "block"
                Return
            Case "AddRow"
                ' AddItem may refuse a row with no medicine. The save and rebind below still run
                ' in that case.
                AddItem(e.Item)
            Case "AddMultipleFreq"
                ' The dosage settings are chosen by the item code entered in the footer, not by a
                ' saved row.
                BindDosageSettings(Field(e.Item, "txtFootItemCode"))
                divDosageSetting.Style("display") = "block"
                Return
            Case "btnFrequency"
                ' The footer's frequency code selects which times are listed.
                ShowTimes(Field(e.Item, "txtFootFrequencyCode"))
                Return
        End Select
        ' Every command that did not return above writes the whole data set, then rebinds so the
        ' rows show the change.
        SaveData()
        BindItems()
    End Sub

    ' The inputs of the current prescription's rows and the columns they edit.
    Private Shared ReadOnly RowInputs As String(,) = {
        {"Strength", "txtItemStrength"}, {"Dosage", "txtItemDosage"}, {"UOM", "txtItemUOM"}, {"Frequency", "txtItemFrequency"},
        {"Route", "txtItemRoute"}, {"Time", "txtItemTime"}, {"Remarks", "txtItemRemarks"}, {"Period", "txtItemPeriod"}, {"Total_Qty", "txtItemTotalQty"}}

    ' The frequency box shows the multi-dosage where the row has no frequency.
    Private Shared Function FrequencyColumn(ByVal row As DataRow) As String
        ' For example, a row with Frequency DBNull shows and edits its Multidosage column instead.
        Return If(IsDBNull(row("Frequency")), "Multidosage", "Frequency")
    End Function

    ' Saves the current prescription: the rows take their edited values and the unsaved rows become saved.
    Private Sub btSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSave.Click
        Dim changed = 0
        ' Items holds only the bound rows, so the footer's entry is not read here.
        For Each item As RepeaterItem In rptItemSelection.Items
            ' Each bound row carries its ItemSlno in a hidden field; it is used to find the stored
            ' row.
            Dim row = ItemRow(Field(item, "hidItemSlno"))
            For i = 0 To RowInputs.GetUpperBound(0)
                Dim column = If(RowInputs(i, 0) = "Frequency", FrequencyColumn(row), RowInputs(i, 0))
                ' Inputs are compared with the stored value's text. For example, stored Dosage "1"
                ' against a typed "2" counts one change and stores "2".
                If Field(item, RowInputs(i, 1)) <> row(column).ToString() Then
                    row(column) = Field(item, RowInputs(i, 1))
                    changed += 1
                End If
            Next
        Next
        ' Rows not yet marked saved include those added by AddItem or Repeat since the last save,
        ' even though their data is already in the file.
        Dim unsaved = Rows("ItemSelection").Where(Function(r) r("Saved") = 0).ToList()
        ' Nothing is written when no input differs and every row is already saved.
        If changed + unsaved.Count = 0 Then
            ShowMessage("There is nothing to save.")
            Return
        End If
        For Each row In unsaved
            row("Saved") = 1
        Next
        SaveData()
        BindItems()
        ' The script shows the saved-message block once the page has loaded in the browser.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "saved", "document.getElementById('divSaveMessage').style.display = 'block';", True)
    End Sub

    ' Opens the preview with the patient's details, the prescription's medicines and its advice.
    Private Sub btPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPreview.Click
        Dim patient = Rows("Patient").FirstOrDefault()
        ' Without a patient row, the preview keeps its earlier labels.
        If patient IsNot Nothing Then
            lblPreviewPatNo.InnerText = PtNo
            lblPreviewPatName.InnerText = patient("PatientName").ToString()
            lblPreviewAddress.InnerText = patient("Address").ToString()
            lblGenderAge.InnerText = patient("Gender").ToString() & " / " & patient("Age").ToString()
            lblPreviewAdmitDate.InnerText = patient("AdmitDate").ToString()
            lblPreviewMobile.InnerText = patient("Mobile").ToString()
            lblPreviewHome.InnerText = patient("Home").ToString()
            lblPreviewEmail.InnerText = patient("Email").ToString()
        End If
        lblDocName.InnerText = DoctorName()
        Dim medicines As New Text.StringBuilder("<table>")
        For Each row In Rows("ItemSelection")
            medicines.Append("<tr>")
            ' The frequency cell is taken per row, so a multi-dosage row shows its Multidosage
            ' text.
            For Each column In {"MedicineName", "Strength", "Dosage", "UOM", FrequencyColumn(row), "Route", "Time", "Remarks"}
                ' Each value is HTML-encoded, so stored text cannot add markup to the preview.
                medicines.Append("<td>").Append(HttpUtility.HtmlEncode(row(column).ToString())).Append("</td>")
            Next
            ' The last cell joins the period and its text. For example, Period 5 with "Days" gives
            ' "5 Days".
            medicines.Append("<td>").Append(HttpUtility.HtmlEncode(row("Period").ToString() & " " & row("PeriodTypeDesc").ToString())).Append("</td></tr>")
        Next
        divPrescriptions.InnerHtml = medicines.Append("</table>").ToString()
        ' Each advice line is encoded and placed on its own line.
        divotheradvice.InnerHtml = String.Join("<br />", Rows("OtherAdvice").Select(Function(r) HttpUtility.HtmlEncode(r("ADVICE").ToString())))
        divPrescPreview.Style("display") = "block"
    End Sub

    ' The previous prescription's medicines, those ticked or all that may be repeated, become new unsaved rows.
    Private Sub Repeat(ByVal ticked As Boolean)
        ' Only rows with a visible chkSelect can be repeated. With ticked set, a row must also be
        ' checked; otherwise every visible row is taken.
        Dim chosen = rptPreviousPresc.Items.Cast(Of RepeaterItem)().Where(Function(item) item.FindControl("chkSelect").Visible AndAlso (Not ticked OrElse CType(item.FindControl("chkSelect"), HtmlInputCheckBox).Checked)).ToList()
        If chosen.Count = 0 Then
            ShowMessage("Select the medicines to repeat.")
            Return
        End If
        Dim previous = Data.Tables("PreviousPresc")
        For Each item In chosen
            ' The source row is found in the view last shown, by the number in hidPrevVsnOrder.
            ' First throws when no row of that view has it.
            Dim source = PreviousRows(hidPrescriptionPrevMode.Value).First(Function(r) r("ItemSlno").ToString() = Field(item, "hidPrevVsnOrder"))
            Dim row = NewItemRow()
            For Each column As DataColumn In previous.Columns
                ' Columns that exist in both tables are copied, except those that identify or
                ' describe the earlier row. The new row keeps its own keys, serial number, date,
                ' doctor, billing and removal state.
                If row.Table.Columns.Contains(column.ColumnName) AndAlso Not {"Pt_no", "IpNo", "ItemSlno", "PrescDate", "doctorname", "Billed", "Status", "RemoveReason"}.Contains(column.ColumnName) Then row(column.ColumnName) = source(column)
            Next
            ' Status 2 is "Continue" in StatusText.
            row("Status") = 2
            row.Table.Rows.Add(row)
        Next
        SaveData()
        BindItems()
    End Sub

    Private Sub Repeat_ServerClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnRepeatSelected.ServerClick, btnRepeatAll.ServerClick
        ' The button that raised the event decides the mode: Repeat Selected takes ticked rows
        ' only, and Repeat All takes every repeatable row.
        Repeat(sender Is btnRepeatSelected)
    End Sub

    ' The views of the patient's earlier medicines, by the button that shows them.
    Private Shared ReadOnly PreviousModes As New Dictionary(Of String, String) From {{"btnPrevious", "L"}, {"btnEventHistory", "E"}, {"btnDischargeMed", "D"}, {"btnOPPrescriptions", "O"}, {"btnPostOP", "P"}}

    Private Sub Previous_ServerClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrevious.ServerClick, btnEventHistory.ServerClick, btnDischargeMed.ServerClick, btnOPPrescriptions.ServerClick, btnPostOP.ServerClick
        ' The clicked button's ID is mapped to its view code. An ID missing from PreviousModes
        ' throws KeyNotFoundException.
        ShowPrevious(PreviousModes(CType(sender, Control).ID))
    End Sub

    ' A field of the entry in the current prescription's footer.
    Private Function EntryField(ByVal id As String) As String
        ' The footer is the repeater's last child control, so this reads the entry of the current
        ' prescription's footer row. It assumes a footer template is present.
        Return Field(rptItemSelection.Controls(rptItemSelection.Controls.Count - 1), id)
    End Function

    Private Sub ShowTimes(ByVal freqCode As String)
        ' The code is kept so AddTimeSlot can give it to the first slot when the list is empty.
        hidFreqFMcode.Value = freqCode
        Bind(rptChildTime, "ChildTime", Rows("ChildTime").Where(Function(r) r("FreqCode").ToString() = freqCode))
    End Sub

    Private Sub BindTapered(ByVal itemCode As String)
        ' Only the steps of this item in this admission are shown.
        Bind(rptTaperedFreq, "TaperedFreq", ItemRows("TaperedFreq", itemCode))
    End Sub

    Private Sub BindDosageSettings(ByVal itemCode As String)
        ' Only the settings of this item in this admission are shown.
        Bind(rptDosageSetting, "DosageSetting", ItemRows("DosageSetting", itemCode))
    End Sub

    ' The tapered dose steps: the times of a step's frequency, removing a step, adding the footer's step.
    Private Sub rptTaperedFreq_ItemCommand(ByVal source As Object, ByVal e As RepeaterCommandEventArgs) Handles rptTaperedFreq.ItemCommand
        Select Case e.CommandName
            Case "btnFrequency"
                ' The argument has the form FreqCode;…, and only its first part is used.
                ShowTimes(e.CommandArgument.ToString().Split(";"c)(0))
            Case "DeleteRow"
                ' ItemSlno is numbered per admission across all tapered steps, so it identifies
                ' one step. First throws when the step is already gone.
                Dim tapered = Rows("TaperedFreq").First(Function(r) r("ItemSlno").ToString() = e.CommandArgument.ToString())
                Dim itemCode = tapered("ItemCode").ToString()
                tapered.Table.Rows.Remove(tapered)
                SaveData()
                ' The list is rebound for the removed step's item only.
                BindTapered(itemCode)
            Case "btnAddDosage"
                If Field(e.Item, "txtFooterDose") = "" Then
                    ShowMessage("Enter the dose before adding the step.")
                    Return
                End If
                ' The step belongs to the item entered in the main prescription footer, not to
                ' anything in this repeater.
                Dim itemCode = EntryField("txtFootItemCode")
                Dim row = NewRow("TaperedFreq")
                row("ItemSlno") = NextItemSlno("TaperedFreq")
                row("ItemCode") = itemCode
                ' The order follows the item's existing steps. For example, two steps give order
                ' 3.
                row("Vsn_Order") = ItemRows("TaperedFreq", itemCode).Count() + 1
                row("Dose") = Field(e.Item, "txtFooterDose")
                row("FreqCode") = Field(e.Item, "hidFooterfreqcode")
                ' The multi-dosage code is the same as the step's frequency code.
                row("MutiDosage") = row("FreqCode")
                row("MutiDosageDesc") = Field(e.Item, "txtFooterMultiDosage")
                row("Period") = Field(e.Item, "txtFooterDosagedays")
                Dim period = CType(e.Item.FindControl("cmbPeriod"), HtmlSelect)
                ' The select's value is stored as the period type and its visible text as the
                ' description.
                row("PeriodType") = period.Value
                row("PeriodTypeDesc") = period.Items(period.SelectedIndex).Text
                row.Table.Rows.Add(row)
                SaveData()
                BindTapered(itemCode)
        End Select
    End Sub

    ' The row of a time list's item, by its ItemCode and FreqId.
    Private Function TimeRow(ByVal table As String, ByVal item As Control) As DataRow
        ' Both hidden fields are read from the repeater item and compared as text. The result is
        ' Nothing when no row matches.
        Return Rows(table).FirstOrDefault(Function(r) r("ItemCode").ToString() = Field(item, "hdnItemCode") AndAlso r("FreqId").ToString() = Field(item, "hdnFreqId"))
    End Function

    ' Takes the times typed in a time list into its table, and tells whether every time is given.
    Private Function TakeTimes(ByVal list As Repeater, ByVal table As String) As Boolean
        For Each item As RepeaterItem In list.Items
            Dim row = TimeRow(table, item)
            ' Every typed time is stored, empty ones included, before completeness is checked.
            ' Items with no matching row are skipped.
            If row IsNot Nothing Then row("FreqTime") = Field(item, "txtFreqTime")
        Next
        ' An empty list counts as complete, so a first slot can always be added.
        Return list.Items.Cast(Of RepeaterItem)().All(Function(item) Field(item, "txtFreqTime") <> "")
    End Function

    ' A new time slot after the last of a time list, for its item and frequency, once every time is given.
    Private Function AddTimeSlot(ByVal list As Repeater, ByVal table As String) As DataRow
        ' When a time is missing, the times taken above change only the in-memory data. The caller
        ' returns without saving, so they are lost at the end of the request.
        If Not TakeTimes(list, table) Then
            ShowMessage("Enter every time before adding another.")
            Return Nothing
        End If
        Dim last = list.Items.Cast(Of RepeaterItem)().LastOrDefault()
        Dim row = NewRow(table)
        ' An empty list takes the item from the footer entry and the code from hidFreqFMcode,
        ' which ShowTimes set. Otherwise the new slot copies the last listed slot.
        row("ItemCode") = If(last Is Nothing, EntryField("txtFootItemCode"), Field(last, "hdnItemCode"))
        row("FreqCode") = If(last Is Nothing, hidFreqFMcode.Value, Field(last, "hdnFreqCode"))
        row("FreqName") = If(last Is Nothing, "", Field(last, "hdnFreqName"))
        ' Non-numeric ids count as 0 through Val. For example, ids 1, 2 and 4 give 5, and an empty
        ' list gives 1.
        row("FreqId") = list.Items.Cast(Of RepeaterItem)().Select(Function(item) CInt(Val(Field(item, "hdnFreqId")))).DefaultIfEmpty(0).Max() + 1
        row("FreqTime") = ""
        row.Table.Rows.Add(row)
        Return row
    End Function

    Private Sub rptChildTime_ItemCommand(ByVal source As Object, ByVal e As RepeaterCommandEventArgs) Handles rptChildTime.ItemCommand
        If e.CommandName <> "btnAddTime" Then Return
        Dim row = AddTimeSlot(rptChildTime, "ChildTime")
        If row Is Nothing Then Return
        SaveData()
        ' The list is bound again for the new slot's frequency, so it appears with an empty time.
        ShowTimes(row("FreqCode").ToString())
    End Sub

    Private Sub rptDosageSetting_ItemCommand(ByVal source As Object, ByVal e As RepeaterCommandEventArgs) Handles rptDosageSetting.ItemCommand
        If e.CommandName <> "btnAddDosage" Then Return
        Dim row = AddTimeSlot(rptDosageSetting, "DosageSetting")
        If row Is Nothing Then Return
        ' A typed description replaces the name copied from the last slot.
        If txtDosageDesc.Value.Trim() <> "" Then row("FreqName") = txtDosageDesc.Value.Trim()
        row("MultiFreq") = "Y"
        ' The new slot is marked as a multi-frequency setting that can be edited.
        row("EditReq") = True
        SaveData()
        BindDosageSettings(row("ItemCode").ToString())
    End Sub

    ' The time table: its footer's time becomes a new row.
    Private Sub Rptr_TimeTable_ItemCommand(ByVal source As Object, ByVal e As RepeaterCommandEventArgs) Handles Rptr_TimeTable.ItemCommand
        If e.CommandName <> "AddRow" Then Return
        If Field(e.Item, "txt_FooterFreqTime") = "" Then
            ShowMessage("Enter the time before adding the row.")
            Return
        End If
        Dim first = Rptr_TimeTable.Items.Cast(Of RepeaterItem)().FirstOrDefault()
        Dim row = NewRow("TimeTable")
        ' The new time goes to the item of the first listed row, or to the footer entry when the
        ' list is empty.
        row("ItemCode") = If(first Is Nothing, EntryField("txtFootItemCode"), Field(first, "hdnItemCode"))
        row("FreqTime") = Field(e.Item, "txt_FooterFreqTime")
        row.Table.Rows.Add(row)
        SaveData()
        ' All time rows of the admission are shown again, not only those of this item.
        Bind(Rptr_TimeTable, "TimeTable", Rows("TimeTable"))
    End Sub

    ' The dosage descriptions the data holds, offered in each dosage setting's list with its own selected.
    Private Sub rptDosageSetting_ItemDataBound(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptDosageSetting.ItemDataBound
        If e.Item.DataItem Is Nothing Then Return
        Dim list = CType(e.Item.FindControl("ddlDosgDescription"), DropDownList)
        ' The choices come from the whole table, so descriptions saved for any patient are
        ' offered. Empty names are dropped and duplicates appear once.
        For Each name In Data.Tables("DosageSetting").AsEnumerable().Select(Function(r) r("FreqName").ToString()).Where(Function(d) d <> "").Distinct()
            list.Items.Add(name)
        Next
        ' The items are added before this, so the row's own description can be found and selected.
        list.SelectedValue = e.Item.DataItem("FreqName").ToString()
    End Sub

    ' Choosing another description applies it to the row of that list.
    Protected Sub ddlDosgDescription_OnSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim list = CType(sender, DropDownList)
        ' The list's naming container is its repeater item, so TimeRow reads that row's hidden
        ' ItemCode and FreqId.
        Dim row = TimeRow("DosageSetting", list.NamingContainer)
        row("FreqName") = list.SelectedValue
        SaveData()
        BindDosageSettings(row("ItemCode").ToString())
    End Sub

    ' The tapered-dose panel opens for the footer's entry while the box is ticked.
    Protected Sub chkTaperedFreq_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim box = CType(sender, CheckBox)
        ' The checkbox sits in the footer item, where the entry's item code is read. Unticking
        ' only hides the panel and does not rebind it.
        If box.Checked Then BindTapered(Field(box.NamingContainer, "txtFootItemCode"))
        divTaperedFrequency.Style("display") = If(box.Checked, "block", "none")
    End Sub
End Class
