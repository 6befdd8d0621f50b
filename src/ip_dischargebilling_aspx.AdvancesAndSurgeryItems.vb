Option Explicit On


Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the first of four total labels in the rptAdvance footer, with the ID
    ''' "lblArnAmtTotal". It is held only in a local and not in a page field, so code that fills it
    ''' has to look it up by that ID inside the footer item. It starts with no text.
    ''' DebuggerNonUserCode makes the debugger step over this builder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As Global.System.Web.UI.WebControls.Label
        Dim localctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()

        ' TemplateControl ties the label to this page, so anything it resolves against a template
        ' control resolves against the page.
        localctrl.TemplateControl = Me
        ' The skin is applied before the ID and style are set, so those explicit values take
        ' precedence over the skin's.
        localctrl.ApplyStyleSheetSkin(Me)

        localctrl.ID = "lblArnAmtTotal"
        localctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right"

        Return localctrl
    End Function

    ''' <summary>
    ''' Second footer total label, "lblArnSetTotal". It has the same build order and right-aligned
    ''' bold style as the other three, and code reaches it only by its ID from the footer item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As Global.System.Web.UI.WebControls.Label
        Dim localctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()

        localctrl.TemplateControl = Me
        localctrl.ApplyStyleSheetSkin(Me)

        localctrl.ID = "lblArnSetTotal"
        localctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right"

        Return localctrl
    End Function

    ''' <summary>
    ''' Third footer total label, "lblArnBalTotal". It is built the same way as the other footer
    ''' labels and is reached only by its ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As Global.System.Web.UI.WebControls.Label
        Dim localctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()

        localctrl.TemplateControl = Me
        localctrl.ApplyStyleSheetSkin(Me)

        localctrl.ID = "lblArnBalTotal"
        localctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right"

        Return localctrl
    End Function

    ''' <summary>
    ''' Fourth footer total label, "lblArnSetAsTotal". It is built the same way and reached only by
    ''' its ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As Global.System.Web.UI.WebControls.Label
        Dim localctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()

        localctrl.TemplateControl = Me
        localctrl.ApplyStyleSheetSkin(Me)

        localctrl.ID = "lblArnSetAsTotal"
        localctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right"

        Return localctrl
    End Function

    ''' <summary>
    ''' Footer template of rptAdvance. It is called for each footer item with that item as __ctrl
    ''' and adds the footer's children in the order they render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control210(ByVal __ctrl As System.Web.UI.Control)

        Dim tctrl As System.Web.UI.Control
        Dim ParserAccessor As System.Web.UI.IParserAccessor

        ParserAccessor = __ctrl

        ' Opening footer markup comes from the page's resources, and the four total labels then
        ' fill consecutive cells.
        ParserAccessor.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(277639, 459, True))

        tctrl = __BuildControl__control211()
        ParserAccessor.AddParsedSubObject(tctrl)

        ' Each literal between two labels closes the previous cell and opens a right-aligned cell
        ' 10% wide. Changing the order of these calls would put a total in the wrong cell.
        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
                "                                    <td style=""text-align: right; width: 10%;"">" & vbCrLf &
                "                                        "))

        tctrl = __BuildControl__control212()
        ParserAccessor.AddParsedSubObject(tctrl)

        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
                "                                    <td style=""text-align: right; width: 10%;"">" & vbCrLf &
                "                                        "))

        tctrl = __BuildControl__control213()
        ParserAccessor.AddParsedSubObject(tctrl)

        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
                "                                    " & vbCrLf &
                "                                    <td style=""text-align: right; width: 10%;"">" & vbCrLf &
                "                                        "))

        tctrl = __BuildControl__control214()
        ParserAccessor.AddParsedSubObject(tctrl)

        ' Closing footer markup follows the last label, so the footer's table row is complete only
        ' when every call above has run in order.
        ParserAccessor.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(278098, 344, True))

    End Sub

    ''' <summary>
    ''' Creates rptAdvance and stores it in the page field, which is how Page_Load's ShowRows
    ''' reaches it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptAdvance() As Global.System.Web.UI.WebControls.Repeater
        Dim localctrl As Global.System.Web.UI.WebControls.Repeater = New Global.System.Web.UI.WebControls.Repeater()

        rptAdvance = localctrl
        localctrl.TemplateControl = Me
        ' The header, item and footer templates are builders rather than controls. Binding calls
        ' them once for each header, row and footer item, so every row gets its own set of
        ' controls.
        localctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control198)
        localctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control199)
        localctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control210)

        localctrl.ID = "rptAdvance"

        Return localctrl
    End Function

    ''' <summary>
    ''' The patient-payable label is assigned to the page field lblPtPayable, so code-behind reaches
    ''' it directly. The footer totals, by contrast, have to be found by ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblPtPayable() As Global.System.Web.UI.WebControls.Label
        Dim localctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()

        lblPtPayable = localctrl
        localctrl.TemplateControl = Me
        localctrl.ApplyStyleSheetSkin(Me)

        localctrl.ID = "lblPtPayable"
        localctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right"

        Return localctrl
    End Function

    ''' <summary>
    ''' Content of UpdatePanel2. The advances list sits in a div that scrolls once it passes 200
    ''' pixels, followed by the "Patient Payable :" caption and its label. Both are in the same
    ''' panel content, so a refresh of UpdatePanel2 re-renders the list and the payable amount
    ''' together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control197(ByVal __ctrl As System.Web.UI.Control)

        Dim tctrl As System.Web.UI.Control
        Dim ParserAccessor As System.Web.UI.IParserAccessor

        ParserAccessor = __ctrl

        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""max-height: 200px; overflow-y: auto; margin-top: 4px;"">" & vbCrLf & "                        "))

        tctrl = __BuildControlrptAdvance()
        ParserAccessor.AddParsedSubObject(tctrl)

        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    <div>" & vbCrLf & "                        Patien" &
                "t Payable :" & vbCrLf & "                    "))

        tctrl = __BuildControllblPtPayable()
        ParserAccessor.AddParsedSubObject(tctrl)

        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))

    End Sub

    ''' <summary>
    ''' UpdatePanel2 is kept in the page field. Its children are built by __BuildControl__control197
    ''' when the content template is instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel2() As Global.System.Web.UI.UpdatePanel
        Dim localctrl As Global.System.Web.UI.UpdatePanel = New Global.System.Web.UI.UpdatePanel()

        UpdatePanel2 = localctrl
        localctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control197)

        localctrl.ID = "UpdatePanel2"

        Return localctrl
    End Function

    ''' <summary>
    ''' A button kept on the page but hidden with display: none. Because its type is "button" it
    ''' does not submit the form by itself, so whatever it triggers has to be started from script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnSurgeryDiscount() As Global.System.Web.UI.HtmlControls.HtmlInputButton
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton = New Global.System.Web.UI.HtmlControls.HtmlInputButton()

        btnSurgeryDiscount = localctrl
        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "button"
        localctrl.ID = "btnSurgeryDiscount"
        localctrl.Attributes("style") = "display: none"

        Return localctrl
    End Function

    ''' <summary>
    ''' Header of the surgery table. DataBoundLiteralControl(2, 1) holds two static pieces with one
    ''' bound value between them, and that value ends up as the style of the Tax Amount header cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As System.Web.UI.DataBoundLiteralControl
        Dim localctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        localctrl.TemplateControl = Me

        localctrl.SetStaticString(0, vbCrLf &
                "                                <table id=""SearchSurgeryDetails"" width=""100%"" border=""0"" class=""CommonTable"" cellspacing=""0"" cellpadding=""5"" style=""padding: 0px; margin-top: 0px;"">" & vbCrLf &
                "                                    <thead>" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <th width=""1%"">Sl#" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                             <th width=""10%"">" & vbCrLf &
                "                                                Date" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th width=""40%"">Surgery" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 20%; text-align: right;"">Amount" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style='")

        localctrl.SetStaticString(1, "'>Tax Amount" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th width=""3%""></th>" & vbCrLf &
                "                                        </tr>" & vbCrLf &
                "                                    </thead>" & vbCrLf &
                "                            ")

        ' The slot is filled when the header item binds. By then Page_Load has already set
        ' hidTaxenabled.
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBind__control217

        Return localctrl
    End Function

    ''' <summary>
    ''' Only the exact text "N" in hidTaxenabled hides the Tax Amount header. Any other value,
    ''' including an empty one, shows the header right-aligned at 20% width.
    ''' </summary>
    Public Sub __DataBind__control217(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__dataBoundLiteralControl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;width: 20%;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Header template builder: it adds the single header literal to each header item it is given.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control216(ByVal __ctrl As System.Web.UI.Control)

        Dim tctrl As System.Web.UI.DataBoundLiteralControl = __BuildControl__control217()
        Dim ParserAccessor As System.Web.UI.IParserAccessor = __ctrl
        ParserAccessor.AddParsedSubObject(tctrl)


    End Sub

    ''' <summary>
    ''' Opening piece of each surgery row, made of four static strings and three bound values. They
    ''' render alternately, static then value, so the row opens the serial, date and surgery cells.
    ''' The surgery cell is left open for the hidden serial number added next.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As System.Web.UI.DataBoundLiteralControl
        Dim localctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(4, 3)

        localctrl.TemplateControl = Me

        localctrl.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf &
                "                                    <tr>" & vbCrLf &
                "                                        <td style=""width: 1%;"">" & vbCrLf &
                "                                            ")

        localctrl.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 10%;"">" & vbCrLf &
                "                                        ")

        localctrl.SetStaticString(2, vbCrLf & "                                    </td>" & vbCrLf &
                "                                        <td style=""width: 40%;"">" & vbCrLf &
                "                                            ")

        localctrl.SetStaticString(3, vbCrLf & "                                            ")

        AddHandler localctrl.DataBinding, AddressOf Me.__DataBind__control219

        Return localctrl
    End Function

    ''' <summary>
    ''' Sl# is ItemIndex + 1 because ItemIndex counts from 0, so the third row (index 2) shows 3.
    ''' SurgeryDate and SRC_DESC are turned into text with the server's current culture, so the date
    ''' text follows that culture. The bound rows must have all three columns.
    ''' </summary>
    Public Sub __DataBind__control219(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__dataBoundLiteralControl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(Container.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))


        __dataBoundLiteralControl.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("SurgeryDate"), System.Globalization.CultureInfo.CurrentCulture))

        __dataBoundLiteralControl.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("SRC_DESC"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Hidden field holding the row's SR_SLNO. The ID "hidSrSlNo" repeats in every row, but
    ''' RepeaterItem is a naming container, so each copy gets its own client ID and FindControl on
    ''' an item returns that row's copy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hidSrSlNo"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control220

        Return localctrl
    End Function

    Public Sub __DataBinding__control220(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("SR_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Closes the surgery cell and opens the right-aligned amount cell. The bound slot shows the
    ''' Amount column as plain text, without the decimal-count rounding that the tax cell applies.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As System.Web.UI.DataBoundLiteralControl
        Dim localctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        localctrl.TemplateControl = Me

        localctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                            ")

        localctrl.SetStaticString(1, vbCrLf & "                                            ")

        AddHandler localctrl.DataBinding, AddressOf Me.__DataBind__control221

        Return localctrl
    End Function

    ''' <summary>
    ''' DataItem is read late-bound by column name, and the value is converted with the current
    ''' culture, so the decimal separator follows the server's culture.
    ''' </summary>
    Public Sub __DataBind__control221(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__dataBoundLiteralControl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Amount"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Puts the amount into the hidden field hdfsurgerybillamt inside the amount cell, as a form
    ''' value separate from the text shown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hdfsurgerybillamt"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control222

        Return localctrl
    End Function

    Public Sub __DataBinding__control222(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' hdfDiscamt1 receives SRN_THEARDIS and hdfDiscamt2 receives SRN_OPERDIS. For the copayment
    ''' pair the order is reversed: hdfCoapymentamt1 receives SRN_OPERCOPAYAMT and hdfCoapymentamt2
    ''' receives SRN_THERCOPAYAMT. Code that reads these fields must follow this exact mapping.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hdfDiscamt1"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control223

        Return localctrl
    End Function

    ''' <summary>
    ''' The value is stored unformatted, as text in the current culture. An empty value means the
    ''' field has no usable number.
    ''' </summary>
    Public Sub __DataBinding__control223(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("SRN_THEARDIS"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Second discount field, filled from SRN_OPERDIS.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hdfDiscamt2"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control224

        Return localctrl
    End Function

    Public Sub __DataBinding__control224(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("SRN_OPERDIS"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' First copayment field, filled from SRN_OPERCOPAYAMT, which is the reverse of the discount
    ''' pair's order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hdfCoapymentamt1"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control225

        Return localctrl
    End Function

    Public Sub __DataBinding__control225(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("SRN_OPERCOPAYAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Second copayment field, filled from SRN_THERCOPAYAMT.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hdfCoapymentamt2"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control226

        Return localctrl
    End Function

    Public Sub __DataBinding__control226(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("SRN_THERCOPAYAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Closes the amount cell and opens the tax cell. Three static pieces surround two bound
    ''' values: the cell's style, then the tax text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As System.Web.UI.DataBoundLiteralControl
        Dim localctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        localctrl.TemplateControl = Me

        localctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf &
                "                                        <td style='")

        localctrl.SetStaticString(1, "'>" & vbCrLf & "                                            ")

        localctrl.SetStaticString(2, vbCrLf & "                                            ")

        AddHandler localctrl.DataBinding, AddressOf Me.__DataBind__control227

        Return localctrl
    End Function

    ''' <summary>
    ''' The tax cell applies the same "N" test as the header, so the header and every row hide or
    ''' show the column together. Changing one test without the other would misalign the columns.
    ''' </summary>
    Public Sub __DataBind__control227(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__dataBoundLiteralControl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))


        ' hiddecimalcount is compared with the number 3, so the text "3" matches and any other
        ' value gives two places. For example, a TaxAmount of 4.5 shows "4.500" when the count is
        ' 3 and "4.50" otherwise. IIf evaluates both String.Format calls before it picks one.
        __dataBoundLiteralControl.SetDataBoundString(1, System.Convert.ToString(IIf(hiddecimalcount.Value = 3,
                                String.Format("{0:f3}", Container.DataItem("TaxAmount")),
                                String.Format("{0:f2}", Container.DataItem("TaxAmount"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Hidden field hidSurTax holds TaxAmount unrounded, so it can carry more places than the cell
    ''' shows: 4.1234 is displayed as "4.12" with two places but stored as 4.1234. It stays in the
    ''' form even when the tax cell is hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim localctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        localctrl.TemplateControl = Me

        localctrl.Attributes("type") = "hidden"
        localctrl.ID = "hidSurTax"
        AddHandler localctrl.DataBinding, AddressOf Me.__DataBinding__control228

        Return localctrl
    End Function

    Public Sub __DataBinding__control228(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("TaxAmount"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Last piece of the row. It closes the tax cell and adds an action cell holding an image whose
    ''' data-srslno attribute receives SR_SLNO. It then closes the row and the "&lt;body&gt;" tag
    ''' opened in control219.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As System.Web.UI.DataBoundLiteralControl
        Dim localctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        localctrl.TemplateControl = Me

        localctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 3%;"">" & vbCrLf &
                "                                            <img src='../img/TreatmentSum.png' id=""btnTrSummary"" a" &
                "lt=""Treatment Summary"" class='NewButton PToolClick' title='Surgery Details' data-" &
                "srslno='")

        ' The image's id "btnTrSummary" is plain markup, not a server control, so it is written
        ' unchanged in every row. The row's serial number travels only in data-srslno.
        localctrl.SetStaticString(1, "' style=""margin-top: 2px; margin-left: 5px; padding: 1px; margin-right: 5px;" &
                " display: inline;"" />" & vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                </body>" & vbCrLf &
                "                            ")

        AddHandler localctrl.DataBinding, AddressOf Me.__DataBind__control229

        Return localctrl
    End Function

    Public Sub __DataBind__control229(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__dataBoundLiteralControl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("SR_SLNO"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Item template, run once for each row. Each piece's markup closes the cell the previous piece
    ''' left open. The hidden fields therefore land in specific cells: hidSrSlNo in the surgery
    ''' cell, the amount, discount and copayment fields in the amount cell, and hidSurTax in the tax
    ''' cell. Reordering these calls moves fields into other cells or breaks the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control218(ByVal __ctrl As System.Web.UI.Control)


        Dim tctrl As System.Web.UI.DataBoundLiteralControl = __BuildControl__control219()
        Dim ParserAccessor As System.Web.UI.IParserAccessor = __ctrl
        ParserAccessor.AddParsedSubObject(tctrl)


        Dim tctrl0 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control220()
        ParserAccessor.AddParsedSubObject(tctrl0)


        Dim tctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control221()
        ParserAccessor.AddParsedSubObject(tctrl1)


        Dim tctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control222()
        ParserAccessor.AddParsedSubObject(tctrl2)


        ' Whitespace literals only separate the hidden inputs in the rendered markup and do not
        ' change the cell layout.
        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))


        Dim tctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control223()
        ParserAccessor.AddParsedSubObject(tctrl3)


        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))


        Dim tctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control224()
        ParserAccessor.AddParsedSubObject(tctrl4)


        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))


        Dim tctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control225()
        ParserAccessor.AddParsedSubObject(tctrl5)


        ParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))


        Dim tctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control226()
        ParserAccessor.AddParsedSubObject(tctrl6)


        ' The tax cell piece has to follow the last copayment field, because its first static
        ' string closes the amount cell.
        Dim tctrl7 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control227()
        ParserAccessor.AddParsedSubObject(tctrl7)


        Dim tctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden = __BuildControl__control228()
        ParserAccessor.AddParsedSubObject(tctrl8)


        Dim tctrl9 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control229()
        ParserAccessor.AddParsedSubObject(tctrl9)


    End Sub

    ''' <summary>
    ''' Fixed "Total" caption, left-aligned and bold. Unlike the other labels here, it is given no
    ''' TemplateControl and no page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As Global.System.Web.UI.WebControls.Label
        Dim localctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()

        localctrl.ApplyStyleSheetSkin(Me)

        localctrl.ID = "lblTotal"
        localctrl.Attributes("Style") = "width: 93%; text-align: left; font-size: 14px; font-weight: bold;"
        localctrl.Text = "Total"

        Return localctrl
    End Function

End Class
End Namespace
