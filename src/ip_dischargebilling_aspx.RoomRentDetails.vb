Option Explicit On

Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    Public Sub __DataBinding__control175(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As TextBox = CType(sender, TextBox)
        ' The cast needs the text box to sit inside a RepeaterItem; bound anywhere else, CType
        ' throws InvalidCastException before any text is written.
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Reads the row's Taxamt field by name and writes it with the current culture, so 12.5
        ' shows as "12.5" under an English culture and as "12,5" under a culture with a comma
        ' separator. The lookup is late-bound, so a data source without Taxamt fails here at run
        ' time.
        target.Text = System.Convert.ToString(Container.DataItem("Taxamt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the chkInsured checkbox for each item row. It is disabled so the user cannot tick it,
    ''' and browsers do not submit disabled inputs, so its state only shows the bound data and never
    ''' comes back on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As HtmlInputCheckBox
        Dim __ctrl As New HtmlInputCheckBox()
        ' Setting TemplateControl to the page lets the checkbox resolve its template context even
        ' though it is created inside a repeater template.
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkInsured"
        __ctrl.Disabled = True
        ' Only the handler is attached here; Checked keeps its default until DataBind runs on the
        ' row.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control176
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the checkbox from the row's Insured field each time the row binds.
    ''' </summary>
    Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As HtmlInputCheckBox = CType(sender, HtmlInputCheckBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Checked is True only when Insured compares equal to "Y". Any other value, such as "N" or
        ' an empty string, leaves the box unticked. IIf evaluates both branches, which does no
        ' harm here because both are constants.
        target.Checked = CBool(IIf(Container.DataItem("Insured") = "Y", True, False))
    End Sub

    ''' <summary>
    ''' Builds one item row of rptRoomRentDetl and is called once per data item when the repeater
    ''' instantiates its ItemTemplate. Controls and literals render in the order they are added, and
    ''' the literals supply the closing and opening td tags, so the position of each call decides
    ''' which cell a control lands in. Moving a control without its surrounding literal would shift
    ''' every later column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control150(ByVal __ctrl As Control)
        ' ctrl151 is built before the parser is taken, so it becomes the first child of the row,
        ' ahead of ctrl152.
        Dim ctrl151 As DataBoundLiteralControl = Me.__BuildControl__control151()
        Dim ctrl160 As TextBox
        Dim ctrl161 As HtmlInputHidden
        Dim ctrl162, ctrl163 As TextBox
        Dim ctrl164 As HtmlInputHidden
        Dim ctrl165 As TextBox
        Dim ctrl166 As HtmlInputHidden
        Dim ctrl167, ctrl168 As TextBox
        Dim ctrl169 As HtmlInputHidden
        Dim ctrl152, ctrl170 As TextBox
        Dim ctrl171 As DataBoundLiteralControl
        Dim ctrl172 As TextBox
        Dim ctrl173 As HtmlInputHidden
        Dim ctrl174 As DataBoundLiteralControl
        Dim ctrl175 As TextBox
        Dim ctrl176 As HtmlInputCheckBox
        Dim ctrl153, ctrl154, ctrl155, ctrl156, ctrl157 As HtmlInputHidden
        Dim ctrl158 As HtmlInputText
        Dim ctrl159 As HtmlInputHidden
        ' The template container is used through IParserAccessor; each AddParsedSubObject call
        ' appends one child, and render order follows these calls.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(ctrl151)
        ctrl152 = Me.__BuildControl__control152()
        __parser.AddParsedSubObject(ctrl152)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ' ctrl152 through ctrl157 are all added before the first closing td literal, so they share
        ' one cell; ctrl153 to ctrl157 are hidden inputs and add form values without taking space.
        ctrl153 = Me.__BuildControl__control153()
        __parser.AddParsedSubObject(ctrl153)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl154 = Me.__BuildControl__control154()
        __parser.AddParsedSubObject(ctrl154)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl155 = Me.__BuildControl__control155()
        __parser.AddParsedSubObject(ctrl155)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl156 = Me.__BuildControl__control156()
        __parser.AddParsedSubObject(ctrl156)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl157 = Me.__BuildControl__control157()
        __parser.AddParsedSubObject(ctrl157)
        ' Closes the current cell and opens a right-aligned one, so ctrl158 and the hidden ctrl159
        ' share the next cell.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ctrl158 = Me.__BuildControl__control158()
        __parser.AddParsedSubObject(ctrl158)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl159 = Me.__BuildControl__control159()
        __parser.AddParsedSubObject(ctrl159)
        ' Each literal of this form closes one cell and opens the next right-aligned cell, up to
        ' the centred checkbox cell at the end.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ctrl160 = Me.__BuildControl__control160()
        __parser.AddParsedSubObject(ctrl160)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl161 = Me.__BuildControl__control161()
        __parser.AddParsedSubObject(ctrl161)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ' ctrl162 and ctrl167 each sit alone in their cells, while ctrl160, ctrl163, ctrl165 and
        ' ctrl168 are each followed by a hidden input in the same cell.
        ctrl162 = Me.__BuildControl__control162()
        __parser.AddParsedSubObject(ctrl162)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ctrl163 = Me.__BuildControl__control163()
        __parser.AddParsedSubObject(ctrl163)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl164 = Me.__BuildControl__control164()
        __parser.AddParsedSubObject(ctrl164)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ctrl165 = Me.__BuildControl__control165()
        __parser.AddParsedSubObject(ctrl165)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl166 = Me.__BuildControl__control166()
        __parser.AddParsedSubObject(ctrl166)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ctrl167 = Me.__BuildControl__control167()
        __parser.AddParsedSubObject(ctrl167)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ctrl168 = Me.__BuildControl__control168()
        __parser.AddParsedSubObject(ctrl168)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl169 = Me.__BuildControl__control169()
        __parser.AddParsedSubObject(ctrl169)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: right;"">" & vbCrLf & "                                            "))
        ' No plain literal follows ctrl170; the data-bound literal ctrl171 is the only markup
        ' between ctrl170 and ctrl172.
        ctrl170 = Me.__BuildControl__control170()
        __parser.AddParsedSubObject(ctrl170)
        ctrl171 = Me.__BuildControl__control171()
        __parser.AddParsedSubObject(ctrl171)
        ctrl172 = Me.__BuildControl__control172()
        __parser.AddParsedSubObject(ctrl172)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ctrl173 = Me.__BuildControl__control173()
        __parser.AddParsedSubObject(ctrl173)
        ' ctrl174 is a second data-bound literal, placed between the hidden ctrl173 and the text
        ' box ctrl175, so the row's markup depends on both literals being bound.
        ctrl174 = Me.__BuildControl__control174()
        __parser.AddParsedSubObject(ctrl174)
        ctrl175 = Me.__BuildControl__control175()
        __parser.AddParsedSubObject(ctrl175)
        ' Closes the previous cell and opens the centred cell that holds chkInsured.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: center;"">" & vbCrLf & "                                            "))
        ctrl176 = Me.__BuildControl__control176()
        __parser.AddParsedSubObject(ctrl176)
        ' Closes the last cell and the row, and also emits a literal </body> tag as part of each
        ' item's markup.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Builds lblTotal, the "Total" caption of the totals row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Label
        Dim __ctrl As New Label()
        ' ApplyStyleSheetSkin runs before the property assignments, so the ID, style and text set
        ' below override any value from the page's style sheet theme.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblTotal"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: left;")
        __ctrl.Text = "Total"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the tdAmount cell, a td created with a fixed tag name that holds only lblTotal
    ''' between two whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdAmount"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
        ' The td's align attribute makes the Total caption left aligned, while the amount cells in
        ' this row are right aligned.
        __ctrl.Align = "left"
        Dim ctrl179 As Label
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ctrl179 = Me.__BuildControl__control179()
        __parser.AddParsedSubObject(ctrl179)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds lblGrossAmount, which is a TextBox despite its prefix. Enabled = False renders it
    ''' disabled, so browsers do not post its value, and a figure written into it by client script
    ''' does not reach the server through this field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As TextBox
        Dim __ctrl As New TextBox()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblGrossAmount"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-aligned td3 cell around lblGrossAmount. Like the other total cells, it adds
    ''' whitespace, the text box, then whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "td3"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
        __ctrl.Align = "right"
        Dim ctrl181 As TextBox
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ctrl181 = Me.__BuildControl__control181()
        __parser.AddParsedSubObject(ctrl181)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds lblCocession, a disabled right-aligned TextBox set up the same way as lblGrossAmount,
    ''' so its value is not posted back either.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As TextBox
        Dim __ctrl As New TextBox()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblCocession"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-aligned td1 cell around lblCocession.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "td1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
        __ctrl.Align = "right"
        Dim ctrl183 As TextBox
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ctrl183 = Me.__BuildControl__control183()
        __parser.AddParsedSubObject(ctrl183)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds lblnetItem, another disabled TextBox whose value is shown but not submitted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As TextBox
        Dim __ctrl As New TextBox()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblnetItem"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-aligned tdBalance cell around lblnetItem.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdBalance"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
        __ctrl.Align = "right"
        Dim ctrl185 As TextBox
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ctrl185 = Me.__BuildControl__control185()
        __parser.AddParsedSubObject(ctrl185)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds lblCoapymentamt, a disabled TextBox set up the same way as the other total boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As TextBox
        Dim __ctrl As New TextBox()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblCoapymentamt"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-aligned td2 cell around lblCoapymentamt.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "td2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
        __ctrl.Align = "right"
        Dim ctrl187 As TextBox
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ctrl187 = Me.__BuildControl__control187()
        __parser.AddParsedSubObject(ctrl187)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a literal that renders a whole empty td whose style is filled in at binding time.
    ''' With 2 static strings and 1 bound string it renders static 0, bound 0 and static 1. That
    ''' gives &lt;td style='Display:none'&gt;&lt;/td&gt; when hidTaxenabled is "N" and &lt;td
    ''' style=''&gt;&lt;/td&gt; otherwise.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As DataBoundLiteralControl
        Dim __ctrl As New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                    <td style='")
        __ctrl.SetStaticString(1, "'></td>" & vbCrLf & "                                    ")
        ' The bound slot has no value until DataBind runs, so the footer must be data-bound for
        ' this cell's style to be written.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control188
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the style of that empty cell from the page-level hidTaxenabled field, not from row
    ''' data.
    ''' </summary>
    Public Sub __DataBind__control188(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The footer is itself a RepeaterItem, so this cast succeeds when the handler runs in the
        ' footer template.
        Container = CType(target.BindingContainer, RepeaterItem)
        ' hidTaxenabled.Value must already be set when the repeater binds. Only an exact match on
        ' "N" hides the cell; any other value, including an empty one, leaves it shown.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", ""), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds txtTottax, the disabled TextBox in the tax column of the totals row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As TextBox
        Dim __ctrl As New TextBox()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtTottax"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the td4 cell. Unlike the other total cells it gets no style when built, and its style
    ''' attribute is written only by __DataBinding__control189.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "td4"
        __ctrl.Align = "right"
        Dim ctrl190 As TextBox
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        ctrl190 = Me.__BuildControl__control190()
        __parser.AddParsedSubObject(ctrl190)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ' The handler runs when the footer binds, after this cell and its text box already exist.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control189
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets td4's style from hidTaxenabled. "N" gives "Display:none", hiding the cell together with
    ''' txtTottax, and any other value gives "width: 10%; text-align: right;".
    ''' </summary>
    Public Sub __DataBinding__control189(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As HtmlTableCell = CType(sender, HtmlTableCell)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Uses the same field and the same test as __DataBind__control188, so the empty cell
        ' before td4 and td4 itself are hidden or shown together.
        CType(target, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the repeater's footer as a single totals row. It starts with three empty cells and
    ''' the Total caption cell, then places total cells and empty spacer cells for lblGrossAmount,
    ''' lblCocession, lblnetItem and lblCoapymentamt. The two cells after that are both switched on
    ''' hidTaxenabled. The final literal closes the row and emits the &lt;/table&gt; tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control177(ByVal __ctrl As Control)
        Dim ctrl178, ctrl180, ctrl182, ctrl184, ctrl186 As HtmlTableCell
        Dim ctrl188 As DataBoundLiteralControl
        Dim ctrl189 As HtmlTableCell
        Dim __parser As IParserAccessor = __ctrl
        ' The three empty cells come first, so the Total caption is the fourth cell of the row.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""""></td>" & vbCrLf & "                                    <td style=""""></td>" & vbCrLf & "                                    <td style=""""></td>" & vbCrLf & "                                    "))
        ctrl178 = Me.__BuildControl__control178()
        __parser.AddParsedSubObject(ctrl178)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ctrl180 = Me.__BuildControl__control180()
        __parser.AddParsedSubObject(ctrl180)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td style=""""></td>" & vbCrLf & "                                    "))
        ctrl182 = Me.__BuildControl__control182()
        __parser.AddParsedSubObject(ctrl182)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ctrl184 = Me.__BuildControl__control184()
        __parser.AddParsedSubObject(ctrl184)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td style=""""></td>" & vbCrLf & "                                    "))
        ctrl186 = Me.__BuildControl__control186()
        __parser.AddParsedSubObject(ctrl186)
        ' ctrl188 renders a whole td by itself, so no whitespace literal is needed between it and
        ' the cells around it.
        ctrl188 = Me.__BuildControl__control188()
        __parser.AddParsedSubObject(ctrl188)
        ctrl189 = Me.__BuildControl__control189()
        __parser.AddParsedSubObject(ctrl189)
        ' Adds a trailing empty cell, then closes the row and the table.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td style=""""></td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Builds rptRoomRentDetl and wires its three templates. Each CompiledTemplateBuilder only
    ''' wraps a build method. The header, item and footer builders run when the repeater
    ''' instantiates them, and the item builder runs once per data row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptRoomRentDetl() As Repeater
        Dim __ctrl As New Repeater()
        ' The page field is assigned before the templates and ID, so page code that binds
        ' rptRoomRentDetl works on this same instance.
        Me.rptRoomRentDetl = __ctrl
        __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control148))
        __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control150))
        __ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control177))
        __ctrl.ID = "rptRoomRentDetl"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds btnRmDetl, a plain type="button" input hidden with display:none. It has no visible
    ''' place on the page, so a click on it has to come from script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnRmDetl() As HtmlInputButton
        Dim __ctrl As New HtmlInputButton()
        Me.btnRmDetl = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btnRmDetl"
        ' The button is hidden only by an inline style; it is still rendered and keeps its ID.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds btnRentCorr, set up the same way as btnRmDetl as a hidden plain button with no
    ''' caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnRentCorr() As HtmlInputButton
        Dim __ctrl As New HtmlInputButton()
        Me.btnRentCorr = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btnRentCorr"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds btnRoomRent with the caption OK and the NewButton class. The display:none at the end
    ''' of its style keeps it hidden, even though the rest of the style lays it out as a floated
    ''' button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnRoomRent() As HtmlInputButton
        Dim __ctrl As New HtmlInputButton()
        Me.btnRoomRent = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btnRoomRent"
        __ctrl.Value = "OK"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: right; font-weight: normal; margin-right: 50%; margin-top: 0%; color: black; width: 100px; display: none;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the divPatientRoomRentDetl container. It carries a title attribute and the
    ''' RoomRentDetailHide class, and holds the repeater followed by btnRmDetl, btnRentCorr and
    ''' btnRoomRent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivPatientRoomRentDetl() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        ' The page field is set first, so it refers to the instance that is returned and added to
        ' the parent.
        Me.divPatientRoomRentDetl = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "divPatientRoomRentDetl"
        CType(__ctrl, IAttributeAccessor).SetAttribute("title", "Room Rent Details")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "RoomRentDetailHide")
        Dim repeaterCtrl As Repeater
        Dim rmDetlButton, rentCorrButton, roomRentButton As HtmlInputButton
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        ' The repeater is built here, but its rows only appear once it is data-bound.
        repeaterCtrl = Me.__BuildControlrptRoomRentDetl()
        __parser.AddParsedSubObject(repeaterCtrl)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        rmDetlButton = Me.__BuildControlbtnRmDetl()
        __parser.AddParsedSubObject(rmDetlButton)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        rentCorrButton = Me.__BuildControlbtnRentCorr()
        __parser.AddParsedSubObject(rentCorrButton)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        roomRentButton = Me.__BuildControlbtnRoomRent()
        __parser.AddParsedSubObject(roomRentButton)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds chkIncludeTax as a server CheckBox with Visible = False, so it renders no HTML until
    ''' server code makes it visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkIncludeTax() As CheckBox
        Dim __ctrl As New CheckBox()
        Me.chkIncludeTax = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "chkIncludeTax"
        ' While the checkbox is hidden, no element with the ID chkIncludeTax exists on the client,
        ' so a label pointing at that ID has no target.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds btClse, captioned Apply, which has no display:none in its style and so shows on the
    ''' page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtClse() As HtmlInputButton
        Dim __ctrl As New HtmlInputButton()
        Me.btClse = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btClse"
        __ctrl.Value = "Apply"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: normal; margin-top: 0%; color: black; width: 100px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds btroom, captioned OK but hidden with display:none, so only script can click it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtroom() As HtmlInputButton
        Dim __ctrl As New HtmlInputButton()
        Me.btroom = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btroom"
        __ctrl.Value = "OK"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: normal; margin-top: 0%; color: black; width: 100px; display: none;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds btRoomrentClose, captioned Close and also hidden by display:none in its inline style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtRoomrentClose() As HtmlInputButton
        Dim __ctrl As New HtmlInputButton()
        Me.btRoomrentClose = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btRoomrentClose"
        __ctrl.Value = "Close"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: normal; margin-top: 0%; color: black; width: 100px;display:none;")
        Return __ctrl
    End Function
End Class
End Namespace
