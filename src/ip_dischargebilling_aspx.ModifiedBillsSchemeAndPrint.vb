' Builds the server-side controls for one part of the discharge billing page. It covers a repeater
' that lists modified bills, a scheme picker row, reason and authority inputs, and a panel of
' print options. Each builder function creates one control, stores a named control in its page
' field, and returns it to a parent builder. The parent appends children through IParserAccessor
' in the exact order they must render. Template builders are wrapped in CompiledTemplateBuilder
' delegates, so repeater rows and panel contents are built only when those templates are
' instantiated. Each bill row gets its values from two DataBinding handlers that read columns of
' the current repeater item.
Namespace ASP
Partial Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    '''<summary>
    '''Control __control90.
    '''</summary>
    Private Function __BuildControl__control90() As Global.System.Web.UI.DataBoundLiteralControl
        ' Builds the tail of a bill row as one literal with 8 fixed fragments and 7 data-bound
        ' slots. On render they alternate: fragment 0, slot 0, fragment 1, slot 1, and so on,
        ' ending with fragment 7. So slot N lands inside the label that fragment N opens. Fragment
        ' 0 starts with a closing td tag, so the sibling added before this literal must leave a
        ' cell open.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(8, 7)
        __ctrl.TemplateControl = Me
        ' Each fragment closes the previous label and cell, then opens the next cell with its
        ' width and alignment. Changing these strings shifts where every bound value appears.
        __ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%;"">" & vbCrLf & "                                            <label id=""Label2"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15%;"">" & vbCrLf & "                                            <label class=""spnPatientName"" id=""srchptname"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(2, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            <label id=""Label3"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(3, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            <label id=""Label4"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(4, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            <label id=""Label5"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(5, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%; padding-left: 5px;"">" & vbCrLf & "                                            <label id=""Label6"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(6, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; padding-left: 5px;"">" & vbCrLf & "                                            <label id=""srchinsr"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(7, "</label>" & vbCrLf & "                                            ")
        ' The handler fills the seven slots on each DataBind of the owning repeater item. Without
        ' it the labels render empty between the fixed fragments.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control90
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the slots from the current row. Ip_No goes into Label2, PTC_PTNAME into srchptname,
    ''' and Dmn_Netamt, Dmn_Finalptpayable and Dmn_Finalcredit into the right-aligned Label3 to
    ''' Label5. Usc_name goes into Label6 and insurance into srchinsr. The slot index, not the order
    ''' of the calls, decides where a value lands.
    ''' </summary>
    Public Sub __DataBind__control90(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer is the RepeaterItem that the item template was built into, and the cast
        ' throws if this literal is ever used outside one. DataItem is then indexed late-bound by
        ' column name, so the bound object must expose a string indexer and every named column
        ' must exist.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString with the current culture turns a null or DBNull field into an empty
        ' string instead of throwing.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Ip_No"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("PTC_PTNAME"), System.Globalization.CultureInfo.CurrentCulture))
        ' An amount gets three decimals when hiddecimalcount holds 3 and two otherwise, so a net
        ' amount of 1234.5 shows as 1234.500 or 1234.50. The test compares the field's string
        ' value with the number 3 late-bound, so a non-numeric value makes it throw. IIf evaluates
        ' both Format calls before choosing.
        target.SetDataBoundString(2, System.Convert.ToString(IIf(hiddecimalcount.Value = 3, String.Format("{0:f3}", Container.DataItem("Dmn_Netamt")), String.Format("{0:f2}", Container.DataItem("Dmn_Netamt"))), System.Globalization.CultureInfo.CurrentCulture))
        ' Same precision rule for the patient payable column: 250 renders as 250.000 or 250.00.
        ' String.Format uses the current culture, so the decimal separator follows it.
        target.SetDataBoundString(3, System.Convert.ToString(IIf(hiddecimalcount.Value = 3, String.Format("{0:f3}", Container.DataItem("Dmn_Finalptpayable")), String.Format("{0:f2}", Container.DataItem("Dmn_Finalptpayable"))), System.Globalization.CultureInfo.CurrentCulture))
        ' Same rule for the final credit column. All three amounts share one precision because
        ' they read the same hidden field.
        target.SetDataBoundString(4, System.Convert.ToString(IIf(hiddecimalcount.Value = 3, String.Format("{0:f3}", Container.DataItem("Dmn_Finalcredit")), String.Format("{0:f2}", Container.DataItem("Dmn_Finalcredit"))), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(5, System.Convert.ToString(Container.DataItem("Usc_name"), System.Globalization.CultureInfo.CurrentCulture))
        ' The insurance text goes into srchinsr. Fragment 7 then closes that label but leaves its
        ' cell open for the hidden input and the closing tags the item template appends next.
        target.SetDataBoundString(6, System.Convert.ToString(Container.DataItem("insurance"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control hidrptcncl.
    '''</summary>
    Private Function __BuildControl__control91() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds one hidden input per bill row, carrying that row's DMC_CANCEL value to the
        ' browser and back on postback.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes.Add("type", "hidden")
        ' Each repeater item is a naming container, so this fixed ID gives every row its own
        ' client id. Server code can still find the input with FindControl on the item.
        __ctrl.ID = "hidrptcncl"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control91
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies the row's DMC_CANCEL value into the hidden input. A null or DBNull column yields an
    ''' empty value.
    ''' </summary>
    Public Sub __DataBinding__control91(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("DMC_CANCEL"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template that runs once per data row and adds children to the RepeaterItem in render
    ''' order. Whatever precedes control90 must leave a table cell open, because control90's first
    ''' fragment closes one. The hidden input sits inside the last cell, and the final literal
    ''' closes that cell and the row. Moving any child breaks the table markup.
    ''' </summary>
    Private Sub __BuildControl__control82(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__BuildControl__control83)
        __parser.AddParsedSubObject(__BuildControl__control84)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        __parser.AddParsedSubObject(__BuildControl__control85)
        __parser.AddParsedSubObject(__BuildControl__control86)
        __parser.AddParsedSubObject(__BuildControl__control87)
        __parser.AddParsedSubObject(__BuildControl__control88)
        __parser.AddParsedSubObject(__BuildControl__control89)
        __parser.AddParsedSubObject(__BuildControl__control90)
        __parser.AddParsedSubObject(__BuildControl__control91)
        ' Closes the cell that holds the hidden input, then the row. It must stay last so every
        ' row ends before the next item starts.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Footer template, rendered once after all item rows, so the closing table tag follows the
    ''' last bill. With no data rows it follows the header directly.
    ''' </summary>
    Private Sub __BuildControl__control92(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    '''<summary>
    '''Control rptModifiedBills.
    '''</summary>
    Private Function __BuildControlrptModifiedBills() As Global.System.Web.UI.WebControls.Repeater
        ' The repeater is stored in the page field so the page class can give it data and bind it.
        ' No bill rows exist until that binding runs.
        Dim __ctrl As Global.System.Web.UI.WebControls.Repeater
        __ctrl = New Global.System.Web.UI.WebControls.Repeater
        Me.rptModifiedBills = __ctrl
        __ctrl.TemplateControl = Me
        ' Each template wraps a builder method. The repeater calls that method with a fresh
        ' container each time it creates the header, an item or the footer.
        __ctrl.HeaderTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control81))
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control82))
        __ctrl.FooterTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control92))
        __ctrl.ID = "rptModifiedBills"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Content template of UpdatePanel10. It wraps the repeater in a div fixed at 400px high that
    ''' scrolls once the rows overflow it.
    ''' </summary>
    Private Sub __BuildControl__control80(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""margin-top: 10px; min-height: 400px; max-height: 400px; overflow: auto;"">" & vbCrLf & "                        "))
        Dim rptModifiedBills As Global.System.Web.UI.WebControls.Repeater
        ' The local variable only carries the repeater into the parser; the builder has already
        ' stored the same instance in the page field.
        rptModifiedBills = Me.__BuildControlrptModifiedBills
        __parser.AddParsedSubObject(rptModifiedBills)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
    End Sub

    '''<summary>
    '''Control UpdatePanel10.
    '''</summary>
    Private Function __BuildControlUpdatePanel10() As Global.System.Web.UI.UpdatePanel
        ' Holding the bill list in an UpdatePanel lets a partial postback redraw this region
        ' alone. The content comes from the template builder, not from children added here.
        Dim __ctrl As Global.System.Web.UI.UpdatePanel
        __ctrl = New Global.System.Web.UI.UpdatePanel
        Me.UpdatePanel10 = __ctrl
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control80))
        __ctrl.ID = "UpdatePanel10"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control94.
    '''</summary>
    Private Function __BuildControl__control94() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Label cell for the scheme row with fixed text, centered and 30% wide.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("style", "text-align: center; width: 30%; height: 20%;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Scheme" & vbCrLf & "                    "))
        Return __ctrl
    End Function

    '''<summary>
    '''Control cmbscheme.
    '''</summary>
    Private Function __BuildControlcmbscheme() As Global.System.Web.UI.HtmlControls.HtmlSelect
        ' The select is created with no options and stored in a field, so page code can fill and
        ' read it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbscheme = __ctrl
        __ctrl.ID = "cmbscheme"
        __ctrl.Attributes.Add("style", "width: 92%")
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control95.
    '''</summary>
    Private Function __BuildControl__control95() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Second cell of the scheme row, holding the select between two whitespace literals.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim cmbscheme As Global.System.Web.UI.HtmlControls.HtmlSelect
        cmbscheme = Me.__BuildControlcmbscheme
        __parser.AddParsedSubObject(cmbscheme)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the scheme row's cells in order: the label cell first, then the select cell.
    ''' </summary>
    Private Sub __BuildControl__control93(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim control94 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control94 = Me.__BuildControl__control94
        __ctrl.Add(control94)
        Dim control95 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control95 = Me.__BuildControl__control95
        __ctrl.Add(control95)
    End Sub

    '''<summary>
    '''Control scheme.
    '''</summary>
    Private Function __BuildControlscheme() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' The row is kept in a field so the page class can reach the whole scheme row as one
        ' control.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.scheme = __ctrl
        __ctrl.ID = "scheme"
        Me.__BuildControl__control93(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''Control txtreason.
    '''</summary>
    Private Function __BuildControltxtreason() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.txtreason = __ctrl
        ' Applies the page's style sheet theme skin first. The ID, CSS class, style and length set
        ' afterwards therefore take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "txtreason"
        __ctrl.CssClass = "Mandatory"
        __ctrl.Attributes.Add("Style", "width: 85%;")
        ' MaxLength renders as the input's maxlength attribute, limiting typed reasons to 200
        ' characters in the browser.
        __ctrl.MaxLength = 200
        Return __ctrl
    End Function

    ''' <summary>
    ''' A placeholder item with Text but no Value. ListItem falls back to Text for an unset Value,
    ''' so selecting it posts --Select-- as the value, at index 0.
    ''' </summary>
    Private Function __BuildControl__control97() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Text = "--Select--"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Seeds the authority list with the placeholder as its first item.
    ''' </summary>
    Private Sub __BuildControl__control96(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim control97 As Global.System.Web.UI.WebControls.ListItem
        control97 = Me.__BuildControl__control97
        __ctrl.Add(control97)
    End Sub

    '''<summary>
    '''Control DdlAuthority.
    '''</summary>
    Private Function __BuildControlDdlAuthority() As Global.System.Web.UI.WebControls.DropDownList
        Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
        __ctrl = New Global.System.Web.UI.WebControls.DropDownList
        Me.DdlAuthority = __ctrl
        ' Skin applied before the class, width and items, so those explicit settings win over it.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DdlAuthority"
        __ctrl.Attributes.Add("class", "chooseCombo Mandatory")
        ' A percentage Unit of 88 renders as a width of 88% of the containing element.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(88, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__BuildControl__control96(__ctrl.Items)
        Return __ctrl
    End Function

    '''<summary>
    '''Control txtPackreason.
    '''</summary>
    Private Function __BuildControltxtPackreason() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        ' HtmlTextArea has no length property, so maxlength is set as a raw attribute. Its limit
        ' of 200 matches txtreason, and browsers that honor maxlength on textarea enforce it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtPackreason = __ctrl
        __ctrl.ID = "txtPackreason"
        __ctrl.Attributes.Add("class", "AppSearchText Mandatory")
        __ctrl.Attributes.Add("placeholder", "")
        __ctrl.Rows = 10
        __ctrl.Attributes.Add("maxlength", "200")
        ' Where CSS applies, this inline height of 80px sets the visible size rather than Rows =
        ' 10.
        __ctrl.Attributes.Add("style", "width: 85%; height: 80px;")
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control100.
    '''</summary>
    Private Function __BuildControl__control100() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Caption cell of the summary print row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("style", "width: 60%;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Summary Print" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control101.
    '''</summary>
    Private Function __BuildControl__control101() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Clickable cell of the summary row, centered, with a pointer cursor. Its contents come
        ' from the page's string resource through CreateResourceBasedLiteralControl instead of an
        ' inline literal.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Align = "center"
        __ctrl.VAlign = "middle"
        __ctrl.Attributes.Add("style", "cursor: pointer")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(272158, 543, True))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the caption cell before the button cell, the layout every print row here follows.
    ''' </summary>
    Private Sub __BuildControl__control99(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim control100 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control100 = Me.__BuildControl__control100
        __ctrl.Add(control100)
        Dim control101 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control101 = Me.__BuildControl__control101
        __ctrl.Add(control101)
    End Sub

    '''<summary>
    '''Control trSum.
    '''</summary>
    Private Function __BuildControltrSum() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' The summary row is stored in trSum with this page as its TemplateControl, so page code
        ' can reach it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.trSum = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "trSum"
        Me.__BuildControl__control99(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control103.
    '''</summary>
    Private Function __BuildControl__control103() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Caption cell of the non-insured detailed print row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Non Insured Items Detailed Print" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control104.
    '''</summary>
    Private Function __BuildControl__control104() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Button cell of the non-insured row; its markup is also read from the page's string
        ' resource.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Align = "center"
        __ctrl.VAlign = "middle"
        __ctrl.Attributes.Add("style", "cursor: pointer")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(272701, 268, True))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption first, then button, for the non-insured row.
    ''' </summary>
    Private Sub __BuildControl__control102(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim control103 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control103 = Me.__BuildControl__control103
        __ctrl.Add(control103)
        Dim control104 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control104 = Me.__BuildControl__control104
        __ctrl.Add(control104)
    End Sub

    '''<summary>
    '''Control trNIDetail.
    '''</summary>
    Private Function __BuildControltrNIDetail() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Stores the non-insured row in trNIDetail so page code can reach it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.trNIDetail = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "trNIDetail"
        Me.__BuildControl__control102(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control106.
    '''</summary>
    Private Function __BuildControl__control106() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Caption cell of the row kept in trCreditPatientPayment, reading Insured Detailed Print.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Insured Detailed Print" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control107.
    '''</summary>
    Private Function __BuildControl__control107() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Button cell for the insured detailed print, again built from resource text.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Align = "center"
        __ctrl.VAlign = "middle"
        __ctrl.Attributes.Add("style", "cursor: pointer")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(272969, 280, True))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption then button for the insured detailed row.
    ''' </summary>
    Private Sub __BuildControl__control105(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim control106 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control106 = Me.__BuildControl__control106
        __ctrl.Add(control106)
        Dim control107 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control107 = Me.__BuildControl__control107
        __ctrl.Add(control107)
    End Sub

    '''<summary>
    '''Control trCreditPatientPayment.
    '''</summary>
    Private Function __BuildControltrCreditPatientPayment() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' The field name differs from the caption text; page code refers to this row as
        ' trCreditPatientPayment.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.trCreditPatientPayment = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "trCreditPatientPayment"
        Me.__BuildControl__control105(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control109.
    '''</summary>
    Private Function __BuildControl__control109() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Caption cell of the digital bill row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Digital Bill" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control110.
    '''</summary>
    Private Function __BuildControl__control110() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Button cell of the digital bill row, from resource text like the other print buttons.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Align = "center"
        __ctrl.VAlign = "middle"
        __ctrl.Attributes.Add("style", "cursor: pointer")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(273249, 272, True))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption then button for the digital bill row.
    ''' </summary>
    Private Sub __BuildControl__control108(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim control109 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control109 = Me.__BuildControl__control109
        __ctrl.Add(control109)
        Dim control110 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control110 = Me.__BuildControl__control110
        __ctrl.Add(control110)
    End Sub

    '''<summary>
    '''Control trDigitalBill.
    '''</summary>
    Private Function __BuildControltrDigitalBill() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Stores the digital bill row in trDigitalBill so page code can reach it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.trDigitalBill = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "trDigitalBill"
        Me.__BuildControl__control108(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Content template of upPrint: one table holding the four print rows in order. The order is
    ''' summary, non-insured detailed, insured detailed, then digital bill. Each row comes from its
    ''' own builder, which also stores it in a page field. The literals between rows are whitespace,
    ''' except one block read from the string resource.
    ''' </summary>
    Private Sub __BuildControl__control98(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <table style=""width: 100%; margin-top: 10px; height: 100px"">" & vbCrLf & "                        "))
        Dim trSum As Global.System.Web.UI.HtmlControls.HtmlTableRow
        trSum = Me.__BuildControltrSum
        __parser.AddParsedSubObject(trSum)
        ' A block of markup read from the page's string resource. It renders between the summary
        ' row and the non-insured row, so it must stay at this point in the sequence.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(273521, 804, True))
        Dim trNIDetail As Global.System.Web.UI.HtmlControls.HtmlTableRow
        trNIDetail = Me.__BuildControltrNIDetail
        __parser.AddParsedSubObject(trNIDetail)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                         "))
        Dim trCreditPatientPayment As Global.System.Web.UI.HtmlControls.HtmlTableRow
        trCreditPatientPayment = Me.__BuildControltrCreditPatientPayment
        __parser.AddParsedSubObject(trCreditPatientPayment)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                         "))
        Dim trDigitalBill As Global.System.Web.UI.HtmlControls.HtmlTableRow
        trDigitalBill = Me.__BuildControltrDigitalBill
        __parser.AddParsedSubObject(trDigitalBill)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))
    End Sub

    '''<summary>
    '''Control upPrint.
    '''</summary>
    Private Function __BuildControlupPrint() As Global.System.Web.UI.UpdatePanel
        ' Puts the print options in their own UpdatePanel, so a partial postback can redraw them
        ' apart from the bill list.
        Dim __ctrl As Global.System.Web.UI.UpdatePanel
        __ctrl = New Global.System.Web.UI.UpdatePanel
        Me.upPrint = __ctrl
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control98))
        __ctrl.ID = "upPrint"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control113.
    '''</summary>
    Private Function __BuildControl__control113() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Caption cell with the same text as the other non-insured row.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Non Insured Items Detailed Print" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control114.
    '''</summary>
    Private Function __BuildControl__control114() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Here the print button is inline markup instead of resource text. It is a div with id
        ' divToNoninsured holding the print image and the word Print. The image path is relative,
        ' one folder above the page.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Align = "center"
        __ctrl.VAlign = "middle"
        __ctrl.Attributes.Add("style", "cursor: pointer")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div id=""divToNoninsured"" class=""mouse-visible divprint"">" & vbCrLf & "                                    <img src=""../img/print.png"" class=""ButtonImg"" />Print" & vbCrLf & "                                </div>" & vbCrLf & "                            "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the caption cell, then the inline button cell, in the same order as the other print
    ''' rows.
    ''' </summary>
    Private Sub __BuildControl__control112(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim control113 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control113 = Me.__BuildControl__control113
        __ctrl.Add(control113)
        Dim control114 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        control114 = Me.__BuildControl__control114
        __ctrl.Add(control114)
    End Sub

End Class
End Namespace
