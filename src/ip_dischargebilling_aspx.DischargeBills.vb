Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        ''' <summary>
        ''' Builds part of a page's control tree: a search form of text boxes, lists, selects and
        ''' buttons inside an update panel, followed by a repeater that renders one table row per
        ''' result. Each builder function creates a control, sets its ID and attaches a DataBinding
        ''' handler. The template builders then add the controls to their container in render order,
        ''' with static markup literals between them. When the repeater binds, each handler reads
        ''' named columns from its RepeaterItem's DataItem and writes them into literal slots or
        ''' hidden input values. The amount columns use the page field hiddecimalcount to choose two
        ''' or three decimals, and the panel refreshes asynchronously on the click of a control with
        ''' ID srchloadbtnserver.
        ''' </summary>
        Public Sub __DataBind__control74(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            ' The casts assume this handler is attached only to a DataBoundLiteralControl created
            ' inside a repeater item template, so its BindingContainer is the RepeaterItem whose
            ' DataItem holds the current row.
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(target.BindingContainer, RepeaterItem)
            ' Slots 0 to 7 fill the gaps between the literal's static strings in index order.
            ' DataItem is indexed late-bound by column name, so a missing column fails at bind
            ' time. Convert.ToString turns a DBNull column into an empty string.
            target.SetDataBoundString(0, Convert.ToString(item.DataItem("Ip_No"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(item.DataItem("PTC_PTNAME"), CultureInfo.CurrentCulture))
            ' CDbl fails on an empty or non-numeric hiddecimalcount value. IIf evaluates both
            ' format calls before choosing one. For example, with hiddecimalcount "3" and
            ' Dmn_Netamt 1234.5 the slot gets "1234.500". Any other number, such as "2", gives
            ' "1234.50". The decimal separator follows the current culture.
            target.SetDataBoundString(2, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", item.DataItem("Dmn_Netamt")), String.Format("{0:f2}", item.DataItem("Dmn_Netamt"))), CultureInfo.CurrentCulture))
            ' Dmn_Finalptpayable follows the same two-or-three decimal rule, and hiddecimalcount
            ' is read again for this column.
            target.SetDataBoundString(3, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", item.DataItem("Dmn_Finalptpayable")), String.Format("{0:f2}", item.DataItem("Dmn_Finalptpayable"))), CultureInfo.CurrentCulture))
            ' Dmn_Finalcredit uses the same rule, so all three amount columns on a row always show
            ' the same number of decimals.
            target.SetDataBoundString(4, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", item.DataItem("Dmn_Finalcredit")), String.Format("{0:f2}", item.DataItem("Dmn_Finalcredit"))), CultureInfo.CurrentCulture))
            ' The remaining slots copy text columns as they are, with no formatting.
            target.SetDataBoundString(5, Convert.ToString(item.DataItem("Usc_name"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(6, Convert.ToString(item.DataItem("Editusc_name"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(7, Convert.ToString(item.DataItem("insurance"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As HtmlInputHidden
            ' The hidden input is rebuilt for every repeater item. Because the RepeaterItem is a
            ' naming container, ID hidrptcncl becomes unique per row in the rendered name and id.
            Dim hidden As New HtmlInputHidden()
            ' TemplateControl is set to the page so the control resolves its template context
            ' against this page.
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidrptcncl"
            ' The value is filled only when DataBind reaches this control, through the handler
            ' attached here.
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control75
            Return hidden
        End Function

        Public Sub __DataBinding__control75(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(target.BindingContainer, RepeaterItem)
            ' Puts the row's DMC_CANCEL value into the hidden field, so it is posted back with the
            ' form. The label built by control76 shows the same flag as text.
            target.Value = Convert.ToString(item.DataItem("DMC_CANCEL"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As DataBoundLiteralControl
            ' The constructor arguments mean three static strings and two bound slots. Rendering
            ' alternates static 0, slot 0, static 1, slot 1, static 2.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            ' Closes the previous cell and opens the last cell's label. The cancel text goes into
            ' slot 0, then three spaces, then the paid status, and the markup then closes the row.
            literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 6%;"">" & vbCrLf & "                                            <label id=""Label1"">" & vbCrLf & "                                                ")
            literal.SetStaticString(1, "   ")
            literal.SetStaticString(2, " </label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control76
            Return literal
        End Function

        Public Sub __DataBind__control76(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(target.BindingContainer, RepeaterItem)
            ' Only a DMC_CANCEL text of exactly "C" yields "Cancelled"; any other value, including
            ' an empty one, leaves the slot empty. ToString on a DBNull gives an empty string, so
            ' a null flag counts as not cancelled.
            target.SetDataBoundString(0, Convert.ToString(IIf(item.DataItem("DMC_CANCEL").ToString() = "C", "Cancelled", ""), CultureInfo.CurrentCulture))
            ' PAIDSTATUS is copied unchanged into the second slot, after the three spaces set as
            ' static string 1.
            target.SetDataBoundString(1, Convert.ToString(item.DataItem("PAIDSTATUS"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control66(ByVal ctrl As Control)
            ' Item template: the repeater calls this once per data row and passes that row's
            ' RepeaterItem as ctrl. The opening row literal is built first because its static text
            ' opens the tr and first td tags that the later controls fill.
            Dim rowStart As DataBoundLiteralControl = __BuildControl__control67()
            Dim rowEnd As DataBoundLiteralControl
            Dim hidden68, hidden69 As HtmlInputHidden
            Dim literal70 As DataBoundLiteralControl
            Dim hidden71 As HtmlInputHidden
            Dim literal72 As DataBoundLiteralControl
            Dim hidden73 As HtmlInputHidden
            Dim literal74 As DataBoundLiteralControl
            Dim cancelHidden As HtmlInputHidden
            ' AddParsedSubObject appends children in call order, and that order is the render
            ' order. Static strings open and close tags across neighbouring controls, so
            ' reordering these calls breaks the table markup.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(rowStart)
            hidden68 = __BuildControl__control68()
            parser.AddParsedSubObject(hidden68)
            ' Plain whitespace literal between two hidden inputs; it has no data binding.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hidden69 = __BuildControl__control69()
            parser.AddParsedSubObject(hidden69)
            literal70 = __BuildControl__control70()
            parser.AddParsedSubObject(literal70)
            hidden71 = __BuildControl__control71()
            parser.AddParsedSubObject(hidden71)
            literal72 = __BuildControl__control72()
            parser.AddParsedSubObject(literal72)
            hidden73 = __BuildControl__control73()
            parser.AddParsedSubObject(hidden73)
            literal74 = __BuildControl__control74()
            parser.AddParsedSubObject(literal74)
            cancelHidden = __BuildControl__control75()
            ' The cancel hidden input is added before the row-end literal, so it renders inside
            ' the cell that the previous literal left open, before the cancel and paid-status
            ' label.
            parser.AddParsedSubObject(cancelHidden)
            rowEnd = __BuildControl__control76()
            parser.AddParsedSubObject(rowEnd)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control77(ByVal ctrl As Control)
            Dim parser As IParserAccessor = ctrl
            ' Footer template: emitted once after all item rows. It closes the table element that
            ' wraps the rows.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrptsearch() As Repeater
            Dim searchRepeater As New Repeater()
            ' Assigned to the page field rptsearch before the templates are set, so page code can
            ' reach the repeater through that field once the tree is built.
            rptsearch = searchRepeater
            searchRepeater.TemplateControl = Me
            ' The templates are only wrapped in delegates here. The builder methods run later,
            ' when the repeater creates its header, one item per row, and its footer during data
            ' binding.
            searchRepeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control65))
            searchRepeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control66))
            searchRepeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control77))
            searchRepeater.ID = "rptsearch"
            Return searchRepeater
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control58(ByVal ctrl As Control)
            ' Content template of UpdatePanel5. It lays out the search inputs, the search and
            ' clear buttons, and the result repeater in one table layout.
            Dim billNoText As HtmlInputText
            Dim searchButton, clearButton As HtmlInputButton
            Dim searchRepeater As Repeater
            Dim fromText, toText As TextBox
            Dim patientNoText, patientNameText As HtmlInputText
            Dim billTypeList As DropDownList
            Dim insuranceSelect, customerSelect As HtmlSelect
            Dim paidStatusList As DropDownList
            Dim parser As IParserAccessor = ctrl
            ' Long stretches of static markup come from the page's resource block by offset and
            ' length instead of inline strings. Their placement between controls must stay in this
            ' order.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(268108, 388, True))
            billNoText = __BuildControlSrchbillno()
            parser.AddParsedSubObject(billNoText)
            ' Each inline literal closes the previous input's cell, writes a caption cell and
            ' opens the cell for the next control.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 13%"">From Date" & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 8%"">" & vbCrLf & "                                    "))
            fromText = __BuildControltxtfrom()
            parser.AddParsedSubObject(fromText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 13%"">To Date" & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 8%"">" & vbCrLf & "                                    "))
            toText = __BuildControltxtto()
            parser.AddParsedSubObject(toText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 13%"">Patient ID" & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 8%"">" & vbCrLf & "                                    "))
            patientNoText = __BuildControlSrchptno()
            parser.AddParsedSubObject(patientNoText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 15%"">Patient Name" & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 35%"">" & vbCrLf & "                                    "))
            patientNameText = __BuildControlSrchptname()
            parser.AddParsedSubObject(patientNameText)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(268496, 381, True))
            billTypeList = __BuildControlddlBillType()
            parser.AddParsedSubObject(billTypeList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>Insurance" & vbCrLf & "                                </td>" & vbCrLf & "                                <td colspan=""3"">" & vbCrLf & "                                    "))
            insuranceSelect = __BuildControlcmbinsr()
            parser.AddParsedSubObject(insuranceSelect)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>Customer" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
            customerSelect = __BuildControlcmbcust()
            parser.AddParsedSubObject(customerSelect)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(268877, 279, True))
            paidStatusList = __BuildControlddlPaidStatusType()
            parser.AddParsedSubObject(paidStatusList)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(269156, 916, True))
            searchButton = __BuildControldivsearchbtn()
            parser.AddParsedSubObject(searchButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
            clearButton = __BuildControlbtnClear()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(270072, 271, True))
            ' The repeater sits inside the panel's content template, so an asynchronous postback
            ' from the trigger re-renders the search results along with the form.
            searchRepeater = __BuildControlrptsearch()
            parser.AddParsedSubObject(searchRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            ' The trigger refers to the control by its ID string. A control with that ID must
            ' exist and expose an event named click, otherwise the panel cannot register the
            ' trigger.
            trigger.ControlID = "srchloadbtnserver"
            trigger.EventName = "click"
            Return trigger
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control78(ByVal triggers As UpdatePanelTriggerCollection)
            ' A single trigger is added, so the panel updates asynchronously on that one control
            ' event in addition to postbacks from controls inside it.
            Dim trigger As AsyncPostBackTrigger = __BuildControl__control79()
            triggers.Add(trigger)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel5() As UpdatePanel
            Dim panel As New UpdatePanel()
            ' Stored in the page field UpdatePanel5 before the template and triggers are set, so
            ' the field refers to the same instance that is returned.
            UpdatePanel5 = panel
            panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control58))
            panel.ID = "UpdatePanel5"
            ' The trigger collection is filled during construction, before the panel is added to
            ' the page.
            __BuildControl__control78(panel.Triggers)
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control81(ByVal ctrl As Control)
            Dim parser As IParserAccessor = ctrl
            ' A template whose whole content is one resource-based markup block with no data
            ' binding.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(270343, 1815, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            ' Static string 1 begins with ">", so bound slot 0 lands inside the opening tr tag as
            ' extra attribute text before the tag closes.
            literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr class=""Selectedrow"" ")
            literal.SetStaticString(1, ">" & vbCrLf & "                                        <td style=""width: 8%;"">" & vbCrLf & "                                            <label id=""srchdisdate"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</label>" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control83
            Return literal
        End Function

        Public Sub __DataBind__control83(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(target.BindingContainer, RepeaterItem)
            ' A cancelled row renders as tr class="Selectedrow"
            ' style='color:Red;font-weight:bold;'. The single quotes keep the attribute valid
            ' inside the double-quoted markup. Any other DMC_CANCEL value leaves the tag with only
            ' its class.
            target.SetDataBoundString(0, Convert.ToString(IIf(item.DataItem("DMC_CANCEL").ToString() = "C", "style='color:Red;font-weight:bold;'", ""), CultureInfo.CurrentCulture))
            ' DataBinder.Eval formats DMD_DATE as a two-digit day, two-digit month and four-digit
            ' year. The slash becomes the current culture's date separator, and a DBNull date
            ' renders as an empty string.
            target.SetDataBoundString(1, Convert.ToString(DataBinder.Eval(item.DataItem, "DMD_DATE", "{0:dd/MM/yyyy}"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "srchdisdatehidden"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control84
            Return hidden
        End Function

        Public Sub __DataBinding__control84(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(target.BindingContainer, RepeaterItem)
            ' Uses the same column and format string as the visible date label, so the posted
            ' hidden value and the displayed text match.
            target.Value = Convert.ToString(DataBinder.Eval(item.DataItem, "DMD_DATE", "{0:dd/MM/yyyy}"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "rpthiddmcslno"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control85
            Return hidden
        End Function

        Public Sub __DataBinding__control85(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(target.BindingContainer, RepeaterItem)
            ' DMC_SLNO is carried only in this hidden field; no label on the row displays it.
            target.Value = Convert.ToString(item.DataItem("DMC_SLNO"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As DataBoundLiteralControl
            ' Two static strings and one bound slot: the DM_NO value sits between the opening and
            ' closing srchdisno label markup.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            <label id=""srchdisno"">" & vbCrLf & "                                                ")
            literal.SetStaticString(1, "</label>" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control86
            Return literal
        End Function

        Public Sub __DataBind__control86(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(target.BindingContainer, RepeaterItem)
            ' DM_NO is shown as text here and also copied into the srchdisnohidden field built
            ' next.
            target.SetDataBoundString(0, Convert.ToString(item.DataItem("DM_NO"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "srchdisnohidden"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control87
            Return hidden
        End Function

        Public Sub __DataBinding__control87(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(item.DataItem("DM_NO"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As DataBoundLiteralControl
            ' Three static strings and two slots. Slot 0 fills the srchtype label and slot 1 fills
            ' the srchptno label in the following cell.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            <label id=""srchtype"">" & vbCrLf & "                                                ")
            literal.SetStaticString(1, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%;"">" & vbCrLf & "                                            <label id=""srchptno"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</label>" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control88
            Return literal
        End Function

        Public Sub __DataBind__control88(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(target.BindingContainer, RepeaterItem)
            ' DMC_CACR and PT_NO are copied unformatted; DBNull becomes an empty label.
            target.SetDataBoundString(0, Convert.ToString(item.DataItem("DMC_CACR"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(item.DataItem("PT_NO"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "rpthidptno"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control89
            Return hidden
        End Function

        Public Sub __DataBinding__control89(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(target.BindingContainer, RepeaterItem)
            ' PT_NO is duplicated into the rpthidptno hidden input, so the patient number posts
            ' back with the row alongside the visible label.
            target.Value = Convert.ToString(item.DataItem("PT_NO"), CultureInfo.CurrentCulture)
        End Sub

    End Class

End Namespace
