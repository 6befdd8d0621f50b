Option Explicit On


Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    '''<summary>
    '''__DataBind__control378 builder method.
    '''</summary>
    Public Sub __DataBind__control378(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs during data binding for one row of rptAllocation and fills the value slots of that
        ' row's literal markup from the row's data item. The sender is always the literal control
        ' that raised DataBinding, so one handler serves every repeater item.
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' The cast to RepeaterItem holds only while the literal lives inside a repeater template,
        ' as it does through the item template built below. Placed anywhere else, the cast throws
        ' InvalidCastException at bind time.
        Container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' Container.DataItem("Dp_No") is a late-bound default-property call, so the bound item
        ' must have a string indexer, such as a DataRowView. A column name it lacks fails only at
        ' run time, when the row binds. Slot indexes 0 to 6 must match the order in which the
        ' values appear in the row markup.
        target.SetDataBoundString(0, Convert.ToString(Container.DataItem("Dp_No"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Dpd_Date goes through Convert.ToString with the current culture, so the date text
        ' follows the server's culture settings. No explicit format is applied here.
        target.SetDataBoundString(1, Convert.ToString(Container.DataItem("Dpd_Date"), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(Container.DataItem("Type"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Each slot is set from exactly one column. Renaming a column in the data source means
        ' changing the matching string here.
        target.SetDataBoundString(3, Convert.ToString(Container.DataItem("Cuc_Name"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' hiddecimalcount is re-read and parsed with CDbl for every row and every amount column. A
        ' non-numeric or empty value throws InvalidCastException and stops the bind. Only a value
        ' of exactly 3 gives three decimals; any other number (2, 0, 4) gives two. For example,
        ' Alloc_Amt 1234.5 renders as "1234.500" when the value is "3" and as "1234.50" otherwise.
        target.SetDataBoundString(4, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("Alloc_Amt")), String.Format("{0:f2}", Container.DataItem("Alloc_Amt"))), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' IIf evaluates both String.Format calls before choosing one, so both formats always run.
        ' A DBNull amount formats to an empty string rather than throwing. The decimal separator
        ' follows the current culture.
        target.SetDataBoundString(5, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("Discount")), String.Format("{0:f2}", Container.DataItem("Discount"))), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Settled_Amt uses the same decimal rule as the other two amounts, so all three columns of
        ' a row always show the same precision.
        target.SetDataBoundString(6, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("Settled_Amt")), String.Format("{0:f2}", Container.DataItem("Settled_Amt"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control377 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control377(ByVal __ctrl As System.Web.UI.Control)
        ' Template callback for rptAllocation items. It runs once per bound item, so each item
        ' gets a fresh literal built by __BuildControl__control378.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' Calling the builder here, rather than reusing one instance, matters because each
        ' repeater item must own its own literal with its own bound strings.
        __parser.AddParsedSubObject(Me.__BuildControl__control378)
    End Sub

    '''<summary>
    '''__BuildControl__control379 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control379(ByVal __ctrl As System.Web.UI.Control)
        ' Footer template callback for rptAllocation. It runs once per binding, after all items.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' Emits only the closing table tag, so the header and item markup must leave a table open
        ' for it. Changing either template means keeping the tags balanced across all three.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
    End Sub

    '''<summary>
    '''__BuildControlrptAllocation builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrptAllocation() As System.Web.UI.WebControls.Repeater
        ' Creates the allocation repeater, stores it in the page field and wires its three
        ' templates.
        Dim ctrl As Global.System.Web.UI.WebControls.Repeater

        ctrl = New Global.System.Web.UI.WebControls.Repeater

        ' The field is assigned before the templates are set, so page code can reach the repeater
        ' through rptAllocation as soon as the control tree is built.
        Me.rptAllocation = ctrl

        ' TemplateControl points to the page so that skin, resource and template lookups resolve
        ' against this page.
        ctrl.TemplateControl = Me

        ' The templates are CompiledTemplateBuilder delegates. They are not run here but when the
        ' repeater instantiates its items during data binding. With no data bound, the repeater
        ' creates no items.
        ctrl.HeaderTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control376)

        ' The item template runs once per data row, and each run calls __BuildControl__control377,
        ' whose literal is then filled by __DataBind__control378.
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control377)

        ctrl.FooterTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control379)

        ctrl.ID = "rptAllocation"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control375 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control375(ByVal __ctrl As System.Web.UI.Control)
        ' Content template of UpdatePanel9. It wraps the allocation repeater in whitespace
        ' literals.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                    "))
        Dim ctrl As Global.System.Web.UI.WebControls.Repeater
        ' Placing the repeater inside UpdatePanel9 lets an asynchronous postback re-render the
        ' allocation rows without re-rendering the rest of the page.
        ctrl = Me.__BuildControlrptAllocation
        __parser.AddParsedSubObject(ctrl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                "))
    End Sub

    '''<summary>
    '''__BuildControlUpdatePanel9 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUpdatePanel9() As System.Web.UI.UpdatePanel
        ' Builds UpdatePanel9 and stores it in the page field.
        Dim ctrl As Global.System.Web.UI.UpdatePanel

        ctrl = New Global.System.Web.UI.UpdatePanel

        Me.UpdatePanel9 = ctrl

        ' The content template is a delegate, so the repeater is created only when the panel
        ' instantiates its content, not at this line.
        ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control375)

        ctrl.ID = "UpdatePanel9"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEmpcode builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEmpcode() As System.Web.UI.WebControls.TextBox
        ' Builds the employee code search box.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEmpcode = ctrl

        ctrl.TemplateControl = Me

        ' The skin is applied before the explicit properties below, so the ID, style, MaxLength
        ' and handler set afterwards override any values the theme's skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEmpcode"
        ' Using Attributes("Style") writes the string straight into the rendered style attribute
        ' instead of going through the Style collection.
        ctrl.Attributes("Style") = "margin-left: 0%; width: 7%"
        ctrl.Text = ""
        ' MaxLength of 10 is rendered as an HTML attribute, so only the browser enforces it. The
        ' posted Text is not trimmed or checked on the server by this setting.
        ctrl.MaxLength = 10
        ' The keypress handler returns the result of the ValidAlphabet client function. A false
        ' return cancels the keystroke, so the filtering happens only in the browser.
        ctrl.Attributes("onkeypress") = "return ValidAlphabet(event)"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEmpname builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEmpname() As System.Web.UI.WebControls.TextBox
        ' Builds the employee name search box, with the same skin-then-properties order as
        ' txtEmpcode.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEmpname = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEmpname"
        ctrl.Attributes("Style") = "margin-left: 0%; width: 40%"
        ctrl.Text = ""
        ' Name input is limited to 60 characters by the browser only.
        ctrl.MaxLength = 60

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control382 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control382() As System.Web.UI.WebControls.ListItem
        ' First option of ddlSearchType. Value "A" is what the server reads from SelectedValue for
        ' "Anywhere".
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Anywhere"
        ctrl.Value = "A"
        ' Selected is set on this item only, so "Anywhere" is the default match mode when the page
        ' first renders.
        ctrl.Selected = True

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control383 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control383() As System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' The display text and the single-letter value are separate: the server compares against
        ' "E", "X" or "S", not against the label.
        ctrl.Text = "End"
        ctrl.Value = "E"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control384 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control384() As System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Exact"
        ctrl.Value = "X"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control385 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control385() As System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Start"
        ctrl.Value = "S"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control381 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control381(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        ' Fills the search-type list in a fixed order: Anywhere, End, Exact, Start. The add order
        ' is the order the options render in.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control382

        ' Each ListItem is created fresh per call, so the item collection never shares instances
        ' between page requests.
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control383

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control384

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control385

        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''__BuildControlddlSearchType builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlSearchType() As System.Web.UI.WebControls.DropDownList
        ' Builds the match-mode drop-down used next to the employee code and name boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.DropDownList

        ctrl = New Global.System.Web.UI.WebControls.DropDownList

        Me.ddlSearchType = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlSearchType"
        ctrl.Attributes("Style") = "margin-left: 0%; width: 10%"
        ' Items are added after the skin and attributes are applied. The list therefore always
        ' starts with the four fixed options, with "Anywhere" selected.
        Me.__BuildControl__control381(ctrl.Items)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlbtnShowEmployee builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnShowEmployee() As System.Web.UI.HtmlControls.HtmlInputButton
        ' Builds the Show button for the employee search.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnShowEmployee = ctrl

        ctrl.TemplateControl = Me

        ' type=button renders a plain button, so clicking it does not submit the form by itself.
        ' Any search it triggers must come from client script, since no server click handler is
        ' wired here.
        ctrl.Attributes("type") = "button"
        ctrl.Attributes("class") = "NewButton search"
        ctrl.Attributes("style") = "margin: 1%; width: 9%;"
        ctrl.ID = "btnShowEmployee"
        ' Value is the button caption, "Show".
        ctrl.Value = "Show"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control380 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control380(ByVal __ctrl As System.Web.UI.Control)
        ' Content template of UpdatepanelMaster1. It lays out, in order, a static markup block,
        ' the code box, the name label and box, the search-with label and list, the Show button,
        ' and a closing static block.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' CreateResourceBasedLiteralControl adds static markup held in the page's compiled
        ' resource. Its text is not written in this code, so layout around the code box must be
        ' changed in that markup.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(284389, 336, True))
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = Me.__BuildControltxtEmpcode
        __parser.AddParsedSubObject(ctrl)
        ' The inline literals carry the labels between controls. Their position in the
        ' AddParsedSubObject sequence fixes where each label renders.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                            <label style=""margin-left: 2%;"">" & vbCrLf & "                                Employee Name</label>" & vbCrLf & "                            "))
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        ctrl1 = Me.__BuildControltxtEmpname
        __parser.AddParsedSubObject(ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                            <label style=""margin-left: 2%; text-align: right"">" & vbCrLf & "                                Search With</label>" & vbCrLf & "                            "))
        Dim ctrl2 As Global.System.Web.UI.WebControls.DropDownList
        ctrl2 = Me.__BuildControlddlSearchType
        __parser.AddParsedSubObject(ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                            "))
        Dim ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputButton
        ctrl3 = Me.__BuildControlbtnShowEmployee
        __parser.AddParsedSubObject(ctrl3)
        ' A closing static block from the page resource follows the button. It must close whatever
        ' the opening block at the start of this template opened.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(284725, 410, True))
    End Sub

    '''<summary>
    '''__BuildControlUpdatepanelMaster1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUpdatepanelMaster1() As System.Web.UI.UpdatePanel
        ' Builds UpdatepanelMaster1 around the employee search controls, so that they can
        ' re-render on an asynchronous postback.
        Dim ctrl As Global.System.Web.UI.UpdatePanel

        ctrl = New Global.System.Web.UI.UpdatePanel

        Me.UpdatepanelMaster1 = ctrl

        ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control380)

        ctrl.ID = "UpdatepanelMaster1"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControllblEDTitle builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllblEDTitle() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' HtmlGenericControl("label") renders a label element with server-side access through
        ' lblEDTitle.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        Me.lblEDTitle = ctrl

        ctrl.ID = "lblEDTitle"
        ctrl.Attributes("title") = "Employee Dependant Details"

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ' The visible caption is added as a child literal, separately from the title attribute set
        ' above. Changing one does not change the other.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Employee Dependant Details"))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControldivEDTitle builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivEDTitle() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the title bar of the dependant details box, which holds lblEDTitle between
        ' whitespace literals.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divEDTitle = ctrl

        ctrl.ID = "divEDTitle"
        ctrl.Attributes("class") = "TitleDisplay"
        ' Absolute positioning at top 0 places the title bar at the top edge of its positioned
        ' parent, divEmpDepMain.
        ctrl.Attributes("style") = "position: absolute; width: 96%; top: 0px;"
        ctrl.Attributes("title") = "Room Rent Details"

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & "                                "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl1 = Me.__BuildControllblEDTitle
        __parser.AddParsedSubObject(ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & "                                "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control388 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control388() As System.Web.UI.HtmlControls.HtmlTableCell
        ' First cell of the relation row, holding the static caption "Relation".
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes("style") = "width:20%;text-align:left"

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Relation" & vbCrLf & vbTab & vbTab & vbTab & "                                "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDRelation builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDRelation() As System.Web.UI.WebControls.TextBox
        ' Builds the read-only relation box. The skin is applied first, then the explicit style
        ' and the disabled state.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDRelation = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDRelation"
        ctrl.Attributes("Style") = "width: 85%;"
        ' A disabled input is rendered with the disabled attribute, and browsers do not post
        ' disabled fields back. Its text therefore comes only from server-side assignment and view
        ' state, never from the user.
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control389 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control389() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Second cell of the relation row, wrapping txtEDRelation at half the row width.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes("style") = "width:50%;text-align:left"

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                "))
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        ctrl1 = Me.__BuildControltxtEDRelation
        __parser.AddParsedSubObject(ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & vbTab & "                                "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control390 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Third cell, holding whitespace only.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & vbTab & "                                "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control391 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Fourth cell, left-aligned and holding whitespace only.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes("style") = "text-align:left"

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbTab & vbTab & vbTab & vbTab & "                               " & vbCrLf & vbTab & vbTab & vbTab & "                                "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control387 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control387(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Adds the four relation-row cells in column order. Reordering these calls reorders the
        ' rendered columns.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control388

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control389

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control390

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control391

        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControltrEDRelation builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltrEDRelation() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Builds the relation row as a server HtmlTableRow, so page code can reach the whole row
        ' through trEDRelation instead of through individual cells.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.trEDRelation = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "trEDRelation"

        ' Cells are added after the ID is set, through the row's own cell collection.
        Me.__BuildControl__control387(ctrl.Cells)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDStaff builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDStaff() As System.Web.UI.WebControls.TextBox
        ' Builds the read-only staff field of the dependant details. Like the other ED boxes, it
        ' is disabled and filled only from the server.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDStaff = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDStaff"
        ctrl.Attributes("Style") = "width: 85%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDAge builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDAge() As System.Web.UI.WebControls.TextBox
        ' Read-only age field, narrower (75%) than the text fields.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDAge = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDAge"
        ctrl.Attributes("Style") = "width:75%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDName builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDName() As System.Web.UI.WebControls.TextBox
        ' Read-only dependant name field.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDName = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDName"
        ctrl.Attributes("Style") = "width: 85%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDDoj builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDDoj() As System.Web.UI.WebControls.TextBox
        ' Read-only date-of-joining field. No date format is applied here, so the text shows
        ' exactly as the server sets it.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDDoj = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDDoj"
        ctrl.Attributes("Style") = "width: 75%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDCompany builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDCompany() As System.Web.UI.WebControls.TextBox
        ' Read-only company field. The 92.5% width suits the wider cell supplied by the
        ' surrounding static markup.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDCompany = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDCompany"
        ctrl.Attributes("Style") = "width: 92.5%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDDesignation builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDDesignation() As System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDDesignation = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDDesignation"
        ctrl.Attributes("Style") = "width: 92.5%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControltxtEDDepartment builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtEDDepartment() As System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtEDDepartment = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtEDDepartment"
        ctrl.Attributes("Style") = "width: 92.5%;"
        ctrl.Enabled = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control386 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control386(ByVal __ctrl As System.Web.UI.Control)
        ' Content template of Updatepanel11. It builds a single table for the dependant details:
        ' the relation row first, then the remaining rows as static markup with the disabled text
        ' boxes inserted between the pieces.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' Opens the details table. The closing tags are emitted by the last literal in this
        ' method, so every piece in between must keep the row and cell tags balanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & vbCrLf & vbTab & "                                <table width=""100%"" style=""height: 100%;padding:10px"">" & vbCrLf & vbTab & vbTab & "                                "))
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = Me.__BuildControltrEDRelation
        __parser.AddParsedSubObject(ctrl)
        ' Static markup from the page resource that closes the relation row and opens the cell
        ' holding txtEDStaff. Its exact text is not in this code.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(285135, 281, True))
        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        ctrl1 = Me.__BuildControltxtEDStaff
        __parser.AddParsedSubObject(ctrl1)
        ' Inline markup closes the staff cell and adds the Age caption cell and the opening of the
        ' age cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & vbTab & "                                </td>" & vbCrLf & vbTab & vbTab & vbTab & "                                <td>Age" & vbCrLf & vbTab & vbTab & vbTab & "                                </td>" & vbCrLf & vbTab & vbTab & vbTab & "                                <td style=""text-align:left"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                "))
        Dim ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ctrl2 = Me.__BuildControltxtEDAge
        __parser.AddParsedSubObject(ctrl2)
        ' Resource-based markup sits between the age box and the name box. Both its text and its
        ' row breaks live in the page resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(285416, 348, True))
        Dim ctrl3 As Global.System.Web.UI.WebControls.TextBox
        ctrl3 = Me.__BuildControltxtEDName
        __parser.AddParsedSubObject(ctrl3)
        ' Closes the name cell and adds the DOJ caption cell before the date box.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & vbTab & "                                </td>" & vbCrLf & vbTab & vbTab & vbTab & "                                <td>DOJ" & vbCrLf & vbTab & vbTab & vbTab & "                                </td>" & vbCrLf & vbTab & vbTab & vbTab & "                                <td style=""text-align:left"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "                                "))
        Dim ctrl4 As Global.System.Web.UI.WebControls.TextBox
        ctrl4 = Me.__BuildControltxtEDDoj
        __parser.AddParsedSubObject(ctrl4)
        ' Resource-based markup follows, leading into the company box.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(285764, 363, True))
        Dim ctrl5 As Global.System.Web.UI.WebControls.TextBox
        ctrl5 = Me.__BuildControltxtEDCompany
        __parser.AddParsedSubObject(ctrl5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(286127, 369, True))
        Dim ctrl6 As Global.System.Web.UI.WebControls.TextBox
        ctrl6 = Me.__BuildControltxtEDDesignation
        __parser.AddParsedSubObject(ctrl6)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(286496, 366, True))
        Dim ctrl7 As Global.System.Web.UI.WebControls.TextBox
        ctrl7 = Me.__BuildControltxtEDDepartment
        __parser.AddParsedSubObject(ctrl7)
        ' Closes the department cell, the last row and the table opened at the top of this
        ' template.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & vbTab & vbTab & vbTab & "                                </td>" & vbCrLf & vbTab & vbTab & "                                </tr>                                        " & vbCrLf & vbTab & "                                </table>" & vbCrLf & "                                    "))
    End Sub

    '''<summary>
    '''__BuildControlUpdatepanel11 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUpdatepanel11() As System.Web.UI.UpdatePanel
        ' Builds Updatepanel11 so that the dependant fields can be refreshed by an asynchronous
        ' postback without re-rendering the surrounding box.
        Dim ctrl As Global.System.Web.UI.UpdatePanel

        ctrl = New Global.System.Web.UI.UpdatePanel

        Me.Updatepanel11 = ctrl

        ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control386)

        ctrl.ID = "Updatepanel11"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControldivEmpDepMain builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivEmpDepMain() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the floating dependant details box: a positioned div holding the title bar and
        ' Updatepanel11.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divEmpDepMain = ctrl

        ctrl.ID = "divEmpDepMain"
        ctrl.Attributes("title") = "Employee Dependant Details"
        ' display:none hides the box on first render, so it only appears when its style is changed
        ' on the client or from server code. The title bar's absolute top 0 relies on this div
        ' being positioned.
        ctrl.Attributes("style") = "position: absolute;box-shadow: 4px 4px 7px 2px grey;top:120px; width: 40%;height:165px; right:21px; background-color: white; padding-top: 42px; border: solid 2px; border-color: #d5d3d3;display :none; "

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl1 = Me.__BuildControldivEDTitle
        ' The title bar is added before the update panel, so it renders above the detail fields.
        __parser.AddParsedSubObject(ctrl1)
        ' Static markup from the page resource sits between the title bar and the detail fields.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(286862, 464, True))
        Dim ctrl2 As Global.System.Web.UI.UpdatePanel
        ' The update panel sits inside the div, so an asynchronous refresh replaces only the
        ' detail fields. The div and its current display style stay as they are in the browser.
        ctrl2 = Me.__BuildControlUpdatepanel11
        __parser.AddParsedSubObject(ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                "))

        Return ctrl
    End Function

End Class
End Namespace
