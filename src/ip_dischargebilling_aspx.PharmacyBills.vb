Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds part of the inpatient discharge billing page: an update panel holding a discount
    ''' button and the rptpharm repeater, plus the pieces of a table head and totals row with
    ''' hideable tax columns. Each builder creates a control, stores it in its page field where one
    ''' exists, and hands it to the parent in order through IParserAccessor.AddParsedSubObject, so
    ''' the order of the add calls is the order of the rendered HTML. Fixed markup sits in literal
    ''' controls, and DataBoundLiteralControl placeholders are filled during DataBinding from the
    ''' repeater row's data item and from two hidden inputs. hiddecimalcount picks three or two
    ''' decimal places, and hidTaxenabled hides the tax cells when it equals "N".
    ''' </summary>
    Public Sub __DataBind__control265(ByVal sender As Object, ByVal e As EventArgs)
        ' DataBinding raises this with the literal control itself as sender, so the cast is exact;
        ' its BindingContainer is the RepeaterItem of the row being bound.
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' Slot numbers 0 to 13 are the gaps between the control's static strings, so each value
        ' lands in the row's HTML in slot order.
        target.SetDataBoundString(0, Convert.ToString(container.DataItem("DOC_NAME"), CultureInfo.CurrentCulture))
        ' CDbl throws on a hidden value that is empty or not numeric. Any number other than
        ' exactly 3 falls to two places, so a gross amount of 12.5 shows as "12.500" when the
        ' value is 3 and as "12.50" for 2 or 4. IIf evaluates both branches, so both strings are
        ' formatted every time.
        target.SetDataBoundString(1, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("Bmn_Gramt")), String.Format("{0:f2}", container.DataItem("Bmn_Gramt"))), CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("BMN_DISAMT")), String.Format("{0:f2}", container.DataItem("BMN_DISAMT"))), CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("BMN_NETAMT")), String.Format("{0:f2}", container.DataItem("BMN_NETAMT"))), CultureInfo.CurrentCulture))
        target.SetDataBoundString(4, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("Rpn_Totcopayment")), String.Format("{0:f2}", container.DataItem("Rpn_Totcopayment"))), CultureInfo.CurrentCulture))
        ' This slot is written inside a style attribute, so the Tax-Cash cell either gets
        ' display:none or right alignment. The match is to an exact, case-sensitive "N".
        target.SetDataBoundString(5, Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), CultureInfo.CurrentCulture))
        ' The cash tax shown is non-insurance tax plus non-insurance cess, added late-bound before
        ' formatting: tax 10 plus cess 0.5 prints as "10.50" with two places.
        target.SetDataBoundString(6, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("Noninstax") + container.DataItem("Noninscess")), String.Format("{0:f2}", container.DataItem("Noninstax") + container.DataItem("Noninscess"))), CultureInfo.CurrentCulture))
        ' Same rule as slot 5, applied to the Tax-Credit cell that follows.
        target.SetDataBoundString(7, Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), CultureInfo.CurrentCulture))
        ' The credit tax is the insurance tax plus insurance cess, summed in the same way as slot
        ' 6.
        target.SetDataBoundString(8, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("Instax") + container.DataItem("Inscess")), String.Format("{0:f2}", container.DataItem("Instax") + container.DataItem("Inscess"))), CultureInfo.CurrentCulture))
        target.SetDataBoundString(9, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("FINALPAY")), String.Format("{0:f2}", container.DataItem("FINALPAY"))), CultureInfo.CurrentCulture))
        ' The credit amount shown is BMN_CREDIT plus the insurance tax and cess from slot 8, so
        ' credit 100, tax 5 and cess 0.25 display as "105.25".
        target.SetDataBoundString(10, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("BMN_CREDIT") + container.DataItem("instax") + container.DataItem("inscess")), String.Format("{0:f2}", container.DataItem("BMN_CREDIT") + container.DataItem("instax") + container.DataItem("inscess"))), CultureInfo.CurrentCulture))
        target.SetDataBoundString(11, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", container.DataItem("BMN_MRETAMTIP")), String.Format("{0:f2}", container.DataItem("BMN_MRETAMTIP"))), CultureInfo.CurrentCulture))
        ' Outlet and user name are written as text with no decimal rule.
        target.SetDataBoundString(12, Convert.ToString(container.DataItem("PHC_NAME"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(13, Convert.ToString(container.DataItem("UserName"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control252(ByVal __ctrl As Control)
        ' The row's opening literal goes first, then eleven hidden inputs, then the data-bound
        ' literal that writes the visible cells, so each row renders as one block of markup.
        Dim rowStart As DataBoundLiteralControl = __BuildControl__control253()
        Dim hidden9, hidden10, hidden11 As HtmlInputHidden
        Dim rowEnd As DataBoundLiteralControl
        Dim hidden1, hidden2, hidden3, hidden4, hidden5, hidden6, hidden7, hidden8 As HtmlInputHidden
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(rowStart)
        hidden1 = __BuildControl__control254()
        parser.AddParsedSubObject(hidden1)
        ' Whitespace literals only keep the rendered markup indented. They sit between the hidden
        ' inputs, not after the last one.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden2 = __BuildControl__control255()
        parser.AddParsedSubObject(hidden2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden3 = __BuildControl__control256()
        parser.AddParsedSubObject(hidden3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden4 = __BuildControl__control257()
        parser.AddParsedSubObject(hidden4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden5 = __BuildControl__control258()
        parser.AddParsedSubObject(hidden5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden6 = __BuildControl__control259()
        parser.AddParsedSubObject(hidden6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden7 = __BuildControl__control260()
        parser.AddParsedSubObject(hidden7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden8 = __BuildControl__control261()
        parser.AddParsedSubObject(hidden8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden9 = __BuildControl__control262()
        parser.AddParsedSubObject(hidden9)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden10 = __BuildControl__control263()
        parser.AddParsedSubObject(hidden10)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        hidden11 = __BuildControl__control264()
        parser.AddParsedSubObject(hidden11)
        ' rowEnd's DataBinding handler is __DataBind__control265, which writes the visible cell
        ' values for this item.
        rowEnd = __BuildControl__control265()
        parser.AddParsedSubObject(rowEnd)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control266(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' The footer template only closes the table, so a table tag opened before the items is
        ' closed after the last one.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlrptpharm() As Repeater
        Dim ctrl As Repeater = New Repeater()
        ' The field is set before the templates are attached, so page code can reach the repeater
        ' through rptpharm.
        rptpharm = ctrl
        ' TemplateControl = Me makes the page the naming and binding context for the controls the
        ' templates build.
        ctrl.TemplateControl = Me
        ' Each template is a CompiledTemplateBuilder around a build method that runs once per
        ' header, item or footer instance. The item builder runs once for every data row.
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control238))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control252))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control266))
        ctrl.ID = "rptpharm"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control237(ByVal __ctrl As Control)
        Dim discountButton As HtmlInputButton
        Dim pharmRepeater As Repeater
        Dim parser As IParserAccessor = __ctrl
        ' The divPharmDiscount block starts hidden with display:none, so it is not shown on first
        ' render.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""divPharmDiscount"" class=""FuctionButtonStyle"" style=""display:none;margin-top: -6px;"">" &
            vbCrLf & "                    <span class=""FKey"">F11</span> 100% Discount" &
            vbCrLf & "                </div>" &
            vbCrLf & "                    "))
        ' The discount button is added between the hidden F11 block and the repeater's scrolling
        ' div, and its position in the markup follows from this order.
        discountButton = __BuildControlbtnPharmDiscount()
        parser.AddParsedSubObject(discountButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""Clear"">" &
            vbCrLf & "                </div>" &
            vbCrLf & "                    <div id=""divrptpharm"" align=""center"" style=""height: 90%; overflow-y: auto; width: 100%;"">" &
            vbCrLf & "                        "))
        ' The repeater is added right after the literal that opens divrptpharm, so its rows render
        ' inside that 90%-high scrolling div.
        pharmRepeater = __BuildControlrptpharm()
        parser.AddParsedSubObject(pharmRepeater)
        ' Trailing markup after the repeater comes from a resource-based literal control rather
        ' than an inline string.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(279216, 300, True))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel3() As UpdatePanel
        Dim ctrl As UpdatePanel = New UpdatePanel()
        ' The UpdatePanel3 field is filled as the panel is built. The panel's content is the
        ' discount block and repeater from __BuildControl__control237.
        UpdatePanel3 = ctrl
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control237))
        ctrl.ID = "UpdatePanel3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnBillDiscount() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        ' The field is filled before the attributes are set, so the page holds the same instance
        ' that is rendered.
        btnBillDiscount = ctrl
        ctrl.TemplateControl = Me
        ' Type "button" makes it an input that does not submit the form when clicked.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnBillDiscount"
        ' The button is rendered with display: none.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As DataBoundLiteralControl
        ' Three static strings with two data-bound slots between them: static 0, slot 0, static 1,
        ' slot 1, static 2.
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ' The first static string ends inside an open single-quoted style attribute, so slot 0
        ' becomes the Tax-Cash heading's style.
        ctrl.SetStaticString(0, vbCrLf & "                                <table id=""tblLabTop"" cellpadding=""0"" cellspacing=""0"" style=""width: 100%;"" class=""CommonTable"">" &
            vbCrLf & "                                    <thead>" &
            vbCrLf & "                                        <tr>" &
            vbCrLf & "                                            <th style=""width: 5%; text-align: left;"">Sl#" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: left;"">Bill#" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: left"">Bill Date" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Gross Amt" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Discount" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Net Amt" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Co-Payment" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style='")
        ' It closes the style attribute for Tax-Cash and opens the next one, so slot 1 styles the
        ' Tax-Credit heading.
        ctrl.SetStaticString(1, "'>Tax-Cash" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style='")
        ' The last static string leaves a tfoot cell open, so whatever the parent adds next
        ' renders inside that cell.
        ctrl.SetStaticString(2, "'>Tax-Credit" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Patient Pay" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Credit Amt" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">Refund" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 20%; text-align: left; padding-left: 5px;"">Billing Outlet" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: left;"">User" &
            vbCrLf & "                                            </th>" &
            vbCrLf & "                                            <th style=""width: 10%; text-align: left;""></th>" &
            vbCrLf & "                                            <th></th>" &
            vbCrLf & "                                        </tr>" &
            vbCrLf & "                                    </thead>" &
            vbCrLf & "                                    <tfoot>" &
            vbCrLf & "                                        <tr style=""font-weight: 600; color: black; font-size: medium;"" class=""foot"">" &
            vbCrLf & "                                            <td></td>" &
            vbCrLf & "                                            <td style=""width: 10%""></td>" &
            vbCrLf & "                                            <td>" &
            vbCrLf & "                                                ")
        ' The heading styles are set at bind time, so they reflect hidTaxenabled as it is when
        ' DataBind runs, not when the control is built.
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control269
        Return ctrl
    End Function

    Public Sub __DataBind__control269(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' Headings get display:none for "N" and otherwise keep 10% width with right alignment. The
        ' container cast is not used by either slot.
        target.SetDataBoundString(0, Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As Label
        Dim ctrl As Label = New Label()
        ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin applies any matching skin from the page's theme before the inline
        ' style is set.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbltotalProcedreBill"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-weight: bold; font-size: 14px; text-align: right;")
        ' Only this label has fixed text. The other footer labels are given no text here.
        ctrl.Text = "Total"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As Label
        Dim ctrl As Label = New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' FootGrAmt gets the same bold right-aligned inline style as the other footer amount
        ' labels.
        ctrl.ID = "FootGrAmt"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As Label
        Dim ctrl As Label = New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' The footer discount label uses the same style as FootGrAmt.
        ctrl.ID = "FootrDiscount"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As Label
        Dim ctrl As Label = New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' The footer net amount label uses the same style as FootGrAmt.
        ctrl.ID = "FootrNetAmnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As Label
        Dim ctrl As Label = New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' The footer co-payment label uses the same style as FootGrAmt.
        ctrl.ID = "FootrCoPay"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As DataBoundLiteralControl
        ' Two static strings around one slot: the first closes the previous cell and opens a td
        ' style attribute, and the slot fills it.
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            </td>" &
            vbCrLf & "                                            <td style='")
        ' The second string closes the attribute and the td opening tag, so the next control added
        ' renders inside the tax cell.
        ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control275
        Return ctrl
    End Function

    Public Sub __DataBind__control275(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' The footer tax cell follows the same hidTaxenabled rule as the row cells, so column
        ' visibility stays aligned when tax is off.
        target.SetDataBoundString(0, Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As Label
        Dim ctrl As Label = New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' FootrPtpaytax sets no inline style, unlike the other footer labels, so its look comes
        ' only from the skin and the enclosing cell.
        ctrl.ID = "FootrPtpaytax"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As DataBoundLiteralControl
        ' Same shape as __BuildControl__control275: it closes the current cell and opens another
        ' td whose style is set at bind time, wired to __DataBind__control277.
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            </td>" &
            vbCrLf & "                                            <td style='")
        ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control277
        Return ctrl
    End Function

End Class
End Namespace
