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
    Private PageData As DataSet
    ' The options of the selects in bound rows and footers, which Mono's HtmlSelect clears when bound.
    Private ReadOnly SelectOptions As New Dictionary(Of HtmlSelect, ListItem())
    ' The texts of the footer's status list (cmbStatus), by value.
    Private Shared ReadOnly StatusText As String() = {"", "Stop", "Continue", "Stop After Course", "Stat & Continue", "Stat"}

    Private ReadOnly Property PtNo As String
        Get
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
            Return Server.MapPath("~/App_Data/IPPrescriptions.xml")
        End Get
    End Property

    Private ReadOnly Property Data As DataSet
        Get
            If PageData Is Nothing Then
                PageData = New DataSet()
                SyncLock DataLock
                    PageData.ReadXml(DataFile, XmlReadMode.ReadSchema)
                End SyncLock
            End If
            Return PageData
        End Get
    End Property

    Private Sub SaveData()
        SyncLock DataLock
            Data.WriteXml(DataFile, XmlWriteMode.WriteSchema)
        End SyncLock
    End Sub

    ' The rows of a table that belong to the patient and the admission of the query.
    Private Function Rows(ByVal table As String) As IEnumerable(Of DataRow)
        Return Data.Tables(table).AsEnumerable().Where(Function(r) r("Pt_no").ToString() = PtNo AndAlso r("IpNo").ToString() = IpNo)
    End Function

    ' A view of these rows, for binding.
    Private Function View(ByVal table As String, ByVal selected As IEnumerable(Of DataRow)) As DataView
        Dim copy As DataTable = Data.Tables(table).Clone()
        For Each row In selected
            copy.ImportRow(row)
        Next
        Return copy.DefaultView
    End Function

    Private Sub Bind(ByVal list As Repeater, ByVal table As String, ByVal selected As IEnumerable(Of DataRow))
        list.DataSource = View(table, selected)
        list.DataBind()
    End Sub

    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Not IsPostBack Then
            BindPage()
        End If
    End Sub

    Private Sub BindPage()
        Dim patient = Rows("Patient").FirstOrDefault()
        If patient IsNot Nothing Then
            hdnOpnKey.Value = patient("OpnKey").ToString()
            lblHeight.InnerText = patient("Height").ToString()
            lblWeight.InnerText = patient("Weight").ToString()
            hidScCode.Value = patient("SchemeCode").ToString()
        End If
        cmbPharmacy.DataSource = Data.Tables("Pharmacy")
        cmbPharmacy.DataTextField = "PharmacyName"
        cmbPharmacy.DataValueField = "PharmacyCode"
        cmbPharmacy.DataBind()
        BindItems()
        ShowPrevious(hidPrescriptionPrevMode.Value)
        Bind(rptIPOtherAdvice, "OtherAdvice", Rows("OtherAdvice"))
        Bind(rptDosageSetting, "DosageSetting", Rows("DosageSetting"))
        Bind(rptSavedFreq, "SavedFreq", Rows("SavedFreq"))
        Bind(rptSavedMultiFreq, "SavedMultiFreq", Rows("SavedMultiFreq"))
        Bind(rptTaperedFreq, "TaperedFreq", Rows("TaperedFreq"))
        Bind(rptChildTime, "ChildTime", Rows("ChildTime"))
        Bind(Rptr_TimeTable, "TimeTable", Rows("TimeTable"))
    End Sub

    Private Sub BindItems()
        Bind(rptItemSelection, "ItemSelection", Rows("ItemSelection"))
    End Sub

    ' Shows one view of the patient's earlier medicines in rptPreviousPresc: L previous prescriptions,
    ' E the history of changes, D discharge medicines, O the last out-patient prescription, P post-operative.
    Private Sub ShowPrevious(ByVal mode As String)
        Dim titles As New Dictionary(Of String, String) From {{"L", "Previous Prescriptions"}, {"E", "Event History"}, {"D", "Discharge Medicines"}, {"O", "Last OP Prescriptions"}, {"P", "Post-Operative Medicines"}}
        Dim shown = Data.Tables("PreviousPresc").AsEnumerable().Where(Function(r) r("Pt_no").ToString() = PtNo AndAlso r("Mod").ToString() = mode).ToList()
        hidPrescriptionPrevMode.Value = mode
        lblDescription.Text = titles(mode)
        lblDate.Text = If(shown.Count = 0, "", shown(shown.Count - 1)("PrescDate").ToString())
        Bind(rptPreviousPresc, "PreviousPresc", shown)
    End Sub

    Private Sub KeepOptions(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptItemSelection.ItemCreated, rptTaperedFreq.ItemCreated
        For Each sel In Selects(e.Item)
            SelectOptions(sel) = sel.Items.Cast(Of ListItem)().ToArray()
        Next
    End Sub

    Private Sub RestoreOptions(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptItemSelection.ItemDataBound, rptTaperedFreq.ItemDataBound
        For Each sel In Selects(e.Item)
            If sel.Items.Count = 0 AndAlso SelectOptions.ContainsKey(sel) Then sel.Items.AddRange(SelectOptions(sel))
        Next
    End Sub

    Private Shared Function Selects(ByVal parent As Control) As IEnumerable(Of HtmlSelect)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is HtmlSelect, {CType(c, HtmlSelect)}, Selects(c)))
    End Function

    ' Each row of the current prescription gets its own frequency times (by its ItemCode) and its status.
    Private Sub rptItemSelection_ItemDataBound(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptItemSelection.ItemDataBound
        If e.Item.DataItem Is Nothing Then Return
        Dim itemCode As String = e.Item.DataItem("ItemCode").ToString()
        For Each table In {"SavedFreq", "SavedMultiFreq"}
            Bind(CType(e.Item.FindControl("rpt" & table), Repeater), table, Rows(table).Where(Function(r) r("ItemCode").ToString() = itemCode))
        Next
        CType(e.Item.FindControl("lblStatus"), Label).Text = StatusText(e.Item.DataItem("Status"))
    End Sub

    Private Sub rptPreviousPresc_ItemDataBound(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptPreviousPresc.ItemDataBound
        If e.Item.DataItem Is Nothing Then Return
        CType(e.Item.FindControl("lblPrevStatus"), Label).Text = StatusText(e.Item.DataItem("Status"))
    End Sub

    Protected Sub ddlDosgDescription_OnSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Protected Sub chkTaperedFreq_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
