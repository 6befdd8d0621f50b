Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the read-only total box and assigns it to MainTOTPKAMNT before setting anything else,
    ''' so page code that reads the field gets the same instance this method returns. The caller
    ''' then places that instance in the control tree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainTOTPKAMNT() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.MainTOTPKAMNT = ctrl
        ' Every builder in this class sets TemplateControl to the page, so the page is the
        ' template that owns each control it creates.
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' The ID is the key that ties the posted form value back to this server control. Any
        ' script or CSS that selects the element by id also depends on it, so renaming it breaks
        ' both the server side and the client side.
        ctrl.ID = "MainTOTPKAMNT"
        CType(ctrl, IAttributeAccessor).SetAttribute("placeholder", "")
        ' Starts as "0", not "0.00" like the settlement and discount boxes. A freshly built page
        ' therefore shows a whole number here until the value is rewritten.
        ctrl.Value = "0"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 2%")
        ' A readonly input is still posted with the form, unlike a disabled one. On postback,
        ' Value holds whatever client code last wrote into the box.
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        ' Returning false from keypress swallows typed characters as a second guard alongside
        ' readonly. It does not stop paste or writes from script.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return false;")
        Return ctrl
    End Function

    ''' <summary>
    ''' The hidden fields from here on have no visible UI. Their Value round-trips through the form
    ''' post, and no Value is assigned here, so each one starts as an empty string until client code
    ''' fills it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainTOTPKADJAMNT() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.MainTOTPKADJAMNT = ctrl
        ctrl.TemplateControl = Me
        ' The type attribute is written explicitly as "hidden", the same way every hidden builder
        ' in this class does it.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "MainTOTPKADJAMNT"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainTotInsch() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.MainTotInsch = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "MainTotInsch"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainTotNonInsch() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.MainTotNonInsch = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "MainTotNonInsch"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainTotInscr() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.MainTotInscr = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "MainTotInscr"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainTotNonInscr() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.MainTotNonInscr = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "MainTotNonInscr"
        Return ctrl
    End Function

    ''' <summary>
    ''' The hidMaintot* fields are separate from the MainTot* fields above even where their names
    ''' overlap. Each has its own ID, and nothing in these builders copies a value from one to the
    ''' other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotGross() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotGross = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotGross"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotDisc() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotDisc = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotDisc"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotNetamt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotNetamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotNetamt"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotCrAmt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotCrAmt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotCrAmt"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMainPtpay() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMainPtpay = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMainPtpay"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotPkamt() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotPkamt = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotPkamt"
        Return ctrl
    End Function

    ''' <summary>
    ''' As with every hidden builder here, a server read before any client write yields an empty
    ''' string. Numeric parsing of this value has to allow for that.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotptpaytax() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotptpaytax = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotptpaytax"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaintotcreamnttax() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaintotcreamnttax = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaintotcreamnttax"
        Return ctrl
    End Function

    ''' <summary>
    ''' This has the same shape as the other hidden builders; only the ID and the target field
    ''' differ. Adding another hidden field means copying this pattern and declaring a matching
    ''' field of the same type on the inherited page class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidcmd() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidcmd = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidcmd"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the insurance panel with an inline display:none. The div is still rendered to the
    ''' page, because server Visible is not turned off, so showing it only takes a change to its
    ''' style on the client.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivinsurance() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.divinsurance = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divinsurance"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 135px; margin-top: 5px;display:none;")
        Dim parser As IParserAccessor = ctrl
        ' The inner btnchnginsr div is plain literal markup, not a server control, so server code
        ' cannot reach it through a field. Only client code that selects its id can, and it stays
        ' hidden along with its parent.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div id=""btnchnginsr"" class=""NewButton"" style=""padding: 8px; height: 16px;"">" & vbCrLf & "                                        Change Insurance" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivscheme() As HtmlGenericControl
        ' Uses the same structure as the insurance panel, with a 6px top margin instead of 5px.
        ' The later panels also use 6px.
        Dim ctrl As New HtmlGenericControl("div")
        Me.divscheme = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divscheme"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 135px; margin-top: 6px;display:none;")
        Dim parser As IParserAccessor = ctrl
        ' The btnchngscm div is literal markup just like the insurance button. It can only be
        ' reached by its id on the client and shows only once divscheme itself is displayed.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div id=""btnchngscm"" class=""NewButton"" style=""padding: 8px; height: 16px;"">" & vbCrLf & "                                        Change Scheme" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivCoveredAll() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.divCoveredAll = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divCoveredAll"
        ' This panel also starts hidden through its inline style. Its children come from the
        ' page's stored resource text rather than an inline literal.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 135px; margin-top: 6px;display:none")
        Dim parser As IParserAccessor = ctrl
        ' Content is produced by CreateResourceBasedLiteralControl, so its markup is not written
        ' out in this method. The arguments select that stored text, so changing them changes what
        ' the panel renders.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(244650, 265, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivchangeroom() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.divchangeroom = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divchangeroom"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 135px; margin-top: 6px;display:none;")
        Dim parser As IParserAccessor = ctrl
        ' This uses the same resource-based pattern as divCoveredAll, with its own arguments, so
        ' the two panels render separate stored text.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(244915, 258, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblSettlement() As HtmlGenericControl
        ' HtmlGenericControl("label") renders a <label> tag whose children are the parsed
        ' sub-objects added below.
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblSettlement = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblSettlement"
        Dim parser As IParserAccessor = ctrl
        ' HTML collapses the line breaks and indentation around "Received" into spaces, so the
        ' visible text is just that word. Setting InnerText or InnerHtml on the server replaces
        ' this literal child.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Received" & vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtSettlement() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtSettlement = ctrl
        ctrl.TemplateControl = Me
        ' The rendered name of an HtmlInputControl comes from its UniqueID, which is derived from
        ' the ID set below. The name in the posted data therefore follows the ID.
        ctrl.Name = "txtSettlement"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtSettlement"
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "deciml")
        ' Starts at "0.00" with two decimals. This box and txtDiscount have no keypress block like
        ' the total box, so readonly is the only thing that stops typing.
        ctrl.Value = "0.00"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDiscount() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtDiscount = ctrl
        ctrl.TemplateControl = Me
        ctrl.Name = "txtDiscount"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDiscount"
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; text-align: right")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "deciml")
        ' Mirrors txtSettlement, with the same initial value, style and class, so the two boxes
        ' line up in the layout and format the same way.
        ctrl.Value = "0.00"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblCreditLimit() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("label")
        Me.lblCreditLimit = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "lblCreditLimit"
        ' Starts hidden and absolutely positioned, so when shown it overlays the nearby layout
        ' instead of pushing it aside. Its percentage margins are measured against the containing
        ' block.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: Red; position: absolute; display: none; margin-top: 1%; margin-left: 1%; font-size: 15px; font-weight: bold;")
        Dim parser As IParserAccessor = ctrl
        ' The only child is whitespace, so even when displayed the label shows nothing until text
        ' is put into it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Every toolbar button here is type=button, so clicking one never submits the form by itself.
    ''' Any action comes from script bound to the element.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnAttach() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnAttach = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnAttach"
        ' Accesskey "A" gives the browser's Alt shortcut. Unlike the other buttons, the caption
        ' shows no "[Alt+...]" hint, and the button starts hidden, so the shortcut reaches an
        ' element that is not displayed.
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "A")
        ' Right floats stack from the right edge. Among the visible toolbar buttons, the one added
        ' to the tree first sits rightmost and later ones line up to its left.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;display:none;")
        ctrl.Value = "Documents"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Attach File")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnnew() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnnew = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnnew"
        ' Access keys should stay unique on the page. These buttons use A, N, R, P, L, S and O; if
        ' two elements share a key, browsers may pick one of them or cycle between them.
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "N")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;")
        ctrl.Value = "New [Alt+N]"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To New Bill")
        ' eventNew appears only on this button, so any selector keyed on that class singles it
        ' out.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton  eventNew")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnsearch() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnsearch = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnsearch"
        ' Search uses "R" because "S" belongs to Save. The caption "[Alt+R]" has to change
        ' together with this attribute.
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "R")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;")
        ctrl.Value = "Search [Alt+R]"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Search Bill ")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton ")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnprint() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnprint = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnprint"
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "P")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;")
        ctrl.Value = "Print [Alt+P]"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Print Bill ")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtndelete() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btndelete = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btndelete"
        ' The title calls this action cancelling the bill while the caption says Delete. Both
        ' texts are only labels; behaviour comes from script bound to the button.
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "L")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;")
        ctrl.Value = "Delete [Alt+L]"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Cancel Bill ")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSave() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnSave = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnSave"
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "S")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;")
        ' The caption hint "[Alt+S]" matches the accesskey set above. Changing one without the
        ' other misleads users.
        ctrl.Value = "Save [Alt+S]"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Save Bill")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnclose() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnclose = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnclose"
        CType(ctrl, IAttributeAccessor).SetAttribute("accesskey", "O")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px; float: right;")
        ' The caption text and accesskey "O" go together in the same way as the other visible
        ' toolbar buttons.
        ctrl.Value = "Close [Alt+O]"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Click Here To Close Window")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Return ctrl
    End Function

    ''' <summary>
    ''' btnSearchClear and btDeleteBill are rendered with display:none and the caption "button".
    ''' Users never see them or tab to them, so they act only when script triggers them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSearchClear() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnSearchClear = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "btnSearchClear"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtDeleteBill() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btDeleteBill = ctrl
        ctrl.TemplateControl = Me
        ' The ID is assigned before type here, the reverse of the visible buttons. The order of
        ' these two assignments does not affect the rendered attributes.
        ctrl.ID = "btDeleteBill"
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.Value = "button"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' hfCancelledStatus, hfreason and hidPackReason start empty like the other hidden fields. A
    ''' server read before client code fills them gets an empty string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfCancelledStatus() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hfCancelledStatus = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCancelledStatus"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfreason() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hfreason = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfreason"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidPackReason() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidPackReason = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPackReason"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfDacode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hfDacode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfDacode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfcopabased() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hfcopabased = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfcopabased"
        Return ctrl
    End Function

    ''' <summary>
    ''' hfIndex and hfDetIndex carry their values as strings. Code that uses them as indexes must
    ''' convert them and handle the empty initial value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhfIndex() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hfIndex = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfIndex"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhfDetIndex() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hfDetIndex = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfDetIndex"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidFrom() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidFrom = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFrom"
        Return ctrl
    End Function

    ''' <summary>
    ''' hidMaxlimit follows the same hidden-field pattern and also starts empty. Server code that
    ''' compares against it has to cope with an empty string when nothing has been written.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMaxlimit() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hidMaxlimit = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidMaxlimit"
        Return ctrl
    End Function
End Class
End Namespace
