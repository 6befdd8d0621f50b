' Builds part of the discharge billing page's control tree: the room rent pop-up inside an
' UpdatePanel, and the row template of a repeater that lists advance receipts. The div builder
' creates UpdatePanel7, whose content template fills it with discount, room-load, rent-detail and
' footer controls, and which gets five ServerClick triggers for partial refresh. The item-template
' builder lays out one table row per advance record, mixing static markup, data-bound literals,
' hidden inputs, a settled-amount text box and a check box. Every data-binding handler reads its
' row from the enclosing RepeaterItem and, for amounts, uses the page field hiddecimalcount to
' pick two or three decimals.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Globalization

Namespace ASP
    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        ''' <summary>
        ''' Fills the UpdatePanel's content container. Controls render in the order they are added,
        ''' so each LiteralControl keeps the markup text between server controls in place;
        ''' reordering the calls reorders the HTML.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control115(ByVal __ctrl As Control)
            Dim discountPanel As HtmlGenericControl
            Dim okButton, rentCloseButton, discountButton As HtmlInputButton
            Dim roomRentPanel As HtmlGenericControl
            Dim roomLoadButton As HtmlInputButton
            Dim totalRentHidden As HtmlInputHidden
            Dim calDateText As HtmlInputText
            Dim rentDetailPanel As HtmlGenericControl
            Dim includeTaxCheck As CheckBox
            Dim closeButton As HtmlInputButton
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            discountPanel = __BuildControlDiv1()
            parser.AddParsedSubObject(discountPanel)
            ' This discount div is plain markup, not a server control, so it has no server-side
            ' field and starts hidden through its inline display:none.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    " & vbCrLf & "                <div id=""divRoomDiscount"" class=""FuctionButtonStyle"" style=""display:none"">" & vbCrLf & "                    <span class=""FKey"">F11</span> 100% Discount" & vbCrLf & "                </div>" & vbCrLf & "                    "))
            discountButton = __BuildControlbtnRoomDiscount()
            parser.AddParsedSubObject(discountButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""Clear"">" & vbCrLf & "                </div>" & vbCrLf & "                    "))
            ' Each builder also assigns the matching page field, so code-behind can reach these
            ' controls once this template has been instantiated.
            roomRentPanel = __BuildControldivRoomRent()
            parser.AddParsedSubObject(roomRentPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            roomLoadButton = __BuildControlButRoomLoad()
            parser.AddParsedSubObject(roomLoadButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            totalRentHidden = __BuildControlhftotRoomRent()
            parser.AddParsedSubObject(totalRentHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            calDateText = __BuildControltxtcaldate()
            parser.AddParsedSubObject(calDateText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            rentDetailPanel = __BuildControldivPatientRoomRentDetl()
            parser.AddParsedSubObject(rentDetailPanel)
            ' Opens a footer bar pinned to the bottom of the pop-up; the check box, label and
            ' three buttons added next sit inside it until the closing div in the last literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div style=""padding: 7px; background-color: #f1f1f1; text-align: right; bottom: 2px; position: absolute; width: 100%; box-sizing: border-box;"">" & vbCrLf & "                        "))
            includeTaxCheck = __BuildControlchkIncludeTax()
            parser.AddParsedSubObject(includeTaxCheck)
            ' The label is static markup whose for attribute names chkIncludeTax by literal id,
            ' and it starts hidden with display:none.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <label for=""chkIncludeTax"" id=""lblIncludeTax"" style=""display: none; cursor: pointer;"">" & vbCrLf & "                            Include Tax</label>" & vbCrLf & "                        "))
            closeButton = __BuildControlbtClse()
            parser.AddParsedSubObject(closeButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            okButton = __BuildControlbtroom()
            parser.AddParsedSubObject(okButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rentCloseButton = __BuildControlbtRoomrentClose()
            parser.AddParsedSubObject(rentCloseButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        ''' <summary>
        ''' Makes a ServerClick on btnRmDetl refresh UpdatePanel7 through an asynchronous postback
        ''' instead of a full page post; the next four builders do the same for other control IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnRmDetl"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control193() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "ButRoomLoad"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnRentCorr"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btroom"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnRoomRent"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        ''' <summary>
        ''' Registers all five asynchronous triggers on the panel's trigger collection, so a
        ''' ServerClick from any of btnRmDetl, ButRoomLoad, btnRentCorr, btroom or btnRoomRent
        ''' updates this panel's content.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control191(ByVal __ctrl As UpdatePanelTriggerCollection)
            Dim rmDetlTrigger As AsyncPostBackTrigger = __BuildControl__control192()
            __ctrl.Add(rmDetlTrigger)
            Dim roomLoadTrigger As AsyncPostBackTrigger = __BuildControl__control193()
            __ctrl.Add(roomLoadTrigger)
            Dim rentCorrTrigger As AsyncPostBackTrigger = __BuildControl__control194()
            __ctrl.Add(rentCorrTrigger)
            Dim roomOkTrigger As AsyncPostBackTrigger = __BuildControl__control195()
            __ctrl.Add(roomOkTrigger)
            Dim roomRentTrigger As AsyncPostBackTrigger = __BuildControl__control196()
            __ctrl.Add(roomRentTrigger)
        End Sub

        ''' <summary>
        ''' Creates UpdatePanel7 and stores it in the page field. Its content is not built here; the
        ''' template builder runs __BuildControl__control115 when the panel instantiates its
        ''' content.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel7() As UpdatePanel
            Dim panel As New UpdatePanel()
            UpdatePanel7 = panel
            panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control115))
            panel.ID = "UpdatePanel7"
            ' Triggers are added after the template is set and before the panel is returned, so
            ' they are in place before the panel joins the page.
            __BuildControl__control191(panel.Triggers)
            Return panel
        End Function

        ''' <summary>
        ''' Outer wrapper for the room rent pop-up; it holds only whitespace and UpdatePanel7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivPatientRoomRent() As HtmlGenericControl
            Dim container As New HtmlGenericControl("div")
            divPatientRoomRent = container
            container.ID = "divPatientRoomRent"
            ' The RoomRentHide class is set as a raw attribute, so it renders exactly as written.
            CType(container, IAttributeAccessor).SetAttribute("class", "RoomRentHide")
            Dim panel As UpdatePanel
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            panel = __BuildControlUpdatePanel7()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return container
        End Function

        ''' <summary>
        ''' Fills a container with one static block of markup taken from the page's string resource
        ''' rather than from an inline string.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control198(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(275903, 1736, True))
        End Sub

        ''' <summary>
        ''' Opens one repeater row. The 5 static strings and 4 bound strings render interleaved as
        ''' static0, bound0, static1, bound1 and so on, ending with static4, so each bound value
        ''' lands inside the td opened just before it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As DataBoundLiteralControl
            ' Trace: static0 opens the row and first cell, bound0 is the row number, static1 opens
            ' the next cell, bound1 the date, bound2 the receipt number, bound3 the amount in the
            ' RecClass cell, and static4 leaves that cell open for the hidden inputs added after
            ' it.
            Dim literal As New DataBoundLiteralControl(5, 4)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""text-align: left; width: 1%;"">" & vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: left; width: 10%;"">" & vbCrLf & "                                            ")
            literal.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: left; width: 10%; padding-left: 10px;"">" & vbCrLf & "                                            ")
            literal.SetStaticString(3, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td class='TAR RecClass'>" & vbCrLf & "                                            ")
            literal.SetStaticString(4, vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control200
            Return literal
        End Function

        ''' <summary>
        ''' Runs for each repeater item during DataBind and writes the four row values into the
        ''' bound slots of the opening literal.
        ''' </summary>
        Public Sub __DataBind__control200(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            ' The cast requires the literal to sit directly in a RepeaterItem; in any other
            ' container DirectCast throws InvalidCastException. DataItem("...") is late-bound, so
            ' the item must expose a default indexer that takes a column name.
            container = DirectCast(target.BindingContainer, RepeaterItem)
            ' ItemIndex is zero-based, so the first row shows 1 and the tenth shows 10.
            target.SetDataBoundString(0, Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture))
            ' Shows day/month/year with a 12-hour clock and an AM/PM designator; String.Format is
            ' given no provider, so separators and the designator follow the current culture.
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0:dd/MM/yyyy hh:mm:ss tt}", container.DataItem("ARD_DATE")), CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, Convert.ToString(container.DataItem("ar_no"), CultureInfo.CurrentCulture))
            ' hiddecimalcount must hold a number, or CDbl throws. With a value of 3, an amount of
            ' 1234.5 shows as 1234.500; any other value, such as 2, shows 1234.50. IIf evaluates
            ' both format calls before choosing one.
            target.SetDataBoundString(3, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("ARN_AMOUNT")), String.Format("{0:f2}", container.DataItem("ARN_AMOUNT"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Hidden field carrying the row's Balance. It and the next three hidden inputs share the
        ''' advamnt class.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control201() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            CType(hidden, IAttributeAccessor).SetAttribute("class", "advamnt")
            hidden.ID = "hidadvamnt"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control201
            Return hidden
        End Function

        ''' <summary>
        ''' Unlike the displayed columns, the hidden values are stored unrounded, so a balance of
        ''' 1234.5678 stays 1234.5678 here while the visible cell shows two or three decimals.
        ''' </summary>
        Public Sub __DataBinding__control201(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("Balance"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden field carrying the row's AR_SLNO column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            CType(hidden, IAttributeAccessor).SetAttribute("class", "advamnt")
            hidden.ID = "hidArslno"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control202
            Return hidden
        End Function

        Public Sub __DataBinding__control202(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("AR_SLNO"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden field carrying the row's ARN_SETTLEDAMT, unformatted.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            CType(hidden, IAttributeAccessor).SetAttribute("class", "advamnt")
            hidden.ID = "hidArnSettled"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control203
            Return hidden
        End Function

        Public Sub __DataBinding__control203(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("ARN_SETTLEDAMT"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden field carrying the row's ARN_AMOUNT, unformatted, alongside the rounded copy
        ''' shown in the RecClass cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control204() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            CType(hidden, IAttributeAccessor).SetAttribute("class", "advamnt")
            hidden.ID = "hidArnAmount"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control204
            Return hidden
        End Function

        Public Sub __DataBinding__control204(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("ARN_AMOUNT"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Middle of the row. Static0 closes the amount cell and opens SetClass, bound0 is the
        ''' settled amount, static1 opens BalClass, bound1 is the balance, and static2 opens a
        ''' right-aligned cell left open for the settled text box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td class='TAR SetClass'>" & vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td class='TAR BalClass'>" & vbCrLf & "                                            ")
            literal.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        " & vbCrLf & "                                        <td style=""text-align: right; width: 10%;"">" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control205
            Return literal
        End Function

        ''' <summary>
        ''' Applies the same two-or-three-decimal rule as the amount column, to ARN_SETTLEDAMT and
        ''' BALANCE.
        ''' </summary>
        Public Sub __DataBind__control205(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("ARN_SETTLEDAMT")), String.Format("{0:f2}", container.DataItem("ARN_SETTLEDAMT"))), CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("BALANCE")), String.Format("{0:f2}", container.DataItem("BALANCE"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Editable settled-amount box. Name and ID are both txtAdvSettled, and the repeater's
        ''' naming container keeps each row's rendered id distinct.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control206() As HtmlInputText
            Dim settledText As New HtmlInputText()
            settledText.TemplateControl = Me
            settledText.ID = "txtAdvSettled"
            settledText.Name = "txtAdvSettled"
            CType(settledText, IAttributeAccessor).SetAttribute("class", "txtAdvance")
            CType(settledText, IAttributeAccessor).SetAttribute("type", "text")
            CType(settledText, IAttributeAccessor).SetAttribute("style", "width: 75%; text-align: right")
            AddHandler settledText.DataBinding, AddressOf __DataBinding__control206
            Return settledText
        End Function

        ''' <summary>
        ''' Fills the text box from the Settled column with the decimal rule, so a value of 50 shows
        ''' as 50.00, or 50.000 when hiddecimalcount is 3.
        ''' </summary>
        Public Sub __DataBinding__control206(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputText = DirectCast(sender, HtmlInputText)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("Settled")), String.Format("{0:f2}", container.DataItem("Settled"))), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden copy of the same Settled value, formatted the same way as the text box, so after
        ''' binding both start with equal text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control207() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            hidden.ID = "hidAdvSettled"
            hidden.Name = "hidAdvSettled"
            CType(hidden, IAttributeAccessor).SetAttribute("class", "txtAdvance")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 75%; text-align: right")
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control207
            Return hidden
        End Function

        Public Sub __DataBinding__control207(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("Settled")), String.Format("{0:f2}", container.DataItem("Settled"))), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Static0 closes the settled cell and opens a padded cell for the description, bound0 is
        ''' ARC_DESCRIPTION, and static1 opens the last cell, which holds the check box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control208() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: left; width: 10%; padding-left: 10px;"">" & vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: left; width: 10%;"">" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control208
            Return literal
        End Function

        Public Sub __DataBind__control208(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("ARC_DESCRIPTION"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Per-row check box. It has no DataBinding handler, so its state never comes from the
        ''' data.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As HtmlInputCheckBox
            Dim advanceCheck As New HtmlInputCheckBox()
            advanceCheck.TemplateControl = Me
            advanceCheck.Name = "chkAdvance"
            CType(advanceCheck, IAttributeAccessor).SetAttribute("type", "checkbox")
            advanceCheck.ID = "chkAdvance"
            ' Every row starts checked on each build of the template.
            advanceCheck.Checked = True
            Return advanceCheck
        End Function

        ''' <summary>
        ''' Item template for the advance repeater: builds one row's control sequence inside the
        ''' RepeaterItem passed in.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control199(ByVal __ctrl As Control)
            Dim rowStartLiteral As DataBoundLiteralControl = __BuildControl__control200()
            Dim advanceCheck As HtmlInputCheckBox
            Dim balanceHidden, slnoHidden, settledAmountHidden, amountHidden As HtmlInputHidden
            Dim amountsLiteral As DataBoundLiteralControl
            Dim settledText As HtmlInputText
            Dim settledHidden As HtmlInputHidden
            Dim descriptionLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' The opening literal goes first because its last static string leaves the amount cell
            ' open; the four hidden inputs added next must follow it to land inside that cell.
            parser.AddParsedSubObject(rowStartLiteral)
            balanceHidden = __BuildControl__control201()
            parser.AddParsedSubObject(balanceHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            slnoHidden = __BuildControl__control202()
            parser.AddParsedSubObject(slnoHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            settledAmountHidden = __BuildControl__control203()
            parser.AddParsedSubObject(settledAmountHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            amountHidden = __BuildControl__control204()
            parser.AddParsedSubObject(amountHidden)
            ' The amounts literal closes the amount cell itself, so it follows the hidden inputs
            ' directly with no whitespace literal between them.
            amountsLiteral = __BuildControl__control205()
            parser.AddParsedSubObject(amountsLiteral)
            settledText = __BuildControl__control206()
            parser.AddParsedSubObject(settledText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            settledHidden = __BuildControl__control207()
            parser.AddParsedSubObject(settledHidden)
            ' The description literal both closes the settled cell, which holds the text box and
            ' its hidden copy, and opens the check box's cell.
            descriptionLiteral = __BuildControl__control208()
            parser.AddParsedSubObject(descriptionLiteral)
            advanceCheck = __BuildControl__control209()
            parser.AddParsedSubObject(advanceCheck)
            ' Closes the check box cell and the row, ending the markup opened by the first
            ' literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))
        End Sub
    End Class
End Namespace
