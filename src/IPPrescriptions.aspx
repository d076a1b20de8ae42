<%@ Page Title="In-Patient Prescriptions" Language="vb" AutoEventWireup="true" MasterPageFile="~/Site.Master"
    CodeBehind="IPPrescriptions.aspx.vb" Inherits="EMR_IPPrescriptions" UICulture="auto"
    Culture="auto" meta:resourcekey="PageResource1" %>

<asp:Content ID="Content1" ContentPlaceHolderID="SummaryTitle" runat="Server">
</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">
    <asp:ScriptManager ID="ScriptManager1" runat="server" ScriptMode="Release" EnableScriptLocalization="true"
        EnableScriptGlobalization="true">
    </asp:ScriptManager>
    <asp:UpdateProgress ID="updateProgress1" runat="server">
        <ProgressTemplate>
                <div class="divLoadStatus" style="top: 40px">
                    Working...Please Wait...
                </div>
            </ProgressTemplate>
    </asp:UpdateProgress>
    <asp:UpdatePanel runat="server" ID="UpdatePanel5" UpdateMode="Conditional">
        <ContentTemplate>
            <table style="width: 101%; height: 23px;">
                <tr>
                    <td>
                        <input name="chkDispAllGeneric" type="checkbox" id="chkDispAllGeneric" runat="server" />
                    </td>
                    <td></td>
                    <td>
                        <input name="chkDispAllMedicine" type="checkbox" id="chkDispAllMedicine" runat="server" />
                    </td>
                    <td></td>
                    <td>
                        <input name="chkDispAllFrequency" type="checkbox" id="chkDispAllFrequency" runat="server" />
                    </td>
                    <td></td>
                    <td>
                        <span id="spRefReqBy" runat="server" style="font-size: 1.2em; background-color: hsl(14, 99%, 51%); padding: 5px; border-radius: 17px;"></span>
                    </td>
                    <td></td>
                    <td>
                        <label id="lblcapMaxCredit" runat="server">
                Maximum Credit Limit :</label>
            <asp:Label runat="server" ID="lblMaxCreditLimit" CssClass="hideclass" Style="font-weight: bold">0.00</asp:Label>
             <asp:Label runat="server" ID="lblremaining" Style="color: #920707"></asp:Label>
              <asp:Label runat="server" ID="lblRemngAmnt" Style="font-weight: bold; display:none;">0.00</asp:Label>
              <input type="hidden" runat="server" id="hdnpreapproval" />
            <input type="hidden" runat="server" id="hidpreamount" value="0.00" />  
             <input type="hidden" runat="server" id="hidTotalCredit" value="0.00" />
            <input type="hidden" runat="server" id="hidTotalRemaning" value="0.00" />
                                             <input type="hidden" runat="server" id="hidDecimal" />
        </div>
                                    </td>
                                        <td>
                                             <div id="btnPrescTemplate" runat="server" style="float: right;width: 88px;color:Black;" class="NewButton"><img src="../Img/Template.png">
                                                Template</div>
                                                
                                        </td>
                                    </tr>
                                </table>
                            </ContentTemplate>
    </asp:UpdatePanel>
    <asp:UpdatePanel runat="server" ID="UpdatePanel6" UpdateMode="Conditional">
        <ContentTemplate>
            <input type="checkbox" id="chkShowAll" runat="server" style="margin-bottom: 8px; margin-left: 65px;" />
           
                            <div style="max-height: 300px; overflow-y: auto;" id="divtemplateItems" runat="server">
                                </div>
                                <input type="hidden" name="hdnTemplateValue" id="hdnTemplateValue" runat="server" value="All" />
                            </ContentTemplate>
    </asp:UpdatePanel>
    <div id="divTemplatecaption" runat="server" class="SelectAll" style="padding: 8px; background-color: rgb(17, 169, 228); float: left; margin-top: 3px; margin-left: 5px;">
                                        Prescription Templates
                                    </div>
    <div id="divtemplatehorizontal" runat="server" style="display: block; position: static; margin-top: -10px;">
                                    </div>
    <img src="../img/arrow-down.png" id="imgtempDown" runat="server" style="cursor: pointer; background-color: transparent; float: right;" title="Show More Templates" />
    <div id="divTemplateHide" runat="server" style="display: none; position: static;">
                                    </div>
    <input type="hidden" runat="server" id="hdnChanged" />
    <input type="hidden" runat="server" id="hdnItemindex" />
    <input type="hidden" runat="server" id="hdnMode" />
    <input type="hidden" runat="server" id="hdnErx" />
    <input type="hidden" runat="server" id="hdnAllergyDisplay" />
    <input type="button" runat="server" id="btnInserttemplate" style="display: none;" />
    <input type="hidden" runat="server" id="hidRepeatGeneric" value="0" />
    <input type="hidden" runat="server" id="hidRepeatGencode" value="" />
    <input type="hidden" runat="server" id="hdnHideScheduleTime" value="" />
    <input type="hidden" runat="server" id="hdnStopMode" value="N" />
    <input type="hidden" runat="server" id="hdnItemEdited" />
    <input type="hidden" runat="server" id="hdnremReason" />
    <input type="hidden" runat="server" id="Hidden1" />
</asp:Content>
