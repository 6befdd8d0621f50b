Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Handles DataBinding for a refund row literal by reading the current row from the enclosing
    ''' RepeaterItem and filling bound slots 0 to 11 in order. Each slot sits between two fixed
    ''' markup strings, so the slot numbers must keep matching the column order of the row markup;
    ''' shifting one index moves every later value into the wrong cell.
    ''' </summary>
    Public Sub __DataBind__control362(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        ' The pattern uses hh and tt, so times print on a 12-hour clock followed by the culture's
        ' AM/PM designator. For example, a refund at 14:05:09 prints its time part as "02:05:09
        ' PM" under a culture whose PM designator is "PM".
        target.SetDataBoundString(0, System.Convert.ToString(DataBinder.Eval(container.DataItem, "RFD_DATE", "{0:dd/MM/yyyy hh:mm:ss tt}"), CultureInfo.CurrentCulture))
        ' The decimal count is re-read from hiddecimalcount for every amount. Val returns 0 for an
        ' empty or non-numeric value, so a blank field prints whole numbers. GroupDigits is
        ' TriState.False, so no thousands separator appears: 1234.5 with a field value of "2"
        ' gives "1234.50".
        target.SetDataBoundString(1, System.Convert.ToString(FormatNumber(container.DataItem("RFN_GROAMT"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(FormatNumber(container.DataItem("RFN_DISAMT"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, System.Convert.ToString(FormatNumber(container.DataItem("RFN_NETAMT"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        target.SetDataBoundString(4, System.Convert.ToString(FormatNumber(container.DataItem("RPN_RTTOTCOPAYMENT"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        ' Slots 5 and 7 are not values but inline styles for the cells that hold the tax charge
        ' (slot 6) and tax credit (slot 8). Only an exact "N" hides them, because the comparison
        ' is case-sensitive, so "n" or "" leaves both columns visible. Any other value
        ' right-aligns them at 10% width.
        target.SetDataBoundString(5, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(6, System.Convert.ToString(FormatNumber(container.DataItem("RFN_TOTTAXCH"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        target.SetDataBoundString(7, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(8, System.Convert.ToString(FormatNumber(container.DataItem("RFN_TOTTAXCR"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        target.SetDataBoundString(9, System.Convert.ToString(FormatNumber(container.DataItem("RPN_RTPTPAYABLE"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        target.SetDataBoundString(10, System.Convert.ToString(FormatNumber(container.DataItem("BMN_RTCREDIT"), CInt(Val(hiddecimalcount.Value)), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
        ' The description is written as returned. Convert.ToString turns a DBNull column into an
        ' empty string, so a missing description leaves the last cell blank rather than failing.
        target.SetDataBoundString(11, System.Convert.ToString(container.DataItem("OUC_DESC"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the refund repeater's item template. The order of AddParsedSubObject calls is the
    ''' render order, so the four hidden inputs land between the opening literal and the closing
    ''' literal, inside the row markup. The whitespace literals only keep the emitted HTML indented.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control356(ByVal __ctrl As Control)
        Dim firstLiteral As DataBoundLiteralControl = __BuildControl__control357()
        Dim hidden1, hidden2, hidden3, hidden4 As HtmlInputHidden
        Dim lastLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(firstLiteral)
        hidden1 = __BuildControl__control358()
        parser.AddParsedSubObject(hidden1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hidden2 = __BuildControl__control359()
        parser.AddParsedSubObject(hidden2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hidden3 = __BuildControl__control360()
        parser.AddParsedSubObject(hidden3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        hidden4 = __BuildControl__control361()
        parser.AddParsedSubObject(hidden4)
        lastLiteral = __BuildControl__control362()
        parser.AddParsedSubObject(lastLiteral)
    End Sub

    ''' <summary>
    ''' Footer template that closes the table element for the refund list. It renders once after all
    ''' items, and it renders even when the repeater is bound to zero rows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control363(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Assigns rptBillRefund before configuring it so that page code can reach the repeater through
    ''' the field. The header and footer builders run once per DataBind and the item builder runs
    ''' once per data row, with TemplateControl pointing at this page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlrptBillRefund() As Repeater
        Dim rpt As New Repeater()
        rptBillRefund = rpt
        rpt.TemplateControl = Me
        rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control354))
        rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control356))
        rpt.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control363))
        rpt.ID = "rptBillRefund"
        Return rpt
    End Function

    ''' <summary>
    ''' The button is rendered as a plain type="button" and hidden with display:none, so it never
    ''' shows and does not submit the form as a submit button would. The async trigger built by
    ''' __BuildControl__control365 refers to it by the ID set here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnLabRefund() As HtmlInputButton
        Dim button As New HtmlInputButton()
        btnLabRefund = button
        button.TemplateControl = Me
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnLabRefund"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none")
        Return button
    End Function

    ''' <summary>
    ''' Content template for UpdatePanel8. It wraps the refund repeater and the hidden button in the
    ''' centered div6, so a partial refresh of that panel re-renders the whole refund list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control353(ByVal __ctrl As Control)
        Dim rpt As Repeater
        Dim button As HtmlInputButton
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div id=""div6"" align=""center"" style=""width: 100%;"">" & vbCrLf & "                        "))
        rpt = __BuildControlrptBillRefund()
        parser.AddParsedSubObject(rpt)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        button = __BuildControlbtnLabRefund()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' The trigger finds its control only through the string "btnLabRefund". If the button's ID is
    ''' renamed, the UpdatePanel cannot resolve the trigger and throws when it registers its
    ''' triggers. The ServerClick event of the button is the one that causes an asynchronous
    ''' postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btnLabRefund"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' Adds the single trigger to the collection passed in, which is UpdatePanel8's Triggers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control364(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control365()
        __ctrl.Add(trigger)
    End Sub

    ''' <summary>
    ''' Stores the panel in UpdatePanel8, defers the content to __BuildControl__control353 through a
    ''' template builder, and registers the btnLabRefund trigger. The trigger is added after the ID
    ''' is set, so it belongs to the fully configured panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel8() As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel8 = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control353))
        panel.ID = "UpdatePanel8"
        __BuildControl__control364(panel.Triggers)
        Return panel
    End Function

    ''' <summary>
    ''' Fixed label cell for the room type row. It holds only static text and has no ID, so server
    ''' code cannot address it directly.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control368() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align: center; width: 30%; height: 20%;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    Room Type" & vbCrLf & "                                "))
        Return cell
    End Function

    ''' <summary>
    ''' ddlRoomtype is created empty. No options are added here, so anything the user can choose
    ''' must be supplied before the page renders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlRoomtype() As HtmlSelect
        Dim selectControl As New HtmlSelect()
        ddlRoomtype = selectControl
        selectControl.ID = "ddlRoomtype"
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("style", "width: 92%")
        Return selectControl
    End Function

    ''' <summary>
    ''' Cell holding the select. It is built through __BuildControlddlRoomtype so that the
    ''' ddlRoomtype field is set while this cell is constructed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim selectControl As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        selectControl = __BuildControlddlRoomtype()
        parser.AddParsedSubObject(selectControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the label cell first and the select cell second. This order fixes the left-to-right
    ''' layout of the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control367(ByVal __ctrl As HtmlTableCellCollection)
        Dim labelCell As HtmlTableCell = __BuildControl__control368()
        __ctrl.Add(labelCell)
        Dim selectCell As HtmlTableCell = __BuildControl__control369()
        __ctrl.Add(selectCell)
    End Sub

    ''' <summary>
    ''' trRoomType is a server-side row with an ID, and its two cells come from
    ''' __BuildControl__control367. Because it is a server control, code can reach the row through
    ''' the trRoomType field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltrRoomType() As HtmlTableRow
        Dim row As New HtmlTableRow()
        trRoomType = row
        row.ID = "trRoomType"
        __BuildControl__control367(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' divRoomType wraps a one-row, full-width table. The table tags are plain literals, so only
    ''' the row itself and the select inside it are server controls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivRoomType() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        divRoomType = div
        div.TemplateControl = Me
        div.ID = "divRoomType"
        Dim row As HtmlTableRow
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "                        <table style=""width: 100%;"">" & vbCrLf & "                            "))
        row = __BuildControltrRoomType()
        parser.AddParsedSubObject(row)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return div
    End Function

    ''' <summary>
    ''' Header markup for the room category list comes from the page's resource block instead of an
    ''' inline string. It renders once before the items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control370(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(282698, 564, True))
    End Sub

    ''' <summary>
    ''' A DataBoundLiteralControl with three fixed strings and two bound slots renders as fixed0,
    ''' slot0, fixed1, slot1, fixed2. That places the serial number in the first cell and the
    ''' category description in the second.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                            <body>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                        ")
        literal.SetStaticString(1, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                        ")
        literal.SetStaticString(2, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control372
        Return literal
    End Function

    ''' <summary>
    ''' ItemIndex is zero-based, so adding 1 gives a 1-based serial number. The first row shows "1",
    ''' the tenth shows "10". The description comes from the RCC_DESC column of the bound row.
    ''' </summary>
    Public Sub __DataBind__control372(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(container.DataItem("RCC_DESC"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Every item gets a hidden input with the same ID, hidRccode. Because each RepeaterItem is a
    ''' naming container, the rendered client IDs are prefixed per row and do not collide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidRccode"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control373
        Return hidden
    End Function

    ''' <summary>
    ''' Copies RC_CODE into the hidden input's value. The code then posts back with the row and can
    ''' be read per item through hidRccode on the server. A DBNull code becomes an empty string.
    ''' </summary>
    Public Sub __DataBinding__control373(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("RC_CODE"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template for room categories. The literal opens the row and its cells, the hidden code
    ''' input follows inside the second cell, and the closing literal ends the cell and the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control371(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control372()
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        hidden = __BuildControl__control373()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </body>" & vbCrLf & "                        "))
    End Sub

    ''' <summary>
    ''' Footer template that closes the table whose opening tag is in the resource-based header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control374(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            " & vbCrLf & "                        </table>" & vbCrLf & "                        "))
    End Sub

    ''' <summary>
    ''' Sets rptRoomcatgory before configuring it and wires the header, item and footer builders.
    ''' The item builder runs once per bound room category row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlrptRoomcatgory() As Repeater
        Dim rpt As New Repeater()
        rptRoomcatgory = rpt
        rpt.TemplateControl = Me
        rpt.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control370))
        rpt.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control371))
        rpt.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control374))
        rpt.ID = "rptRoomcatgory"
        Return rpt
    End Function

    ''' <summary>
    ''' Like btnLabRefund, this button is type="button" and hidden with display:none. It sits inside
    ''' upRoomcategory's content template, and no explicit trigger refers to it here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnRoomcategoryChange() As HtmlInputButton
        Dim button As New HtmlInputButton()
        btnRoomcategoryChange = button
        button.TemplateControl = Me
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnRoomcategoryChange"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none")
        Return button
    End Function

    ''' <summary>
    ''' Content template for upRoomcategory. It renders the room type selector, then the category
    ''' repeater, then the hidden button, so a partial refresh of this panel re-renders all three
    ''' together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control366(ByVal __ctrl As Control)
        Dim div As HtmlGenericControl
        Dim rpt As Repeater
        Dim button As HtmlInputButton
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl("                " & vbCrLf & "                    "))
        div = __BuildControldivRoomType()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        rpt = __BuildControlrptRoomcatgory()
        parser.AddParsedSubObject(rpt)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        button = __BuildControlbtnRoomcategoryChange()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' upRoomcategory registers no triggers of its own. Refreshes come from controls inside its
    ''' content template or from server code.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlupRoomcategory() As UpdatePanel
        Dim panel As New UpdatePanel()
        upRoomcategory = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control366))
        panel.ID = "upRoomcategory"
        Return panel
    End Function

    ''' <summary>
    ''' divRoomcategory is rendered with display:none. The update panel and everything inside it are
    ''' present in the page but invisible until the style is changed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivRoomcategory() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        divRoomcategory = div
        div.ID = "divRoomcategory"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "display: none")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        panel = __BuildControlupRoomcategory()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return div
    End Function

    ''' <summary>
    ''' Header markup for the next list, also taken from the page's resource block rather than an
    ''' inline string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control376(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(283262, 1127, True))
    End Sub

    ''' <summary>
    ''' Eight fixed strings and seven bound slots alternate, starting and ending with a fixed
    ''' string. Fixed strings 4 to 6 open right-aligned cells, so bound slots 4, 5 and 6 render
    ''' right-aligned while slots 0 to 3 use default alignment. The DataBinding handler attached
    ''' below has to fill exactly slots 0 through 6.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(8, 7)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                            <body>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
        literal.SetStaticString(1, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
        literal.SetStaticString(2, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
        literal.SetStaticString(3, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
        literal.SetStaticString(4, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
        literal.SetStaticString(5, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
        literal.SetStaticString(6, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
        literal.SetStaticString(7, vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </body>" & vbCrLf & "                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control378
        Return literal
    End Function
End Class
End Namespace
