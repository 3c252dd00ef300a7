<%@ Page Language="VB" AutoEventWireup="false" CodeFile="PaymentMode.aspx.vb"
    Inherits="Pharmacy_PaymentMode" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <title></title>
    <link href="../css/EMRStyle.css" rel="stylesheet" type="text/css" />
    <link href="../css/EMRPatientRecord.css" rel="stylesheet" type="text/css" />
    <link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet"
        type="text/css" />
    <script type='text/javascript' charset="utf-8" src='../Scripts/jquery.fingerprint.js'></script>
    <script type='text/javascript' charset="utf-8" src='../Scripts/Moment/moment.min.js'></script>
    <script type='text/javascript' charset="utf-8" src='../Scripts/Pharmacy_Js/SwipingOptions.js'></script>
    <style type="text/css">
        .textboxs
        {
            height: 35px;
            width: 150px;
            color: #DB7093;
            margin-left: 0px;
        }
        #cover_mask
        {
            z-index: 1000;
            background-color: black;
            filter: alpha(opacity=50);
            -moz-opacity: 0.8;
            -khtml-opacity: 0.7;
            opacity: 0.9;
        }
    </style>
    <script type="text/javascript">
        var amt = '<%=HttpUtility.JavaScriptStringEncode(Request("amt"))%>';
    </script>
