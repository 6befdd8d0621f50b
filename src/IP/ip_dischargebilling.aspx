<%@ Page Title="" Language="VB" AutoEventWireup="false" MasterPageFile="~/Site.Master"
    CodeFile="ip_dischargebilling.aspx.vb" Inherits="IP_DischargeBilling" %>

<%@ MasterType VirtualPath="~/MasterPage.Master" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">
    <div>
        <input type="text" id="txtptpay" style="width: 92%; text-align: right" class="txtreadonly deciml"
            autocomplete="off" readonly="readonly" runat="server" />
        <input type="hidden" id="hidptpay" runat="server" />
        <input type="text" id="txtvatcess2" style="width: 92%; text-align: right" class="txtreadonly deciml"
            autocomplete="off" readonly="readonly" runat="server" />
        <input type="hidden" id="Hidden1" runat="server" />
        <input type="text" id="txtnetcramnt" style="width: 92%; text-align: right" class="txtreadonly deciml"
            autocomplete="off" readonly="readonly" runat="server" />
        <input type="hidden" id="hidnetcramt" runat="server" />
        <table id="tbTopup" style="width: 100%;" visible="false" runat="server">
            <tr style="width: 100%;">
                <td colspan="2" style="width: 100%; text-align: center;">
                    <font class="NewLabelclass" style="font-size: 16px; text-decoration: underline; font-weight: bold;
                        font-variant: small-caps;">Discharge Billing </font>
                </td>
            </tr>
            <tr>
                <td style="width: 23%">Co-Payment
                                                                    </td>
                <td style="width: 70%">
                                                                        <input type="text" id="txtcopayamttopup" style="width: 30%; text-align: right;" class="txtreadonly deciml"
                        autocomplete="off" readonly="readonly" runat="server" />
                                                                    </td>
            </tr>
            <tr>
                <td style="width: 23%;">Customer
                                                                    </td>
                <td style="width: 70%">
                                                                        <label id="lblcustomertopup" style="" runat="server">
                                                                        </label>
                                                                    </td>
            </tr>
            <tr>
                <td style="width: 23%;">Credit Amount
                                                                    </td>
                <td style="width: 70%">
                                                                        <input type="text" id="txtcredittopup" style="width: 30%; text-align: right" class="txtreadonly deciml"
                        autocomplete="off" readonly="readonly" runat="server" />
                                                                    </td>
            </tr>
        </table>
        <div style="width: 100%;">
            <table style="width: 100%;" style="background: #0cb14e">
                <tr>
                    <td style="width: 1%">
                        <asp:CheckBox ID="chkKeepAdvance" runat="server" Enabled="true" AutoPostBack="true" Visible="false" />
                    </td>
                    <td style="width: 4%">
                        <asp:CheckBox ID="chkAllAdvance" runat="server" Enabled="true" Visible="false" />
                    </td>
                    <td>
                    </td>
                    <td style="width: 1%">
                    </td>
                    <td style="white-space: nowrap; font-size: 12px; width: 5%;">
                        <label for="chkSendApproval" style="cursor: pointer;" visible="false" id="lblSendApproval" runat="server">
                                                    Send for approval</label>
                        <input type="checkbox" name="chkSendApproval" id="chkSendApproval" style="vertical-align: middle;"
                            checked="checked" visible="false" runat="server" />
                        <label id="lblPackageName" class="ClsPkName" visible="false" title="Package Details" runat="server">
                                                    </label>
                    </td>
                    <td style="width: 3%">
                    </td>
                </tr>
            </table>
        </div>
        <img id="imgPhoto" class="LGShadow LGBorder" src="../img/nophoto.png"
            style="padding: 4px; border-color: rgb(168, 168, 168); height: 75px; float: right;
            margin: 5px 5px;" runat="server" />
        <input type="text" id="txtdate" readonly="readonly" style="border: none; margin-top: 4px; font-weight: bold;
            font-size: 14px; text-align: center; margin-left: 10px; background-color: Orange;
            color: Black; height: 20px; width: 100%;" runat="server" />
        <input type="text" id="txtadmdate" readonly="readonly" style="border: none; margin-top: 4px; font-weight: bold;
            font-size: 14px; text-align: center; margin-left: 10px; background: rgb(169, 16, 16);
            height: 20px; color: White; width: 100%;" runat="server" />
        <input type="hidden" id="hidAdmit" runat="server" />
        <input type="text" id="txtdisdate" readonly="readonly" style="border: none; margin-top: 4px; font-weight: bold;
            font-size: 14px; text-align: center; background: rgba(9, 121, 179, 0.97); color: White;
            height: 20px; width: 100%; margin-left: 10px;" runat="server" />
        <input type="hidden" id="hidDischarge" runat="server" />
        <label id="lblcancel" style="font-size: 18px; display: none; font-weight: bold; color: Red;
            margin-right: 25px;" runat="server">
                                        Cancelled</label>
        <input type="text" id="rrbtn" readonly="readonly" value="Room Rent[F2]" class="NewButton btnStyle"
            title="Room Rent" runat="server" />
        <input type="text" id="serbtn" readonly="readonly" value="Service[F3]" class="NewButton btnStyle"
            title="Service" style="width:70px;" runat="server" />
        <input type="text" id="visbtn" readonly="readonly" value="Visit[F4]" class="NewButton btnStyle"
            title="Visit" style="width:70px;" runat="server" />
        <input type="text" id="surbtn" readonly="readonly" value="Surgery[F5]" class="NewButton btnStyle"
            title="Surgery" style="width:70px;" runat="server" />
        <input type="text" id="advbtn" readonly="readonly" value="Advance[F6]" class="NewButton btnStyle"
            title="Advance" runat="server" />
    </div>

</asp:Content>
