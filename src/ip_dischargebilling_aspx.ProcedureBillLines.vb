Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before any property below is set, so the page's StyleSheetTheme
        ' skin supplies defaults and the explicit values assigned afterwards override it.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is unique only within the footer RepeaterItem, which is a naming container.
        ' Server code finds this box through that item's FindControl, and the rendered client id
        ' carries the repeater's prefix.
        __ctrl.ID = "txtFooterAmount"
        ' The raw HTML disabled attribute greys the box out in the browser. Under HTML form rules
        ' a disabled field is not submitted, so on postback the server gets no typed value from
        ' here; any figure shown must be written by server code or client script.
        __ctrl.Attributes("disabled") = "true"
        __ctrl.Attributes("Style") = "text-align: right;"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the co-payment percentage box. It is the only one of the footer's amount, percentage
    ''' and co-payment trio without a disabled attribute, so it is the only one of the three whose
    ''' typed value is posted with the form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtFooterCoPercent"
        __ctrl.Attributes("Style") = "text-align: right;"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the co-payment amount box. Like txtFooterAmount it is disabled in the browser and so
    ''' is not posted, which makes its content display-only from the server's side.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "txtFooterCoPaymnt"
        __ctrl.Attributes("disabled") = "true"
        __ctrl.Attributes("Style") = "text-align: right;"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the footer's scheme checkbox. The footer template places it in the same cell as
    ''' HidFooterScheme, so the two move together if the cells are rearranged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "cbFooterScheme"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the hidden input that shares a cell with cbFooterScheme. Its value is posted back on
    ''' every postback, including a value set by client script, so it can carry browser-side state
    ''' to the server.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control346() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "HidFooterScheme"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the package checkbox. It has a cell of its own and, unlike the scheme checkbox, no
    ''' companion hidden field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control347() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "cbFooterPackage"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the footer's add button. An ImageButton inside a Repeater template bubbles its click
    ''' up to the Repeater as an ItemCommand event carrying CommandName "AddRow", so the ItemCommand
    ''' handler has to compare against this exact string. Because UpdatePanel4 registers
    ''' rptLabBillBottom's ItemCommand as an async trigger, the click makes a partial postback
    ''' instead of reloading the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The relative ImageUrl is resolved against the directory of the page set as
        ' TemplateControl above, so moving the page to another folder changes which image file is
        ' requested.
        __ctrl.ImageUrl = "../Img/OK.png"
        __ctrl.Attributes("Style") = "padding: 2px"
        __ctrl.CommandName = "AddRow"
        ' TabIndex 8 gives the button a positive tab index. Browsers visit positive indexes first
        ' in ascending order, then controls without one, such as the clear button, in document
        ' order.
        __ctrl.TabIndex = CType(8,Short)
        __ctrl.CssClass = "NewButton"
        __ctrl.ID = "imgAdd"
        __ctrl.ToolTip = "Add Item"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the clear button. It travels the same ItemCommand path as imgAdd but carries
    ''' CommandName "ClearItem", so renaming either command string means changing the handler's
    ''' comparison with it. The inline cursor style gives the pointer hand on hover.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control349() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ImageUrl = "../Img/Clear.png"
        __ctrl.Attributes("Style") = "padding: 2px; cursor: pointer;"
        __ctrl.CommandName = "ClearItem"
        __ctrl.CssClass = "NewButton"
        __ctrl.ID = "imgclear"
        __ctrl.ToolTip = "Clear Item"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Footer template for rptLabBillBottom. It receives the footer RepeaterItem as its container
    ''' and appends children through IParserAccessor in render order, alternating literal HTML with
    ''' controls. The result is one table row with id "footer", whose cells hold from left to right:
    ''' an empty cell, a label with two hidden inputs, seven textboxes (the last three being
    ''' txtFooterAmount, txtFooterCoPercent and txtFooterCoPaymnt), the scheme checkbox with its
    ''' hidden input, the package checkbox, and the add and clear buttons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control334(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        ' This literal opens the footer row. The final literal of this method emits the closing
        ' table tag for the whole repeater, so the repeater's earlier output and this footer have
        ' to stay balanced.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <tr id=""footer"">" & vbCrLf & "                                    <td></td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControl__control335
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control336
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control337
        __parser.AddParsedSubObject(__ctrl3)
        ' Each literal closes the previous cell and opens the next. A control added between two
        ' literals renders inside that cell, so moving an AddParsedSubObject call moves the
        ' control to a different column.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControl__control338
        __parser.AddParsedSubObject(__ctrl4)
        ' From this cell onward the textbox cells are right-aligned, matching the right-aligned
        ' text inside the amount boxes.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        Dim __ctrl5 As Global.System.Web.UI.WebControls.TextBox
        __ctrl5 = Me.__BuildControl__control339
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        "))
        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControl__control340
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        Dim __ctrl7 As Global.System.Web.UI.WebControls.TextBox
        __ctrl7 = Me.__BuildControl__control341
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControl__control342
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        Dim __ctrl9 As Global.System.Web.UI.WebControls.TextBox
        __ctrl9 = Me.__BuildControl__control343
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""text-align: right;"">" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox
        __ctrl10 = Me.__BuildControl__control344
        __parser.AddParsedSubObject(__ctrl10)
        ' After the last textbox the cells revert to default alignment for the checkboxes and
        ' buttons.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        "))
        Dim __ctrl11 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl11 = Me.__BuildControl__control345
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl12 = Me.__BuildControl__control346
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        "))
        Dim __ctrl13 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl13 = Me.__BuildControl__control347
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        "))
        Dim __ctrl14 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl14 = Me.__BuildControl__control348
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        "))
        Dim __ctrl15 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl15 = Me.__BuildControl__control349
        __parser.AddParsedSubObject(__ctrl15)
        ' The row and the table close here, so the footer is the last thing the repeater renders,
        ' and anything placed after the repeater falls outside the table.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub
    
    ''' <summary>
    ''' Builds the bill-line repeater. The rptLabBillBottom field is assigned before the templates
    ''' are attached, so page code sees the instance as soon as it exists. The three
    ''' CompiledTemplateBuilder delegates do not run here. The Repeater invokes them when it creates
    ''' its items during data binding: the header once, the item template once per data row and the
    ''' footer once, each with a fresh RepeaterItem container, so every row gets its own control
    ''' instances.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlrptLabBillBottom() As Global.System.Web.UI.WebControls.Repeater
        Dim __ctrl As Global.System.Web.UI.WebControls.Repeater
        __ctrl = New Global.System.Web.UI.WebControls.Repeater
        Me.rptLabBillBottom = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.HeaderTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control306)
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control307)
        __ctrl.FooterTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control334)
        ' This ID is the string the async trigger's ControlID names. Renaming one requires
        ' renaming the other, or the UpdatePanel throws when it resolves its triggers.
        __ctrl.ID = "rptLabBillBottom"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the save button. Visible = False means the control renders no HTML at all, rather
    ''' than a hidden element, so client script cannot find it until server code sets Visible to
    ''' True on a later request. Its class is written straight into Attributes rather than through
    ''' CssClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlbtnLabSave() As Global.System.Web.UI.WebControls.Button
        Dim __ctrl As Global.System.Web.UI.WebControls.Button
        __ctrl = New Global.System.Web.UI.WebControls.Button
        Me.btnLabSave = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "btnLabSave"
        __ctrl.Attributes("class") = "NewButton"
        __ctrl.Text = "Save"
        __ctrl.Attributes("Style") = "width: 100px;"
        __ctrl.Visible = False
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Content template of UpdatePanel4. In order, it lays out a hidden function-key hint div,
    ''' btnBillDiscount, a clearing div, divProcedureBill, a resource-backed block of markup, the
    ''' hidden HidRptLabBottomEdit and the repeater. It ends with a right-aligned options div
    ''' holding btnLabSave, followed by another resource-backed block. Everything added here is
    ''' rendered again whenever the panel refreshes on an async postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control267(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        ' The divBillDiscount hint starts with display:none, so it stays invisible until something
        ' changes that inline style.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div id=""divBillDiscount"" class=""FuctionButtonStyle"" style=""display:none"">" & vbCrLf & "                    <span class=""FKey"">F11</span> 100% Discount" & vbCrLf & "                </div>" & vbCrLf & "                    "))
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputButton
        __ctrl1 = Me.__BuildControlbtnBillDiscount
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div class=""Clear"">" & vbCrLf & "                </div>" & vbCrLf & "                    "))
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControldivProcedureBill
        __parser.AddParsedSubObject(__ctrl2)
        ' CreateResourceBasedLiteralControl inserts markup held in the page's resource data
        ' instead of an inline string. Its numeric arguments are bound to that stored data and
        ' must stay as they are.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(282066, 269, True))
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControlHidRptLabBottomEdit
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.Repeater
        ' The repeater is nested inside the panel's content, so each async refresh of UpdatePanel4
        ' re-renders the repeater's rows and footer too.
        __ctrl4 = Me.__BuildControlrptLabBillBottom
        __parser.AddParsedSubObject(__ctrl4)
        ' DivLabOpt right-aligns the save button. Because btnLabSave starts invisible, this div
        ' holds none of its markup on first render.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    <div class=""Clear"">" & vbCrLf & "                    </div>" & vbCrLf & "                    <div id=""DivLabOpt"" style=""text-align: right;"">" & vbCrLf & "                        "))
        Dim __ctrl5 As Global.System.Web.UI.WebControls.Button
        __ctrl5 = Me.__BuildControlbtnLabSave
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(282335, 363, True))
    End Sub
    
    ''' <summary>
    ''' Async trigger for the repeater's ItemCommand event. It makes the add and clear buttons in
    ''' the footer, and any command controls in the rows, post back asynchronously and refresh
    ''' UpdatePanel4. The UpdatePanel resolves ControlID against the control tree at run time, so it
    ''' must match the repeater's ID exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim __ctrl As Global.System.Web.UI.AsyncPostBackTrigger
        __ctrl = New Global.System.Web.UI.AsyncPostBackTrigger
        __ctrl.ControlID = "rptLabBillBottom"
        __ctrl.EventName = "ItemCommand"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Async trigger for btnBillDiscount's ServerClick, the server-side click event of that HTML
    ''' input button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim __ctrl As Global.System.Web.UI.AsyncPostBackTrigger
        __ctrl = New Global.System.Web.UI.AsyncPostBackTrigger
        __ctrl.ControlID = "btnBillDiscount"
        __ctrl.EventName = "ServerClick"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the trigger collection passed in. The UpdatePanel builder calls it with its own
    ''' Triggers collection, so both triggers belong to UpdatePanel4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control350(ByVal __ctrl As Global.System.Web.UI.UpdatePanelTriggerCollection)
        Dim __ctrl1 As Global.System.Web.UI.AsyncPostBackTrigger
        __ctrl1 = Me.__BuildControl__control351
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.AsyncPostBackTrigger
        __ctrl2 = Me.__BuildControl__control352
        __ctrl.Add(__ctrl2)
    End Sub
    
    ''' <summary>
    ''' Builds UpdatePanel4. It stores the instance in the page field, attaches the content template
    ''' as a delegate that runs when the panel instantiates its content, and then registers the two
    ''' triggers. UpdateMode is not set, so the panel keeps the UpdatePanel default of refreshing on
    ''' every async postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUpdatePanel4() As Global.System.Web.UI.UpdatePanel
        Dim __ctrl As Global.System.Web.UI.UpdatePanel
        __ctrl = New Global.System.Web.UI.UpdatePanel
        Me.UpdatePanel4 = __ctrl
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control267)
        __ctrl.ID = "UpdatePanel4"
        Me.__BuildControl__control350(__ctrl.Triggers)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Builds the tblRefund header as one DataBoundLiteralControl with three static strings and two
    ''' data-bound slots. At render time it emits static 0, slot 0, static 1, slot 1, static 2, so
    ''' the slots land inside the style attributes of the Tax-Cash and Tax-Credit header cells. The
    ''' header has eleven columns, which must match the eleven cells emitted for each item row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control355() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                <table id=""tblRefund"" style=""width: 100%;"" class=""CommonTable"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                    <thead>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <th style=""width: 2%; text-align: left;"">Bill No" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: left;"">Bill Date" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: right;"">Gross Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: right;"">Discount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: right;"">Net Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: right;"">Co-Payment" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")
        __ctrl.SetStaticString(1, "'>Tax-Cash" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")
        __ctrl.SetStaticString(2, "'>Tax-Credit" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: right;"">Patient Payable" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: right;"">Credit Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 2%; text-align: left;"">Billing Outlet" & vbCrLf & "                                            </th>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </thead>" & vbCrLf & "                            ")
        ' The slots stay empty until DataBinding fires __DataBind__control355, which happens only
        ' when the containing repeater is data bound.
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control355)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Computes both tax-column styles from hidTaxenabled. Only the exact value "N" hides the
    ''' columns; "n", an empty string or any other value gives a 2%-wide, right-aligned cell. For
    ''' example, "N" renders both header cells as style='Display:none', while "Y" renders them
    ''' visible. IIf evaluates both branches, which costs nothing here because both branches are
    ''' literals.
    ''' </summary>
    Public Sub __DataBind__control355(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        ' BindingContainer here is the header RepeaterItem. The CType cast throws if this literal
        ' is ever placed outside a Repeater template.
        Container = CType(__ctrl.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"),"Display:none","width:2%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        ' Both slots use the same expression, so the two tax columns are shown or hidden together.
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf((hidTaxenabled.Value = "N"),"Display:none","width:2%;text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Header template: it adds only the single literal built above, so the entire header is one
    ''' control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control354(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control355
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    ''' <summary>
    ''' Opens an item row and its first cell. The DataBoundLiteralControl(2,1) emits static 0, then
    ''' slot 0 holding RF_NO, then static 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control357)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Reads RF_NO from the current row's data item through a late-bound string indexer, so
    ''' DataItem must support one, such as a DataRowView. Convert.ToString turns DBNull into an
    ''' empty string, so a null value shows as an empty cell. A column name absent from the data
    ''' source fails at run time.
    ''' </summary>
    Public Sub __DataBind__control357(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' CurrentCulture formats numeric and date values by the request thread's culture. For
        ' example, 1234.5 renders as "1234,5" under a culture whose decimal separator is a comma.
        __ctrl.SetDataBoundString(0, System.Convert.ToString( Container.DataItem("RF_NO") , System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Hidden input carrying the row's RFC_SLNO so a postback can tell rows apart. Each
    ''' RepeaterItem is a naming container, so every row's copy gets a distinct client name while
    ''' keeping the ID hidrfcslno for FindControl.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidrfcslno"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control358)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The value is assigned only during data binding. On postbacks without a rebind it is restored
    ''' from the posted form, so it reflects the data source as of the last bind.
    ''' </summary>
    Public Sub __DataBinding__control358(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString( Container.DataItem("RFC_SLNO") , System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Hidden copy of RF_NO, the same column the row's first visible cell shows, kept as a form
    ''' field so the server can read it back for each row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidrfno"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control359)
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control359(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' DBNull binds as an empty string here as well, so an empty posted value may mean the
        ' column was null.
        __ctrl.Value = System.Convert.ToString( Container.DataItem("RF_NO") , System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Hidden per-row CN_CODE, bound and posted back the same way as hidrfcslno.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidcncode"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control360)
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control360(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString( Container.DataItem("CN_CODE") , System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Hidden per-row OU_CODE. Together with the other hidden inputs bound from the same data item,
    ''' it is one of the row values posted back to the server.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidoucode"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control361)
        Return __ctrl
    End Function
    
    Public Sub __DataBinding__control361(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString( Container.DataItem("OU_CODE") , System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    ''' <summary>
    ''' Emits the rest of each item row: 13 static strings and 12 data-bound slots, interleaved as
    ''' static 0, slot 0, and so on up to slot 11, then static 12. Slots 0 to 4 fill five
    ''' right-aligned cells. Slots 5 and 7 are style attributes, with 6 and 8 as their contents.
    ''' Slots 9 to 11 fill three more right-aligned cells. That makes ten cells, which with the
    ''' first cell gives eleven, one per header column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Slots 5 and 7 sit under Tax-Cash and Tax-Credit, so whenever the header hides those
        ' columns their styles must hide these cells too, or the later columns shift left.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(13,12)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(3, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(4, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        ' The single quote opens a style attribute whose value is the next slot, and the quote at
        ' the start of the following static string closes it. A bound value that contains a single
        ' quote would break the markup.
        __ctrl.SetStaticString(5, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
        __ctrl.SetStaticString(6, "'>" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(7, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
        __ctrl.SetStaticString(8, "'>" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(9, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(10, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(11, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            ")
        ' Closes the last cell and the row. __DataBind__control362 fills the twelve slots as each
        ' item binds, in the slot order described above.
        __ctrl.SetStaticString(12, vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control362)
        Return __ctrl
    End Function
    
End Class
End Namespace
