Namespace ASP
    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        ''' <summary>
        ''' Runs once for each repeater item as that item data-binds. It copies the item's
        ''' "Noninstax" column into the hidden input. The handler finds the row through the
        ''' control's BindingContainer and not through the sender, because the sender is the input
        ''' itself and only its container holds the DataItem.
        ''' </summary>
        Public Sub __DataBinding__control43(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            ' The cast assumes this input sits directly in a Repeater item template. Placed in any
            ' other binding container, the cast throws an InvalidCastException at bind time.
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' DataItem is indexed late-bound by column name, so the bound row must expose
            ' "Noninstax" or the lookup fails during DataBind. Convert.ToString turns Nothing or
            ' DBNull into an empty string. It formats numbers with the request's current culture,
            ' so 1234.5 may post back as "1234,5" under a culture that uses a comma decimal
            ' separator.
            target.Value = System.Convert.ToString(Container.DataItem("Noninstax"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the literal that closes one table cell of the item row and opens the next. The
        ''' new cell's inline style is only known at bind time, so the literal has to be data-bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As System.Web.UI.DataBoundLiteralControl
            ' The arguments reserve two static strings and one bound string. At render time they
            ' interleave as static 0, bound 0, static 1, so the bound style value lands between
            ' the opening quote and the closing quote of the style attribute.
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            ' Static part 0 ends the preceding cell, which holds the ctrl41–ctrl43 inputs. It then
            ' starts a 10%-wide cell and leaves its style attribute open for the bound value.
            __ctrl.SetStaticString(0, vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td width=""10%"" style='")
            __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                        ")
            ' Without this handler the bound slot stays empty, and the cell renders with style=''
            ' and is always visible.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control44
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the style slot of the cell opened by control44 for each repeater item. It reads no
        ''' column from the row. Its choice depends only on the page-level hidTaxenabled field, so
        ''' every row in one bind gets the same result.
        ''' </summary>
        Public Sub __DataBind__control44(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' hidTaxenabled.Value is read at the moment each item binds, so it must already hold
            ' its final value before the repeater's DataBind runs. Example: with "N" the cell
            ' renders style='Display:none' and the credit tax box inside it is hidden. Any other
            ' value, including an empty one, renders style='text-align: right;'. IIf evaluates
            ' both branches, which is harmless here because both are constants.
            target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the read-only text box showing a row's creditamtTax value. It is placed inside
        ''' the cell whose visibility control44 decides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            ' Every repeater item gets a control with this same ID. The RepeaterItem is a naming
            ' container, so the rendered client IDs and posted names are prefixed per item and do
            ' not collide. Server code must look it up with FindControl on the item, not on the
            ' page.
            __ctrl.ID = "tblCreditTax"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
            ' The value is filled only when the item data-binds. On a postback without a fresh
            ' DataBind, the value comes from what the browser posted.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control45
            Return __ctrl
        End Function

        ''' <summary>
        ''' Copies the row's creditamtTax column into the text box, using the same container lookup
        ''' and culture-aware string conversion as the other item handlers.
        ''' </summary>
        Public Sub __DataBinding__control45(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' An empty string results when the column holds DBNull, so script reading this box
            ' must tolerate an empty value as well as a culture-formatted number.
            target.Value = System.Convert.ToString(Container.DataItem("creditamtTax"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds a hidden input carrying the row's Instaxcr value. It sits next to the credit tax
        ''' box in the same cell, so the value travels with the form without being displayed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            ' The type is forced to hidden through the attribute accessor as well. The readonly
            ' and class attributes are written out verbatim on the tag.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            __ctrl.ID = "tblInscr"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control46
            Return __ctrl
        End Function

        ''' <summary>
        ''' Copies the row's Instaxcr column into the hidden input when the item binds.
        ''' </summary>
        Public Sub __DataBinding__control46(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Follows the same rule as the other item handlers: a missing column fails the bind,
            ' and a null or DBNull value becomes an empty string.
            target.Value = System.Convert.ToString(Container.DataItem("Instaxcr"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the second hidden input of the credit tax cell, holding the row's Noninstaxcr
        ''' value. It is added to the row directly after tblInscr.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            __ctrl.ID = "tblNoninscr"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control47
            Return __ctrl
        End Function

        ''' <summary>
        ''' Copies the row's Noninstaxcr column into its hidden input during item binding.
        ''' </summary>
        Public Sub __DataBinding__control47(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Conversion uses CurrentCulture, so a page that parses these values back must parse
            ' them with the same culture.
            target.Value = System.Convert.ToString(Container.DataItem("Noninstaxcr"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the read-only text box for the row's ptpay value. control29 places it alone in
        ''' its own right-aligned 10% cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            ' The ID is repeated per item, like the other row inputs, and stays unique only within
            ' its RepeaterItem.
            __ctrl.ID = "tblPTPAY"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control48
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills tblPTPAY from the row's ptpay column each time an item binds.
        ''' </summary>
        Public Sub __DataBinding__control48(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' The value is stored as text. Any total computed from these boxes has to parse the
            ' culture-formatted string back into a number.
            target.Value = System.Convert.ToString(Container.DataItem("ptpay"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the read-only text box for the row's creamnt value. It sits in its own 10%
        ''' right-aligned cell after the ptpay cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            __ctrl.ID = "tblCREAMNT"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control49
            Return __ctrl
        End Function

        ''' <summary>
        ''' Copies the creamnt column of the bound row into tblCREAMNT.
        ''' </summary>
        Public Sub __DataBinding__control49(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Null or DBNull values show as an empty box rather than as zero.
            target.Value = System.Convert.ToString(Container.DataItem("creamnt"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the read-only text box for the row's pkgamnt value. It opens the last cell of the
        ''' row, which it shares with the tblPkgAdjAmt hidden input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            __ctrl.ID = "tblPKGAMNT"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control50
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills tblPKGAMNT from the row's pkgamnt column during item binding.
        ''' </summary>
        Public Sub __DataBinding__control50(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' The container cast would fail if this control were moved outside the repeater's item
            ' template.
            target.Value = System.Convert.ToString(Container.DataItem("pkgamnt"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds a hidden input holding the row's PkgAdjAmt value. Unlike the other hidden inputs
        ''' in the row, it carries no readonly or class attribute, so selectors on those classes do
        ''' not match it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' This ID is unique only within one repeater item, as with every control built for the
            ' item template.
            __ctrl.ID = "tblPkgAdjAmt"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control51
            Return __ctrl
        End Function

        ''' <summary>
        ''' Copies the row's PkgAdjAmt column into the hidden input when the item binds.
        ''' </summary>
        Public Sub __DataBinding__control51(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' The column name here uses mixed case. Whether the lookup is case-sensitive depends
            ' on the type of the bound data item.
            target.Value = System.Convert.ToString(Container.DataItem("PkgAdjAmt"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Item template builder. The repeater invokes it once per data row with a fresh container,
        ''' so each row gets its own set of controls and handlers. Children are appended in document
        ''' order. The literals and data-bound literals supply the row's cell markup between the
        ''' inputs, so changing the call order changes both the column order and the validity of the
        ''' generated HTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As System.Web.UI.Control)
            ' ctrl30 is built here at declaration and added first. It leads the row ahead of
            ' ctrl31, with no static literal between them.
            Dim ctrl30 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control30()
            Dim ctrl39 As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl40 As System.Web.UI.DataBoundLiteralControl
            Dim ctrl41 As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl42, ctrl43 As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl44 As System.Web.UI.DataBoundLiteralControl
            Dim ctrl45 As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl46, ctrl47 As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl48, ctrl31, ctrl49, ctrl50 As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl51 As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl32 As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl33, ctrl34, ctrl35, ctrl36 As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl37, ctrl38 As System.Web.UI.HtmlControls.HtmlInputText
            ' AddParsedSubObject adds each child to the container's control collection in call
            ' order, and that order is the render order.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            ' The first child must be ctrl30, since the row's opening markup precedes all inputs.
            __parser.AddParsedSubObject(ctrl30)
            ctrl31 = Me.__BuildControl__control31()
            __parser.AddParsedSubObject(ctrl31)
            ' Closes the first cell and opens a 15% left-aligned cell. That cell holds ctrl32
            ' followed by the hidden inputs ctrl33 to ctrl36.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 15%; text-align: left"">" & vbCrLf & "                                                        "))
            ctrl32 = Me.__BuildControl__control32()
            __parser.AddParsedSubObject(ctrl32)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl33 = Me.__BuildControl__control33()
            __parser.AddParsedSubObject(ctrl33)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl34 = Me.__BuildControl__control34()
            __parser.AddParsedSubObject(ctrl34)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl35 = Me.__BuildControl__control35()
            __parser.AddParsedSubObject(ctrl35)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl36 = Me.__BuildControl__control36()
            __parser.AddParsedSubObject(ctrl36)
            ' Each of the next three literals closes the current cell and opens a 10%
            ' right-aligned one, giving ctrl37, ctrl38 and ctrl39 a cell each.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                        "))
            ctrl37 = Me.__BuildControl__control37()
            __parser.AddParsedSubObject(ctrl37)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                        "))
            ctrl38 = Me.__BuildControl__control38()
            __parser.AddParsedSubObject(ctrl38)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                        "))
            ' ctrl39, the data-bound literal ctrl40 and ctrl41 follow each other with no static
            ' separator. The cell boundary between ctrl39 and ctrl41 therefore comes from ctrl40's
            ' own text, in the same way control44 supplies the next boundary.
            ctrl39 = Me.__BuildControl__control39()
            __parser.AddParsedSubObject(ctrl39)
            ctrl40 = Me.__BuildControl__control40()
            __parser.AddParsedSubObject(ctrl40)
            ctrl41 = Me.__BuildControl__control41()
            __parser.AddParsedSubObject(ctrl41)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl42 = Me.__BuildControl__control42()
            __parser.AddParsedSubObject(ctrl42)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ' ctrl43 is the hidden Noninstax input. ctrl44 then closes this cell and opens the
            ' conditionally hidden cell, which receives ctrl45, ctrl46 and ctrl47.
            ctrl43 = Me.__BuildControl__control43()
            __parser.AddParsedSubObject(ctrl43)
            ctrl44 = Me.__BuildControl__control44()
            __parser.AddParsedSubObject(ctrl44)
            ctrl45 = Me.__BuildControl__control45()
            __parser.AddParsedSubObject(ctrl45)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl46 = Me.__BuildControl__control46()
            __parser.AddParsedSubObject(ctrl46)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl47 = Me.__BuildControl__control47()
            __parser.AddParsedSubObject(ctrl47)
            ' Closes the credit tax cell and opens the cell for tblPTPAY. The next two literals do
            ' the same for tblCREAMNT and tblPKGAMNT.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                        "))
            ctrl48 = Me.__BuildControl__control48()
            __parser.AddParsedSubObject(ctrl48)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                        "))
            ctrl49 = Me.__BuildControl__control49()
            __parser.AddParsedSubObject(ctrl49)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                        "))
            ctrl50 = Me.__BuildControl__control50()
            __parser.AddParsedSubObject(ctrl50)
            ' tblPKGAMNT and tblPkgAdjAmt share the last cell, separated only by whitespace.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ctrl51 = Me.__BuildControl__control51()
            __parser.AddParsedSubObject(ctrl51)
            ' Ends the final cell and the row. This literal must stay last, or controls added
            ' after it would render outside the row.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </body>" & vbCrLf & "                                        "))
        End Sub

        ''' <summary>
        ''' Footer template builder. The repeater instantiates it once, after all items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            ' Emits the closing table tag. The markup is static, so nothing in the footer
            ' data-binds.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
        End Sub

        ''' <summary>
        ''' Creates the repeater that lists one table row per credit detail record. It wires the
        ''' header, item and footer builders as templates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrptcrdetails() As System.Web.UI.WebControls.Repeater
            Dim __ctrl As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
            ' The page field is assigned first, so page code can bind the repeater through
            ' rptcrdetails.
            Me.rptcrdetails = __ctrl
            __ctrl.TemplateControl = Me
            ' CompiledTemplateBuilder wraps the builder method. The repeater calls it through
            ' InstantiateIn each time it creates a header, item or footer, passing that item as
            ' the container.
            __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control27))
            ' No alternating template is set, so the repeater uses this item template for every
            ' data row, including alternating ones.
            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control29))
            ' The header and footer are created even when the data source has no rows, so an empty
            ' list still renders the table's start and end.
            __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control52))
            __ctrl.ID = "rptcrdetails"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page-level gross total text box. It is not inside the repeater, so it exists
        ''' once per page and is reached directly through MainTOTGROSS.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTGROSS() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Storing the control in the page field lets server code read or set the total without
            ' FindControl.
            Me.MainTOTGROSS = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTGROSS"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            ' "0" is only the starting value. On postback, the HtmlInputText loads whatever value
            ' the browser posted, which can differ if client code updated it.
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            ' A readonly input is still submitted with the form, unlike a disabled one, so the
            ' displayed total posts back to the server.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            ' Cancelling keypress in the browser blocks typing on top of readonly. Server code
            ' should still treat the posted value as untrusted text.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page-level discount total box. It has the same read-only, zero-initialised,
        ''' keypress-blocking setup as the gross total.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTDSC() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Assigned to MainTOTDSC so server code can address this total directly.
            Me.MainTOTDSC = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTDSC"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page-level net amount total box, configured the same way as the other total
        ''' boxes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTNETAMNT() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Assigned to MainTOTNETAMNT for direct server access.
            Me.MainTOTNETAMNT = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTNETAMNT"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the ptpay tax total box. It is not added to the page by itself; tdPtpaytax's
        ''' builder creates it and nests it inside that cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTPTPAYTAX() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Assigned to MainTOTPTPAYTAX so its value can be read or set from server code.
            Me.MainTOTPTPAYTAX = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTPTPAYTAX"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the server-side table cell that wraps the ptpay tax total. Because the cell is a
        ''' server control with a page field, page code can change its Visible, Style or attributes,
        ''' and the change applies to the nested total box as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltdPtpaytax() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' Assigned to tdPtpaytax so the whole cell can be addressed as one unit.
            Me.tdPtpaytax = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tdPtpaytax"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right; width: 10%;")
            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
            ' Children are added in order as whitespace, total box, whitespace, so the input
            ' renders between the cell's opening and closing tags.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
            ' Building the total box here means MainTOTPTPAYTAX is set only when this cell is
            ' built.
            __ctrl1 = Me.__BuildControlMainTOTPTPAYTAX()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the credit amount tax total box. It is nested inside tdCredittax rather than
        ''' added to the page directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTCREAMNTTAX() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Assigned to MainTOTCREAMNTTAX for direct server access.
            Me.MainTOTCREAMNTTAX = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTCREAMNTTAX"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the server-side cell wrapping the credit amount tax total. It has the same
        ''' structure as tdPtpaytax, so either tax column's total can be handled as a whole cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControltdCredittax() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' Assigned to tdCredittax so page code can reach the cell.
            Me.tdCredittax = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "tdCredittax"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right; width: 10%;")
            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
            ' The nested builder also sets MainTOTCREAMNTTAX, so that field is populated only once
            ' this cell has been built.
            __ctrl1 = Me.__BuildControlMainTOTCREAMNTTAX()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page-level ptpay total box, read-only and starting at "0" like the other
        ''' totals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTPTPAY() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Assigned to MainTOTPTPAY for direct server access.
            Me.MainTOTPTPAY = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTPTPAY"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the page-level creamnt total box, configured like the other read-only totals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainTOTCREAMNT() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            ' Assigned to MainTOTCREAMNT for direct server access.
            Me.MainTOTCREAMNT = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "MainTOTCREAMNT"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "")
            __ctrl.Value = "0"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "txtreadonly Dtxt deciml")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%; text-align: right; margin-right: 1%")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
            ' As with every total box here, typing is blocked in the browser, yet the value still
            ' posts back because the input is readonly rather than disabled.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return false;")
            Return __ctrl
        End Function

    End Class
End Namespace
