<%@ Page Language="VB" AutoEventWireup="false" CodeFile="EMR_IPPrescriptions.aspx.vb"
    Inherits="EMR_IPPrescriptions" %>

<%@ OutputCache Location="None" %>
<%@ Register Src="~/UserControls/DetailedPrescriptionMedications.ascx" TagName="PrescriptionItems"
    TagPrefix="uc5" %>
<asp:Content ID="Content1" ContentPlaceHolderID="HeaderContent" runat="Server">

    <script language="javascript" src="Scripts/EMR_IPPrescriptions.js" type="text/javascript"></script>
    <script language="javascript" src="Scripts/QuestionaireFields.js" type="text/javascript"></script>
    <script language="javascript" src="Scripts/ClinicalForms.js" type="text/javascript"></script>

    <link href="Styles/EMR.css" rel="Stylesheet" type="text/css" />

</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="MainBodyContent" runat="Server">
    <div id="DivDrugSearchDataBinding">
        <div id="prescriptionItems" style="margin-top: 5px;">
            <asp:Repeater ID="prescriptionList" OnItemDataBound="prescriptionList_ItemDataBound"
                runat="server">
                <ItemTemplate>
                    <tr class="clsprescriptionListItem clsTblBody" style="text-transform: capitalize;">
                        <td class="tdSNo">
                            <input type="checkbox" runat="server" id="chkMarked" name="chkMarked" class="clsChk ClsEdit"
                                onclick='MarkItem(this);Enable_Disable()'><%#DataBinder.Eval(Container.DataItem, "LineNo")%>
                            <input type="hidden" name="hidLineNo" value='<%#DataBinder.Eval(Container.DataItem, "LineNo")%>'>
                            <input type="hidden" name="hidLnkDrugType" value='<%#DataBinder.Eval(Container.DataItem, "LnkDrugType")%>'>
                            <input type="hidden" name="IssueID" value='<%#DataBinder.Eval(Container.DataItem, "IssueID")%>'>
                            <input type="hidden" name="hidByClinician" value='<%#DataBinder.Eval(Container.DataItem, "ByClinician")%>'>
                            <input type="hidden" name="hidDrugMarked" value='<%#DataBinder.Eval(Container.DataItem, "DrugMarked")%>'>
                            <input type="hidden" name="hidDrugType" value='<%#DataBinder.Eval(Container.DataItem, "DrugType")%>'>
                            <input type="hidden" name="hidCreatedBy" value='<%#DataBinder.Eval(Container.DataItem, "CreatedBy")%>'>
                            <input type="hidden" name="hidCreatedDate" value='<%#DataBinder.Eval(Container.DataItem, "CreatedDate")%>'>
                            <input type="hidden" name="hidCreatedTime" value='<%#DataBinder.Eval(Container.DataItem, "CreatedTime")%>'>
                            <input type="hidden" name="hidModifiedBy" value='<%#DataBinder.Eval(Container.DataItem, "ModifiedBy")%>'>
                            <input type="hidden" name="hidModifiedDate" value='<%#DataBinder.Eval(Container.DataItem, "ModifiedDate")%>'>
                            <input type="hidden" name="hidModifiedTime" value='<%#DataBinder.Eval(Container.DataItem, "ModifiedTime")%>'>
                            <input type="hidden" name="hidBilled" value='<%#DataBinder.Eval(Container.DataItem, "Billed")%>'>
                            <input type="hidden" name="hidLabInterfaced" value='<%#DataBinder.Eval(Container.DataItem, "LabInterfaced")%>'>
                            <input type="hidden" name="hidDrugAllergy" value='<%#DataBinder.Eval(Container.DataItem, "DrugAllergy")%>'>
                            <input type="hidden" name="hidDrugIntolerance" value='<%#DataBinder.Eval(Container.DataItem, "DrugIntolerance")%>'>
                            <label style="display: none;">
                                <label type="checkbox">
                                </label>
                            </label>
                        </td>
                        <td class="clsDrugDesc" style="word-break: break-word; white-space: normal;">
                            <input type="hidden" id="hidDrugCode" runat="server" value='<%#DataBinder.Eval(Container.DataItem, "DrugCode")%>'>
                            <input type="hidden" id="hidGenericCode" runat="server" value='<%#DataBinder.Eval(Container.DataItem, "GenericCode")%>'>
                            <%--EMR-477 Invalid label in UI--%>
                            <input type="text" id="txtDrugDesc" runat="server" value='<%#DataBinder.Eval(Container.DataItem, "DrugName")%>'
                                disabled name="cmbDrugDesc_text" class="clsTextItemGridEdit ClsEdit clsautoWidthSet"
                                style="width:100%;"/>
                            <input type="hidden" id='<%#DataBinder.Eval(Container.DataItem, "DrugMarked")%>'
                                name="hidDrugMarked">
                        </td>
                        <td class="tdItemTotalDrComments" nowrap style="display: none">
                            <input type='hidden' name='hidDrCommentsCode' value='<%#DataBinder.Eval(Container.DataItem, "DrCommentsCode")%>'>
                            <%#DataBinder.Eval(Container.DataItem, "DrComments")%>
                        </td>
                        <td class="tdDrugCode" style="display: none">
                            <input type="text" id="txtDrugCode" runat="server" class="ClsEdit" value='<%#DataBinder.Eval(Container.DataItem, "DrugCode")%>' />
                        </td>
                        <td>
                        </td>
                        <td class="tdQuestForm" style="display: none">
                            <button title="Edit Question Form for Medication" id='<%#"btnQuestForm" & DataBinder.Eval(Container.DataItem, "PLineNo")%>'
                                onclick="editQuestionForm(this);" class='<%#GetNoOfQuestForms(Container.DataItem("QuestFormLineNo"))%>'
                                type="button" name="quest">
                            </button>
                            <input type="hidden" name="QuestFormLineNo" value='<%#DataBinder.Eval(Container.DataItem, "QuestFormLineNo")%>' />
                        </td>
                        <td id="tdItemTime" runat="server" class="clsFirstDose" nowrap>
                            <label class="ClsNotEdit">
                                <%#DataBinder.Eval(Container.DataItem, "Time")%></label>
                            <input type="text" class="ClsEdit" id="txtItemTime" runat="server" name="txtItemTime"
                                maxlength="5" style="width: 90%;" value='<%#Container.DataItem("Time")%>'
                                disabled='<%#IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)%>'>
                        </td>
                        <td style="word-break: break-word; white-space: normal;">
                            <label class="ClsNotEdit" ><%#Container.DataItem("Remarks")%></label>
                            <input type="text" id="txtItemRemarks" runat="server" class="ClsEdit" style="width:92%;"
                                value='<%#Container.DataItem("Remarks")%>'
                                disabled='<%#IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)%>' />
                        </td>
                        <td id="tdItemPeriod" runat="server" class="clsContinuePresc" nowrap>
                            <label class="ClsNotEdit" ><%#Container.DataItem("Period")%><%#Container.DataItem("PeriodTypeDesc")%></label>
                            <input type="text" class="ClsEdit" id="txtItemPeriod" runat="server" style="width:23%;text-align:right;"
                                value='<%#Container.DataItem("Period")%>'
                                disabled='<%#IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)%>'>

                            <select class="ClsEdit" id="cmbItemPeriod" runat="server" name="cmbItemPeriod" style="width: 65%;"
                                disabled='<%#IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)%>'>
                                <option value="H">Hours</option>
                                <option selected value="D">Days</option>
                                <option value="W">Weeks</option>
                                <option value="M">Months</option>
                            </select>
                        </td>
                        <td class="tdType" runat="server" style="width: 5%;" nowrap>
                            <select class="clsCmbpresctype ClsEdit" id="cmbType" runat="server" name="cmbType"
                                style="width: 98%;">
                                <option value="IP-Pres" selected="selected">IP-Pres</option>
                                <option value="Pre-Op">Pre-Op</option>
                                <option value="Peri-Op">Peri-Op</option>
                                <option value="Post-Op">Post-Op</option>
                            </select>
                        </td>
                        <td class="tdItemtotal" runat="server">
                            <label class="ClsNotEdit" ><%#Container.DataItem("Total_Qty")%></label>
                            <input type="text" class="ClsEdit" id="txtItemTotalQty" runat="server" style="width:80%;text-align:right;"
                                value='<%#Container.DataItem("Total_Qty")%>'
                                disabled='<%#IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)%>' />
                        </td>
                        <td style="display: none;">
                            <input type="hidden" id="hidGenericName" runat="server" value='<%#Container.DataItem("GenericName")%>'>
                            <input type="hidden" id="hidMedicineName" runat="server" value='<%#Container.DataItem("MedicineName")%>'>
                            <input type="hidden" id="hidCatagory" runat="server" value='<%#Container.DataItem("Catagory")%>'>
                            <input type="hidden" id="hidStrength" runat="server" value='<%#Container.DataItem("Strength")%>'>
                            <input type="hidden" id="hidDosage" runat="server" value='<%#Container.DataItem("Dosage")%>'>
                        </td>
                    </tr>
                </ItemTemplate>
            </asp:Repeater>
        </div>
    </div> 
</asp:Content>
