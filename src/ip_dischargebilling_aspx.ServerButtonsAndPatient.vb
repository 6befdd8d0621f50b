Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the hidden input hidTopcucode. Each builder in this class follows the same steps: it
    ''' creates the control, stores it in the page field of the same name, sets its owner,
    ''' attributes and ID, and returns it to its caller.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidTopcucode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The field is set before any property, so page code that reads hidTopcucode works with
        ' the same instance that is rendered and that receives the posted value.
        hidTopcucode = ctrl
        ' Setting TemplateControl makes this page the control's owning template. Every builder
        ' here does this before it sets any other property.
        ctrl.TemplateControl = Me
        ' HtmlInputHidden already carries the hidden type, so this attribute only restates the
        ' type that the rendered tag has anyway.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID has to match what other code uses to find this field. Renaming it in this line
        ' alone would leave those lookups pointing at nothing.
        ctrl.ID = "hidTopcucode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidTopInsslno with the same steps as hidTopcucode. No value is set here, so any
    ''' content it holds comes from the form data the browser posts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidTopInsslno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidTopInsslno = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidTopInsslno"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnInsuredWithoutCredit as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnInsuredWithoutCredit() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnInsuredWithoutCredit = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnInsuredWithoutCredit"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnMaxView as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnMaxView() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnMaxView = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnMaxView"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnSelectedRow as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSelectedRow() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnSelectedRow = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnSelectedRow"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnDisBillEditRight. Of all the hidden inputs in this class, it is the only one given
    ''' a starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnDisBillEditRight() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnDisBillEditRight = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDisBillEditRight"
        ' "Y" applies only when the control is first built on a request. On a postback, loading
        ' the posted form data replaces it with whatever value the browser sent.
        ctrl.Value = "Y"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidDetmodified as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidDetmodified() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidDetmodified = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDetmodified"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidViewOnly. The ID is set before the type attribute here, but both steps only store
    ''' state on the control, so the order does not change the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidViewOnly() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidViewOnly = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidViewOnly"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnDailyPost the same way as hidViewOnly, setting the ID before the type attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnDailyPost() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnDailyPost = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hdnDailyPost"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnMobleNo. The ID keeps this exact spelling, and any lookup by ID must use the same
    ''' spelling.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnMobleNo() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnMobleNo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hdnMobleNo"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hdnCanteenCovered as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnCanteenCovered() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnCanteenCovered = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hdnCanteenCovered"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidRtcodechanged as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidRtcodechanged() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidRtcodechanged = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidRtcodechanged"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidPackmode as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidPackmode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidPackmode = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPackmode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtptIDserver, which is a Button despite its prefix. It is the first of the hidden
    ''' server buttons that follow, and they all share one setup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtptIDserver() As Button
        Dim ctrl As Button = New Button()
        txtptIDserver = ctrl
        ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before the explicit settings below, so those settings
        ' override any values the theme's button skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtptIDserver"
        ' The caption never appears on screen because the style attribute below hides the button.
        ctrl.Text = "Button"
        ' With display:none the button takes no space and cannot be clicked on screen, so a
        ' postback through it has to be started from the client side in code.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        ' When UseSubmitBehavior is off, the button renders as type="button" and posts back
        ' through the ASP.NET postback script. It is therefore never the form's default submit
        ' button, and pressing Enter in a field does not fire it.
        ctrl.UseSubmitBehavior = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds BtnTempsave as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBtnTempsave() As Button
        Dim ctrl As Button = New Button()
        BtnTempsave = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BtnTempsave"
        ctrl.Text = "Button"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        ctrl.UseSubmitBehavior = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds btLabBill as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtLabBill() As Button
        Dim ctrl As Button = New Button()
        btLabBill = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btLabBill"
        ctrl.Text = "Button"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        ctrl.UseSubmitBehavior = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds BtnTemScheme as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBtnTemScheme() As Button
        Dim ctrl As Button = New Button()
        BtnTemScheme = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BtnTemScheme"
        ctrl.Text = "Button"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        ctrl.UseSubmitBehavior = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds btLabBillDetl. UseSubmitBehavior is set before the style here, and from this builder
    ''' on that order holds; it has no effect on the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtLabBillDetl() As Button
        Dim ctrl As Button = New Button()
        btLabBillDetl = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btLabBillDetl"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds btLabBottomRate as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtLabBottomRate() As Button
        Dim ctrl As Button = New Button()
        btLabBottomRate = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btLabBottomRate"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds srchbtnservr as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlsrchbtnservr() As Button
        Dim ctrl As Button = New Button()
        srchbtnservr = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "srchbtnservr"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds btnModifiedBills as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnModifiedBills() As Button
        Dim ctrl As Button = New Button()
        btnModifiedBills = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btnModifiedBills"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds srchloadbtnserver as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlsrchloadbtnserver() As Button
        Dim ctrl As Button = New Button()
        srchloadbtnserver = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "srchloadbtnserver"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds advbt as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControladvbt() As Button
        Dim ctrl As Button = New Button()
        advbt = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "advbt"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Btnew as a hidden, skinned button that posts back through script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBtnew() As Button
        Dim ctrl As Button = New Button()
        Btnew = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Btnew"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds btnTaxSetting, the last hidden button built in this class, with the same settings as
    ''' the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnTaxSetting() As Button
        Dim ctrl As Button = New Button()
        btnTaxSetting = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btnTaxSetting"
        ctrl.Text = "Button"
        ctrl.UseSubmitBehavior = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtPatientID. Among the text inputs built in this class, it is the only one without
    ''' the readonly attribute and the only one marked Mandatory.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtPatientID() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtPatientID = ctrl
        ctrl.TemplateControl = Me
        ctrl.Name = "txtPatientID"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtPatientID"
        ' A tabindex of 1 puts this input ahead of fields that have no positive tabindex in
        ' keyboard order.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("tabindex", "1")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("placeholder", "PatientID")
        ' MaxLength renders as the maxlength attribute, so only the browser enforces the
        ' ten-character limit. A value posted to the server is not cut to that length.
        ctrl.MaxLength = 10
        ' It gets both the Mandatory and txtwrite CSS classes, whereas the readonly inputs below
        ' use txtreadonly.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory txtwrite")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%; font-size: 14px; font-weight: bold; margin-top: 4px;")
        ' Setting autocomplete to off stops the browser from suggesting values typed before.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidChanged as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidChanged() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidChanged = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidChanged"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds hidCancel as a plain hidden input with no starting value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidCancel() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidCancel = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCancel"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds pattype as an HtmlGenericControl that renders a label tag. It starts hidden with
    ''' display:none, and its style limits text to 60px with an ellipsis.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlpattype() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        pattype = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "pattype"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Legendtype")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; padding: 4px; max-width: 60px; text-overflow: ellipsis; overflow: hidden; white-space: nowrap; margin-top: 4px;")
        Dim parser As IParserAccessor = ctrl
        ' The only child is a whitespace literal, so the label renders as an open and close pair
        ' with nothing visible. To show text, the children or inner text must change and the
        ' display:none style must be lifted.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds lblbtsts, a server Label whose starting text is "D". Its inline style hides it, but
    ''' its text still renders in the markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblbtsts() As Label
        Dim ctrl As Label = New Label()
        lblbtsts = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblbtsts"
        ctrl.Text = "D"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds divvip as a hidden div that holds the literal word VIP. Showing it means changing its
    ''' inline style, because nothing else about it changes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivvip() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divvip = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Legend  Vip")
        ctrl.ID = "divvip"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; margin-left: 2px; margin-top: 4px; padding: 4px;")
        Dim parser As IParserAccessor = ctrl
        ' Whitespace and line breaks are kept around the word, but HTML collapses them when it is
        ' displayed.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    VIP" & vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds divvvip, which matches divvip except that it uses the Vvip class and the text VVIP.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivvvip() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divvvip = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Legend  Vvip")
        ctrl.ID = "divvvip"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; margin-left: 2px; margin-top: 4px; padding: 4px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    VVIP" & vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds lblmlc as a hidden label holding MLC.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblmlc() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblmlc = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblmlc"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Legendmlc")
        ' Absolute positioning with margin-left 106px places the label beside its neighbours
        ' without taking up space in the layout. Moving the surrounding markup can therefore make
        ' it overlap other content.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; margin-top: 4px; margin-left: 106px; position: absolute; padding: 3px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    MLC" & vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds cmbtype as a server DropDownList. No items are added here, so the list stays empty
    ''' until code adds or binds items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbtype() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        cmbtype = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "cmbtype"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 80px")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        ' With AutoPostBack set, changing the selection posts the page back at once, and the
        ' selection change is raised on the server during that request.
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtbillno, a text input the user cannot edit. The readonly inputs that follow are
    ''' built the same way and differ only in ID and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtbillno() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtbillno = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtbillno"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 96%")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' A readonly input is still sent with the form, so its value reaches the server on
        ' postback. Only the disabled attribute would keep it out of the posted data.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtsaln as a readonly input at 10% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsaln() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtsaln = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtsaln"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 10%")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtname as a readonly input. Here the style is set last, which has no effect on the
    ''' output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtname() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtname = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtname"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 84%")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtage as a readonly input at 98% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtage() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtage = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtage"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtaddress as a readonly input at 99.3% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddress() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaddress = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtaddress"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99.3%")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtaddress2 as a readonly input at 98% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddress2() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaddress2 = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtaddress2"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds txtcategory as a readonly input at 98% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcategory() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcategory = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtcategory"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds cmbclient as a plain HTML select with no options and no automatic postback. A change
    ''' to the selection reaches the server only with the next postback that something else
    ''' triggers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbclient() As HtmlSelect
        Dim ctrl As HtmlSelect = New HtmlSelect()
        cmbclient = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "cmbclient"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%")
        Return ctrl
    End Function

End Class
End Namespace
