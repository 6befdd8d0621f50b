Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the server controls for one row of a Repeater's item template, plus several footer
    ''' controls, for a table of billing line items. Each builder method creates a control, attaches
    ''' it to this page, gives it a fixed ID and, where the row shows data, hooks a DataBinding
    ''' handler. When the Repeater binds a row, each handler casts the control's BindingContainer to
    ''' the RepeaterItem and copies one column of that row's DataItem into the control.
    ''' __BuildControl__control307 calls the row builders in a fixed order and inserts literal
    ''' markup between them, so the HTML table cells and the controls interleave correctly. The
    ''' footer builders attach no binding handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control319() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidScheme"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control319
        Return ctrl
    End Function

    ''' <summary>
    ''' Runs once per Repeater item during DataBind and puts the row's scheme value into the hidden
    ''' field, so the browser and postback code can read it without showing it.
    ''' </summary>
    Public Sub __DataBinding__control319(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        ' BindingContainer is the RepeaterItem only because this control sits directly in an item
        ' template; used inside any other container, this cast would throw an
        ' InvalidCastException.
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' Convert.ToString with an object argument returns an empty string for Nothing or
        ' DBNull.Value, so a null column leaves the hidden value empty rather than failing;
        ' CurrentCulture controls the format of any number or date in the column.
        target.Value = System.Convert.ToString(Container.DataItem("rpc_scheme"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control320() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidoucode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control320
        Return ctrl
    End Function

    ''' <summary>
    ''' Follows the same binding pattern as the scheme field but reads the ou_code column, so each
    ''' row posts back its own value under the ID hidoucode.
    ''' </summary>
    Public Sub __DataBinding__control320(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("ou_code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control321() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidcncode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control321
        Return ctrl
    End Function

    ''' <summary>
    ''' Copies the cn_code column into the hidCnCode hidden field for the current row.
    ''' </summary>
    Public Sub __DataBinding__control321(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("cn_code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control322() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ' Applying the page's stylesheet skin before setting the ID and handler lets any property
        ' assigned afterwards override the skin value.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotDesc"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control322
        Return ctrl
    End Function

    ''' <summary>
    ''' Shows the pdc_desc column as the visible description text of the row.
    ''' </summary>
    Public Sub __DataBinding__control322(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("pdc_desc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control323() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotQty"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control323
        Return ctrl
    End Function

    ''' <summary>
    ''' Shows pdn_qty as plain text; the number format follows the server's current culture, not a
    ''' fixed pattern.
    ''' </summary>
    Public Sub __DataBinding__control323(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("pdn_qty"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control324() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotRate"
        ' The class attribute is written straight to the rendered span through IAttributeAccessor;
        ' client script or CSS that looks for FootRate depends on this exact name.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FootRate")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control324
        Return ctrl
    End Function

    ''' <summary>
    ''' Copies pdn_rate into the label; the text is culture-formatted, so a decimal rate such as
    ''' 12.5 may render as "12,5" under a culture that uses a decimal comma.
    ''' </summary>
    Public Sub __DataBinding__control324(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("pdn_rate"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control325() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotDisPer"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FootDisper")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control325
        Return ctrl
    End Function

    ''' <summary>
    ''' Reads the column with upper-case name BMN_DISPER; how the DataItem's indexer treats letter
    ''' case decides whether this matches the source column.
    ''' </summary>
    Public Sub __DataBinding__control325(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("BMN_DISPER"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control326() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotDisAmnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FootDisAmnt")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control326
        Return ctrl
    End Function

    ''' <summary>
    ''' Shows the discount amount of the row; together with the percentage label it makes up the
    ''' row's discount columns.
    ''' </summary>
    Public Sub __DataBinding__control326(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("bmn_disamt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control327() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotNetAmnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FootNetAmnt")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control327
        Return ctrl
    End Function

    ''' <summary>
    ''' Shows BMN_NETAMT, the row's net amount, in a right-aligned cell with class FootNetAmnt.
    ''' </summary>
    Public Sub __DataBinding__control327(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("BMN_NETAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control328() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotCoPayPer"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FootCoPayPer")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control328
        Return ctrl
    End Function

    ''' <summary>
    ''' Shows the co-payment percentage column RPN_COPAYMENTPER for the row.
    ''' </summary>
    Public Sub __DataBinding__control328(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("RPN_COPAYMENTPER"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control329() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lbBotCoPay"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FootCopay")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control329
        Return ctrl
    End Function

    ''' <summary>
    ''' Shows the co-payment amount RPN_COPAYMENT, in the cell placed after the percentage label.
    ''' </summary>
    Public Sub __DataBinding__control329(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("RPN_COPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The insured check box is derived from the same rpc_scheme column that hidScheme carries, so
    ''' the visible box and the hidden value come from one source.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control330() As CheckBox
        Dim ctrl As New CheckBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "cbInsured"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control330
        Return ctrl
    End Function

    Public Sub __DataBinding__control330(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As CheckBox = CType(sender, CheckBox)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' IIf yields the string "false" or "true" and CBool parses it: scheme "N" gives "false",
        ' so the box is unchecked, and any other value such as "Y" gives "true", so it is checked.
        ' IIf evaluates both branches, which is harmless here because both are constants.
        target.Checked = CBool(IIf(Container.DataItem("rpc_scheme") = "N", "false", "true"))
    End Sub

    ''' <summary>
    ''' The package check box gets no DataBinding handler, so binding a row does not set its Checked
    ''' state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control331() As CheckBox
        Dim ctrl As New CheckBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "cbPackage"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the edit button for a row; clicking it posts back and the Repeater raises ItemCommand
    ''' with CommandName "EditItem".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control332() As ImageButton
        Dim ctrl As New ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "../Img/Edit.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 2px; cursor: pointer; margin-top: 0px;")
        ' The command name is the only thing that tells the edit and delete buttons apart, because
        ' both carry the same row key as CommandArgument.
        ctrl.CommandName = "EditItem"
        ctrl.CssClass = "NewButton"
        ctrl.ID = "imgEdit"
        ctrl.ToolTip = "EditItem"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control332
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets the row key Slno as the command argument, so an ItemCommand handler can tell which line
    ''' item was clicked.
    ''' </summary>
    Public Sub __DataBinding__control332(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As ImageButton = CType(sender, ImageButton)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.CommandArgument = System.Convert.ToString(Container.DataItem("Slno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the delete button; it differs from the edit button only in image, CommandName
    ''' "DeleteItem" and tooltip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control333() As ImageButton
        Dim ctrl As New ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "../Img/Clear.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 2px; cursor: pointer; margin-top: 0px;")
        ctrl.CommandName = "DeleteItem"
        ctrl.CssClass = "NewButton"
        ctrl.ID = "imgDelete"
        ctrl.ToolTip = "Delete Item"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control333
        Return ctrl
    End Function

    ''' <summary>
    ''' Uses the same Slno key as the edit button, so a handler must check CommandName before acting
    ''' on the argument.
    ''' </summary>
    Public Sub __DataBinding__control333(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As ImageButton = CType(sender, ImageButton)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.CommandArgument = System.Convert.ToString(Container.DataItem("Slno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Fills the parent control with one item row. The order of AddParsedSubObject calls fixes both
    ''' the rendered HTML order and the child index of each control in the item, so moving a call
    ''' shifts controls into other table cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control307(ByVal parent As Control)
        ' The row opens with a data-bound literal, followed by thirteen hidden fields. These
        ' fields carry row data on each postback without showing it.
        Dim literal As DataBoundLiteralControl = __BuildControl__control308()
        ' Casting to IParserAccessor adds children the same way the page parser does, so markup
        ' literals and server controls stay in document order.
        Dim parser As IParserAccessor = parent
        parser.AddParsedSubObject(literal)
        Dim hidden1 As HtmlInputHidden = __BuildControl__control309()
        parser.AddParsedSubObject(hidden1)
        ' Whitespace-only literals between the hidden fields reproduce the template's line breaks
        ' and indentation; they do not change behaviour, but each is a separate child control.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden2 As HtmlInputHidden = __BuildControl__control310()
        parser.AddParsedSubObject(hidden2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden3 As HtmlInputHidden = __BuildControl__control311()
        parser.AddParsedSubObject(hidden3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden4 As HtmlInputHidden = __BuildControl__control312()
        parser.AddParsedSubObject(hidden4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden5 As HtmlInputHidden = __BuildControl__control313()
        parser.AddParsedSubObject(hidden5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden6 As HtmlInputHidden = __BuildControl__control314()
        parser.AddParsedSubObject(hidden6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden7 As HtmlInputHidden = __BuildControl__control315()
        parser.AddParsedSubObject(hidden7)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden8 As HtmlInputHidden = __BuildControl__control316()
        parser.AddParsedSubObject(hidden8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden9 As HtmlInputHidden = __BuildControl__control317()
        parser.AddParsedSubObject(hidden9)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidden10 As HtmlInputHidden = __BuildControl__control318()
        parser.AddParsedSubObject(hidden10)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        ' The last three hidden fields carry scheme, ou_code and cn_code, which come from the
        ' binding handlers above.
        Dim hidScheme As HtmlInputHidden = __BuildControl__control319()
        parser.AddParsedSubObject(hidScheme)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidOuCode As HtmlInputHidden = __BuildControl__control320()
        parser.AddParsedSubObject(hidOuCode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim hidCnCode As HtmlInputHidden = __BuildControl__control321()
        parser.AddParsedSubObject(hidCnCode)
        ' This literal closes the cell that holds the hidden fields and opens a 20%-wide cell for
        ' the description label; the column widths of each later cell come from literals like this
        ' one.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""20%"">" & vbCrLf & "                                            "))
        Dim lbDesc As Label = __BuildControl__control322()
        parser.AddParsedSubObject(lbDesc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""5%"">" & vbCrLf & "                                            "))
        Dim lbQty As Label = __BuildControl__control323()
        parser.AddParsedSubObject(lbQty)
        ' From the rate cell onward the literals add text-align: right, so the numeric columns
        ' (rate, discounts, net amount, co-payment) line up on their right edges.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""8%"" style=""text-align: right;"">" & vbCrLf & "                                            "))
        Dim lbRate As Label = __BuildControl__control324()
        parser.AddParsedSubObject(lbRate)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""3%"" style=""text-align: right;"">" & vbCrLf & "                                            "))
        Dim lbDisPer As Label = __BuildControl__control325()
        parser.AddParsedSubObject(lbDisPer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""10%"" style=""text-align: right;"">" & vbCrLf & "                                            "))
        Dim lbDisAmnt As Label = __BuildControl__control326()
        parser.AddParsedSubObject(lbDisAmnt)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""10%"" style=""text-align: right;"">" & vbCrLf & "                                            "))
        Dim lbNetAmnt As Label = __BuildControl__control327()
        parser.AddParsedSubObject(lbNetAmnt)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""5%"" style=""text-align: right;"">" & vbCrLf & "                                            "))
        Dim lbCoPayPer As Label = __BuildControl__control328()
        parser.AddParsedSubObject(lbCoPayPer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""10%"" style=""text-align: right;"">" & vbCrLf & "                                            "))
        Dim lbCoPay As Label = __BuildControl__control329()
        parser.AddParsedSubObject(lbCoPay)
        ' The last four cells are each 2% wide and hold the insured box, the package box, the edit
        ' button and the delete button, in that order.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""2%"">" & vbCrLf & "                                            "))
        Dim chkInsured As CheckBox = __BuildControl__control330()
        parser.AddParsedSubObject(chkInsured)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""2%"">" & vbCrLf & "                                            "))
        Dim chkPackage As CheckBox = __BuildControl__control331()
        parser.AddParsedSubObject(chkPackage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""2%"">" & vbCrLf & "                                            "))
        Dim btnEdit As ImageButton = __BuildControl__control332()
        parser.AddParsedSubObject(btnEdit)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td width=""2%"">" & vbCrLf & "                                            "))
        Dim btnDelete As ImageButton = __BuildControl__control333()
        parser.AddParsedSubObject(btnDelete)
        ' The final literal closes the last cell and the table row, ending the markup of one
        ' Repeater item.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Builds a footer description label with no binding handler; its Text is fixed at build time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control335() As Label
        Dim ctrl As New Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "lblFooterDesc"
        ctrl.Text = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' A footer hidden field with no binding handler, so it starts with no value and is set only by
    ''' code outside these builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control336() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootSlNo"
        Return ctrl
    End Function

    ''' <summary>
    ''' Like hidFootSlNo, this hidden field gets no value when the footer is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control337() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootBmcSlno"
        Return ctrl
    End Function

    ''' <summary>
    ''' A footer quantity text box that is rendered with the disabled attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control338() As TextBox
        Dim ctrl As New TextBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtFooterQty"
        ' Browsers do not submit disabled inputs, so on postback the server gets no new value for
        ' this box from the form.
        CType(ctrl, IAttributeAccessor).SetAttribute("disabled", "true")
        Return ctrl
    End Function

    ''' <summary>
    ''' The footer rate box is right-aligned and disabled, so a user cannot edit it and the browser
    ''' does not post its value back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control339() As TextBox
        Dim ctrl As New TextBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtFooterRate"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("disabled", "true")
        Return ctrl
    End Function

    ''' <summary>
    ''' Of the footer text boxes built here, only the discount box has no disabled attribute, so it
    ''' is the one a user can type into and post back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control340() As TextBox
        Dim ctrl As New TextBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtFooterDis"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "text-align: right;")
        Return ctrl
    End Function

    ''' <summary>
    ''' The footer discount-amount box is right-aligned like the other amount fields but disabled,
    ''' so its value is shown and not posted back from the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control341() As TextBox
        Dim ctrl As New TextBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtFooterDisAmnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "text-align: right;")
        CType(ctrl, IAttributeAccessor).SetAttribute("disabled", "true")
        Return ctrl
    End Function

End Class
End Namespace
