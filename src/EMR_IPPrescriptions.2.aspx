<%@ Page Language="VB" MasterPageFile="~/Include/Master/EMRMainDtl.master" AutoEventWireup="false" EnableEventValidation="false"
    CodeFile="EMR_IPPrescriptions.aspx.vb" Inherits="EMR_IPPrescriptions" %>

<asp:Content ID="MainHeader" ContentPlaceHolderID="MstMainTitleRegion" runat="Server">
    <script language="javascript" type="text/javascript" src='<%=Page.ResolveUrl("~")%>/Include/JS/EMR/EMR_Prescriptions.js?v=22'></script>
    <table border="0" id="Table2" cellpadding="0" cellspacing="0" width="100%">
        <tr>
            <td class="clsregion" style="padding-left: 0px; vertical-align: middle;">
                INPATIENT CONTINUE PRESCRIPTION</td>
            <td class="clsNavigate" width="15%">
                &nbsp;
            </td>
            <td width="85%" onclick="return ledgervoucher_onclick();">
                <img alt="" id="imgShowClinicalAlert" runat="server" style="cursor: pointer; background-color: Transparent;
                    border: 0px;" align="right" onmouseover="MouseOver_ClinicalAlert(this.id);" onmouseout="MouseOut_ClinicalAlert(this.id);"
                    src="~/Images/Clinical_Alert.png" visible="false" onclick="return imgShowClinicalAlert_onclick()" />
            </td>
        </tr>
    </table>
    <asp:ScriptManager ID="SM001" runat="Server">
    </asp:ScriptManager>
