Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        ''' <summary>
        ''' Holds the div that wraps the procedure bill repeater. __BuildControldivProcedureBill
        ''' assigns it, so page code can reach the div through this field only after that builder
        ''' has run.
        ''' </summary>
        Protected WithEvents divProcedureBill As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' Assigned by __BuildControlHidRptLabBottomEdit. No DataBinding handler is attached to it,
        ''' so its value comes only from what code sets or the browser posts back.
        ''' </summary>
        Protected WithEvents HidRptLabBottomEdit As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ''' <summary>
        ''' Copies the row's CN_CODE into its hidden field while the repeater item binds. DataItem
        ''' is typed Object, so the column lookup is late-bound and resolved at run time. A data
        ''' source with no CN_CODE column makes the lookup throw. Convert.ToString turns DBNull or
        ''' Nothing into an empty string.
        ''' </summary>
        Public Sub __DataBinding__control300(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            ' The cast works only while the hidden field sits directly in a Repeater item
            ' template. Nested inside another binding container, BindingContainer would not be a
            ' RepeaterItem and the cast would fail.
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("CN_CODE"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control301() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            ' TemplateControl ties the control to this page, so template-relative lookups resolve
            ' against it.
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidoucode"
            ' The value is filled only when the item is data-bound. On a postback with no rebind,
            ' the field keeps its posted or view-state value instead.
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control301
            Return hidden
        End Function

        Public Sub __DataBinding__control301(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            ' Convert.ToString formats numbers with the server thread's current culture. A decimal
            ' 12.5 renders as "12.5" under en-US but "12,5" under a comma-decimal culture.
            hidden.Value = Convert.ToString(item.DataItem("OU_CODE"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control302() As Label
            Dim label As New Label()
            label.TemplateControl = Me
            ' The theme skin is applied before the ID and handler are set. Properties assigned
            ' after this call, including Text at bind time, override values that come from the
            ' skin.
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lbOutlet"
            AddHandler label.DataBinding, AddressOf __DataBinding__control302
            Return label
        End Function

        Public Sub __DataBinding__control302(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim label As Label = CType(sender, Label)
            item = CType(label.BindingContainer, RepeaterItem)
            ' OUC_DESC sits inside the spnPatientName span that the item template builder wraps
            ' around this label, so its width is capped by that span's style.
            label.Text = Convert.ToString(item.DataItem("OUC_DESC"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control303() As Label
            Dim label As New Label()
            label.TemplateControl = Me
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblUser"
            AddHandler label.DataBinding, AddressOf __DataBinding__control303
            Return label
        End Function

        Public Sub __DataBinding__control303(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim label As Label = CType(sender, Label)
            item = CType(label.BindingContainer, RepeaterItem)
            label.Text = Convert.ToString(item.DataItem("UserName"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control304() As HtmlInputButton
            Dim button As New HtmlInputButton()
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            button.ID = "imgSearch"
            CType(button, IAttributeAccessor).SetAttribute("class", "NewButton")
            button.Value = "Refund"
            ' The width of 100% makes the button fill its RefButton cell.
            CType(button, IAttributeAccessor).SetAttribute("style", "width: 100%; margin-top: 0px;")
            AddHandler button.DataBinding, AddressOf __DataBinding__control304
            Return button
        End Function

        Public Sub __DataBinding__control304(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim button As HtmlInputButton = CType(sender, HtmlInputButton)
            item = CType(button.BindingContainer, RepeaterItem)
            ' The button shows only when BMN_REFUND is greater than zero. For example, a refund of
            ' 25 makes it visible, while 0 or -5 hides it. The comparison is late-bound on the raw
            ' data value, so the column must hold something comparable with an integer. A hidden
            ' button is not rendered at all.
            button.Visible = CBool(IIf(item.DataItem("BMN_REFUND") > 0, True, False))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control282(ByVal __ctrl As Control)
            Dim literal283 As DataBoundLiteralControl = __BuildControl__control283()
            Dim literal292 As DataBoundLiteralControl
            Dim label293 As Label
            Dim literal294 As DataBoundLiteralControl
            Dim label295, label296, label297, label298 As Label
            Dim literal299 As DataBoundLiteralControl
            Dim hidden300, hidden301 As HtmlInputHidden
            Dim label284, label302, label303 As Label
            Dim button304 As HtmlInputButton
            Dim hidden285, hidden286 As HtmlInputHidden
            Dim label287, label288, label289, label290, label291 As Label
            ' Every child is added through the container's IParserAccessor, the same path used for
            ' parsed markup, so each child joins the item's control tree in sequence.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal283)
            label284 = __BuildControl__control284()
            parser.AddParsedSubObject(label284)
            ' The whitespace literals only keep the rendered markup indented. They carry no data,
            ' but they count as child controls in the item's Controls collection.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            hidden285 = __BuildControl__control285()
            parser.AddParsedSubObject(hidden285)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            hidden286 = __BuildControl__control286()
            parser.AddParsedSubObject(hidden286)
            ' Closes the first cell and opens a left-aligned cell. The following four cells are
            ' right-aligned, which sets where each label lands in the row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: left;"">" & vbCrLf & "                                        "))
            label287 = __BuildControl__control287()
            parser.AddParsedSubObject(label287)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label288 = __BuildControl__control288()
            parser.AddParsedSubObject(label288)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label289 = __BuildControl__control289()
            parser.AddParsedSubObject(label289)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label290 = __BuildControl__control290()
            parser.AddParsedSubObject(label290)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label291 = __BuildControl__control291()
            parser.AddParsedSubObject(label291)
            literal292 = __BuildControl__control292()
            parser.AddParsedSubObject(literal292)
            label293 = __BuildControl__control293()
            parser.AddParsedSubObject(label293)
            literal294 = __BuildControl__control294()
            parser.AddParsedSubObject(literal294)
            label295 = __BuildControl__control295()
            parser.AddParsedSubObject(label295)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label296 = __BuildControl__control296()
            parser.AddParsedSubObject(label296)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label297 = __BuildControl__control297()
            parser.AddParsedSubObject(label297)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
            label298 = __BuildControl__control298()
            parser.AddParsedSubObject(label298)
            literal299 = __BuildControl__control299()
            parser.AddParsedSubObject(literal299)
            ' The CN_CODE and OU_CODE hidden fields share the outlet cell with the outlet label,
            ' so that one cell carries both codes and the description.
            hidden300 = __BuildControl__control300()
            parser.AddParsedSubObject(hidden300)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            hidden301 = __BuildControl__control301()
            parser.AddParsedSubObject(hidden301)
            ' The span's max-width of 80px is marked !important, so a wider rule from a stylesheet
            ' will not stretch the outlet text.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <span class=""spnPatientName"" style=""max-width: 80px !important"">" & vbCrLf & "                                            "))
            label302 = __BuildControl__control302()
            parser.AddParsedSubObject(label302)
            parser.AddParsedSubObject(New LiteralControl("</span>" & vbCrLf & "                                    </td>" & vbCrLf & "                                     <td style=""text-align: left;"">" & vbCrLf & "                                        "))
            label303 = __BuildControl__control303()
            parser.AddParsedSubObject(label303)
            ' Opens the RefButton cell that holds the Refund button. The resource literal added
            ' after the button then supplies the closing markup for the row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: left;"" class=""RefButton"">" & vbCrLf & "                                        "))
            button304 = __BuildControl__control304()
            parser.AddParsedSubObject(button304)
            ' Pulls a block of static markup from the page's string resource by offset and length
            ' rather than from an inline string. The offset and length must match that resource
            ' exactly, or the row renders the wrong text.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(279910, 368, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control305(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrptLabBills() As Repeater
            Dim repeater As New Repeater()
            rptLabBills = repeater
            ' Each CompiledTemplateBuilder wraps a build method. The repeater calls the header and
            ' footer builders once per data bind and the item builder once per data row.
            repeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control268))
            repeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control282))
            repeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control305))
            repeater.ID = "rptLabBills"
            Return repeater
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldivProcedureBill() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            divProcedureBill = div
            div.TemplateControl = Me
            div.ID = "divProcedureBill"
            ' The height of 50% with overflow auto makes a long bill list scroll inside the div
            ' instead of lengthening the page. The padding-bottom of 10px keeps the last row clear
            ' of the edge.
            CType(div, IAttributeAccessor).SetAttribute("style", "overflow: auto; height: 50%; padding-bottom: 10px;")
            Dim repeater As Repeater
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            repeater = __BuildControlrptLabBills()
            parser.AddParsedSubObject(repeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHidRptLabBottomEdit() As HtmlInputHidden
            ' Builds the standalone hidden field and assigns it to the HidRptLabBottomEdit page
            ' field. Unlike the per-row fields, it has a single instance and no data binding.
            Dim hidden As New HtmlInputHidden()
            HidRptLabBottomEdit = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "HidRptLabBottomEdit"
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control306(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(280278, 1788, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control308() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td width=""2%"">" & vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control308
            Return literal
        End Function

        Public Sub __DataBind__control308(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(literal.BindingContainer, RepeaterItem)
            ' Fills the single bound slot with Slno, formatted with the current culture. A DBNull
            ' Slno leaves the slot empty, and the surrounding markup still renders.
            literal.SetDataBoundString(0, Convert.ToString(item.DataItem("Slno"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control309() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "HidSlNo"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control309
            Return hidden
        End Function

        Public Sub __DataBinding__control309(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            ' Slno is read separately here and in the literal's handler. Both read the same
            ' column, so they show the same value for a given row.
            hidden.Value = Convert.ToString(item.DataItem("Slno"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control310() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidBmcSlNo"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control310
            Return hidden
        End Function

        Public Sub __DataBinding__control310(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("bmc_slno"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control311() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidPdcDesc"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control311
            Return hidden
        End Function

        Public Sub __DataBinding__control311(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("pdc_desc"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control312() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidPdnQty"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control312
            Return hidden
        End Function

        Public Sub __DataBinding__control312(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            ' The quantity is turned into a culture-formatted string, so 2.5 becomes "2.5" or
            ' "2,5" depending on the server culture.
            hidden.Value = Convert.ToString(item.DataItem("pdn_qty"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control313() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidPdnRate"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control313
            Return hidden
        End Function

        Public Sub __DataBinding__control313(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            ' The rate is stored as text, not as a number. Anything reading hidPdnRate gets the
            ' culture-formatted string, for example "1250.5" under en-US.
            hidden.Value = Convert.ToString(item.DataItem("pdn_rate"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control314() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidBmnDisper"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control314
            Return hidden
        End Function

        Public Sub __DataBinding__control314(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("BMN_DISPER"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control315() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidDisAmnt"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control315
            Return hidden
        End Function

        Public Sub __DataBinding__control315(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("bmn_disamt"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control316() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidNetAmnt"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control316
            Return hidden
        End Function

        Public Sub __DataBinding__control316(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("BMN_NETAMT"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control317() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidCoPaymentPer"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control317
            Return hidden
        End Function

        Public Sub __DataBinding__control317(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            ' A DBNull RPN_COPAYMENTPER produces an empty string rather than "0", so the field can
            ' be blank for rows without that value.
            hidden.Value = Convert.ToString(item.DataItem("RPN_COPAYMENTPER"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control318() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidCoPayment"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control318
            Return hidden
        End Function

        Public Sub __DataBinding__control318(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            ' As with every handler here, the value is copied once at bind time. Later changes to
            ' the data source reach the page only after the repeater is bound again.
            hidden.Value = Convert.ToString(item.DataItem("RPN_COPAYMENT"), CultureInfo.CurrentCulture)
        End Sub

    End Class
End Namespace
