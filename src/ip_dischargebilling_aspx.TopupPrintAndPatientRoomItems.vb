Option Explicit On


Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the room-rent part of the discharge billing page: a table row wrapped in an update
    ''' panel's template, a title strip, a hidden button, and the column header and per-row markup
    ''' of a repeater that lists room entries. Each builder function creates one control, stores it
    ''' in its page field where it has one, and attaches a DataBinding handler. Those handlers run
    ''' later, when data binding reaches each repeater item, and copy that item's columns into
    ''' literal slots, hidden inputs, labels and text boxes. Order matters because literal segments
    ''' and child controls render in the order they are added, and the row markup leaves table cells
    ''' open for the controls added after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltrTopNIDetail() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Storing the row in the page field before returning lets page code reach it through
        ' trTopNIDetail. The field stays set even if the row is later rebuilt, because each call
        ' replaces it with the newest instance.
        trTopNIDetail = row
        row.TemplateControl = Me
        row.ID = "trTopNIDetail"
        ' The row's cells are filled by a separate builder. The row owns its Cells collection, so
        ' that builder adds into this row and not into the page.
        __BuildControl__control112(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control111(ByVal __ctrl As System.Web.UI.Control)
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow
        ' The control is used through IParserAccessor so that children are attached exactly as
        ' parsed markup would be. The result is the same order as AddParsedSubObject calls, which
        ' is the render order.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Adds a large block of static markup held as a page resource instead of an inline string.
        ' The closing "</table>" added at the end of this method depends on the table being opened
        ' inside that block.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(274325, 1093, True))
        ' The row is created here, between the opening markup and the closing literal, so that it
        ' renders inside the table. Moving this call would place the row outside the table tags.
        row = __BuildControltrTopNIDetail()
        parser.AddParsedSubObject(row)
        ' Closes the table opened by the resource literal. This literal and the resource literal
        ' must stay paired.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpdatePanel6() As System.Web.UI.UpdatePanel
        ' The panel is stored in UpdatePanel6 so that page code can refresh or inspect it.
        Dim panel As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
        UpdatePanel6 = panel
        ' The content template is a delegate to the template-building method above. The row and
        ' the table are therefore not created now but only when the panel instantiates its
        ' template, and trTopNIDetail is unset until then.
        panel.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control111))
        panel.ID = "UpdatePanel6"
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDiv1() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Div1 = div
        div.TemplateControl = Me
        div.ID = "Div1"
        ' Attributes set through IAttributeAccessor are written to the rendered tag as given, so
        ' "class" and "style" appear verbatim in the HTML.
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TitleDisplay")
        ' The absolute positioning with top 0 pins this title strip to the top of its positioned
        ' ancestor. The 98% width and 3px margin keep it inside that ancestor's edges.
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; width: 98%; margin: 3px; top: 0px; color: black;")
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        Room Rent Details" & vbCrLf & "                    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnRoomDiscount() As System.Web.UI.HtmlControls.HtmlInputButton
        ' The button is stored in btnRoomDiscount so page code can reach it. No server click
        ' handler is attached in this builder.
        Dim button As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        btnRoomDiscount = button
        button.TemplateControl = Me
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnRoomDiscount"
        ' With display set to none, the button is sent to the browser but stays invisible until
        ' its style is changed.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control117() As System.Web.UI.DataBoundLiteralControl
        ' A DataBoundLiteralControl with 2 static strings and 1 bound slot renders as static 0,
        ' bound 0, static 1. The single bound value therefore sits between the two fragments.
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        ' The first fragment ends inside an open style attribute (style='). Whatever bound slot 0
        ' produces becomes the style of the last header cell.
        literal.SetStaticString(0, vbCrLf & "                                <table id=""SearchDetails"" style=""margin-top: 1px; padding: 0px; width: 100% !important;"" border=""0"" class=""CommonTable"" cellspacing=""0"" cellpadding=""0"">" & vbCrLf &
            "                                    <thead>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <th style=""text-align: left; width: 3%;"">Sl#" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""text-align: left; width: 5%;"">Bed" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""text-align: left; width: 15%;"">RoomType" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""text-align: left; width: 10%;"">From Date" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""text-align: left; width: 10%;"">End Date" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""text-align: left; width: 7%;"">Occupied By" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">Room Rent" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">Days/Hr." & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">Total Rent" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">Discount" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style='")
        ' This fragment closes the style attribute and names the Total Tax column. The literal as
        ' a whole forms the table's header row.
        literal.SetStaticString(1, "'>Total Tax" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                    </thead>" & vbCrLf &
            "                            ")
        ' The tax-column style is only filled in when DataBind reaches this literal. Before
        ' binding, the attribute renders empty.
        AddHandler literal.DataBinding, AddressOf __DataBind__control117
        Return literal
    End Function

    ''' <summary>
    ''' Chooses the style for the Total Tax header from the page's hidTaxenabled field. The check is
    ''' an exact, case-sensitive comparison with "N": for example, "N" gives "Display:none" and
    ''' hides the header cell, while "n", "Y" or an empty value give a visible, right-aligned 10%
    ''' column.
    ''' </summary>
    Public Sub __DataBind__control117(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The CType requires the literal to be bound inside a RepeaterItem. Any other non-null
        ' binding container makes the cast throw.
        container = CType(literal.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' IIf evaluates both branches before choosing, which is harmless here because both are
        ' constants.
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control116(ByVal __ctrl As System.Web.UI.Control)
        ' The template content consists of this single literal. Its binding handler therefore
        ' fires once for each instance of the template.
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control117()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control119() As System.Web.UI.DataBoundLiteralControl
        ' A count of 5 static strings and 4 bound slots renders as s0 b0 s1 b1 s2 b2 s3 b3 s4.
        ' Each bound value fills the gap after the static string with the same index.
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(5, 4)
        literal.TemplateControl = Me
        ' Slot 0 lands inside the data-slno attribute of the row tag. The zero-based item index is
        ' therefore stored on the row for lookup.
        literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                     <tr data-slno=""")
        literal.SetStaticString(1, """>" & vbCrLf & "                                        <td style=""text-align: left; width: 3%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: left; width: 5%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(3, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""text-align: left; width: 15%;"">" & vbCrLf & "                                            ")
        ' The last fragment leaves the third cell open. The hidden inputs and other controls added
        ' after this literal render inside that cell until a later literal closes it.
        literal.SetStaticString(4, vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control119
        Return literal
    End Function

    ''' <summary>
    ''' Fills the four slots from the current repeater item. For the third item (ItemIndex 2),
    ''' data-slno becomes "2", and the first cell shows "3".
    ''' </summary>
    Public Sub __DataBind__control119(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemIndex is zero-based, and this raw value goes into the attribute.
        literal.SetDataBoundString(0, System.Convert.ToString(container.ItemIndex, System.Globalization.CultureInfo.CurrentCulture))
        ' Adding 1 gives the one-based serial shown under the Sl# header.
        literal.SetDataBoundString(1, System.Convert.ToString(container.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))
        ' DataItem is read by column name through late binding. A DBNull column converts to an
        ' empty string, and a column missing from the data item fails at run time.
        literal.SetDataBoundString(2, System.Convert.ToString(container.DataItem("BDC_NO"), System.Globalization.CultureInfo.CurrentCulture))
        ' rtc_desc fills the cell under the RoomType header. BDC_NO fills the Bed cell before it.
        literal.SetDataBoundString(3, System.Convert.ToString(container.DataItem("rtc_desc"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control120() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Inside a repeater, each item is its own naming container. The same ID "hidrmslno" can
        ' therefore repeat on every row and still get a distinct client ID.
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        ' Setting type explicitly keeps the rendered input hidden. Its value is still posted back
        ' with the form.
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidrmslno"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control120
        Return hidden
    End Function

    ''' <summary>
    ''' Copies RM_SLNO into the hidden input, so the row's number travels back with the postback
    ''' even though it is not displayed.
    ''' </summary>
    Public Sub __DataBinding__control120(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString with CurrentCulture formats numbers and dates by the server thread's
        ' culture. A numeric column may therefore render with culture-specific separators.
        hidden.Value = System.Convert.ToString(container.DataItem("RM_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control121() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hfRtCode carries RT_CODE for the row, next to the visible rtc_desc text in the same
        ' cell.
        hidden.ID = "hfRtCode"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control121
        Return hidden
    End Function

    Public Sub __DataBinding__control121(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' As with the other hidden fields, a DBNull RT_CODE becomes an empty value rather than an
        ' error.
        hidden.Value = System.Convert.ToString(container.DataItem("RT_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control122() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hfRmDays is one of three controls bound to Days. The other two are hfEditDay and the
        ' editable lblDays box.
        hidden.ID = "hfRmDays"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control122
        Return hidden
    End Function

    Public Sub __DataBinding__control122(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Typing in lblDays does not change this hidden copy. Both can therefore be posted back,
        ' and hfRmDays keeps the value that was bound.
        hidden.Value = System.Convert.ToString(container.DataItem("Days"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control123() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hFoccupBy stores the OccupBy column, which is not shown anywhere in this row's visible
        ' markup.
        hidden.ID = "hFoccupBy"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control123
        Return hidden
    End Function

    Public Sub __DataBinding__control123(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        hidden.Value = System.Convert.ToString(container.DataItem("OccupBy"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control124() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidPkCode carries the Pk_Code column of the row in the same way as the other hidden
        ' inputs.
        hidden.ID = "hidPkCode"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control124
        Return hidden
    End Function

    Public Sub __DataBinding__control124(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        hidden.Value = System.Convert.ToString(container.DataItem("Pk_Code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control125() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hfOccupDate and lblOccup are both bound to RMD_OCCUPDATE. One posts the date back, and
        ' the other shows it.
        hidden.ID = "hfOccupDate"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control125
        Return hidden
    End Function

    Public Sub __DataBinding__control125(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' If RMD_OCCUPDATE is a date/time value, the CurrentCulture conversion decides its text
        ' form. A culture change therefore changes the posted string as well.
        hidden.Value = System.Convert.ToString(container.DataItem("RMD_OCCUPDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control126() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hfReleaseDate pairs with lblRelease on RMD_RELESEDATE, mirroring the occupancy date pair
        ' above.
        hidden.ID = "hfReleaseDate"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control126
        Return hidden
    End Function

    Public Sub __DataBinding__control126(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        hidden.Value = System.Convert.ToString(container.DataItem("RMD_RELESEDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control127() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hidDrnSlno carries Drn_Slno for the row.
        hidden.ID = "hidDrnSlno"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control127
        Return hidden
    End Function

    Public Sub __DataBinding__control127(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        hidden.Value = System.Convert.ToString(container.DataItem("Drn_Slno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control128() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hfEditDay binds the same Days column as hfRmDays. Both start with the same value for
        ' each row.
        hidden.ID = "hfEditDay"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control128
        Return hidden
    End Function

    Public Sub __DataBinding__control128(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This is a second hidden copy of Days, independent of the editable box.
        hidden.Value = System.Convert.ToString(container.DataItem("Days"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control129() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        label.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before the ID and binding are set, so the page theme's
        ' stylesheet skin applies first and later assignments can override it.
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblOccup"
        AddHandler label.DataBinding, AddressOf __DataBinding__control129
        Return label
    End Function

    Public Sub __DataBinding__control129(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        container = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A label's Text is not posted back. The hidden input bound to the same column is what
        ' carries the date on postback.
        label.Text = System.Convert.ToString(container.DataItem("RMD_OCCUPDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control130() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblRelease"
        AddHandler label.DataBinding, AddressOf __DataBinding__control130
        Return label
    End Function

    Public Sub __DataBinding__control130(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim label As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        container = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This is the visible release date, fed from the same RMD_RELESEDATE column as
        ' hfReleaseDate.
        label.Text = System.Convert.ToString(container.DataItem("RMD_RELESEDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control131() As System.Web.UI.DataBoundLiteralControl
        ' The literal renders static 0, the patient type, then static 1. It closes the preceding
        ' cell, fills the 7% cell under "Occupied By", and opens the right-aligned rent cell for
        ' the text box added next.
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%; text-align: left;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control131
        Return literal
    End Function

    Public Sub __DataBind__control131(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' PATIENTTYPE is written straight into the cell text after conversion to string.
        literal.SetDataBoundString(0, System.Convert.ToString(container.DataItem("PATIENTTYPE"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control132() As System.Web.UI.WebControls.TextBox
        ' Despite its "lbl" ID, this control is a TextBox, so any script or code that locates it
        ' must treat it as an input element.
        Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        textBox.TemplateControl = Me
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "lblRent"
        CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        ' With Enabled set to False, the input renders as disabled, and browsers do not submit
        ' disabled inputs. Its text is therefore not posted back, which is why the rent also goes
        ' into hdfrentamt.
        textBox.Enabled = False
        AddHandler textBox.DataBinding, AddressOf __DataBinding__control132
        Return textBox
    End Function

    Public Sub __DataBinding__control132(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim textBox As System.Web.UI.WebControls.TextBox = CType(sender, System.Web.UI.WebControls.TextBox)
        container = CType(textBox.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The displayed rent and hdfrentamt are both filled from the Rent column of the same item.
        textBox.Text = System.Convert.ToString(container.DataItem("Rent"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control133() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hdfrentamt is the posted copy of the row's rent, alongside the disabled lblRent box.
        hidden.ID = "hdfrentamt"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control133
        Return hidden
    End Function

    Public Sub __DataBinding__control133(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(hidden.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' With CurrentCulture, a decimal rent could render with a comma separator under some
        ' cultures. Anything parsing this posted value must use the same culture.
        hidden.Value = System.Convert.ToString(container.DataItem("Rent"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control134() As System.Web.UI.WebControls.TextBox
        Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        textBox.TemplateControl = Me
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "lblDays"
        CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        ' A false return from an onkeypress handler cancels the keystroke. The NumbersOnly check
        ' therefore filters only typed keys in the browser, and nothing in this binding validates
        ' the posted text.
        CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        AddHandler textBox.DataBinding, AddressOf __DataBinding__control134
        Return textBox
    End Function

    Public Sub __DataBinding__control134(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim textBox As System.Web.UI.WebControls.TextBox = CType(sender, System.Web.UI.WebControls.TextBox)
        container = CType(textBox.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The editable days box starts from the same Days value as hfRmDays and hfEditDay. Edits
        ' change only this box's posted text.
        textBox.Text = System.Convert.ToString(container.DataItem("Days"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
