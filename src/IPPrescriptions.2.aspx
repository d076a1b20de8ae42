<%@ Page Language="VB" AutoEventWireup="false" MasterPageFile="~/Master/EmrMaster.master" CodeFile="../Emr/EMR_IPPrescriptions.aspx.vb" Inherits="EMR_IPPrescriptions" %>

<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">
    <script src="../Scripts/jquery.contextMenu.js" type="text/javascript"></script>
     <script src="../Scripts/ContextMenu.js" type="text/javascript"></script>
    <link href="../Styles/jquery.contextMenu.css" rel="stylesheet" type="text/css" />
    <table style="width: 97%;">
        <tr>
            <td align="left" style="width: 5%;">&nbsp;<asp:Label ID="lblPatName" SkinID="label" Visible="true"
                runat="server" Text="Patient Name" ForeColor="black" Font-Size="Small"
                Font-Bold="true"></asp:Label>
            </td>
            <td style="width: 14%">
                <asp:TextBox ID="txtPatReg" TabIndex="1" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" Style="margin-left: 3px; float: left;width:90%"></asp:TextBox>
            </td>
            <td style="width: 14%">
                <asp:TextBox ID="txtPatName" TabIndex="2" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" Style="margin-left: 3px; float: left;width:90%"></asp:TextBox>
            </td>
            <td align="left" style="width: 5%;">
                <asp:Label ID="lblRegDate" SkinID="label" Visible="true" runat="server" Text="RegDate"
                    ForeColor="black" Font-Size="Small" Font-Bold="true"></asp:Label>
            </td>
            <td style="width: 14%">
                <asp:TextBox ID="txtRegDate" TabIndex="3" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" Style="margin-left: 3px; float: left;width:90%"></asp:TextBox>
            </td>
            <td align="left" style="width: 7%;">
                <asp:Label ID="lblBed" SkinID="label" Visible="true" runat="server" Text="Bed No."
                    ForeColor="black" Font-Size="Small" Font-Bold="true"></asp:Label>
            </td>
            <td style="width: 11%">
                <asp:TextBox ID="txtBed" TabIndex="4" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" Style="margin-left: 3px; float:left;width:85%"></asp:TextBox>
            </td>
            <td align="left" style="width: 6%;">
                <asp:Label ID="lblDocName" SkinID="label" Visible="true" runat="server" Text="Doctor Name"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 14%;">
                 <asp:TextBox ID="txtAdmDoc" TabIndex="5" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" Style="margin-left: 0px; float: left;width:95%"></asp:TextBox>
            </td>
        </tr>
        <tr>
            <td align="left" style="width: 5%;">
                	<asp:Label ID="Label2" SkinID="label" Visible="true" runat="server" Text="Dept. Group"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 14%;">
                <asp:DropDownList ID="ddlDeptGrp" TabIndex="6" Style="width: 100%; margin-left:3px; float:left;"
                    runat="server" AutoPostBack="True">
                </asp:DropDownList>
            </td>
            <td align="left" style="width: 5%;">
                <asp:Label ID="lblDeptName" SkinID="label" Visible="true" runat="server" Text="Department"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 14%">
                <asp:DropDownList ID="ddlDepartment" TabIndex="7" Style="width: 100%; margin-left:3px; float:left;"
                    runat="server" AutoPostBack="True">
                </asp:DropDownList>
            </td>
            <td align="left" style="width: 5%;">
                <asp:Label ID="lblCostCatg" SkinID="label" Visible="true" runat="server" Text="Price Class"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 14%">
                <asp:DropDownList ID="ddlPriceClass" TabIndex="8" Style="width: 100%; margin-left:3px; float:left;"
                    runat="server" AutoPostBack="True">
                    <asp:ListItem Text="-- Select Price Class --" Value="0"></asp:ListItem>
                </asp:DropDownList>
            </td>
            <td align="left" style="width: 9%">
                <asp:Label ID="lblPrescripId" SkinID="label" Visible="true" runat="server" Text="Prescrip.No"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>&nbsp;
            </td>
            <td style="width: 9%">
                <asp:TextBox ID="txtPrescripId" TabIndex="9" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" Style="margin-left: 0px; width:85%"></asp:TextBox>
            </td>
             <td align="left" style="width: 7%;">
                <asp:Label ID="lblPhyName" SkinID="label" Visible="true" runat="server" Text="Physician"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 14%" >
                <asp:TextBox ID="txtPhy" TabIndex="10" SkinID="textBoxStyle" Visible="true" runat="server"
                    Style="margin-left: 0px; width:95%"></asp:TextBox>
            </td>
        </tr>
        <tr>
            <td align="left" style="width: 6%;">
                <asp:Label ID="lblVisitDiag" SkinID="label" Visible="true" runat="server" Text="Diagnosis"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 27%;" colspan="3">
                <asp:TextBox ID="txtVisittDiag" TabIndex="11" SkinID="textBoxDisableStyle" TextMode="MultiLine" Enabled="false"
                    Visible="true" runat="server"  Style="margin-left: 3px; float:left; width:98%; height: 27px;
                    overflow: hidden;"></asp:TextBox>
            </td>
            <td colspan="6">
                <asp:CheckBox ID="chkboxniltreatment" runat="server" TabIndex="12" ForeColor="Black"
                    Text="Nil Treatment" Font-Size="Small" Font-Bold="true" />
                <asp:CheckBox ID="ChkboxDishCharge" Visible="False" runat="server" TabIndex="13"
                    ForeColor="Black" Text="Enable Discharge Charge" Font-Size="Small" Font-Bold="true"
                    AutoPostBack="True" />
            </td>
        </tr>
        <tr>
            <td align="left" style="width: 6%;">
                <asp:Label ID="lblPreDiag" SkinID="label" Visible="true" runat="server" Text="Prev. Diag"
                    Font-Bold="true" ForeColor="Black" Font-Size="Small"></asp:Label>
            </td>
            <td style="width: 27%" colspan="3">
                <asp:TextBox ID="txtPrevDiaDtls" TabIndex="13" SkinID="textBoxDisableStyle" Enabled="false"
                    Visible="true" runat="server" TextMode="MultiLine" Style="margin-left: 3px; float:left; width: 98%;
                    height: 27px;" onclick="txtPreDiag();"></asp:TextBox>
            </td>
            <td colspan="6">
                <asp:CheckBox ID="ChkboxDishsummary" Visible="False" runat="server" TabIndex="13" Enabled="False" Checked="true"
                    ForeColor="Black" Text="Enable Discharge Summary" Font-Size="Small" Font-Bold="true" />
            </td>
        </tr>
    </table>
    
    <div class="ScrollBlock" id="divipPrescription" style="width: 982px; height: 330px;">
       <table style="width: 97%; background-color:White;">
       <tr>
       <td style="width:84%;vertical-align:top;" >
       <div style="width:82%; border: none 0px red;    float: left;   margin-top: 19px;margin-left: 79px;margin-right: 56px;word-spacing: 3px; display:none;">
           <asp:Repeater ID="rptSavedMultiFreq" runat="server">
               <HeaderTemplate>
                </HeaderTemplate>
                 <ItemTemplate>
                  <tr>
                                                                <td>
                                                                    <input id="hdnFreqId" value='<%# Container.DataItem("FreqId") %>' runat="server" type="hidden" />
                                                                    <input id="hdnFreqName" value='<%# Container.DataItem("FreqName") %>' runat="server" type="hidden" />
                                                                    <input id="hdnItemCode" value='<%# Container.DataItem("ItemCode") %>' runat="server" type="hidden" />
                                                                    <input id="hdnFMNTime" value='<%# Container.DataItem("FMNTime") %>' runat="server" type="hidden" />
                                                                    <input id="hdnFreqCode" value='<%# Container.DataItem("FreqCode") %>' runat="server" type="hidden" />
                                                                    <%# HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("FreqName"))) %>
                                                                    <input id="hdnAutoTimeChange" value='<%# Container.DataItem("AutoTimeChange") %>' runat="server" type="hidden" />
                                                                    <input id="hdnQty" value='<%# Container.DataItem("qty") %>' runat="server" type="hidden" />
                                                                    <input id="hdnPdcSlno" value='<%# Container.DataItem("PDC_SLNO") %>' runat="server" type="hidden" />
                                                                    <input id="hdnfreqItemSlno" value='<%# Container.DataItem("Slno") %>' type="hidden" runat="server" />
                                                                    <input id="hdnDosage" value='<%# Container.DataItem("Dosage") %>' runat="server" type="hidden" />
                                                                    <input id="hdnFreqTime" value='<%# Container.DataItem("FreqTime") %>' runat="server" type="hidden" />
                                                                    <input id="hdnVsnOrder" value='<%# Container.DataItem("Vsn_Order") %>' runat="server" type="hidden" />
                                                                </td>
                                                                
                                                            </tr>
                                                        </ItemTemplate>
                                                        <FooterTemplate>
                                                         </table>
                                                        </FooterTemplate>
           </asp:Repeater>
       </div>
        <asp:Repeater ID="RptIPPrescription" runat="server" OnItemCommand="RptIPPrescription_ItemCommand"
                    OnItemDataBound="RptIPPrescription_ItemDataBound">
                    <ItemTemplate>
                                <table style="width: 99%; font-size: 12px;  margin-top: -1px; margin-left: 0.3%;" id="tbl1" cssclass="grid_border">
                                   <tr>
                                        <td style="width: 100%;">
                                            <table border="0" style="width: 100%;">
                                                <tr>
                                                    <td colspan="8">
                                                        <table>
                                                            <tr>
                                                            <td>
                                                               <asp:CheckBox ID="ChkMultidosage"  OnClick = "fncDisableMultidrugs();
                                                               fncShowFreq();" 
                                                               Font-Bold="true" Enabled="true" runat="server" CssClass="ClsNotEdit" Text="Multi-Drugs" CausesValidation="true" />
                                                            </td>
                                                                <td rowspan="2">
                                                                    <asp:TextBox ID="txtFrequency" runat="server" TabIndex="24" Height="25px" Style="margin-left: 0px;
                                                                        width: 98%;" AutoComplete="Off" onkeydown="FncFreqsearch();"></asp:TextBox>
                                                                </td>
                                                                <td colspan="5">
                                                                    <div id="divFrequencyDisplay" class="LGShadow LGCorner" style="top: 264.5px; width: 40%;
                                                                        left: 202px; position: absolute; display: none; z-index: 1001;">
                                                                        <div class="LGToolbar LGCorner LGwhiteShadow" style="width: 100%; height: 21px; color: #000;">
                                                                            <div class="LGCorner LGGreySolidBackground" style="color: #000; height: 21px; width: auto;
                                                                                text-align: center; float: left; margin: 0.5; margin-left: 5px;">
                                                                                Search Frequency</div>
                                                                            <div class="LGFloatr">
                                                                                <button id="btnFreqCloseItem" class="LGBlueGlassy LGCorner LGFloatr" style="padding: 0;
                                                                                    border: 0; height: 21px;" onclick="closeFreqItems();">
                                                                                    <img src="../Img/cancel_small.png" alt="Close" />
                                                                                </button>
                                                                            </div>
                                                                        </div>
                                                                        <div style="height: 170px;">
                                                                            <table style="height: auto; width: 100%;">
                                                                                <tr>
                                                                                    <td>
                                                                                        <input type="text" id="txtFreqSearchItem" title="Press ENTER Key For Fast Search.."
                                                                                            tabindex="25" class="LGCorner ClsEdit" style="margin-left: 27px;" />
                                                                                    </td>
                                                                                    <td align="center" style="color: #000; font-weight: bold; width: auto;">
                                                                                        <img src="../Img/magnifier_zoom_in.png" title="Freqencycode" />
                                                                                    </td>
                                                                                    <td align="left">
                                                                                        <input type="text" id="txtFreqCode" tabindex="26" class="LGCorner ClsEdit" style="margin-left: 5px;
                                                                                            width: 60%;" />
                                                                                    </td>
                                                                                    <td>
                                                                                        <input type="hidden" id="hdnInsertFreq" style="width: 5%;" />
                                                                                    </td>
                                                                                    <td id="btnAddDosageFreq" runat="server" align="center">
                                                                                        <img id="imgFreqNewItem" src="../Img/add.png" style="height: 15px; cursor: pointer;
                                                                                            margin-left: 13%;" alt="Add Frequency" onclick="DosageFreq()" title="Add Frequency" />
                                                                                    </td>
                                                                                </tr>
                                                                            </table>
                                                                            <div id="divFreqResult" class="ScrollShow" style="height: 140px; width: 100%; background-color: #d2e1ef;
                                                                                border-top: 1px solid #fff; overflow: auto;">
                                                                                <table id="tblfreqcodeItem" class="FixedTables" style="width: 100%; font-family: Calibri;
                                                                                    font-size: 13px;">
                                                                                </table>
                                                                            </div>
                                                                        </div>
                                                                    </div>
                                                                </td>
                                                                                                                      <td align="left" style="width:8%;">    <label ID="Label1" 
                                                                                 runat="server" Text="Pre.Date" >Pre.Date</label> 
                                                            </td>
                                                            <td style="width:18%;">
                                                                <asp:TextBox ID="txtPrescDate" runat="server" SkinID="textBoxDisableStyle" Style="width:60%; text-align:center;"   ReadOnly="True" ></asp:TextBox>  
                                                                &nbsp;<label ID="Label12" 
                                                                                 runat="server" Text="Time" >Time</label> 
                                                                 <asp:TextBox ID="TxtPrescTime" runat="server" SkinID="textBoxDisableStyle" Style="width:40%; text-align:center;"   
                                                                    ReadOnly="True"></asp:TextBox>
                                                           </td>
                        <td>
                        </td>
                    </tr>
               
               </table>
       </div>
       </td>
       </tr>
       </table>
       </div>
</asp:Content>
