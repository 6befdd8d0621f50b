Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    '''<summary>
    '''tdAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the tdAmount cell for the surgery footer row. It is a centred td, 7% wide, whose
        ' only server child is the label made by __BuildControl__control232, with one whitespace
        ' literal before the label and one after it. __BuildControl__control230 calls it each time
        ' the footer template is instantiated, so every footer gets its own cell instance.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdAmount"
        ' The width goes in through IAttributeAccessor, so the text "width: 7%;" is written
        ' verbatim as the cell's style attribute rather than being merged into a style collection.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%;")
        __ctrl.Align = "center"
        ' Treating the cell as IParserAccessor lets children be appended in markup order. The
        ' three AddParsedSubObject calls below fix the render order as whitespace, label,
        ' whitespace, and reordering them reorders the output.
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        ' The label comes from its own builder, so this cell only places it; whatever that builder
        ' sets up is what appears inside tdAmount.
        __ctrl1 = Me.__BuildControl__control232

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''lblnetItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As System.Web.UI.WebControls.Label
        ' Builds lblnetItem, the label shown inside tdBalance: bold 14px text, right-aligned, 93%
        ' wide, starting as "Total". It is not stored in a page field, so page code that wants to
        ' change it has to find it by ID inside the footer item that holds it.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        ' ApplyStyleSheetSkin runs before the ID, style attribute and text are assigned. Anything
        ' a stylesheet theme supplies for labels is therefore applied first, and the explicit
        ' values set afterwards win where they overlap.
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblnetItem"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        ' "Total" is only the starting text; it stays on screen unless code that locates this
        ' label in the footer replaces it.
        __ctrl1.Text = "Total"
        Return __ctrl
    End Function

    '''<summary>
    '''tdBalance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the right-aligned tdBalance cell, 8% wide, holding lblnetItem from
        ' __BuildControl__control234. Apart from its alignment, width and ID it follows the same
        ' steps as __BuildControl__control231, and the footer row places it directly after
        ' tdAmount.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdBalance"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 8%;")
        __ctrl.Align = "right"
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        ' Each call creates a new label, so footers built at different times never share a label
        ' instance.
        __ctrl1 = Me.__BuildControl__control234

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As System.Web.UI.DataBoundLiteralControl
        ' Builds the piece that opens the surgery footer's tax cell. Its style attribute is only
        ' known when data binding runs, so it uses a DataBoundLiteralControl, which splices static
        ' and bound strings together at render time, instead of a fixed LiteralControl.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The arguments reserve two static strings and one data-bound slot, rendered in the order
        ' static 0, bound 0, static 1. The output is an opening td tag whose style attribute value
        ' is the bound string. That td is left open here and is closed by the last literal in
        ' __BuildControl__control230, after lblTotTax.
        __ctrl1 = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        ' Static 0 ends with the opening single quote of the style attribute and static 1 starts
        ' with the closing one. A bound value containing a single quote would end the attribute
        ' early.
        __ctrl1.SetStaticString(0, "" & vbCrLf & "                                    <td align=""right"" style='")
        __ctrl1.SetStaticString(1, "'>" & vbCrLf & "                                        ")
        ' The style is filled in only when DataBinding fires on this control. If binding never
        ' reaches it, the bound slot stays empty, the attribute renders as an empty style, and the
        ' cell stays visible.
        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control235
        Return __ctrl
    End Function

    ''' <summary>
    ''' Handles the tax cell's DataBinding event by reading hidTaxenabled.Value at the moment of
    ''' binding. Changing that value afterwards does not affect what this literal renders unless the
    ''' repeater is bound again.
    ''' </summary>
    Public Sub __DataBind__control235(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __container1 As System.Web.UI.WebControls.RepeaterItem
        __ctrl1 = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' CType accepts a RepeaterItem or Nothing here. If the literal were placed under any other
        ' kind of binding container, this cast would throw InvalidCastException before the style
        ' is set.
        __container1 = CType(__ctrl1.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Only a value equal to "N" hides the cell. For example, "N" yields Display:none and the
        ' tax total disappears with its cell, while "Y", an empty string or Nothing all compare
        ' unequal to "N" and yield text-align: right;. IIf evaluates both branches, which costs
        ' nothing here because both are constant strings.
        __ctrl1.SetDataBoundString(0, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"), "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''lblTotTax control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As System.Web.UI.WebControls.Label
        ' Builds lblTotTax, the label the footer row places inside the data-bound tax cell. Its
        ' visibility therefore follows that cell's style: when tax is off it is hidden along with
        ' the cell, not by a setting of its own. Its starting text "Total" and its styling match
        ' lblnetItem.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblTotTax"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        __ctrl1.Text = "Total"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control230 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control230(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the rptSurgery footer template with one light grey summary row. The row holds two
        ' empty spacer cells, tdAmount, tdBalance, the data-bound tax cell containing lblTotTax,
        ' and a trailing 1% spacer. The repeater passes the footer item as the container, and each
        ' child is appended to it in render order.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        ' The row opens with a 1% and a 10% empty cell, so the totals begin in the third cell of
        ' the row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                <tr bgcolor=""#f0efef"">" & vbCrLf & "                                    <td style=""width: 1%;""></td>" & vbCrLf & "                                    <td style=""width: 10%;""></td>" & vbCrLf & "                                    "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        ' From here on, order matters: tdAmount, tdBalance, the open tax cell, then lblTotTax.
        ' lblTotTax renders inside the tax cell only because it is added right after the literal
        ' that leaves that td open.
        __ctrl1 = Me.__BuildControl__control231

        __parser.AddParsedSubObject(__ctrl1)

        ' Whitespace only; it keeps the HTML indentation and has no layout effect between table
        ' cells.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control233

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control235

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.Label
        __ctrl4 = Me.__BuildControl__control236

        __parser.AddParsedSubObject(__ctrl4)

        ' Closes the tax cell, adds the trailing 1% spacer, and ends both the row and the table.
        ' Because it closes the table element, markup rendered earlier by the repeater must
        ' already have opened that table.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;""></td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    '''<summary>
    '''rptSurgery control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrptSurgery() As System.Web.UI.WebControls.Repeater
        ' Builds the rptSurgery repeater with header, item and footer templates; the footer is
        ' __BuildControl__control230 above. The templates run only when the repeater creates its
        ' items, so the footer's labels exist per item creation, not from page construction.
        Dim __ctrl As System.Web.UI.WebControls.Repeater

        Dim __ctrl1 As System.Web.UI.WebControls.Repeater
        __ctrl1 = New System.Web.UI.WebControls.Repeater

        ' Assigned to the page's rptSurgery field before being configured, so page code can bind
        ' data to it and toggle it by that name.
        Me.rptSurgery = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        ' CompiledTemplateBuilder wraps each builder method as an ITemplate. The repeater calls
        ' the header once, the item template once per data item, and the footer once.
        __ctrl1.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control216)
        __ctrl1.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control218)
        __ctrl1.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control230)
        __ctrl1.ID = "rptSurgery"
        ' The repeater starts hidden, so nothing of the surgery table, footer totals included,
        ' renders until page code sets Visible to True.
        __ctrl1.Visible = False
        Return __ctrl
    End Function

    '''<summary>
    '''hfsurgerybill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhfsurgerybill() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hfsurgerybill, a hidden input inside the surgery panel. Its Value is posted with
        ' the form, so a value written by the server or by page script is available to the server
        ' on the next postback.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        ' The page field is set before the ID and attributes, so later code that reads
        ' hfsurgerybill sees this same instance.
        Me.hfsurgerybill = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        ' HtmlInputHidden already renders as type hidden; this attribute only restates the type
        ' explicitly on the control.
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hfsurgerybill"
        Return __ctrl
    End Function

    '''<summary>
    '''hfGrossSurgeryamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhfGrossSurgeryamt() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hfGrossSurgeryamt in the same way as hfsurgerybill. The panel template adds it
        ' directly after hfsurgerybill, so the two render side by side.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hfGrossSurgeryamt = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hfGrossSurgeryamt"
        Return __ctrl
    End Function

    '''<summary>
    '''hideditrights control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhideditrights() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hideditrights. Like the other hidden fields here, it only holds a string Value
        ' and has no behaviour of its own, so any meaning it carries comes from the code that
        ' reads or writes it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hideditrights = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hideditrights"
        Return __ctrl
    End Function

    '''<summary>
    '''hiddelright control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhiddelright() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hiddelright. The ID string is what both the rendered element and server lookups
        ' by ID use, so renaming it means changing the ID here and every place that refers to it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hiddelright = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hiddelright"
        Return __ctrl
    End Function

    '''<summary>
    '''hidrateeditrights control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidrateeditrights() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidrateeditrights, the fifth of the hidden inputs the surgery panel template
        ' adds.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidrateeditrights = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hidrateeditrights"
        Return __ctrl
    End Function

    '''<summary>
    '''hfeditapprovalcode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhfeditapprovalcode() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hfeditapprovalcode. Because it sits inside the upSurgery update panel, it is
        ' re-rendered along with that panel whenever the panel is refreshed by a partial postback.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hfeditapprovalcode = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hfeditapprovalcode"
        Return __ctrl
    End Function

    '''<summary>
    '''hidChangeIns control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidChangeIns() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidChangeIns, the first of three similarly named hidden inputs (hidChangeIns,
        ' hidChangeSch, hidChangeRmcat) that the panel template adds one after another.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidChangeIns = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hidChangeIns"
        Return __ctrl
    End Function

    '''<summary>
    '''hidChangeSch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidChangeSch() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidChangeSch; storing it in its page field lets server code read or set its Value
        ' directly.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidChangeSch = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hidChangeSch"
        Return __ctrl
    End Function

    '''<summary>
    '''hidChangeRmcat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidChangeRmcat() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidChangeRmcat, the last of the hidChange group.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidChangeRmcat = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hidChangeRmcat"
        Return __ctrl
    End Function

    '''<summary>
    '''hidCoveredAll control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidCoveredAll() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidCoveredAll, another hidden input in the surgery panel.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidCoveredAll = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hidCoveredAll"
        Return __ctrl
    End Function

    '''<summary>
    '''hidFullDiscount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidFullDiscount() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidFullDiscount, the last hidden input added by the surgery panel template.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidFullDiscount = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl1.ID = "hidFullDiscount"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the content template of upSurgery. In order, it adds a block of static markup from
        ' the page resources, btnSurgeryDiscount, a fixed-height scrolling div holding rptSurgery,
        ' and eleven hidden inputs. The sequence of AddParsedSubObject calls is also the control
        ' tree order, so it fixes both the render order and each control's index in the container.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        ' The first child is markup read from the page's embedded resource rather than a string in
        ' code; the arguments locate that block within the resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(278442, 435, True))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputButton
        ' The discount button renders straight after the resource markup.
        __ctrl1 = Me.__BuildControlbtnSurgeryDiscount()

        __parser.AddParsedSubObject(__ctrl1)

        ' Clears floats, then opens a div fixed at 125px height with vertical scrolling, so a long
        ' surgery list scrolls inside the panel instead of stretching it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                     <div class=""Clear"">" & vbCrLf & "                </div>" & vbCrLf & "                    <div style=""max-height: 125px; min-height: 125px; overflow-y: auto; margin-top: 4px;"">" & vbCrLf & "                        "))

        Dim __ctrl2 As System.Web.UI.WebControls.Repeater
        ' The repeater is the only server control inside the scrolling div; the literal that
        ' follows closes the div.
        __ctrl2 = Me.__BuildControlrptSurgery()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    </div>" & vbCrLf & "                    "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControlhfsurgerybill()

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControlhfGrossSurgeryamt()

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControlhideditrights()

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControlhiddelright()

        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControlhidrateeditrights()

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControlhfeditapprovalcode()

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControlhidChangeIns()

        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl10 = Me.__BuildControlhidChangeSch()

        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl11 = Me.__BuildControlhidChangeRmcat()

        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl12 = Me.__BuildControlhidCoveredAll()

        __parser.AddParsedSubObject(__ctrl12)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl13 = Me.__BuildControlhidFullDiscount()

        __parser.AddParsedSubObject(__ctrl13)

        ' Only trailing whitespace follows the last hidden input, so this template leaves no
        ' element open.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                "))
    End Sub

    '''<summary>
    '''upSurgery control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlupSurgery() As System.Web.UI.UpdatePanel
        ' Builds the upSurgery update panel, whose content comes from __BuildControl__control215.
        ' The repeater and all the hidden fields sit inside the panel, so a partial postback that
        ' updates upSurgery replaces all of them together.
        Dim __ctrl As System.Web.UI.UpdatePanel

        Dim __ctrl1 As System.Web.UI.UpdatePanel
        __ctrl1 = New System.Web.UI.UpdatePanel

        ' Stored in the page field so page code can reach the panel, for example to call its
        ' Update method.
        Me.upSurgery = __ctrl1
        __ctrl = __ctrl1
        ' This line only attaches the builder; the panel itself instantiates the template later.
        __ctrl1.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control215)
        __ctrl1.ID = "upSurgery"
        Return __ctrl
    End Function

    '''<summary>
    '''divPatientSurgery control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivPatientSurgery() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds divPatientSurgery, the div wrapping upSurgery. It starts with display: none, so
        ' the whole surgery section is present in the page but not shown until the div's style is
        ' changed on the client or the server.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divPatientSurgery = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.ID = "divPatientSurgery"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Suregry Details")
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none")

        Dim __parser As System.Web.UI.IParserAccessor
        ' The div is used as a parser accessor so the update panel can be added between two
        ' whitespace literals, making the panel its only server child.
        __parser = CType(__ctrl1, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "            "))

        Dim __ctrl2 As System.Web.UI.UpdatePanel
        __ctrl2 = Me.__BuildControlupSurgery()

        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''btnPharmDiscount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnPharmDiscount() As System.Web.UI.HtmlControls.HtmlInputButton
        ' Builds btnPharmDiscount as an input of type button styled display: none. An input of
        ' type button does not submit the form on its own, and while hidden it cannot be clicked
        ' until its style changes.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputButton

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputButton
        __ctrl1 = New System.Web.UI.HtmlControls.HtmlInputButton

        ' Stored in the page field so page code can reach the button by name.
        Me.btnPharmDiscount = __ctrl1
        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        __ctrl1.ID = "btnPharmDiscount"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As System.Web.UI.DataBoundLiteralControl
        ' Builds the literal that carries the pharmacy table's opening markup. It contains table
        ' tblpharm, a header row of sixteen columns, and the start of the footer row, and it ends
        ' inside an open fourth footer cell. Whatever renders after it, up to the next closing
        ' markup, lands inside that open cell.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' Three static strings and two data-bound slots render as static 0, bound 0, static 1,
        ' bound 1, static 2. Bound 0 is the style of the Tax-Cash header and bound 1 the style of
        ' the Tax-Credit header. Static 0 and static 1 each end on an opening quote that the next
        ' static string closes.
        __ctrl1 = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & vbCrLf & "                                <table id=""tblpharm"" style=""width: 100%;"" class=""CommonTable"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                    <thead>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <th>Sl#" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: "">Date" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th>Bill#" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th>Doctor" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right;"">Gross" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right;"">Discount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right;"">Net Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right;"">Co-Payment" & vbCrLf & "                                            </th>" & vbCrLf & "                                            " & vbCrLf & "                                            <th style='")
        __ctrl1.SetStaticString(1, "'>Tax-Cash" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")
        ' The footer row starts with three empty cells under Sl#, Date and Bill#, then opens a
        ' fourth cell under Doctor and leaves it open.
        __ctrl1.SetStaticString(2, "'>Tax-Credit" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right;"">Patient Payable" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right;"">Credit" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: right; width: 5%;"">Refund" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: left; padding-left: 20px;"">Pharmacy" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""text-align: left;"">User" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th></th>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </thead>" & vbCrLf & "                                    <tfoot>" & vbCrLf & "                                        <tr style=""font-weight: 500; color: black; font-size: medium;"" class=""foot"">" & vbCrLf & "                                            <td></td>" & vbCrLf & "                                            <td></td>" & vbCrLf & "                                            <td></td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        ' As with the surgery tax cell, both styles are set only when DataBinding fires; without a
        ' bind, both header cells render with an empty style and stay visible.
        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control239
        Return __ctrl
    End Function

    ''' <summary>
    ''' Handles the pharmacy header literal's DataBinding event by writing the same tax-dependent
    ''' style into both tax header slots, so Tax-Cash and Tax-Credit are shown or hidden together.
    ''' The cast needs the literal's binding container to be a RepeaterItem or Nothing.
    ''' </summary>
    Public Sub __DataBind__control239(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __container1 As System.Web.UI.WebControls.RepeaterItem
        __ctrl1 = CType(sender, System.Web.UI.DataBoundLiteralControl)
        __container1 = CType(__ctrl1.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Example: with hidTaxenabled.Value equal to "N", both headers get Display:none and
        ' fourteen of the sixteen columns show. The footer tax cells from
        ' __BuildControl__control245 and __BuildControl__control247 test the same value, so header
        ' and footer hide the same two columns and stay aligned.
        __ctrl1.SetDataBoundString(0, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"), "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl1.SetDataBoundString(1, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"), "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''lbltotalPhBill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As System.Web.UI.WebControls.Label
        ' Builds lbltotalPhBill with the starting text "Total" in bold 14px, right-aligned at 93%
        ' width. Like every pharmacy footer label built here, it has no page field and is reached
        ' by ID within its repeater item.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lbltotalPhBill"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-weight: bold; font-size: 14px; text-align: right;")
        __ctrl1.Text = "Total"
        Return __ctrl
    End Function

    '''<summary>
    '''lblGross control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As System.Web.UI.WebControls.Label
        ' Builds lblGross. Unlike the Total labels it has no starting text, so it renders empty
        ' until code sets its Text.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblGross"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''lblDiscount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As System.Web.UI.WebControls.Label
        ' Builds lblDiscount, another empty bold right-aligned label. Its style string is a
        ' separate copy of the one on lblGross, so changing the footer's look means editing each
        ' of these strings.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblDiscount"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''lblAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As System.Web.UI.WebControls.Label
        ' Builds lblAmount, which stays empty until its Text is set.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblAmount"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''lblCopay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As System.Web.UI.WebControls.Label
        ' Builds lblCopay with the same bold right-aligned style and no starting text.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblCopay"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As System.Web.UI.DataBoundLiteralControl
        ' Builds the literal that closes the current footer cell and opens the Tax-Cash footer
        ' cell. Static 0 ends on the opening quote of the style attribute and static 1 closes it,
        ' so the bound string becomes the cell's whole inline style.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & vbCrLf & "                                            </td>" & vbCrLf & "                                            " & vbCrLf & "                                            <td style='")
        __ctrl1.SetStaticString(1, "'>" & vbCrLf & "                                                ")
        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control245
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same test as the tax headers: "N" hides this footer cell, and any other value, including
    ''' empty or Nothing, right-aligns it.
    ''' </summary>
    Public Sub __DataBind__control245(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __container1 As System.Web.UI.WebControls.RepeaterItem
        __ctrl1 = CType(sender, System.Web.UI.DataBoundLiteralControl)
        __container1 = CType(__ctrl1.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl1.SetDataBoundString(0, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"), "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''lblTaxcash control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As System.Web.UI.WebControls.Label
        ' Builds lblTaxcash, bold and right-aligned, with no starting text.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblTaxcash"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As System.Web.UI.DataBoundLiteralControl
        ' Builds the literal for the Tax-Credit footer cell. It differs from
        ' __BuildControl__control245 only in the whitespace of its first static string, and its
        ' style rule is the same.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.SetStaticString(0, "" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style='")
        __ctrl1.SetStaticString(1, "'>" & vbCrLf & "                                                ")
        AddHandler __ctrl1.DataBinding, AddressOf Me.__DataBind__control247
        Return __ctrl
    End Function

    ''' <summary>
    ''' Keeping this test identical to the Tax-Credit header's test is what keeps the footer aligned
    ''' with the header; changing one condition without the other would leave the column counts
    ''' different.
    ''' </summary>
    Public Sub __DataBind__control247(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __container1 As System.Web.UI.WebControls.RepeaterItem
        __ctrl1 = CType(sender, System.Web.UI.DataBoundLiteralControl)
        __container1 = CType(__ctrl1.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl1.SetDataBoundString(0, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"), "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''lblTaxcredit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As System.Web.UI.WebControls.Label
        ' Builds lblTaxcredit with the shared bold right-aligned style and no starting text.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblTaxcredit"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''lblPtpay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As System.Web.UI.WebControls.Label
        ' Builds lblPtpay in the same way; it renders empty until its Text is set.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblPtpay"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

    '''<summary>
    '''lblCredit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As System.Web.UI.WebControls.Label
        ' Builds lblCredit, the last footer label built here, with the same style and no starting
        ' text.
        Dim __ctrl As System.Web.UI.WebControls.Label

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = New System.Web.UI.WebControls.Label

        __ctrl = __ctrl1
        __ctrl1.TemplateControl = Me
        __ctrl1.ApplyStyleSheetSkin(Me)
        __ctrl1.ID = "lblCredit"
        CType(__ctrl1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
        Return __ctrl
    End Function

End Class
End Namespace
