Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the bed text box, stores it in the page's txtbed field and returns the same instance,
    ''' so anything done later through txtbed changes the control that is rendered. Each
    ''' SetAttribute call through IAttributeAccessor puts a name and value into the control's
    ''' Attributes collection, and they are written onto the input tag as given.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtbed() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ' The field is assigned before any attribute is set, but because it refers to the same
        ' object, every setting below is also visible through txtbed.
        txtbed = ctrl
        ' Setting TemplateControl to Me makes this page the template that contains the control.
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtbed"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
        ' With autocomplete off, the browser does not offer values it has stored for this box.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' Readonly, unlike disabled, still lets the browser include the value in a form post, so
        ' the server can read txtbed.Value on postback while the user cannot edit it.
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Reference date box with the same read-only setup as txtbed: txtreadonly class, 98% width,
    ''' autocomplete off, readonly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtrefdate() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtrefdate = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtrefdate"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Reference number box with the same read-only setup as txtbed, except that its width is 91%
    ''' instead of 98%.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtrefno() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtrefno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtrefno"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 91%")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Card number box with the same read-only, 98%-wide setup as txtbed, so its value is posted
    ''' but cannot be typed into.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcardno() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcardno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtcardno"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Unlike the boxes above, cmbdoctor has no readonly or autocomplete attribute, so the user can
    ''' type in it and the browser may suggest earlier entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcmbdoctor() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        cmbdoctor = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "cmbdoctor"
        ' The class value holds two space-separated class names, txtwrite and Mandatory, and any
        ' style or script selector written for either name matches this input.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtwrite Mandatory")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 97%")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the staff checkbox already disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkStaff() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkStaff = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkStaff"
        ' Disabled renders a disabled attribute, and browsers leave disabled inputs out of a form
        ' submission, so this box sends no checked state while it stays disabled.
        ctrl.Disabled = True
        Return ctrl
    End Function

    ''' <summary>
    ''' txtStaff is both disabled and readonly. Disabled already blocks editing and also keeps the
    ''' browser from posting its value, so on postback txtStaff.Value does not carry what the
    ''' browser showed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtStaff() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtStaff = ctrl
        ctrl.TemplateControl = Me
        ctrl.Name = "txtStaff"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtStaff"
        ' text-transform only changes how the text is displayed, so the value read from the box
        ' keeps whatever case it was given.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99%; text-transform: uppercase;")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.Disabled = True
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input built right after txtStaff. Hidden inputs are posted with the form, so
    ''' hidStaff.Value comes back to the server even though the disabled txtStaff does not.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidStaff() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidStaff = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hidStaff"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    ''' <summary>
    ''' Editable remarks box with the txtwrite class and almost full width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtremarks() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtremarks = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtremarks"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtwrite")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99.7%")
        ' MaxLength renders a maxlength attribute of 500, which only limits typing in the browser;
        ' this control does not check the length of the posted value on the server.
        ctrl.MaxLength = 500
        Return ctrl
    End Function

    ''' <summary>
    ''' Editable claim number box, shown in capitals, with input limited to 30 characters in the
    ''' browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtclaimno() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtclaimno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtclaimno"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtwrite")
        ' The uppercase transform is display-only: a claim number typed as lower case is posted in
        ' lower case, so any comparison on the server sees the original case.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%; text-transform: uppercase;")
        ' Limits typing in the browser to 30 characters; as with txtremarks, this is not checked
        ' against the posted value.
        ctrl.MaxLength = 30
        Return ctrl
    End Function

    ''' <summary>
    ''' Approval code box with the same read-only, no-autocomplete setup as txtbed, at 99% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtapprcode() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtapprcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtapprcode"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99%")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' An input of type button does not submit the form when clicked, so this control does nothing
    ''' unless script is attached to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtapprcode() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btapprcode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ' display: none renders the button hidden, and it stays invisible until something changes
        ' its style.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%; display: none")
        ' For an input button, Value is the caption shown on its face.
        ctrl.Value = "Approval"
        ctrl.ID = "btapprcode"
        Return ctrl
    End Function

    ''' <summary>
    ''' The discount list is returned with an empty Items collection, so it renders a select element
    ''' with no options unless items are added before rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCmbdiscount() As HtmlSelect
        Dim ctrl As HtmlSelect = New HtmlSelect()
        Cmbdiscount = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "Cmbdiscount"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99.5%")
        Return ctrl
    End Function

    ''' <summary>
    ''' End type box with no class, readonly or maxlength, so it is freely editable at 97% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtendtype() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtendtype = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtendtype"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 97%")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden companion to txtendtype; its value is posted with the form like any hidden input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidendtype() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidendtype = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidendtype"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a label element whose only child is a literal made of a line break, indentation and
    ''' the caption. Browsers collapse that leading whitespace, so the label shows just "Insurance".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblInsurance1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblInsurance1 = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblInsurance1"
        ' AddParsedSubObject adds the literal to the label's child controls, and children render
        ' between the opening and closing label tags.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    Insurance"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label built the same way as lblInsurance1; it shows "Scheme" once the leading
    ''' whitespace collapses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSclblscheme() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        Sclblscheme = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "Sclblscheme"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    Scheme"))
        Return ctrl
    End Function

    ''' <summary>
    ''' This label holds only whitespace, so it renders blank. Setting InnerText or InnerHtml on it
    ''' would replace that literal child with the new content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblinsurance() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblinsurance = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblinsurance"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank scheme label like lblinsurance, but it also carries the ClsIPScheme class, so
    ''' selectors on that class can find it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblscheme() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblscheme = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblscheme"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "ClsIPScheme")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label that shows "Scheme Name" after whitespace collapses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblInsSchemeCap() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblInsSchemeCap = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblInsSchemeCap"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                Scheme Name"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank label with whitespace-only content; it renders empty until its content is replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblInsScheme() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblInsScheme = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblInsScheme"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label that shows "Policy".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblpolicyy() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblpolicyy = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblpolicyy"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    Policy"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank label next to the Policy caption, with whitespace-only content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblpolicy() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblpolicy = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblpolicy"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label whose text, including the colon, shows as "Policy/Card No:".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblpolicyNum() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblpolicyNum = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblpolicyNum"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    Policy/Card No:"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank label with whitespace-only content, paired with the Policy/Card No caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblpolicyNo() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblpolicyNo = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblpolicyNo"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' First of the amount boxes. Each is read-only with autocomplete off, right-aligned at 92%
    ''' width so figures of different lengths line up on their last digit, and carries the class
    ''' pair txtreadonly and deciml.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtnetamount() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtnetamount = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtnetamount"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Amount box set up exactly like txtnetamount; its value is posted but cannot be edited.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxttotstld() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txttotstld = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txttotstld"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Non-insured amount box, set up exactly like txtnetamount.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtnoninsured() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtnoninsured = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtnoninsured"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Insured amount box, set up exactly like txtnetamount.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtinsured() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtinsured = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtinsured"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Co-payment amount box, set up exactly like txtnetamount.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcopaymnt() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcopaymnt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtcopaymnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Button with the NewButton class and 3px padding. Its type is button, so a click does not
    ''' submit the form on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnatc() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnatc = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 95%; padding: 3px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        ctrl.Value = "Apply to credit amount"
        ' The title attribute is the tooltip shown on hover; it describes both applying and
        ' removing, while the caption names only applying.
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Apply/Remove Advance to Credit Amount")
        ctrl.ID = "btnatc"
        Return ctrl
    End Function

    ''' <summary>
    ''' Advance amount box, set up exactly like txtnetamount.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtptpayadv() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtptpayadv = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtptpayadv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input placed after txtptpayadv; its value is posted on every form submission, unlike
    ''' the display-only text next to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidadv() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidadv = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidadv"
        Return ctrl
    End Function

    ''' <summary>
    ''' Amount box for the credit advance, set up exactly like txtnetamount.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcradv() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcradv = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtcradv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input placed after txtcradv; as a hidden input, its value is posted with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidadvcr() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidadvcr = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidadvcr"
        Return ctrl
    End Function

    ''' <summary>
    ''' Tax amount box, set up exactly like txtnetamount.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtvatcess() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtvatcess = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtvatcess"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Credit amount box, set up exactly like txtnetamount, so it is read-only and right-aligned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcramnt() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcramnt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtcramnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input placed after txtcramnt, built the same way as hidadv and hidadvcr.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidcramt() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidcramt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidcramt"
        Return ctrl
    End Function

End Class
End Namespace