</asp:Content>
<asp:Content ID="Template001" ContentPlaceHolderID="MstMainContent" runat="Server">
    <table align="center" cellpadding="0" cellspacing="0" width="100%" border="0" style="margin-left: 9px">
        <tr style="width: 100%">
            <td style="width: 80%" valign="top">
                <div id="DocList" class="DivClinicalOrders">
                    <table cellpadding="0" cellspacing="0" width="100%" style="margin-bottom: 10px" border="0">
                        <tr>
                            <td>
                                <div id="DivCategory" class="divlbBox">
                                    <asp:ListBox ID="lstbxCategory" runat="server" Enabled="false" BackColor="#FFF7BC"
                                        Font-Bold="true" CssClass="clsListBox" SelectionMode="Single" Height="234px"
                                        Width="135px">
                                    </asp:ListBox>
                                </div>
                            </td>
                            <td valign="top">
                                <table cellpadding="0" cellspacing="0" border="0" style="height: 200px;">
                                    <tr>
                                        <td valign="top" style="height: 110px;">
                                            <table border="0" style="width: 100%;" id="tblOrder" cellpadding="0" cellspacing="0">
                                                <colgroup>
                                                    <col style="" />
                                                    <col style="width: 50px; text-align: left;" />
                                                    <col style="width: 60px; text-align: left;" />
                                                    <col style="width: 115px;" />
                                                    <col style="width: 77px;" />
                                                    <col style="width: 60px; text-align: left;" />
                                                    <col style="width: 150px;" />
                                                    <col style="width: 55px;" />
                                                    <col style="width: 150px;" />
                                                </colgroup>
                                                <tr class="HeaderStyle">
                                                    <th>
                                                        Medicine
                                                    </th>
                                                    <th>
                                                        Strength
                                                    </th>
                                                    <th>
                                                        UOM
                                                    </th>
                                                    <th>
                                                        Frequency
                                                    </th>
                                                    <th>
                                                        Route
                                                    </th>
                                                    <th>
                                                        Duration
                                                    </th>
                                                    <th colspan="2">
                                                        Dispn Qty / Pack
                                                    </th>
                                                    <th>
                                                        Remarks
                                                    </th>
                                                </tr>
                                                <tr class="HeaderStyle">
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                    <td>
                                                        &nbsp;
                                                    </td>
                                                </tr>
                                                <tr>
                                                    <td>
                                                        <asp:UpdatePanel ID="UPnlMedicineCode" runat="server" UpdateMode="Always" RenderMode="Inline">
                                                            <ContentTemplate>
                                                                <asp:TextBox ID="txtMedicine" runat="server" MaxLength="80" Text="" autocomplete="off"
                                                                    ReadOnly="false" Style="text-align: left; width: 152px;" onKeyup="FillMedicineName(event,this);"></asp:TextBox>
                                                            </ContentTemplate>
                                                        </asp:UpdatePanel>
                                                        <asp:HiddenField ID="hidMedicineRowIndex" runat="server" Value="-1" />
                                                        <asp:HiddenField ID="hidMedicineName" runat="server" Value="" />
                                                    </td>
                                                    <td onmousedown="EventHandt();">
                                                        <select id="cmbStrength" onkeydown="return cmbStrength_onkeydown()" class="clsComboBox">
                                                        </select>
                                                    </td>
                                                    <td>
                                                        <select id="cmbUOM" onkeydown="return cmbUOM_onkeydown()" class="clsComboBox">
                                                        </select>
                                                    </td>
                                                    <td>
                                                        <table cellpadding="0" cellspacing="0" border="0" width="100%">
                                                            <tr style="width: 100%">
                                                                <td align="right" style="width: 85%;">
                                                                    <input type="text" id="txtFreq" name="txtFreq" class="clsInputTextField" style="width: 35px;
                                                                        text-align: left; font-size: 12px; padding-left: 1px;" onkeydown="return txtFreq_onkeydown();" />
                                                                </td>
                                                                <td align="left" style="width:15%;">
                                                                    <asp:UpdatePanel ID="UpnlFreqMulti" runat="server" UpdateMode="Conditional" RenderMode="Inline">
                                                                        <ContentTemplate>
                                                                            <asp:ImageButton ID="imgFreqMulti" runat="server" ImageAlign="Right" ImageUrl="~/Images/Doctor_Freq_MultiDosage.png"
                                                                                ToolTip="Edit Multi-Dosage Frequency" OnClientClick="return imgFreqMulti_onclick();" />
                                                                        </ContentTemplate>
                                                                    </asp:UpdatePanel>
                                                                </td>
                                                            </tr>
                                                        </table>
                                                        <asp:UpdatePanel ID="UpnlLbFreq" runat="server" UpdateMode="Conditional" RenderMode="Inline">
                                                            <ContentTemplate>
                                                                <div id="divLbFreq" style="display: none; position: relative;">
                                                                    <asp:ListBox ID="lbFreq" runat="server" CssClass="clsComboBox" SelectionMode="Single"
                                                                        onkeyup="FillFreq(this);" onclick="FillFreq(this);" BorderWidth="0px" Style="width: 145px;
                                                                        height: 50px; font-size: 10px; z-index: 1; margin-top: 1px; font-size: 12px;
                                                                        top: 50px; left: 0px; position: absolute; display: block;">
                                                                    </asp:ListBox>
                                                                </div>
                                                            </ContentTemplate>
                                                        </asp:UpdatePanel>
                                                        <asp:HiddenField ID="hdnMultipleFreq" runat="server" />
                                                        <asp:HiddenField ID="hidFreqRowIndex" runat="server" Value="-1" />
                                                    </td>
                                                    <td align="center">
                                                        <asp:UpdatePanel ID="UPnlRoute" runat="server" UpdateMode="Always" RenderMode="Inline">
                                                            <ContentTemplate>
                                                                <asp:TextBox ID="txtRoute" runat="server" MaxLength="3" Text="" Style="text-align: left;
                                                                    width: 55px;" onkeyup="FillRouteCode(event);" Onkeydown="return EMR_IPPrescriptions_FillRouteName(event);"></asp:TextBox>
                                                            </ContentTemplate>
                                                        </asp:UpdatePanel>
                                                        <asp:HiddenField ID="hidRouteCode" runat="server" Value="" />
                                                        <asp:HiddenField ID="hidRouteRowIndex" runat="server" Value="-1" />
                                                    </td>
                                                    <td onmousedown="EventHandt();">
                                                        <table cellpadding="0" cellspacing="0" border="0">
                                                            <tr>
                                                                <td>
                                                                    <select id="cmbPeriod" onkeydown="return cmbPeriod_onkeydown()" size="1" style="width: 40px;
                                                                        font-size: 12px;">
                                                                    </select>
                                                                </td>
                                                                <td style="padding-left: 2px">
                                                                    <select id="cmbPeriodType" onkeydown="return CmbPeriodTyp_onkeydown()" size="1" tabindex="-1"
                                                                        style="width: 45px; font-size: 12px;">
                                                                    </select>
                                                                </td>
                                                            </tr>
                                                        </table>
                                                    </td>
                                                    <td>
                                                        <asp:TextBox ID="txtDispnQty" runat="server" Style="text-align: right; width: 45px;
                                                            font-size: 11px;" onkeydown="return txtDispnQty_onkeydown()" />
                                                    </td>
                                                    <td>
                                                        <asp:DropDownList ID="cmbPack" runat="server" Style="width: 95px; font-size: 11px;">
                                                        </asp:DropDownList>
                                                    </td>
                                                    <td onmousedown="EventHandt();">
                                                        <asp:UpdatePanel ID="UPnlRemarks" runat="server" UpdateMode="Always" RenderMode="Inline">
                                                            <ContentTemplate>
                                                                <asp:TextBox ID="txtRemarks" runat="server" ToolTip="Remarks" MaxLength="80" Text=""
                                                                    Style="text-align: Left; width: 130px; font-size: 11px;" onkeyup="FillRemarks(event)"></asp:TextBox>
                                                                <asp:HiddenField ID="hidRemarks" runat="server" Value="" />
                                                                <asp:HiddenField ID="hidRemarksIndex" runat="server" Value="" />
                                                            </ContentTemplate>
                                                        </asp:UpdatePanel>
                                                    </td>
                                                </tr>
                                                <tr>
                                                    <td colspan="9">
                                                        <input type="button" value="Add" style="color: Red; width: 45px; font-weight: bold;
                                                            text-align: center" class="clsButton" onclick="return btnAdd_onclick()" />
                                                    </td>
                                                </tr>
                                            </table>
                                        </td>
                                        <td style="vertical-align: top; height: 90px;">
                                            <div style="overflow: auto; width: 800px; height: 90px;" id="DivItemList" runat="server">
                                                <table border="0" style="width: 100%;" cellspacing="0" cellpadding="0" id="tblItems">
                                                    <colgroup>
                                                        <col style="padding-left: 5px; width: 210px" />
                                                        <col style="padding-left: 5px; width: 70px;" />
                                                        <col style="padding-left: 5px; width: 55px" />
                                                        <col style="padding-left: 5px; width: 85px" />
                                                        <col style="padding-left: 5px; width: 55px" />
                                                        <col style="padding-left: 5px; width: 45px" />
                                                        <col style="padding-left: 5px; width: 45px" />
                                                        <col style="padding-left: 5px; width: 105px" />
                                                        <col style="padding-left: 5px; width: 100px" />
                                                        <col style="padding-left: 5px; width: 30px" />
                                                    </colgroup>
                                                    <asp:Repeater ID="rptrOrderDtls" runat="server">
                                                        <ItemTemplate>
                                                            <tr style="cursor: pointer;" class='<%# GetRowClass(Container.DataItem("ROW_IDX"))%>'
                                                                onclick="return fnTRSelect('<%# Eval("ROW_IDX") %>')">
                                                                <td id="tdprevMedName">
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Eval("MedicineName")))%>
                                                                </td>
                                                                <td id="tdprevStrength">
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Eval("Strength")))%>
                                                                </td>
                                                                <td id="tdprevUOM" runat="server">
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("UOM")))%>
                                                                </td>
                                                                <td title="<%# HttpUtility.HtmlEncode(Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")),Container.DataItem("Multidosage").ToString,Container.DataItem("Frequency").ToString))) %>">
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")),Container.DataItem("Multidosage").ToString,Container.DataItem("Frequency").ToString)))%>
                                                                </td>
                                                                <td >
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Route")))%>
                                                                </td>
                                                                <td >
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Remarks")))%>
                                                                </td>
                                                                <td id="tdprevPeriod" runat="server" nowrap="true" class="clsContinuePresc">
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Period")))%>
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("PeriodTypeDesc")))%>
                                                                </td>
                                                                <td>
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Total_Qty")))%>
                                                                </td>
                                                                <td>
                                                                    <asp:UpdatePanel ID="updPack" ChildrenAsTriggers="false" UpdateMode="Conditional"
                                                                        runat="server">
                                                                        <ContentTemplate>
                                                                            <asp:DropDownList ID="cmbPack" runat="server">
                                                                            </asp:DropDownList>
                                                                        </ContentTemplate>
                                                                    </asp:UpdatePanel>
                                                                </td>
                                                                <td>
                                                                    <asp:UpdatePanel ID="updRemarks" ChildrenAsTriggers="false" UpdateMode="Conditional"
                                                                        runat="server">
                                                                        <ContentTemplate>
                                                                            <asp:TextBox ID="txtRemarks" runat="server"></asp:TextBox>
                                                                        </ContentTemplate>
                                                                    </asp:UpdatePanel>
                                                                </td>
                                                                <td>
                                                                    <asp:UpdatePanel ID="updLink" ChildrenAsTriggers="false" UpdateMode="Conditional"
                                                                        runat="server">
                                                                        <ContentTemplate>
                                                                            <%# getIsLinkedOrderImg(Container.DataItem("ROW_IDX"))%>
                                                                        </ContentTemplate>
                                                                    </asp:UpdatePanel>
                                                                </td>
                                                                <input type="hidden" id="hidGenericName" runat="server" value='<%# Container.DataItem("GenericName") %>' />
                                                                <input type="hidden" id="hidMedicineName" runat="server" value='<%# Container.DataItem("MedicineName") %>' />
                                                                <input type="hidden" id="hidStrength" runat="server" value='<%# Container.DataItem("Strength") %>' />
                                                                <input type="hidden" id="hidDosage" runat="server" value='<%# IIf(IsDBNull(Container.DataItem("Dosage")),"",Val(Container.DataItem("Dosage").ToString)) %>' />
                                                                <input type="hidden" id="hidUOM" runat="server" value='<%# Container.DataItem("UOM") %>' />
                                                                <input type="hidden" id="hidUOMCode" runat="server" value='<%# Container.DataItem("UOMCODE") %>' />
                                                                <input type="hidden" id="hidFrequency" runat="server" value='<%# IIf(IsDBNull(Container.DataItem("Frequency")),Container.DataItem("Multidosage").ToString,Container.DataItem("Frequency").ToString) %>' />
                                                                <input type="hidden" id="hdnMultipleFreq" runat="server" value='<%# Container.DataItem("MultipleFreq") %>' />
                                                                <input type="hidden" id="hidCatagory" runat="server" value='<%# Container.DataItem("Catagory") %>' />
                                                                <input type="hidden" id="hidRoute" runat="server" value='<%# Container.DataItem("Route") %>' />
                                                                <input type="hidden" id="hidRemarks" runat="server" value='<%# Container.DataItem("Remarks") %>' />
                                                                <input type="hidden" id="hidRMCode" runat="server" value='<%# Container.DataItem("RMCode") %>' />
                                                                <input type="hidden" id="hidPeriod" runat="server" value='<%# Container.DataItem("Period") %>' />
                                                                <input type="hidden" id="hidPeriodType" runat="server" value='<%# Container.DataItem("PeriodType") %>' />
                                                            </tr>
                                                        </ItemTemplate>
                                                    </asp:Repeater>
                                                </table>
                                            </div>
                                        </td>
                                        <td align="center">
                                            <asp:UpdatePanel ID="updAddExt" UpdateMode="Conditional" ChildrenAsTriggers="false"
                                                RenderMode="Inline" runat="server">
                                                <ContentTemplate>
                                                </ContentTemplate>
                                            </asp:UpdatePanel>
                                        </td>
                                    </tr>
                                    <tr>
                                        <td colspan="4">
                                            <div style="overflow: auto; width: 100%; height: 115px;">
                                                <table border="0" id="tblPLOrderList" style="width: 100%;" cellspacing="0" cellpadding="0">
                                                    <colgroup>
                                                        <col style="width: 60px;" />
                                                        <col style="padding-left: 5px; width: 150px" />
                                                        <col style="padding-left: 5px; width: 80px" />
                                                        <col style="padding-left: 5px; width: 80px" />
                                                        <col style="padding-left: 5px; width: 45px" />
                                                        <col style="padding-left: 5px; width: 45px" />
                                                        <col style="padding-left: 5px; width: 45px" />
                                                        <col style="padding-left: 5px; width: 40px" />
                                                        <col style="width: 25px;" />
                                                        <col style="width: 25px;" />
                                                        <col style="width: 20px;" />
                                                        <col style="padding-left: 5px; width: 86px" />
                                                        <col style="padding-left: 5px; width: 86px" />
                                                    </colgroup>
                                                </table>
                                            </div>
                                        </td>
                                    </tr>
                                </table>
                            </td>
                            <td valign="top" style="height: 60px;">
                                <asp:ImageButton ID="imgBtnAddPastList" onclientclick="fnAddPastOrderList(); return false;"
                                    Height="20px" Width="20px" ImageUrl="~/Images/Up_Arrow.png" runat="server"
                                    ToolTip="Add" TabIndex="-1" />
                                <br />
                                <br />
                                <asp:ImageButton ID="imgBtnRemove" Height="18px" Width="18px" ImageUrl="~/Images/Delete_Icon.png"
                                    runat="server" ToolTip="Remove" TabIndex="-1" onClientclick="fnRemove(); return false;" />
                                <br />
                                <br />
                                <asp:ImageButton ID="imgBtnMoveUp" Height="20px" Width="20px" ImageUrl="~/Images/Move_up_arrow.png"
                                    runat="server" ToolTip="Move Up" TabIndex="-1" onclientClick="fnMoveUPPLList(); return false;" />
                                <br />
                                <br />
                                <asp:ImageButton ID="img" Height="20px" Width="20px" ImageUrl="~/Images/Move_down_arrow.png"
                                    runat="server" ToolTip="Move Down" TabIndex="-1" onClientClick="fnMoveDownPLList(); return false;" />
                                <br />
                                <br />
                                <asp:ImageButton ID="imgReminder" Height="25px" Width="25px" ImageUrl="~/Images/Create_Reminder.png" runat="server" OnClientClick="return imgReminder_onclick();" ToolTip="Create Reminder" />
                                                              <i>  <asp:Label ID="lblReminderCount" runat="server" Text="2" BackColor="Red" ForeColor="White" Font-Size="9px" Font-Italic="True" Font-Names="bold"></asp:Label></i>
                         
                                <asp:HiddenField ID="hidAlternativeIds" runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td colspan='2' valign="bottom" style="padding-left: 3px;">
                                <table cellpadding="1" cellspacing="0" style="width: 250px;" border="0" onclick="return chkSMS_onclick();">
                                    <tr>
                                        <td>
                                            <input type="checkbox" id="chkSMS" class="clsCheckBox" />
                                        </td>
                                        <td style="text-align: left; width: 150px" onclick="return lbltxtSMS_onclick()">
                                            <label id="lbltxtSMS">
                                                Send as SMS</label>
                                        </td>
                                        <td>
                                            <asp:UpdatePanel ID="upnlImgPtDtls" runat="server" UpdateMode="Conditional">
                                                <ContentTemplate>
                                                    <asp:ImageButton ID="imgPatientInfo" runat="server" ImageAlign="Right" ClientIDMode="Static"
                                                        ImageUrl="~/Images/Live_Patient_Info.png" ToolTip="Patient Info" OnClientClick="return imgPatientInfo_onclick();" />
                                                </ContentTemplate>
                                            </asp:UpdatePanel>
                                        </td>
                                    </tr>
                                </table>
                            </td>
                            <td colspan='3' valign="bottom" align="right">
                                <table cellpadding="0" cellspacing="0" style="margin-right: 8px; margin-top: 5px">
                                    <tr>
                                        <td>
                                            <input type="button" id="btnSave" name="D12" value="Save" style="width: 44px; margin-right: 8px;"
                                                class="clsButton" onclick="return btnSave_onClick()" />
                                        </td>
                                        <td>
                                            <input type="button" id="btnPrint" name="D13" value="Print" style="width: 44px; margin-right: 8px;"
                                                class="clsButton" onclick="return btnPrint_onclick()" />
                                        </td>
                                        <td>
                                            <input type="button" id="btnExit" value="Exit" onclick="return btnExit_onclick()"
                                                style="width: 44px;" class="clsButton" />
                                        </td>
                                    </tr>
                                </table>
                            </td>
                            <td>
                            </td>
                        </tr>
                    </table>
                </div>
            </td>
            <td valign="top" style="width: 20%;">
                <div style="border: 2px groove #0099FF; height: 290px">
                    <table cellpadding="0" cellspacing="0" width="100%" style="margin-bottom: 5px">
                        <tr>
                            <td style="border: 1px Outset #0099FF; width: 45%; text-align: center; color: Black;
                                cursor: pointer; background-color: #cef76a; font-weight: bold; font-size: 12px;
                                height: 42px; margin: 0; padding: 0" onclick="FillLastPrescription();">
                                LAST PRESCRIPTION
                            </td>
                            <td style="border: 1px Outset #0099FF; width: 55%; text-align: center; color: Black;
                                cursor: pointer; background-color: #a6e2e1; font-weight: bold; font-size: 12px;
                                height: 42px; margin: 0; padding: 0">
                                STOCK QUANTITY
                            </td>
                        </tr>
                    </table>
                    <table id="tblLastPresc" cellpadding="0" cellspacing="0" width="100%" border="1">
                    <Colgroup>
                    <col style="width:30%"/>
                    <col style="width:30%"/>
                    <col style="width:40%"/>
                    </Colgroup>
                        <tr>
                            <td >
                                Medicine
                            </td>
                            <td>
                                UOM
                            </td>
                            <td >
                                Frequency
                            </td>
                        </tr>
                    </table>
                </div>
            </td>
        </tr>
        <tr style="display:none">
        <td>
                    <div style="border: 0px solid #16bbec; border-radius: 5px; box-shadow: 2px 2px 2px;
                        padding: 5px; padding-left: 10px; height: 70px; margin: 5px 0 5px 0; background-color: white;
                        width: 99%;">
                        <table cellpadding="0" cellspacing="0" style="width: 100%" border="0">
                            <tr style="width: 100%">
                                <td style="width: 100%" colspan="8">
                                    <u><b>Reminder</b></u>
                                </td>
                            </tr>
                            <tr>
                                <td colspan="8">
                                    &nbsp;
                                </td>
                            </tr>
                            <tr>
                                <td style="width: 150px;">
                                    Appointment Type
                                </td>
                                <td style="width: 100px; text-align: center">
                                    :
                                </td>
                                <td style="width: 200px;">
                                    <select id="cmbAppType" name="D15" onkeydown="return cmbAppType_onkeydown()" style="width: 200px"
                                        class="clsComboBox">
                                        <option value="0">Select</option>
                                    </select>
                                </td>
                            </tr>
                            <tr>
                                <td style="width: 150px;">
                                    County
                                </td>
                                <td style="width: 100px; text-align: center">
                                    :
                                </td>
                                <td style="width: 200px;">
                                    <select id="cmbTemplate" name="D15" onkeydown="return cmbTemplate_onkeydown()" style="width: 200px"
                                        class="clsComboBox">
                                        <option value="0">Select</option>
                                    </select>
                                </td>
                            </tr>
                            <tr>
                                <td style="width: 150px; height: 25px;">
                                    Followup Date and Time
                                </td>
                                <td style="width: 100px; text-align: center">
                                    :
                                </td>
                                <td style="width: 27%; height: 22px;">
                                    <asp:TextBox ID="txtFollowupDate" accesskey="" class="NormalText" Style="text-align: left"
                                        onkeypress="return txtFollowupDate_onkeypress()" onblur="return txtFollowupDate_onblur()"
                                        runat="server" Width="100px" MaxLength="10"></asp:TextBox>
                                    <AJAX:CalendarExtender ID="CE_txtDate" PopupButtonID="imgFolDate" runat="server"
                                        TargetControlID="txtFollowupDate" Format="dd/MM/yyyy">
                                    </AJAX:CalendarExtender>
                                    <asp:Image ID="imgFolDate" runat="server" onclick="return imgFolDate_onclick()" ImageUrl="~/Images/Calendar_scheduleHS.png"
                                        Style="cursor: pointer" />
                                </td>
                                <td>
                                    <table cellpadding="1" cellspacing="1" style="width: 100%" border="0">
                                        <tr style="width: 100%">
                                            <td>
                                                <input type="text" id="txtFollowupHrs" name="D32" maxlength="2" style="text-align: right;
                                                    width: 25px;" class="clsInputTextField" onkeypress="return txtFollowupHrs_onkeypress()"
                                                    onkeyup="return NumericCheck(event)" />
                                                &nbsp;
                                                <input type="text" id="txtFollowupMins" name="D33" maxlength="2" style="text-align: right;
                                                    width: 25px;" class="clsInputTextField" onkeypress="return txtFollowupMins_onkeypress()"
                                                    onkeyup="return NumericCheck(event)" />
                                            </td>
                                            <td>
                                                <asp:RadioButtonList ID="radImage" runat="server" RepeatDirection="Horizontal" align="center">
                                                    <asp:ListItem Text="&nbsp;Email&nbsp;&nbsp;" Value="1" type="radio">
                                                    </asp:ListItem>
                                                    <asp:ListItem Text="&nbsp;SMS&nbsp;&nbsp;" Value="0" type="radio"></asp:ListItem>
                                                </asp:RadioButtonList>
                                            </td>
                                        </tr>
                                    </table>
                            </tr>
                            <tr>
                                <td style="width: 150px">
                                    Processing Date and Time
                                </td>
                                <td style="width: 100px; text-align: center">
                                    :
                                </td>
                                <td style="width: 200px;">
                                    <asp:TextBox ID="txtProcessingDate" accesskey="" class="NormalText" Style="text-align: left"
                                        onkeypress="return txtProcessingDate_onkeypress()" onblur="return txtProcessingDate_onblur()"
                                        runat="server" Width="100px" MaxLength="10" Enabled="false"></asp:TextBox>
                                    <AJAX:CalendarExtender ID="CalendarExtender1" PopupButtonID="imgProcessingDate" runat="server"
                                        TargetControlID="txtProcessingDate" Format="dd/MM/yyyy">
                                    </AJAX:CalendarExtender>
                                    <asp:Image ID="imgProcessingDate" runat="server" onclick="return imgProcessingDate_onclick()"
                                        ImageUrl="~/Images/Calendar_scheduleHS.png" Style="cursor: pointer" />
                                </td>
                                <td>
                                    <table cellpadding="1" cellspacing="1" style="width: 100%" border="0">
                                        <tr style="width: 31%">
                                            <td>
                                                <input type="text" id="txtProcessingHrs" name="D32" maxlength="2" style="text-align: right;
                                                    width: 25px;" class="clsInputTextField" onkeypress="return txtProcessingHrs_onkeypress()"
                                                    onkeyup="return NumericCheck(event)" disabled="disabled" />
                                                &nbsp;
                                                <input type="text" id="txtProcessingMins" name="D33" maxlength="2" style="text-align: right;
                                                    width: 25px;" class="clsInputTextField" onkeypress="return txtProcessingMins_onkeypress()"
                                                    onkeyup="return NumericCheck(event)" disabled="disabled" />
                                            </td>
                                        </tr>
                                    </table>
                                </td>
                            </tr>
                        </table>
                    </div>
                </td>
        </tr>
       
    </table>
</asp:Content>