</head>
<body>
    <form id="form1" runat="server">
        <asp:ScriptManager ID="ScriptManager1" runat="server">
        </asp:ScriptManager>
        <asp:UpdateProgress ID="divLoadMessage" runat="server">
            <ProgressTemplate>
                <div class="divLoadStatus">
                    Processing.. Please Wait...
                </div>
            </ProgressTemplate>
        </asp:UpdateProgress>
        <div id="divMessage" class="divNormalMessage" style="display: none">
        </div>
        <asp:UpdatePanel ID="UpdatePanel1" runat="server">
            <ContentTemplate>
            <input type="hidden" id="hdncardno" runat="server" />
            <input type="hidden" id="hdncardname" runat="server" />
            <input type="hidden" id="hdnexpiry" runat="server" />
            <input type="hidden" id="hdnreceipt" runat="server" />
            <div style="padding: 5px">
                <div class="boxtemplateHeader" style="width: 426%; height: 40px; cursor: move; color: Maroon;
                    font-size: medium; font-size: larger" id="divdrag">
                </div>
                <div style="width: 100%">
                    <table id="tabpaymode" style="width: 100%">
                        <tr>
                            <td>
                                <label id="lblPatPayable" runat="server"></label> 
                                </td>
                                <td>
                                    <input type="text" id="txtPatpay" runat="server" value="0.00" class="RedNumericValue txtDecimal" readonly="readonly"
                                    style="width: 150px; font-size: 16px; text-align: right;" autofill="off" />
                            </td>
                            <td style="width: 10%">
                                <div style="display:none">
                                <input type="text" id="txtCashAmt" runat="server" value="0.00" class="RedNumericValue textboxs txtDecimal"
                                    style="width: 85%; font-size: 16px; text-align: right;" autofill="off" onfocus="this.select()"
                                    onkeypress="return numOnly(event);" />
                                <input type="text" id="txtcashsettled" runat="server" value="0.00" class="RedNumericValue textboxs txtDecimal"
                                    style="width: 85%; font-size: 16px; text-align: right;" autofill="off"
                                    disabled="disabled" />
                                <input type="text" id="txttotalsettled" runat="server" value="0.00" class="RedNumericValue textboxs txtDecimal"
                                    style="width: 85%; font-size: 16px; text-align: right;" autofill="off"
                                    disabled="disabled" />
                                </div>
                            </td>
                            <td style="display:none">
                                                    <asp:Label ID="lblreturn" runat="server" Text="Return Amount" />
                                                </td>
                                                <td style="display:none">
                                                    <input type="text" id="txtreturnamt" runat="server" value="0.00" class="RedNumericValue textboxs txtDecimal"
                                    style="width: 85%; font-size: 16px; text-align: right;" autofill="off"
                                    disabled="disabled" />
                            </td>
                            <td style="visibility: hidden;" >
                                <input type="text" id="txtChequeDDAmt" runat="server" value="0.00" class="RedNumericValue textboxs txtDecimal"
                                    style="width: 85%; font-size: 16px; text-align: right;" autofill="off"
                                    onfocus="this.select()" onkeypress="return numOnly(event);" />
                            </td>
                            <td>
                                <asp:DropDownList runat="server" ID="ddlBankpymt" Width="89%"
                                    AutoPostBack="true">
                                </asp:DropDownList>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtInstrumentNo" MaxLength="20"
                                    CssClass="textboxs" Style="width: 85%;">
                                </asp:TextBox>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtDateOnInstrument" CssClass="textboxs"
                                    Style="width: 85%;">
                                </asp:TextBox>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtBankName" MaxLength="30"
                                    CssClass="textboxs" Style="width: 85%;">
                                </asp:TextBox>
                                                        <asp:DropDownList runat="server" ID="ddlBank" Width="89%"
                                    Visible="false">
                                </asp:DropDownList>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtaccountno" MaxLength="20"
                                    CssClass="textboxs" Style="width: 85%;">
                                </asp:TextBox>
                            </td>
                            <td>
                                <input type="text" id="txtCardAmt" runat="server" value="0.00" maxlength="10" class="RedNumericValue textboxs txtDecimal"
                                    style="width: 85%; font-size: 16px; text-align: right;" autofill="off" onfocus="this.select()"
                                    onkeypress="return numOnly(event);" />
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtCardNo" CssClass="textboxs"
                                    Style="width: 85%;" MaxLength="30" onkeypress="return numOnly(event);" data-manname="BMC_CARDNO">
                                </asp:TextBox>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtCreditCardName" MaxLength="30"
                                    CssClass="textboxs" Style="width: 85%;" data-manname="BMC_CARDNAME">
                                </asp:TextBox>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtCardExpDate" CssClass="textboxs"
                                    Style="width: 85%;" data-manname="BMD_EXPDATE">
                                </asp:TextBox>
                            </td>
                            <td style="display:none">
                                <asp:TextBox runat="server" ID="txtReceiptNo" MaxLength="50"
                                    CssClass="textboxs" Style="width: 85%;" data-manname="BMC_CARDAPPCODE">
                                </asp:TextBox>
                            </td>
                            <td>
                                <asp:TextBox runat="server" ID="txtauthcode" MaxLength="30"
                                    CssClass="textboxs" Style="width: 85%;">
                                </asp:TextBox>
                            </td>
                            <td>
                                <asp:DropDownList runat="server" ID="ddlSwipe" Style="width: 89%;">
                                </asp:DropDownList>
                            </td>
                        </tr>
                    </table>
                    <div style="display: none">
                        <asp:HiddenField runat="server" ID="hidDecimal" />
                    </div>
                    <div class="Clear">
                    </div>
                    <asp:HiddenField runat="server" ID="hfswaipeMachineCode" />
                    <input type="hidden" id="hfswcode" runat="server" />
                    <input type="hidden" id="hdnswipe" runat="server" />
                </div>

                <div id="divPartialpay" style="display: none; padding: 20px;">
                    <b style="font-size: medium">Total Credit Amount :
                    <label id="partpaylblPtpay" runat="server"></label>
                    </b><b style="font-size: medium; color: Red; float: right">Pending Amount :
                    <label id="partpaylblpending" runat="server"></label>
                    </b>
                    <br />
                    <br />
                    Customer :
                <select id="partpaycmbcust" runat="server" style="width: 200px">
                    </select>
                    <br />
                    <table style="width: 100%">
                        <tr style="background-color: #EFEFEF">
                            <td>Invoice No
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtInvno" runat="server" maxlength="13" onkeypress="return NumbersOnly(event);"
                                    disabled="disabled" />
                                </td>
                                <td>Invoice Date
                                </td>
                                <td>:
                                <input type="text" id="partpaytxtInvdate" runat="server" maxlength="13" onkeypress="return NumbersOnly(event);"
                                    disabled="disabled" />
                            </td>
                            <td>Cash Amt.
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtcash" runat="server" maxlength="13" value="0.00" onkeypress="return NumbersOnly(event);"
                                    class="Dtxt txtDecimal" style="text-align: right" />
                                </td>
                                <td>Payment Types
                                </td>
                                <td>:
								<select id="partpaycmbbkpymt" runat="server" style="width: 154px" disabled="disabled" onchange="SelectEntryPartPay();">
                                </select>
                            </td>
                            <td>Cheque/DD No.
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtchq" runat="server" maxlength="13" value="0.00" onkeypress="return NumbersOnly(event);"
                                    class="Dtxt txtDecimal" style="text-align: right" />
                                </td>
                                <td>Cheque/DD Date
                                </td>
                                <td>:
                                <input type="text" id="partpaytxtchqdate" runat="server" maxlength="13" onfocus="javascript:NewCal('partpaytxtchqdate','ddmmyyyy')"
                                    disabled="disabled" />
                            </td>
                            <td>Credit card No.
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtcredit" runat="server" maxlength="13" value="0.00" onkeypress="return NumbersOnly(event);"
                                    class="Dtxt txtDecimal" style="text-align: right" />
                                </td>
                                <td>Cheque/DD No./Ref No.
                                </td>
                                <td>:
                                <input type="text" id="partpaytxtchqno" runat="server" maxlength="13" onkeypress="return NumbersOnly(event);"
                                    disabled="disabled" />
                            </td>
                        </tr>
                        <tr style="background-color: #EFEFEF">
                            <td>Account No.
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtAcccntno" runat="server" maxlength="13" />
                            </td>
                            <td>Bank
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtbank" runat="server" maxlength="13" />
                            </td>
                            <td>Card Name
                            </td>
                            <td>:
                                <input type="text" id="partpaytxtcardnm" runat="server" maxlength="13" disabled="disabled" />
                            </td>
                            <td>Expiry Date
                            </td>
                            <td>:
                                <input type="text" readonly id="partpaytxtcardExpdate" runat="server" maxlength="13" disabled="disabled" />
                            </td>
                            <td>Instrument Deposited in
                            </td>
                            <td>:
                                <select id="partpaycmbdepbank" runat="server" style="width: 154px" disabled="disabled">
                                </select>
                            </td>

                            <td>Swipe Machine
                            </td>
                            <td>:
                                <select id="partpayswipe" runat="server" style="width: 154px" disabled="disabled">
                                </select>
                            </td>

                        </tr>
                    </table>
                </div>
            </div>
            <script type="text/javascript">
                var UserName = '<%=HttpUtility.JavaScriptStringEncode(Convert.ToString(Session("UserName")))%>';
            </script>
            </ContentTemplate>
        </asp:UpdatePanel>
    </form>
</body>
</html>
