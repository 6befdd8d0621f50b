' The builders of the controls whose markup is in IP/ip_dischargebilling.aspx, in markup order.
Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling
    Implements System.Web.SessionState.IRequiresSessionState

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtptpay() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtptpay = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtptpay"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' readonly stops typing in the browser, but unlike disabled the field is still submitted
        ' with the form. So on a postback its Value is replaced by the posted text, which is
        ' loaded after this builder has run.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidptpay() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Hidden input built right after txtptpay in markup order. It shows nothing on screen, and
        ' its value travels with every form post.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidptpay = __ctrl
        __ctrl.TemplateControl = Me
        ' The HtmlInputHidden constructor already chooses type hidden, so writing the attribute
        ' again leaves the rendered type the same.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidptpay"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtvatcess2() As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' txtvatcess2 gets the same width, classes, autocomplete and readonly settings as txtptpay
        ' and txtnetcramnt. A layout change meant for all of these read-only right-aligned boxes
        ' has to be repeated in each builder.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtvatcess2 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtvatcess2"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden1() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' The generic ID "Hidden1" is the only handle for this field, so every reference to it, in
        ' code or in script, has to use that literal string.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.Hidden1 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "Hidden1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtnetcramnt() As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Same read-only box pattern as txtptpay, stored in the page field txtnetcramnt.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtnetcramnt = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtnetcramnt"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 92%; text-align: right")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidnetcramt() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidnetcramt = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This ID ends in "amt" while txtnetcramnt ends in "amnt", so a text search for one
        ' spelling will not find the other.
        __ctrl.ID = "hidnetcramt"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltbTopup() As Global.System.Web.UI.HtmlControls.HtmlTable
        ' Builds tbTopup, a full-width table with a centred heading row and three
        ' caption-and-value rows. The inputs inside it are created only through this builder.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTable = New Global.System.Web.UI.HtmlControls.HtmlTable()
        Me.tbTopup = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tbTopup"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' Visible False means the server writes nothing for the table or any control in it, not
        ' even hidden markup. Client script cannot find these inputs until server code sets
        ' Visible to True on some request.
        __ctrl.Visible = False
        ' The rows are built into the table's own Rows collection once the table exists. Each row
        ' then fills its Cells collection the same way, one level down.
        Me.__BuildControl__control11(__ctrl.Rows)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)
        ' The order of these Add calls is the rendered row order: heading first, then Co-Payment,
        ' Customer and Credit Amount. Reordering the calls reorders the rows on screen.
        __ctrl.Add(Me.__BuildControl__control12())
        __ctrl.Add(Me.__BuildControl__control15())
        __ctrl.Add(Me.__BuildControl__control19())
        __ctrl.Add(Me.__BuildControl__control23())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        ' Only the heading row carries a width style; the other rows take their widths from their
        ' cells.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Me.__BuildControl__control13(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The heading row holds a single cell.
        __ctrl.Add(Me.__BuildControl__control14())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' ColSpan 2 stretches the lone heading cell across the two columns used by the caption and
        ' value cells below, so the centred title spans the whole table.
        __ctrl.ColSpan = 2
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-align: center;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The heading is one literal string, font tag included. It renders exactly as written, and
        ' no server control stands behind it that code could change.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <font class=""NewLabelclass"" style=""font-size: 16px; text-decoration: underline; font-weight: bold;" & vbCrLf & "                        font-variant: small-caps;"">Discharge Billing </font>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.__BuildControl__control16(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The caption cell is added before the value cell, which gives each row its left-to-right
        ' order of caption then input.
        __ctrl.Add(Me.__BuildControl__control17())
        __ctrl.Add(Me.__BuildControl__control18())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The caption cell takes 23% and the value cell 70%, which adds to 93% and leaves 7% of
        ' the row unassigned.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 23%")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The caption is a plain literal followed by layout whitespace, so changing the caption
        ' means changing this string.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Co-Payment" & vbCrLf & "                                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The whitespace literals on either side of the input only carry the markup's indentation
        ' and add whitespace between inline elements.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
        ' txtcopayamttopup's builder runs here. That input and its page field come into being only
        ' while this cell is built, which happens only through tbTopup's builder.
        __parser.AddParsedSubObject(Me.__BuildControltxtcopayamttopup())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.__BuildControl__control20(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control21())
        __ctrl.Add(Me.__BuildControl__control22())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 23%;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' Caption for the second data row. Its width style carries a trailing semicolon and gives
        ' the same 23% as the Co-Payment caption.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Customer" & vbCrLf & "                                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
        ' lblcustomertopup is built inside the Customer value cell. Like the other controls in
        ' tbTopup, it is reachable through its page field but renders only while the table is
        ' visible.
        __parser.AddParsedSubObject(Me.__BuildControllblcustomertopup())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.__BuildControl__control24(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control25())
        __ctrl.Add(Me.__BuildControl__control26())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 23%;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' Caption for the last row of tbTopup.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Credit Amount" & vbCrLf & "                                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
        ' txtcredittopup is built here, as the last control placed in tbTopup.
        __parser.AddParsedSubObject(Me.__BuildControltxtcredittopup())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcopayamttopup() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        ' Stored in the page field txtcopayamttopup. It has the same read-only and class settings
        ' as the other read-only boxes but a narrower width.
        Me.txtcopayamttopup = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtcopayamttopup"
        ' 30% is measured against the 70% value cell, so the box takes about 0.30 × 0.70 = 21% of
        ' the table width. The 92% boxes built earlier are measured against their own cells
        ' instead.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 30%; text-align: right;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblcustomertopup() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' A label element made as a generic HTML control. The tag name "label" is written as
        ' given, and the content can be replaced from server code through the field
        ' lblcustomertopup.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblcustomertopup = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblcustomertopup"
        ' The style attribute is set to an empty string, so it contributes no style rules.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The only initial content is whitespace, so the label shows nothing until its content is
        ' changed.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcredittopup() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtcredittopup = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtcredittopup"
        ' Same 30% share of the value cell as txtcopayamttopup, so the two boxes in tbTopup come
        ' out the same width.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 30%; text-align: right")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly deciml")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkKeepAdvance() As Global.System.Web.UI.WebControls.CheckBox
        ' chkKeepAdvance is a Web Forms CheckBox rather than an HTML input control, so it takes
        ' theme skins and raises server-side events.
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.chkKeepAdvance = __ctrl
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin applies the page's style sheet theme skin for CheckBox, when one is
        ' set, before the settings that follow, so those later settings win over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "chkKeepAdvance"
        ' Enabled is already true by default; setting it here means the box accepts clicks
        ' whenever server code makes it visible.
        __ctrl.Enabled = True
        ' AutoPostBack True makes a click submit the form at once. A CheckedChanged handler, if
        ' any, then runs on that postback instead of waiting for another control to post.
        __ctrl.AutoPostBack = True
        ' Starts invisible, which means it is not rendered at all; server code must set Visible
        ' True for it to appear.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkAllAdvance() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox()
        Me.chkAllAdvance = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "chkAllAdvance"
        __ctrl.Enabled = True
        ' chkAllAdvance has no AutoPostBack, so toggling it takes effect only when some other
        ' control posts the form.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblSendApproval() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblSendApproval = __ctrl
        __ctrl.TemplateControl = Me
        ' The for attribute is written as literal text and is not mapped to a client ID. Clicking
        ' the label toggles the box only when chkSendApproval renders with an id of exactly
        ' "chkSendApproval"; under a naming container the id would gain a prefix and the link
        ' would no longer hold.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("for", "chkSendApproval")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        ' lblSendApproval and chkSendApproval both start invisible. Showing one without the other
        ' leaves a caption without a box, or a box without a caption.
        __ctrl.Visible = False
        __ctrl.ID = "lblSendApproval"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    Send for approval"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkSendApproval() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox()
        Me.chkSendApproval = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.Name = "chkSendApproval"
        __ctrl.ID = "chkSendApproval"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        ' Checked True fixes only the first rendered state. On a later post the submitted form
        ' decides, and an unchecked box submits nothing at all.
        __ctrl.Checked = True
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblPackageName() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPackageName = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblPackageName"
        ' The class ClsPkName and the title "Package Details" give the label a style hook and a
        ' hover tooltip. It starts invisible and holds only whitespace.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsPkName")
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Package Details")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlimgPhoto() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage = New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.imgPhoto = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "imgPhoto"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
        ' The placeholder path is relative to the page's folder, IP, so it points to the img
        ' folder one level above. The photo stays this image until code sets another Src.
        __ctrl.Src = "../img/nophoto.png"
        ' The style string contains a line break between two rules; CSS treats the break as
        ' whitespace, so the margin rule still applies.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 4px; border-color: rgb(168, 168, 168); height: 75px; float: right;" & vbCrLf & "            margin: 5px 5px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtdate() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        ' txtdate, txtadmdate and txtdisdate share one read-only box layout: full width, bold,
        ' centred and 20px high. They differ only in their background and text colours.
        Me.txtdate = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtdate"
        ' readonly stops typing in the box, so the value it shows comes from Value set on the
        ' server. That value is still posted back with the form.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: none; margin-top: 4px; font-weight: bold;" & vbCrLf & "            font-size: 14px; text-align: center; margin-left: 10px; background-color: Orange;" & vbCrLf & "            color: Black; height: 20px; width: 100%;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtadmdate() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtadmdate = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtadmdate"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: none; margin-top: 4px; font-weight: bold;" & vbCrLf & "            font-size: 14px; text-align: center; margin-left: 10px; background: rgb(169, 16, 16);" & vbCrLf & "            height: 20px; color: White; width: 100%;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidAdmit() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ' hidAdmit follows txtadmdate in markup, as hidDischarge follows txtdisdate. This gives
        ' each read-only date box a hidden field that goes back with each form post.
        Me.hidAdmit = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidAdmit"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtdisdate() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtdisdate = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtdisdate"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: none; margin-top: 4px; font-weight: bold;" & vbCrLf & "            font-size: 14px; text-align: center; background: rgba(9, 121, 179, 0.97); color: White;" & vbCrLf & "            height: 20px; width: 100%; margin-left: 10px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidDischarge() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidDischarge = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidDischarge"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblcancel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblcancel = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblcancel"
        ' display:none hides the label in the browser while it is still rendered, unlike the
        ' Visible False controls above that are not sent at all. A client-side style change can
        ' therefore reveal it without a postback.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-size: 18px; display: none; font-weight: bold; color: Red;" & vbCrLf & "            margin-right: 25px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The word "Cancelled" is fixed here; the only thing about this label that can change is
        ' whether it is displayed.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        Cancelled"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrrbtn() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.rrbtn = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "rrbtn"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ' Value sets the caption text. On a postback the posted value is loaded after this builder
        ' runs and takes its place.
        __ctrl.Value = "Room Rent[F2]"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Room Rent")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlserbtn() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.serbtn = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "serbtn"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        __ctrl.Value = "Service[F3]"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Service")
        ' The inline 70px width applies to serbtn, visbtn and surbtn; rrbtn and advbtn have no
        ' inline width and rely on their class rules.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:70px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlvisbtn() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.visbtn = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "visbtn"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ' Same settings as serbtn apart from the caption and the title.
        __ctrl.Value = "Visit[F4]"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Visit")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:70px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlsurbtn() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.surbtn = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "surbtn"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        __ctrl.Value = "Surgery[F5]"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Surgery")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:70px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControladvbtn() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.advbtn = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "advbtn"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ' advbtn has the same shape as rrbtn: no inline style, the caption in Value and the title
        ' as tooltip.
        __ctrl.Value = "Advance[F6]"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Advance")
        Return __ctrl
    End Function

End Class
End Namespace
