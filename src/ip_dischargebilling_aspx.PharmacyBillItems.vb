' Builds part of the repeater template for the discharge billing page, one row of pharmacy bill
' items at a time. Factory functions each create one control, set its ID, template owner and
' attributes, and return it. Controls that show row data attach a DataBinding handler. When the
' enclosing RepeaterItem binds, that handler reads a field from Container.DataItem and writes it
' into the control as a current-culture string. The builder for control238 appends children to a
' parent through IParserAccessor, with static HTML literals between them, so the order of calls
' fixes the order of the rendered table cells. Every handler assumes its BindingContainer is a
' RepeaterItem and its data item exposes the named fields.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        ''' <summary>
        ''' Creates the lblRefund label with no DataBinding handler, so its text stays empty unless
        ''' page code sets it after the tree is built. The page's style-sheet skin is applied first,
        ''' and then the inline right-aligned bold style is set as a raw attribute through
        ''' IAttributeAccessor, the same way a markup attribute is set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control251() As Label
            Dim ctrl As New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblRefund"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-size: 14px; font-weight: bold; text-align: right;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the given container with its children in render order. AddParsedSubObject appends,
        ''' and the children render in the order they were added, so moving any pair of lines here
        ''' moves a cell in the output HTML.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control238(ByVal __ctrl As Control)
            ' literal239 is built and added before any label, so its markup comes ahead of
            ' label240 in the rendered output.
            Dim literal239 As DataBoundLiteralControl = __BuildControl__control239()
            Dim label248, label249, label250, label251, label240, label241, label242, label243, label244 As Label
            Dim literal245 As DataBoundLiteralControl
            Dim label246 As Label
            Dim literal247 As DataBoundLiteralControl
            ' Every Control implements IParserAccessor, so this cast succeeds for any container
            ' passed in, and adding children goes through the same path used for parsed markup.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal239)
            label240 = __BuildControl__control240()
            parser.AddParsedSubObject(label240)
            ' Each of these fixed literals closes the current cell and opens a right-aligned one,
            ' so labels 240 to 243 each land in their own td.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label241 = __BuildControl__control241()
            parser.AddParsedSubObject(label241)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label242 = __BuildControl__control242()
            parser.AddParsedSubObject(label242)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label243 = __BuildControl__control243()
            parser.AddParsedSubObject(label243)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label244 = __BuildControl__control244()
            parser.AddParsedSubObject(label244)
            ' From label244 to label248 no fixed cell separator is added; the markup between these
            ' labels comes only from literal245 and literal247.
            literal245 = __BuildControl__control245()
            parser.AddParsedSubObject(literal245)
            label246 = __BuildControl__control246()
            parser.AddParsedSubObject(label246)
            literal247 = __BuildControl__control247()
            parser.AddParsedSubObject(literal247)
            label248 = __BuildControl__control248()
            parser.AddParsedSubObject(label248)
            ' The separators resume here, so labels 248, 249, 250 and 251 each get their own
            ' right-aligned cell, with lblRefund in the last one.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label249 = __BuildControl__control249()
            parser.AddParsedSubObject(label249)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label250 = __BuildControl__control250()
            parser.AddParsedSubObject(label250)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""text-align: right;"">" & vbCrLf & "                                                "))
            label251 = __BuildControl__control251()
            parser.AddParsedSubObject(label251)
            ' The closing markup comes from the page's string resource and not from an inline
            ' string. The call passes an offset and a length into that resource, and a flag
            ' marking the text as ASCII-only.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(278877, 339, True))
        End Sub

        ''' <summary>
        ''' The constructor arguments give 5 static strings and 4 data-bound slots. At render time
        ''' they interleave as static0, bound0, static1, bound1, and so on, ending with static4.
        ''' Static0 opens the row and stops inside the id attribute of a hidden focus input, so
        ''' bound0 completes that id. Bound2 and bound3 each fill a td. Static4 leaves a cell open
        ''' for the hidden inputs that follow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control253() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(5, 4)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                <tr class='ClsPharmPageRow'>" & vbCrLf & "                                    <td style=""text-align: left; width: 1%;"">" & vbCrLf & "                                    <input type=""text"" class=""Orangeview"" style=""cursor: pointer; width: 1px; border: 0px none; text-indent: -9999em;"" id='txtForFocus_")
            ctrl.SetStaticString(1, "' />" & vbCrLf & "                                        ")
            ctrl.SetStaticString(2, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
            ctrl.SetStaticString(3, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        ")
            ctrl.SetStaticString(4, vbCrLf & "                                        ")
            ' The slot values are empty until the RepeaterItem raises DataBinding. Rendering
            ' before a DataBind call leaves the focus input id as a bare txtForFocus_ with no
            ' suffix.
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control253
            Return ctrl
        End Function

        ''' <summary>
        ''' ItemIndex is zero-based, so the item at index 2 yields "3". That value is used twice:
        ''' once as the suffix of the focus input id (txtForFocus_3) and once as the visible serial
        ''' number, which keeps each row's id unique within the repeater.
        ''' </summary>
        Public Sub __DataBind__control253(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            ' CType throws InvalidCastException if this literal is placed in a container other
            ' than a RepeaterItem.
            Container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(Container.ItemIndex + 1, CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(Container.ItemIndex + 1, CultureInfo.CurrentCulture))
            ' DataBinder.Eval formats BMD_DATE as two-digit day, two-digit month and four-digit
            ' year. The slash in the format string is replaced by the current culture's date
            ' separator. A null or DBNull value gives an empty string, not an error.
            target.SetDataBoundString(2, Convert.ToString(DataBinder.Eval(Container.DataItem, "BMD_DATE", "{0:dd/MM/yyyy}"), CultureInfo.CurrentCulture))
            ' DataItem is typed as Object, so this indexing is resolved late-bound at run time. It
            ' fails if the bound item has no default indexer taking a field name. Convert.ToString
            ' turns a DBNull field into an empty string.
            target.SetDataBoundString(3, Convert.ToString(Container.DataItem("BM_NO"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Each hidden-input factory from here down follows one pattern: explicit type="hidden", a
        ''' fixed ID, and a DataBinding handler that copies one field into Value. RepeaterItem is a
        ''' naming container, so every row's copy of hidbmcslno renders with a distinct client id
        ''' even though the server ID repeats.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control254() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidbmcslno"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control254
            Return ctrl
        End Function

        ''' <summary>
        ''' The value written here is rendered into the page, so page code can read it from the
        ''' row's controls after postback. The row must expose a BMC_SLNO field; a missing field
        ''' makes the late-bound lookup throw during DataBind.
        ''' </summary>
        Public Sub __DataBinding__control254(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("BMC_SLNO"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' hidcncode holds PC_CNTRCODE for the row, rendered directly after hidbmcslno.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control255() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidcncode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control255
            Return ctrl
        End Function

        Public Sub __DataBinding__control255(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("PC_CNTRCODE"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' hidoucode holds OU_CODE for the row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control256() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidoucode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control256
            Return ctrl
        End Function

        Public Sub __DataBinding__control256(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("OU_CODE"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Eight hidden inputs follow, hidnoninstax through hidinstaxrt. Each one copies a single
        ''' field and does no arithmetic, so any totals built from them must be computed from the
        ''' raw string values.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control257() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidnoninstax"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control257
            Return ctrl
        End Function

        ''' <summary>
        ''' A DBNull NONINSTAX field yields an empty Value rather than "0", so any reader of this
        ''' input has to handle the empty case.
        ''' </summary>
        Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("NONINSTAX"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control258() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidnoninscess"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control258
            Return ctrl
        End Function

        Public Sub __DataBinding__control258(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("NONINSCESS"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' The ID hidnoninscessrt is bound to the field NONINSCESSRET, so the ID and the field name
        ''' differ in spelling. A search by one name will not find the other.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control259() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidnoninscessrt"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control259
            Return ctrl
        End Function

        Public Sub __DataBinding__control259(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("NONINSCESSRET"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' hidnoninstaxrt is bound to NONINSTAXRET, with the same naming difference as the input
        ''' above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control260() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidnoninstaxrt"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control260
            Return ctrl
        End Function

        Public Sub __DataBinding__control260(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("NONINSTAXRET"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' hidinstax is the counterpart of hidnoninstax, reading INSTAX.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control261() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidinstax"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control261
            Return ctrl
        End Function

        Public Sub __DataBinding__control261(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("INSTAX"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control262() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidinscess"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control262
            Return ctrl
        End Function

        Public Sub __DataBinding__control262(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("INSCESS"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' hidinscessrt reads INSCESSRET and hidinstaxrt reads INSTAXRET, following the same naming
        ''' as their non-ins counterparts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control263() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidinscessrt"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control263
            Return ctrl
        End Function

        Public Sub __DataBinding__control263(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("INSCESSRET"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control264() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidinstaxrt"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control264
            Return ctrl
        End Function

        Public Sub __DataBinding__control264(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("INSTAXRET"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' This literal has 15 static strings and 14 data-bound slots, interleaved with bound slot
        ''' k rendered right after static string k. Static0 writes "Dr." at the start of a cell, so
        ''' bound0 follows that prefix. Static5 and static7 end inside a style attribute, and
        ''' static6 and static8 close it, so bound5 and bound7 supply inline CSS for those two
        ''' cells, while bound6 and bound8 supply the cell contents. Static14 closes the last cell,
        ''' adds the view image cell and ends the tr that static0 of control253 opened. The
        ''' DataBinding handler attached here runs when the item binds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control265() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(15, 14)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>Dr." & vbCrLf & "                                    ")
            ctrl.SetStaticString(1, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(2, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(3, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(4, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(5, vbCrLf & "                                    </td>" & vbCrLf & "                                    " & vbCrLf & "                                    <td align=""right"" style='")
            ctrl.SetStaticString(6, "'>" & vbCrLf & "                                        ")
            ctrl.SetStaticString(7, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"" style='")
            ctrl.SetStaticString(8, "'>" & vbCrLf & "                                        ")
            ctrl.SetStaticString(9, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(10, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(11, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right; width: 5%; white-space: initial;"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(12, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""left"" style=""padding-left: 20px;"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(13, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td align=""left"">" & vbCrLf & "                                        ")
            ctrl.SetStaticString(14, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""ViewItem"">" & vbCrLf & "                                        <img src=""../img/view.png"" class=""ImgView NewButton"" style=""padding:1px;width:16px;"" title=""View bill details""/>" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control265
            Return ctrl
        End Function

    End Class

End Namespace
