Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class pharmacy_paymentmode_aspx
    Inherits Global.Pharmacy_PaymentMode
    Implements System.Web.SessionState.IRequiresSessionState

    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Pharmacy/PaymentMode.aspx"
        If Not __initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/Pharmacy/PaymentMode.aspx"
            dependencies(1) = "~/Pharmacy/PaymentMode.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/EMRStyle.css"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/EMRPatientRecord.css"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim titleControl As HtmlTitle = __BuildControl__control2()
        Dim styleLink As HtmlLink
        Dim recordLink As HtmlLink
        Dim jqueryLink As HtmlLink
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(titleControl)
        styleLink = __BuildControl__control3()
        parser.AddParsedSubObject(styleLink)
        recordLink = __BuildControl__control4()
        parser.AddParsedSubObject(recordLink)
        jqueryLink = __BuildControl__control5()
        parser.AddParsedSubObject(jqueryLink)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderHead1))
        Return ctrl
    End Function

    Private Sub __RenderHead1(__w As HtmlTextWriter, parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        parameterContainer.Controls(1).RenderControl(__w)
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "    <script type='text/javascript' charset=""utf-8"" src='../Scripts/jquery.fingerprint.js'></script>" & vbCrLf & "    <script type='text/javascript' charset=""utf-8"" src='../Scripts/Moment/moment.min.js'></script>" & vbCrLf & "    <script type='text/javascript' charset=""utf-8"" src='../Scripts/Pharmacy_Js/SwipingOptions.js'></script>" & vbCrLf & "    <style type=""text/css"">" & vbCrLf & "        .textboxs" & vbCrLf & "        {" & vbCrLf & "            height: 35px;" & vbCrLf & "            width: 150px;" & vbCrLf & "            color: #DB7093;" & vbCrLf & "            margin-left: 0px;" & vbCrLf & "        }" & vbCrLf & "        #cover_mask" & vbCrLf & "        {" & vbCrLf & "            z-index: 1000;" & vbCrLf & "            background-color: black;" & vbCrLf & "            filter: alpha(opacity=50);" & vbCrLf & "            -moz-opacity: 0.8;" & vbCrLf & "            -khtml-opacity: 0.7;" & vbCrLf & "            opacity: 0.9;" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        var amt = '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("amt")))
        __w.Write("';" & vbCrLf & "    </script>" & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim ctrl As New ScriptManager()
        ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(__ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""divLoadStatus"">" & vbCrLf & "                    Processing.. Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControldivLoadMessage() As UpdateProgress
        Dim ctrl As New UpdateProgress()
        divLoadMessage = ctrl
        ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control6))
        ctrl.ID = "divLoadMessage"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdncardno() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdncardno = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdncardno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdncardname() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdncardname = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdncardname"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnexpiry() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnexpiry = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnexpiry"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnreceipt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnreceipt = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnreceipt"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblPatPayable() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        lblPatPayable = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblPatPayable"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtPatpay() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtPatpay = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtPatpay"
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 150px; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCashAmt() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtCashAmt = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCashAmt"
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue textboxs txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcashsettled() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcashsettled = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtcashsettled"
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue textboxs txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxttotalsettled() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txttotalsettled = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txttotalsettled"
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue textboxs txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblreturn() As Label
        Dim ctrl As New Label()
        lblreturn = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblreturn"
        ctrl.Text = "Return Amount"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtreturnamt() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtreturnamt = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtreturnamt"
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue textboxs txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtChequeDDAmt() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtChequeDDAmt = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtChequeDDAmt"
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue textboxs txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlBankpymt() As DropDownList
        Dim ctrl As New DropDownList()
        ddlBankpymt = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlBankpymt"
        ctrl.Width = New Unit(89.0R, UnitType.Percentage)
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtInstrumentNo() As TextBox
        Dim ctrl As New TextBox()
        txtInstrumentNo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtInstrumentNo"
        ctrl.MaxLength = 20
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDateOnInstrument() As TextBox
        Dim ctrl As New TextBox()
        txtDateOnInstrument = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtDateOnInstrument"
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtBankName() As TextBox
        Dim ctrl As New TextBox()
        txtBankName = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtBankName"
        ctrl.MaxLength = 30
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlBank() As DropDownList
        Dim ctrl As New DropDownList()
        ddlBank = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlBank"
        ctrl.Width = New Unit(89.0R, UnitType.Percentage)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaccountno() As TextBox
        Dim ctrl As New TextBox()
        txtaccountno = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtaccountno"
        ctrl.MaxLength = 20
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCardAmt() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtCardAmt = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtCardAmt"
        ctrl.Value = "0.00"
        ctrl.MaxLength = 10
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue textboxs txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; font-size: 16px; text-align: right;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onfocus", "this.select()")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCardNo() As TextBox
        Dim ctrl As New TextBox()
        txtCardNo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtCardNo"
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        ctrl.MaxLength = 30
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("data-manname", "BMC_CARDNO")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCreditCardName() As TextBox
        Dim ctrl As New TextBox()
        txtCreditCardName = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtCreditCardName"
        ctrl.MaxLength = 30
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("data-manname", "BMC_CARDNAME")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCardExpDate() As TextBox
        Dim ctrl As New TextBox()
        txtCardExpDate = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtCardExpDate"
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("data-manname", "BMD_EXPDATE")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtReceiptNo() As TextBox
        Dim ctrl As New TextBox()
        txtReceiptNo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtReceiptNo"
        ctrl.MaxLength = 50
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("data-manname", "BMC_CARDAPPCODE")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtauthcode() As TextBox
        Dim ctrl As New TextBox()
        txtauthcode = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtauthcode"
        ctrl.MaxLength = 30
        ctrl.CssClass = "textboxs"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 85%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlSwipe() As DropDownList
        Dim ctrl As New DropDownList()
        ddlSwipe = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlSwipe"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 89%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidDecimal() As HiddenField
        Dim ctrl As New HiddenField()
        hidDecimal = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidDecimal"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfswaipeMachineCode() As HiddenField
        Dim ctrl As New HiddenField()
        hfswaipeMachineCode = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hfswaipeMachineCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfswcode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hfswcode = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfswcode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnswipe() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnswipe = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnswipe"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaylblPtpay() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        partpaylblPtpay = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "partpaylblPtpay"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaylblpending() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        partpaylblpending = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "partpaylblpending"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaycmbcust() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        partpaycmbcust = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "partpaycmbcust"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 200px")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtInvno() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtInvno = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtInvno"
        ctrl.MaxLength = 13
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtInvdate() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtInvdate = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtInvdate"
        ctrl.MaxLength = 13
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtcash() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtcash = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtcash"
        ctrl.MaxLength = 13
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Dtxt txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaycmbbkpymt() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        partpaycmbbkpymt = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "partpaycmbbkpymt"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 154px")
        ctrl.Disabled = True
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onchange", "SelectEntryPartPay();")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtchq() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtchq = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtchq"
        ctrl.MaxLength = 13
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Dtxt txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtchqdate() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtchqdate = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtchqdate"
        ctrl.MaxLength = 13
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onfocus", "javascript:NewCal('partpaytxtchqdate','ddmmyyyy')")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtcredit() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtcredit = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtcredit"
        ctrl.MaxLength = 13
        ctrl.Value = "0.00"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Dtxt txtDecimal")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "text-align: right")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtchqno() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtchqno = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtchqno"
        ctrl.MaxLength = 13
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtAcccntno() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtAcccntno = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtAcccntno"
        ctrl.MaxLength = 13
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtbank() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtbank = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtbank"
        ctrl.MaxLength = 13
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtcardnm() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtcardnm = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "partpaytxtcardnm"
        ctrl.MaxLength = 13
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaytxtcardExpdate() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        partpaytxtcardExpdate = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "")
        ctrl.ID = "partpaytxtcardExpdate"
        ctrl.MaxLength = 13
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpaycmbdepbank() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        partpaycmbdepbank = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "partpaycmbdepbank"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 154px")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpartpayswipe() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        partpayswipe = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "partpayswipe"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 154px")
        ctrl.Disabled = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(__ctrl As Control)
        Dim cardNoHidden As HtmlInputHidden = __BuildControlhdncardno()
        Dim returnLabel As Label
        Dim returnAmountText As HtmlInputText
        Dim chequeAmountText As HtmlInputText
        Dim bankPaymentList As DropDownList
        Dim instrumentNoText As TextBox
        Dim instrumentDateText As TextBox
        Dim bankNameText As TextBox
        Dim bankList As DropDownList
        Dim accountNoText As TextBox
        Dim cardAmountText As HtmlInputText
        Dim cardNameHidden As HtmlInputHidden
        Dim cardNoText As TextBox
        Dim cardNameText As TextBox
        Dim cardExpiryText As TextBox
        Dim receiptNoText As TextBox
        Dim authCodeText As TextBox
        Dim swipeList As DropDownList
        Dim decimalHidden As HiddenField
        Dim swipeMachineHidden As HiddenField
        Dim swipeCodeHidden As HtmlInputHidden
        Dim swipeHidden As HtmlInputHidden
        Dim expiryHidden As HtmlInputHidden
        Dim partPayTotalLabel As HtmlGenericControl
        Dim partPayPendingLabel As HtmlGenericControl
        Dim partPayCustomerSelect As HtmlSelect
        Dim partPayInvoiceNoText As HtmlInputText
        Dim partPayInvoiceDateText As HtmlInputText
        Dim partPayCashText As HtmlInputText
        Dim partPayPaymentSelect As HtmlSelect
        Dim partPayChequeText As HtmlInputText
        Dim partPayChequeDateText As HtmlInputText
        Dim partPayCreditText As HtmlInputText
        Dim receiptHidden As HtmlInputHidden
        Dim partPayChequeNoText As HtmlInputText
        Dim partPayAccountNoText As HtmlInputText
        Dim partPayBankText As HtmlInputText
        Dim partPayCardNameText As HtmlInputText
        Dim partPayCardExpiryText As HtmlInputText
        Dim partPayDepositBankSelect As HtmlSelect
        Dim partPaySwipeSelect As HtmlSelect
        Dim patientPayableLabel As HtmlGenericControl
        Dim patientPayText As HtmlInputText
        Dim cashAmountText As HtmlInputText
        Dim cashSettledText As HtmlInputText
        Dim totalSettledText As HtmlInputText
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(cardNoHidden)
        cardNameHidden = __BuildControlhdncardname()
        parser.AddParsedSubObject(cardNameHidden)
        expiryHidden = __BuildControlhdnexpiry()
        parser.AddParsedSubObject(expiryHidden)
        receiptHidden = __BuildControlhdnreceipt()
        parser.AddParsedSubObject(receiptHidden)
        patientPayableLabel = __BuildControllblPatPayable()
        parser.AddParsedSubObject(patientPayableLabel)
        patientPayText = __BuildControltxtPatpay()
        parser.AddParsedSubObject(patientPayText)
        cashAmountText = __BuildControltxtCashAmt()
        parser.AddParsedSubObject(cashAmountText)
        cashSettledText = __BuildControltxtcashsettled()
        parser.AddParsedSubObject(cashSettledText)
        totalSettledText = __BuildControltxttotalsettled()
        parser.AddParsedSubObject(totalSettledText)
        returnLabel = __BuildControllblreturn()
        parser.AddParsedSubObject(returnLabel)
        returnAmountText = __BuildControltxtreturnamt()
        parser.AddParsedSubObject(returnAmountText)
        chequeAmountText = __BuildControltxtChequeDDAmt()
        parser.AddParsedSubObject(chequeAmountText)
        bankPaymentList = __BuildControlddlBankpymt()
        parser.AddParsedSubObject(bankPaymentList)
        instrumentNoText = __BuildControltxtInstrumentNo()
        parser.AddParsedSubObject(instrumentNoText)
        instrumentDateText = __BuildControltxtDateOnInstrument()
        parser.AddParsedSubObject(instrumentDateText)
        bankNameText = __BuildControltxtBankName()
        parser.AddParsedSubObject(bankNameText)
        bankList = __BuildControlddlBank()
        parser.AddParsedSubObject(bankList)
        accountNoText = __BuildControltxtaccountno()
        parser.AddParsedSubObject(accountNoText)
        cardAmountText = __BuildControltxtCardAmt()
        parser.AddParsedSubObject(cardAmountText)
        cardNoText = __BuildControltxtCardNo()
        parser.AddParsedSubObject(cardNoText)
        cardNameText = __BuildControltxtCreditCardName()
        parser.AddParsedSubObject(cardNameText)
        cardExpiryText = __BuildControltxtCardExpDate()
        parser.AddParsedSubObject(cardExpiryText)
        receiptNoText = __BuildControltxtReceiptNo()
        parser.AddParsedSubObject(receiptNoText)
        authCodeText = __BuildControltxtauthcode()
        parser.AddParsedSubObject(authCodeText)
        swipeList = __BuildControlddlSwipe()
        parser.AddParsedSubObject(swipeList)
        decimalHidden = __BuildControlhidDecimal()
        parser.AddParsedSubObject(decimalHidden)
        swipeMachineHidden = __BuildControlhfswaipeMachineCode()
        parser.AddParsedSubObject(swipeMachineHidden)
        swipeCodeHidden = __BuildControlhfswcode()
        parser.AddParsedSubObject(swipeCodeHidden)
        swipeHidden = __BuildControlhdnswipe()
        parser.AddParsedSubObject(swipeHidden)
        partPayTotalLabel = __BuildControlpartpaylblPtpay()
        parser.AddParsedSubObject(partPayTotalLabel)
        partPayPendingLabel = __BuildControlpartpaylblpending()
        parser.AddParsedSubObject(partPayPendingLabel)
        partPayCustomerSelect = __BuildControlpartpaycmbcust()
        parser.AddParsedSubObject(partPayCustomerSelect)
        partPayInvoiceNoText = __BuildControlpartpaytxtInvno()
        parser.AddParsedSubObject(partPayInvoiceNoText)
        partPayInvoiceDateText = __BuildControlpartpaytxtInvdate()
        parser.AddParsedSubObject(partPayInvoiceDateText)
        partPayCashText = __BuildControlpartpaytxtcash()
        parser.AddParsedSubObject(partPayCashText)
        partPayPaymentSelect = __BuildControlpartpaycmbbkpymt()
        parser.AddParsedSubObject(partPayPaymentSelect)
        partPayChequeText = __BuildControlpartpaytxtchq()
        parser.AddParsedSubObject(partPayChequeText)
        partPayChequeDateText = __BuildControlpartpaytxtchqdate()
        parser.AddParsedSubObject(partPayChequeDateText)
        partPayCreditText = __BuildControlpartpaytxtcredit()
        parser.AddParsedSubObject(partPayCreditText)
        partPayChequeNoText = __BuildControlpartpaytxtchqno()
        parser.AddParsedSubObject(partPayChequeNoText)
        partPayAccountNoText = __BuildControlpartpaytxtAcccntno()
        parser.AddParsedSubObject(partPayAccountNoText)
        partPayBankText = __BuildControlpartpaytxtbank()
        parser.AddParsedSubObject(partPayBankText)
        partPayCardNameText = __BuildControlpartpaytxtcardnm()
        parser.AddParsedSubObject(partPayCardNameText)
        partPayCardExpiryText = __BuildControlpartpaytxtcardExpdate()
        parser.AddParsedSubObject(partPayCardExpiryText)
        partPayDepositBankSelect = __BuildControlpartpaycmbdepbank()
        parser.AddParsedSubObject(partPayDepositBankSelect)
        partPaySwipeSelect = __BuildControlpartpayswipe()
        parser.AddParsedSubObject(partPaySwipeSelect)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control7))
    End Sub

    Private Sub __Render__control7(__w As HtmlTextWriter, parameterContainer As Control)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "            <div style=""padding: 5px"">" & vbCrLf & "                <div class=""boxtemplateHeader"" style=""width: 426%; height: 40px; cursor: move; color: Maroon;" & vbCrLf & "                    font-size: medium; font-size: larger"" id=""divdrag"">" & vbCrLf & "                </div>" & vbCrLf & "                <div style=""width: 100%"">" & vbCrLf & "                    <table id=""tabpaymode"" style=""width: 100%"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write(" " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 10%"">" & vbCrLf & "                                <div style=""display:none"">" & vbCrLf & "                                ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "                                ")
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write(vbCrLf & "                                ")
        parameterContainer.Controls(8).RenderControl(__w)
        __w.Write(vbCrLf & "                                </div>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""display:none"">" & vbCrLf & "                                                    ")
        parameterContainer.Controls(9).RenderControl(__w)
        __w.Write(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    ")
        parameterContainer.Controls(10).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""visibility: hidden;"" >" & vbCrLf & "                                ")
        parameterContainer.Controls(11).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(12).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(13).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(14).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(15).RenderControl(__w)
        __w.Write(vbCrLf & "                                                        ")
        parameterContainer.Controls(16).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(17).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(18).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(19).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(20).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(21).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""display:none"">" & vbCrLf & "                                ")
        parameterContainer.Controls(22).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(23).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
        parameterContainer.Controls(24).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    <div style=""display: none"">" & vbCrLf & "                        ")
        parameterContainer.Controls(25).RenderControl(__w)
        __w.Write(vbCrLf & "                    </div>" & vbCrLf & "                    <div class=""Clear"">" & vbCrLf & "                    </div>" & vbCrLf & "                    ")
        parameterContainer.Controls(26).RenderControl(__w)
        __w.Write(vbCrLf & "                    ")
        parameterContainer.Controls(27).RenderControl(__w)
        __w.Write(vbCrLf & "                    ")
        parameterContainer.Controls(28).RenderControl(__w)
        __w.Write(vbCrLf & "                </div>" & vbCrLf & vbCrLf & "                <div id=""divPartialpay"" style=""display: none; padding: 20px;"">" & vbCrLf & "                    <b style=""font-size: medium"">Total Credit Amount :" & vbCrLf & "                    ")
        parameterContainer.Controls(29).RenderControl(__w)
        __w.Write(vbCrLf & "                    </b><b style=""font-size: medium; color: Red; float: right"">Pending Amount :" & vbCrLf & "                    ")
        parameterContainer.Controls(30).RenderControl(__w)
        __w.Write(vbCrLf & "                    </b>" & vbCrLf & "                    <br />" & vbCrLf & "                    <br />" & vbCrLf & "                    Customer :" & vbCrLf & "                ")
        parameterContainer.Controls(31).RenderControl(__w)
        __w.Write(vbCrLf & "                    <br />" & vbCrLf & "                    <table style=""width: 100%"">" & vbCrLf & "                        <tr style=""background-color: #EFEFEF"">" & vbCrLf & "                            <td>Invoice No" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(32).RenderControl(__w)
        __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td>Invoice Date" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(33).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Cash Amt." & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(34).RenderControl(__w)
        __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td>Payment Types" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>:" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab)
        parameterContainer.Controls(35).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Cheque/DD No." & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(36).RenderControl(__w)
        __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td>Cheque/DD Date" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(37).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Credit card No." & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(38).RenderControl(__w)
        __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td>Cheque/DD No./Ref No." & vbCrLf & "                                </td>" & vbCrLf & "                                <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(39).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr style=""background-color: #EFEFEF"">" & vbCrLf & "                            <td>Account No." & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(40).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Bank" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(41).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Card Name" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(42).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Expiry Date" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(43).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & "                            <td>Instrument Deposited in" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(44).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & vbCrLf & "                            <td>Swipe Machine" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>:" & vbCrLf & "                                ")
        parameterContainer.Controls(45).RenderControl(__w)
        __w.Write(vbCrLf & "                            </td>" & vbCrLf & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "            <script type=""text/javascript"">" & vbCrLf & "                var UserName = '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Convert.ToString(Session("UserName"))))
        __w.Write("';" & vbCrLf & "            </script>" & vbCrLf & "            ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim ctrl As New UpdatePanel()
        UpdatePanel1 = ctrl
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control7))
        ctrl.ID = "UpdatePanel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim managerControl As ScriptManager
        Dim progressControl As UpdateProgress
        Dim panelControl As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        managerControl = __BuildControlScriptManager1()
        parser.AddParsedSubObject(managerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        progressControl = __BuildControldivLoadMessage()
        parser.AddParsedSubObject(progressControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""divMessage"" class=""divNormalMessage"" style=""display: none"">" & vbCrLf & "        </div>" & vbCrLf & "        "))
        panelControl = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(panelControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(__ctrl As pharmacy_paymentmode_aspx)
        InitializeCulture()
        Dim headControl As HtmlHead
        Dim formControl As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headControl = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1903931721
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
