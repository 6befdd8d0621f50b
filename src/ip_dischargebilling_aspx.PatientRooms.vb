Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        ''' <summary>
        ''' Builds the read-only, right-aligned box in each repeater row that shows the row's
        ''' TotalNet value; the text is filled only when the row is data-bound, through the handler
        ''' attached below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control135() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ctrl.TemplateControl = Me
            ' The style-sheet skin is applied before ID, style and Enabled are set, so any value
            ' assigned after this call overrides the matching value from the skin rather than the
            ' other way round.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "txtTotalNet"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ' A disabled TextBox renders with the HTML disabled attribute, and browsers do not
            ' submit disabled inputs, so whatever this box shows does not come back in the posted
            ' form data.
            ctrl.Enabled = False
            ' Without this handler the box stays empty, because the value is copied in only when
            ' the repeater item it sits in is data-bound.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control135
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs once per repeater item while the repeater data-binds: it walks from the box to its
        ''' binding container (the RepeaterItem) and reads that item's data row.
        ''' </summary>
        Public Sub __DataBinding__control135(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As TextBox = CType(sender, TextBox)
            Container = CType(target.BindingContainer, RepeaterItem)
            ' DataItem is indexed late-bound by column name, so a missing TotalNet column fails
            ' only at bind time. Convert.ToString with a null or DBNull value yields an empty
            ' string. The current culture drives number formatting: 1234.5 shows as "1234.5" under
            ' en-US but "1234,5" under de-DE.
            target.Text = System.Convert.ToString(Container.DataItem("TotalNet"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control136() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "txtDiscount"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ctrl.Enabled = False
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control136
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern as the TotalNet handler, but it fills txtDiscount from the item's Discount
        ''' column, with the same culture and empty-value behaviour.
        ''' </summary>
        Public Sub __DataBinding__control136(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As TextBox = CType(sender, TextBox)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Text = System.Convert.ToString(Container.DataItem("Discount"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the markup that closes the discount cell and opens the tax cell. The style
        ''' attribute of that tax cell is left open here and filled at bind time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control137() As DataBoundLiteralControl
            ' Two static strings and one bound string. They render as static 0, then bound 0, then
            ' static 1, so the bound style value falls between the quotes of style='...'.
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
            literal.SetStaticString(1, "'>" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control137
            Return literal
        End Function

        ''' <summary>
        ''' Picks the style of the tax cell in each row from the page's hidTaxenabled field. The
        ''' field is read at bind time, so it must already hold its value when the repeater is
        ''' bound.
        ''' </summary>
        Public Sub __DataBind__control137(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(literal.BindingContainer, RepeaterItem)
            ' Worked case: if hidTaxenabled.Value is "N", the row renders <td
            ' style='Display:none'> and the tax column is hidden. Any other value, an empty one
            ' included, renders the visible 1% cell with 8px left padding. IIf evaluates both
            ' branches, which costs nothing here because both are constants.
            literal.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 1%; padding-left: 8px;"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the read-only TotalTax box that goes inside the tax cell opened by the literal
        ''' above, so it is hidden together with that cell when tax is disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control138() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "txtTotalTax"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ctrl.Enabled = False
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control138
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies the item's TotalTax column into the box with the same null and culture rules as
        ''' the other bound totals.
        ''' </summary>
        Public Sub __DataBinding__control138(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As TextBox = CType(sender, TextBox)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Text = System.Convert.ToString(Container.DataItem("TotalTax"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Item template builder. The repeater calls it once per data row to fill a fresh
        ''' RepeaterItem. The order of the AddParsedSubObject calls is the order of the rendered
        ''' HTML, so moving a call moves that control into a different table cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control118(ByVal parent As Control)
            Dim headLiteral As DataBoundLiteralControl = __BuildControl__control119()
            Dim hiddenField9 As HtmlInputHidden
            Dim label1, label2 As Label
            Dim midLiteral As DataBoundLiteralControl
            Dim textBox1 As TextBox
            Dim hiddenField10 As HtmlInputHidden
            Dim textBox2, totalNetBox, discountBox As TextBox
            Dim taxLiteral As DataBoundLiteralControl
            Dim hiddenField1 As HtmlInputHidden
            Dim totalTaxBox As TextBox
            Dim hiddenField2, hiddenField3, hiddenField4, hiddenField5, hiddenField6, hiddenField7, hiddenField8 As HtmlInputHidden
            ' Controls are added through IParserAccessor, the same path the page parser uses, so
            ' literals and server controls keep their markup sequence inside the item.
            Dim parser As IParserAccessor = parent
            ' The leading bound literal comes first and opens the row and its first cells. The
            ' hidden fields that follow sit inside whichever cell that literal leaves open.
            parser.AddParsedSubObject(headLiteral)
            hiddenField1 = __BuildControl__control120()
            parser.AddParsedSubObject(hiddenField1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField2 = __BuildControl__control121()
            parser.AddParsedSubObject(hiddenField2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField3 = __BuildControl__control122()
            parser.AddParsedSubObject(hiddenField3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField4 = __BuildControl__control123()
            parser.AddParsedSubObject(hiddenField4)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField5 = __BuildControl__control124()
            parser.AddParsedSubObject(hiddenField5)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField6 = __BuildControl__control125()
            parser.AddParsedSubObject(hiddenField6)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField7 = __BuildControl__control126()
            parser.AddParsedSubObject(hiddenField7)
            ' This spacer holds two line breaks instead of one, which only changes whitespace in
            ' the output between the seventh and eighth hidden fields.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                            "))
            hiddenField8 = __BuildControl__control127()
            parser.AddParsedSubObject(hiddenField8)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField9 = __BuildControl__control128()
            parser.AddParsedSubObject(hiddenField9)
            ' Closes the cell that holds the hidden fields and opens a left-aligned cell at 10%
            ' width for the first label.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: left;"">" & vbCrLf & "                                            "))
            label1 = __BuildControl__control129()
            parser.AddParsedSubObject(label1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: left;"">" & vbCrLf & "                                            "))
            label2 = __BuildControl__control130()
            parser.AddParsedSubObject(label2)
            ' This bound literal separates the second label from the first textbox. Its static and
            ' bound parts come from __BuildControl__control131.
            midLiteral = __BuildControl__control131()
            parser.AddParsedSubObject(midLiteral)
            textBox1 = __BuildControl__control132()
            parser.AddParsedSubObject(textBox1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hiddenField10 = __BuildControl__control133()
            parser.AddParsedSubObject(hiddenField10)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"" class=""tdlbl"">" & vbCrLf & "                                            "))
            textBox2 = __BuildControl__control134()
            parser.AddParsedSubObject(textBox2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            "))
            totalNetBox = __BuildControl__control135()
            parser.AddParsedSubObject(totalNetBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            "))
            discountBox = __BuildControl__control136()
            parser.AddParsedSubObject(discountBox)
            ' The tax literal has to come right after the discount box and before the TotalTax
            ' box: it closes the discount cell and opens the conditionally hidden tax cell that
            ' the TotalTax box then sits in.
            taxLiteral = __BuildControl__control137()
            parser.AddParsedSubObject(taxLiteral)
            totalTaxBox = __BuildControl__control138()
            parser.AddParsedSubObject(totalTaxBox)
            ' Closes the tax cell and the row, and emits a closing body tag, so every item
            ' contributes one complete row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))
        End Sub

        ''' <summary>
        ''' Static "Total" caption for the footer, bold, 14px and right-aligned. It has no binding,
        ''' so its text never changes with the data.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control141() As Label
            Dim ctrl As Label = New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblTotal"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-weight: bold; font-size: 14px; text-align: right;")
            ctrl.Text = "Total"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the footer cell tdAmount around the Total caption. The cell's ID, left alignment
        ''' and 7% width are set before its children are added.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control140() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "tdAmount"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 7%;")
            cell.Align = "left"
            Dim totalLabel As Label
            ' Children are parsed into the cell itself, so the caption renders between the cell's
            ' opening and closing td tags.
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            totalLabel = __BuildControl__control141()
            parser.AddParsedSubObject(totalLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Footer label lblnetItem starts at "0.00". Nothing here binds it, so any other figure has
        ''' to be written to its Text elsewhere.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control143() As Label
            Dim ctrl As Label = New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblnetItem"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-weight: bold; font-size: 14px; text-align: right;")
            ctrl.Text = "0.00"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input hfdiscount in the footer's balance cell. It has no binding here, so it
        ''' carries only what other code or the browser puts into it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control144() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfdiscount"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the bold, right-aligned tdBalance footer cell. It holds the lblnetItem label
        ''' followed by the hfdiscount hidden field, with whitespace literals between them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control142() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "tdBalance"
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 8%; font-weight: bold; font-size: 14px;")
            cell.Align = "right"
            Dim netItemLabel As Label
            Dim discountField As HtmlInputHidden
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            netItemLabel = __BuildControl__control143()
            parser.AddParsedSubObject(netItemLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            ' The hidden field goes after the label, so it renders after the visible amount inside
            ' the same cell.
            discountField = __BuildControl__control144()
            parser.AddParsedSubObject(discountField)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Footer label lblTotDiscount starts at "0.00" and has no binding, like lblnetItem.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control145() As Label
            Dim ctrl As Label = New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblTotDiscount"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; font-weight: bold; font-size: 14px; text-align: right;")
            ctrl.Text = "0.00"
            Return ctrl
        End Function

        ''' <summary>
        ''' Footer label lblTottax starts at "0.00". It sits in tdTax, so it is hidden along with
        ''' that cell when tax is disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control147() As Label
            Dim ctrl As Label = New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblTottax"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right; font-weight: bold; font-size: 14px;")
            ctrl.Text = "0.00"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the footer tax cell. Unlike the other footer cells it gets no fixed style
        ''' attribute here, because its style is written on data-binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control146() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "tdTax"
            cell.Align = "right"
            Dim taxLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            taxLabel = __BuildControl__control147()
            parser.AddParsedSubObject(taxLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            ' The handler runs when the footer item binds. Without it the cell has no style and
            ' stays visible whatever hidTaxenabled says.
            AddHandler cell.DataBinding, AddressOf __DataBinding__control146
            Return cell
        End Function

        ''' <summary>
        ''' Sets the footer tax cell's style from hidTaxenabled, using the same "N" test as the row
        ''' and header tax cells, so all three tax columns are shown or hidden together.
        ''' </summary>
        Public Sub __DataBinding__control146(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim cell As HtmlTableCell = CType(sender, HtmlTableCell)
            Container = CType(cell.BindingContainer, RepeaterItem)
            ' Worked case: a value of "N" writes style="Display:none" on tdTax, and any other
            ' value writes "width: 8%;". SetAttribute replaces the whole style attribute rather
            ' than adding to it.
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 8%;"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Footer template builder. The repeater calls it once after the items to build the totals
        ''' row that closes the table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control139(ByVal parent As Control)
            Dim amountCell, balanceCell As HtmlTableCell
            Dim totDiscountLabel As Label
            Dim taxCell As HtmlTableCell
            Dim parser As IParserAccessor = parent
            ' Adds a literal whose text is read from the page's embedded resource, taken from the
            ' given offset and length. It opens the footer markup that the cells below continue.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(275418, 485, True))
            amountCell = __BuildControl__control140()
            parser.AddParsedSubObject(amountCell)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td style=""width: 1%;""></td>" & vbCrLf & "                                    "))
            balanceCell = __BuildControl__control142()
            parser.AddParsedSubObject(balanceCell)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td align=""right"">" & vbCrLf & "                                        "))
            totDiscountLabel = __BuildControl__control145()
            parser.AddParsedSubObject(totDiscountLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    "))
            taxCell = __BuildControl__control146()
            parser.AddParsedSubObject(taxCell)
            ' Closes the footer row and the table, the last markup the repeater emits.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
        End Sub

        ''' <summary>
        ''' Builds rptPtRoomSearch from three compiled template builders for header, item and
        ''' footer. Each builder is called on its own for every item of that type.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlrptPtRoomSearch() As Repeater
            Dim ctrl As Repeater = New Repeater()
            ' The page field is assigned before configuration, so page code can reach the repeater
            ' through rptPtRoomSearch as soon as it exists.
            rptPtRoomSearch = ctrl
            ' The header comes from __BuildControl__control116. Each CompiledTemplateBuilder wraps
            ' a method that fills the given container control when the template is instantiated.
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control116))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control118))
            ' The footer builder adds the totals row and the closing table tags, so the table
            ' markup is balanced only if the footer is rendered.
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control139))
            ctrl.ID = "rptPtRoomSearch"
            ' The repeater starts hidden and renders nothing, header and footer included, until
            ' code sets Visible to True.
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds divRoomRent, a scrolling container 40% of the viewport high that wraps the room
        ''' repeater, and exposes it through the divRoomRent field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivRoomRent() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            divRoomRent = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "divRoomRent"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto; height: 40vh; padding-bottom: 10px; padding: 10px; margin-top: 0px;")
            Dim roomRepeater As Repeater
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            ' The repeater is built and parsed inside the div, so the whole rendered table scrolls
            ' within the 40vh box.
            roomRepeater = __BuildControlrptPtRoomSearch()
            parser.AddParsedSubObject(roomRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds ButRoomLoad as a plain HTML button of type button, so clicking it does not submit
        ''' the form by itself. Its display:none style keeps it out of the visible layout.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlButRoomLoad() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            ButRoomLoad = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "ButRoomLoad"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the hidden input hftotRoomRent and stores it in the page field. Its value is
        ''' whatever the browser posts back.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhftotRoomRent() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hftotRoomRent = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hftotRoomRent"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds txtcaldate, a hidden, read-only text input stored in the txtcaldate field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtcaldate() As HtmlInputText
            Dim ctrl As HtmlInputText = New HtmlInputText()
            txtcaldate = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txtcaldate"
            ' A readonly input, unlike a disabled one, is still submitted with the form, so its
            ' value comes back on postback even though the user cannot type into it.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("placeholder", "DD/MM/YYYY")
            ' MaxLength 10 matches the ten characters of the DD/MM/YYYY placeholder, for example
            ' "05/03/2024".
            ctrl.MaxLength = 10
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the header of the second table, SearchrmDetails, with fixed column captions. The
        ''' Tax% and Tax Amount header cells get their style at bind time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control149() As DataBoundLiteralControl
            ' Three static strings and two bound strings render alternately: static 0, bound 0,
            ' static 1, bound 1, static 2. Bound 0 fills the Tax% th style and bound 1 fills the
            ' Tax Amount th style.
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                <table id=""SearchrmDetails"" width=""100%"" border=""0"" class=""CommonTable"" cellspacing=""0"" cellpadding=""5"">" &
                vbCrLf & "                                    <thead>" &
                vbCrLf & "                                        <tr>" &
                vbCrLf & "                                            <th width=""1%"">Sl#" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th width=""20%"">Procedure Category" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""10%"">Rate" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""8%"">Days/Hour" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""10%"">Gross" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""8%"">Disc%" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""8%"">Discount" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""10%"">Net Amount" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""10%"">Co-Pay%" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: right;"" width=""10%"">Co-Payment" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style='")
            literal.SetStaticString(1, "'>Tax%" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")
            literal.SetStaticString(2, "'>Tax Amount" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                            <th style=""text-align: center;"" width=""5%"">Insured" &
                vbCrLf & "                                            </th>" &
                vbCrLf & "                                        </tr>" &
                vbCrLf & "                                    </thead>" &
                vbCrLf & "                            ")
            ' Without this handler both tax header styles would render as empty quotes and the tax
            ' columns would always be visible in the header.
            AddHandler literal.DataBinding, AddressOf __DataBind__control149
            Return literal
        End Function

        ''' <summary>
        ''' Chooses the style of both tax header cells from hidTaxenabled, so the header hides or
        ''' shows the same columns as the rows that use the same test.
        ''' </summary>
        Public Sub __DataBind__control149(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(literal.BindingContainer, RepeaterItem)
            ' Worked case: if hidTaxenabled.Value is "N", both th tags render
            ' style='Display:none'. Otherwise both get a 10% width and right alignment.
            literal.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Header template builder for the second table. It adds only the single bound literal that
        ''' opens the table and its thead.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control148(ByVal parent As Control)
            Dim headerLiteral As DataBoundLiteralControl = __BuildControl__control149()
            Dim parser As IParserAccessor = parent
            parser.AddParsedSubObject(headerLiteral)
        End Sub

        ''' <summary>
        ''' Builds the opening of each row in the second table: a body tag, the tr with its
        ''' data-slno attribute, the serial cell, and the start of the next cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control151() As DataBoundLiteralControl
            ' The two bound strings go into the data-slno attribute value and the text of the
            ' first cell.
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr data-slno='")
            literal.SetStaticString(1, "'>" & vbCrLf & "                                        <td style="""">" & vbCrLf & "                                            ")
            literal.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style="""">" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control151
            Return literal
        End Function

        ''' <summary>
        ''' Numbers each row from the item's position rather than from any data column, so the
        ''' numbers always run 1, 2, 3 in binding order.
        ''' </summary>
        Public Sub __DataBind__control151(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(literal.BindingContainer, RepeaterItem)
            ' ItemIndex is zero-based, hence the +1. The third item (index 2) renders
            ' data-slno='3' and shows 3 in its first cell. The current culture formats the number.
            literal.SetDataBoundString(0, System.Convert.ToString(Container.ItemIndex + 1, CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, System.Convert.ToString(Container.ItemIndex + 1, CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the disabled category box for the second table's rows. Like the other disabled
        ''' boxes, its text is shown to the user but not posted back.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control152() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "txtCategory"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 91%;")
            ctrl.Enabled = False
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control152
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills txtCategory from the item's Category column. A null or DBNull value gives an empty
        ''' box.
        ''' </summary>
        Public Sub __DataBinding__control152(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As TextBox = CType(sender, TextBox)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.Text = System.Convert.ToString(Container.DataItem("Category"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden field hfCategory holds the category code beside the display name. Because it is
        ''' not disabled, its value is posted back with the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control153() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfCategory"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control153
            Return ctrl
        End Function

        Public Sub __DataBinding__control153(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, RepeaterItem)
            ' Copies the item's CategoryCode column into the hidden value, which pairs each row's
            ' visible Category text with a code that survives postback.
            target.Value = System.Convert.ToString(Container.DataItem("CategoryCode"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the hidden field hfrtCode for the same row. Its value is set by the data-binding
        ''' handler attached below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control154() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfrtCode"
            ' The handler fills this field only when its repeater item is bound, so it stays empty
            ' in any item that is not data-bound.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control154
            Return ctrl
        End Function
    End Class
End Namespace
